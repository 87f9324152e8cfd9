' Builds payment export text in two forms for the nested clsDTAUS class: a fixed-width text made
' from a header object, an array of record objects and a footer object, and an indented tag-based
' message made from a group header and up to six payment groups. The public DTAUSData and SEPAData
' properties return a value stored through their setters when it is non-empty. Otherwise they
' generate the text anew on every read. In the tag-based text, the _isCredit field decides for
' each group and transaction whether the credit layout or the debit layout is written. The file
' also holds a header value class whose string getters never return Nothing, and a record data
' class with keys and backing fields.
Option Strict Off
Option Explicit On

Partial Public Class CSStructure

		Partial Public Class clsDTAUS

			''' <summary>
			''' Builds the whole fixed-width text again on each read: one 128-character header block
			''' from clsDTAUSHeader, one 384-character block for each element of clsDTAUSData, and
			''' one 128-character footer block from clsDTAUSFooter. Every field is first padded to
			''' its width and then cut with Substring(0, width), so it always has exactly that
			''' width. Padding first is what keeps Substring from throwing on short values.
			''' </summary>
			Private ReadOnly Property DTAUSDataVolume As String
				Get
					' The header widths add up to 4+1+2+8+8+27+6+4+10+10+47+1 = 128. Spaces are
					' removed from the bank code and account number before they are zero-padded on
					' the left, so "123 456 78" becomes "12345678" and an account "12345" becomes
					' "0000012345". The cut keeps the leftmost characters, so an 11-digit account
					' number loses its last digit. The customer name is upper-cased before it is
					' padded or cut to 27 characters.
					Dim s1 As String = clsDTAUSHeader.SatzLänge.PadRight(4, " "c).Substring(0, 4) &
														 clsDTAUSHeader.SatzArt.PadRight(1, " "c).Substring(0, 1) &
														 clsDTAUSHeader.Kennzeichen.PadRight(2, " "c).Substring(0, 2) &
														 clsDTAUSHeader.BLZ.Replace(" ", "").PadLeft(8, "0"c).Substring(0, 8) &
														 clsDTAUSHeader.X30.PadRight(8, "0"c).Substring(0, 8) &
														 clsDTAUSHeader.Kundenname.ToUpper().PadRight(27, " "c).Substring(0, 27) &
														 clsDTAUSHeader.Datum.PadRight(6, " "c).Substring(0, 6) &
														 clsDTAUSHeader.X20.PadRight(4, " "c).Substring(0, 4) &
														 clsDTAUSHeader.KontoNr.Replace(" ", "").PadLeft(10, "0"c).Substring(0, 10) &
														 clsDTAUSHeader.ReferenzNr.PadLeft(10, "0"c).Substring(0, 10) &
														 clsDTAUSHeader.X20Reserve.PadRight(47, " "c).Substring(0, 47) &
														 clsDTAUSHeader.Währungskennzeichen.PadLeft(1, " "c).Substring(0, 1)
					' The footer widths add up to 4+1+5+7+13+17+17+13+51 = 128. The amount follows
					' the same cents rule in a 13-character field, so 1234.56 becomes
					' "0000000123456", and a negative sum is "-" plus 12 digits. The sum is written
					' with two decimals in the invariant culture and the decimal point is removed,
					' whatever the current culture.
					Dim s3 As String = clsDTAUSFooter.SatzLänge.PadRight(4, " "c).Substring(0, 4) &
														 clsDTAUSFooter.Satzart.PadRight(1, " "c).Substring(0, 1) &
														 clsDTAUSFooter.X20.PadRight(5, " "c).Substring(0, 5) &
														 clsDTAUSFooter.AnzahlDS.PadLeft(7, "0"c).Substring(0, 7) &
														 clsDTAUSFooter.SummeDsDM.PadLeft(13, "0"c).Substring(0, 13) &
														 clsDTAUSFooter.SummeKontoNr.PadLeft(17, "0"c).Substring(0, 17) &
														 clsDTAUSFooter.SummeBLZ.PadLeft(17, "0"c).Substring(0, 17) &
														(If(clsDTAUSFooter.SummeDsEU < 0,
																"-" & Math.Round((clsDTAUSFooter.SummeDsEU * (-1)), 2, MidpointRounding.AwayFromZero).ToString("0.00", System.Globalization.CultureInfo.InvariantCulture).Replace(".", "").PadLeft(12, "0"c).Substring(0, 12),
																Math.Round(clsDTAUSFooter.SummeDsEU, 2, MidpointRounding.AwayFromZero).ToString("0.00", System.Globalization.CultureInfo.InvariantCulture).Replace(".", "").PadLeft(13, "0"c).Substring(0, 13))) &
														 clsDTAUSFooter.X20Ende.PadRight(51, " "c).Substring(0, 51)
					' The records go into s2 after the footer s3 has already been built. The build
					' order has no effect on the output, because the three parts are joined only
					' at the end. If clsDTAUSData is Nothing, the text is just the header and
					' footer, 256 characters.
					Dim s2 As String = ""
					If Not clsDTAUSData Is Nothing Then
						' An empty array gives the same 256-character result as Nothing, because a
						' loop from 0 to -1 runs no times.
						For i As Int64 = 0 To clsDTAUSData.Length - 1
							' One payment record is 384 characters, three blocks of 128. A file
							' with two payments is therefore 128 + 2 × 384 + 128 = 1024
							' characters. Numeric fields are filled with zeros on the left and
							' text fields with spaces on the right. The amount is rounded to cents
							' away from zero, written with two decimals in the invariant culture
							' and the point is removed, so 1234.56 becomes "123456" and then "00000123456" in
							' the 11-character field. A negative amount gets "-" plus 10 digits,
							' so -12.34 becomes "-0000001234" and the width stays 11. Zero becomes
							' "00000000000".
							s2 &= clsDTAUSData(i).SatzLänge.PadRight(4, " "c).Substring(0, 4) &
										 clsDTAUSData(i).Satzart.PadRight(1, " "c).Substring(0, 1) &
										 clsDTAUSData(i).BLZ1.Replace(" ", "").PadLeft(8, "0"c).Substring(0, 8) &
										 clsDTAUSData(i).BLZ2.Replace(" ", "").PadLeft(8, "0"c).Substring(0, 8) &
										 clsDTAUSData(i).KontoNr.Replace(" ", "").PadLeft(10, "0"c).Substring(0, 10) &
										 clsDTAUSData(i).BankIntern.PadLeft(13, "0"c).Substring(0, 13) &
										 clsDTAUSData(i).Textschlüssel.PadLeft(2, "0"c).Substring(0, 2) &
										 clsDTAUSData(i).TextschlüsselZusatz.PadLeft(3, "0"c).Substring(0, 3) &
										 clsDTAUSData(i).X20.PadRight(1, " "c).Substring(0, 1) &
										 clsDTAUSData(i).BetragDM.PadLeft(11, "0"c).Substring(0, 11) &
										 clsDTAUSData(i).BLZ.Replace(" ", "").PadLeft(8, "0"c).Substring(0, 8) &
										 clsDTAUSData(i).KontoNr2.PadLeft(10, "0"c).Substring(0, 10) &
										(If(clsDTAUSData(i).BetragEU < 0,
												"-" & Math.Round((clsDTAUSData(i).BetragEU * (-1)), 2, MidpointRounding.AwayFromZero).ToString("0.00", System.Globalization.CultureInfo.InvariantCulture).Replace(".", "").PadLeft(10, "0"c).Substring(0, 10),
												Math.Round(clsDTAUSData(i).BetragEU, 2, MidpointRounding.AwayFromZero).ToString("0.00", System.Globalization.CultureInfo.InvariantCulture).Replace(".", "").PadLeft(11, "0"c).Substring(0, 11))) &
										 clsDTAUSData(i).X20Reserve.PadRight(3, " "c).Substring(0, 3) &
										 clsDTAUSData(i).ZahlungspflichtName.ToUpper().PadRight(27, " "c).Substring(0, 27) &
										 clsDTAUSData(i).X20Ende.PadRight(8, " "c).Substring(0, 8) &
										 clsDTAUSData(i).ZahlungsempfängerName.ToUpper().PadRight(27, " "c).Substring(0, 27) &
										 clsDTAUSData(i).Verwendungszweck.PadRight(27, " "c).Substring(0, 27) &
										 clsDTAUSData(i).Währungskennzeichen.PadRight(1, " "c).Substring(0, 1) &
										 clsDTAUSData(i).X20Reserve2.PadRight(2, " "c).Substring(0, 2) &
										 clsDTAUSData(i).Erweiterungszeichen.PadLeft(2, "0"c).Substring(0, 2) &
										 clsDTAUSData(i).KennzeichenErweiterungTeil1.PadLeft(2, " "c).Substring(0, 2) &
										 clsDTAUSData(i).TextErweiterungTeil1.ToUpper().PadRight(27, " "c).Substring(0, 27) &
										 clsDTAUSData(i).KennzeichenErweiterungTeil2.PadLeft(2, " "c).Substring(0, 2) &
										 clsDTAUSData(i).TextErweiterungTeil2.ToUpper().PadRight(27, " "c).Substring(0, 27) &
										 clsDTAUSData(i).X20Ende2.PadRight(11, " "c).Substring(0, 11) &
										 clsDTAUSData(i).KennzeichenErweiterungTeil3.PadLeft(2, " "c).Substring(0, 2) &
										 clsDTAUSData(i).TextErweiterungTeil3.ToUpper().PadRight(27, " "c).Substring(0, 27) &
										 clsDTAUSData(i).KennzeichenErweiterungTeil4.PadLeft(2, " "c).Substring(0, 2) &
										 clsDTAUSData(i).TextErweiterungTeil4.ToUpper().PadRight(27, " "c).Substring(0, 27) &
										 clsDTAUSData(i).KennzeichenErweiterungTeil5.PadLeft(2, " "c).Substring(0, 2) &
										 clsDTAUSData(i).TextErweiterungTeil5.ToUpper().PadRight(27, " "c).Substring(0, 27) &
										 clsDTAUSData(i).KennzeichenErweiterungTeil6.PadLeft(2, " "c).Substring(0, 2) &
										 clsDTAUSData(i).TextErweiterungTeil6.ToUpper().PadRight(27, " "c).Substring(0, 27) &
										 clsDTAUSData(i).X20Ende3.PadRight(12, " "c).Substring(0, 12)
						Next
					End If
					' Header, records and footer are joined in that order, so the footer comes
					' last even though it was built before the records.
					Dim newStr As String = s1 & s2 & s3
					' Each listed punctuation character is replaced by exactly one space, so the
					' total length and the 128-character block boundaries stay unchanged. The
					' minus sign of a negative amount is not in the list and stays. The
					' replacement runs over the whole text, including names, reference numbers and
					' purpose text taken from the objects.
					newStr = newStr.Replace(":", " ").Replace(";", " ").Replace(".", " ").Replace("/", " ").Replace("?", " ").Replace("\", " ").Replace(">", " ").Replace("<", " ").Replace("*", " ").Replace("""", " ").Replace("(", " ").Replace(")", " ")
					Return newStr
				End Get
			End Property
			''' <summary>
			''' Returns the text stored through the setter when it is neither Nothing nor empty.
			''' Otherwise the fixed-width text is generated again from the current objects, so
			''' changes to the header, records or footer show up on the next read. Setting Nothing
			''' or an empty string switches back to generated output.
			''' </summary>
			Public Property DTAUSData As String
				Get
					If Not _dtaData Is Nothing Then
						If _dtaData <> "" Then
							Return _dtaData
						Else
							Return Me.DTAUSDataVolume
						End If
					Else
						Return Me.DTAUSDataVolume
					End If
				End Get
				Set(value As String)
					' The value is stored as given, with no trimming or checking, and is returned
					' unchanged on later reads while it stays non-empty.
					_dtaData = value
				End Set
			End Property

			''' <summary>
			''' Works like DTAUSData: a non-empty stored value wins, and otherwise SEPADataVolume is
			''' rebuilt on every read.
			''' </summary>
			Public Property SEPAData As String
				Get
					If Not _sepaData Is Nothing Then
						If _sepaData <> "" Then
							Return _sepaData
						Else
							Return Me.SEPADataVolume
						End If
					Else
						Return Me.SEPADataVolume
					End If
				End Get
				Set(value As String)
					_sepaData = value
				End Set
			End Property

			''' <summary>
			''' Writes the message line by line, indenting two spaces for each nesting level; each
			''' AppendLine ends its line with the platform newline. Leaf elements are written as
			''' start tag, value and end tag on one line. The group header holds the message
			''' identification, creation time, transaction count, control sum and initiating party
			''' name. The payment groups follow, and then the root end tag.
			''' </summary>
			Private ReadOnly Property SEPADataVolume As String
				Get
					Dim sb As New Text.StringBuilder
					' The optional comment line is written first, and only when it holds something
					' other than white space.
					If Me.clsSEPA.Comment.Trim.Length > 0 Then
						sb.AppendLine(Me.clsSEPA.Comment)
					End If
					' Start and End are written without indentation, around the root element.
					sb.AppendLine(Me.clsSEPA.Start)
					sb.AppendLine("  " & Me.clsSEPA.clsSEPAHeader.MessageRoot.StartTag)
					sb.AppendLine("    " & Me.clsSEPA.clsSEPAHeader.GroupHeader__1_0.StartTag)
					sb.AppendLine("      " & Me.clsSEPA.clsSEPAHeader.MessageIdentification__1_1.StartTag & Me.clsSEPA.clsSEPAHeader.MessageIdentification__1_1.Value & Me.clsSEPA.clsSEPAHeader.MessageIdentification__1_1.EndTag)
					sb.AppendLine("      " & Me.clsSEPA.clsSEPAHeader.CreationDateTime__1_2.StartTag & Me.clsSEPA.clsSEPAHeader.CreationDateTime__1_2.Value & Me.clsSEPA.clsSEPAHeader.CreationDateTime__1_2.EndTag)
					sb.AppendLine("      " & Me.clsSEPA.clsSEPAHeader.NumberOfTransactions__1_6.StartTag & Me.clsSEPA.clsSEPAHeader.NumberOfTransactions__1_6.Value & Me.clsSEPA.clsSEPAHeader.NumberOfTransactions__1_6.EndTag)
					sb.AppendLine("      " & Me.clsSEPA.clsSEPAHeader.ControlSum__1_7.StartTag & Me.clsSEPA.clsSEPAHeader.ControlSum__1_7.Value & Me.clsSEPA.clsSEPAHeader.ControlSum__1_7.EndTag)
					sb.AppendLine("      " & Me.clsSEPA.clsSEPAHeader.InitiatingParty__1_8.StartTag)
					sb.AppendLine("        " & Me.clsSEPA.clsSEPAHeader.Name__1_8__9_1_0.StartTag & Me.clsSEPA.clsSEPAHeader.Name__1_8__9_1_0.Value & Me.clsSEPA.clsSEPAHeader.Name__1_8__9_1_0.EndTag)
					sb.AppendLine("      " & Me.clsSEPA.clsSEPAHeader.InitiatingParty__1_8.EndTag)
					sb.AppendLine("    " & Me.clsSEPA.clsSEPAHeader.GroupHeader__1_0.EndTag)
					' The groups are written in a fixed order: CORE_RCUR, CORE_FNAL, CORE_OOFF,
					' then B2B_RCUR, B2B_FNAL, B2B_OOFF. A group is skipped when it is Nothing or
					' when its transaction count text is exactly "" or "0". AndAlso keeps the
					' count from being read on a missing group. The check compares text, so a
					' count such as "00" or " 0" still causes the group to be written.
					If Not Me.clsSEPA.clsSEPAGroup_CORE_RCUR Is Nothing AndAlso (Me.clsSEPA.clsSEPAGroup_CORE_RCUR.NumberOfTransactions__2_4.Value <> "" And Me.clsSEPA.clsSEPAGroup_CORE_RCUR.NumberOfTransactions__2_4.Value <> "0") Then
						getSepaGroup(sb, Me.clsSEPA.clsSEPAGroup_CORE_RCUR)
					End If
					If Not Me.clsSEPA.clsSEPAGroup_CORE_FNAL Is Nothing AndAlso (Me.clsSEPA.clsSEPAGroup_CORE_FNAL.NumberOfTransactions__2_4.Value <> "" And Me.clsSEPA.clsSEPAGroup_CORE_FNAL.NumberOfTransactions__2_4.Value <> "0") Then
						getSepaGroup(sb, Me.clsSEPA.clsSEPAGroup_CORE_FNAL)
					End If
					If Not Me.clsSEPA.clsSEPAGroup_CORE_OOFF Is Nothing AndAlso (Me.clsSEPA.clsSEPAGroup_CORE_OOFF.NumberOfTransactions__2_4.Value <> "" And Me.clsSEPA.clsSEPAGroup_CORE_OOFF.NumberOfTransactions__2_4.Value <> "0") Then
						getSepaGroup(sb, Me.clsSEPA.clsSEPAGroup_CORE_OOFF)
					End If
					If Not Me.clsSEPA.clsSEPAGroup_B2B_RCUR Is Nothing AndAlso (Me.clsSEPA.clsSEPAGroup_B2B_RCUR.NumberOfTransactions__2_4.Value <> "" And Me.clsSEPA.clsSEPAGroup_B2B_RCUR.NumberOfTransactions__2_4.Value <> "0") Then
						getSepaGroup(sb, Me.clsSEPA.clsSEPAGroup_B2B_RCUR)
					End If
					If Not Me.clsSEPA.clsSEPAGroup_B2B_FNAL Is Nothing AndAlso (Me.clsSEPA.clsSEPAGroup_B2B_FNAL.NumberOfTransactions__2_4.Value <> "" And Me.clsSEPA.clsSEPAGroup_B2B_FNAL.NumberOfTransactions__2_4.Value <> "0") Then
						getSepaGroup(sb, Me.clsSEPA.clsSEPAGroup_B2B_FNAL)
					End If
					If Not Me.clsSEPA.clsSEPAGroup_B2B_OOFF Is Nothing AndAlso (Me.clsSEPA.clsSEPAGroup_B2B_OOFF.NumberOfTransactions__2_4.Value <> "" And Me.clsSEPA.clsSEPAGroup_B2B_OOFF.NumberOfTransactions__2_4.Value <> "0") Then
						getSepaGroup(sb, Me.clsSEPA.clsSEPAGroup_B2B_OOFF)
					End If
					sb.AppendLine("  " & Me.clsSEPA.clsSEPAHeader.MessageRoot.EndTag)
					sb.AppendLine(Me.clsSEPA.End)

					Return sb.ToString
				End Get
			End Property
			''' <summary>
			''' Appends one payment information block for grp to the shared builder, in this order:
			''' identification, method, batch flag, count, control sum, payment type, collection
			''' date, creditor name, creditor IBAN and BIC, charge bearer, then the transactions.
			''' The _isCredit field decides which elements appear, so the same group data can
			''' produce either a credit layout or a debit layout.
			''' </summary>
			Private Sub getSepaGroup(ByRef sb As System.Text.StringBuilder, grp As clsSEPAGroup)
				sb.AppendLine("    " & grp.PaymentInformation__2_0.StartTag)
				sb.AppendLine("      " & grp.PaymentInformationIdentification__2_1.StartTag & grp.PaymentInformationIdentification__2_1.Value & grp.PaymentInformationIdentification__2_1.EndTag)
				sb.AppendLine("      " & grp.PaymentMethod__2_2.StartTag & grp.PaymentMethod__2_2.Value & grp.PaymentMethod__2_2.EndTag)
				sb.AppendLine("      " & grp.BatchBooking__2_3.StartTag & grp.BatchBooking__2_3.Value & grp.BatchBooking__2_3.EndTag)
				sb.AppendLine("      " & grp.NumberOfTransactions__2_4.StartTag & grp.NumberOfTransactions__2_4.Value & grp.NumberOfTransactions__2_4.EndTag)
				sb.AppendLine("      " & grp.ControlSum__2_5.StartTag & grp.ControlSum__2_5.Value & grp.ControlSum__2_5.EndTag)
				sb.AppendLine("      " & grp.PaymentTypeInformation__2_6.StartTag)
				sb.AppendLine("        " & grp.ServiceLevel__2_8.StartTag)
				sb.AppendLine("          " & grp.Code__2_9.StartTag & grp.Code__2_9.Value & grp.Code__2_9.EndTag)
				sb.AppendLine("        " & grp.ServiceLevel__2_8.EndTag)
				' Only for debits, the local instrument code and the sequence type are written
				' inside the payment type block, after the service level.
				If Not _isCredit Then
					sb.AppendLine("        " & grp.LocalInstrument__2_11.StartTag)
					sb.AppendLine("          " & grp.Code__2_12.StartTag & grp.Code__2_12.Value & grp.Code__2_12.EndTag)
					sb.AppendLine("        " & grp.LocalInstrument__2_11.EndTag)
					sb.AppendLine("        " & grp.SequenceType__2_14.StartTag & grp.SequenceType__2_14.Value & grp.SequenceType__2_14.EndTag)
				End If
				sb.AppendLine("      " & grp.PaymentTypeInformation__2_6.EndTag)
				sb.AppendLine("      " & grp.RequestedCollectionDate__2_18.StartTag & grp.RequestedCollectionDate__2_18.Value & grp.RequestedCollectionDate__2_18.EndTag)
				sb.AppendLine("      " & grp.Creditor__2_19.StartTag)
				sb.AppendLine("        " & grp.Name__2_19__9_1_0.StartTag & grp.Name__2_19__9_1_0.Value & grp.Name__2_19__9_1_0.EndTag)
				sb.AppendLine("      " & grp.Creditor__2_19.EndTag)
				sb.AppendLine("      " & grp.CreditorAccount__2_20.StartTag)
				sb.AppendLine("        " & grp.Identification__2_20__1_1_0.StartTag)
				sb.AppendLine("          " & grp.IBAN__2_20__1_1_1.StartTag & grp.IBAN__2_20__1_1_1.Value & grp.IBAN__2_20__1_1_1.EndTag)
				sb.AppendLine("        " & grp.Identification__2_20__1_1_0.EndTag)
				sb.AppendLine("      " & grp.CreditorAccount__2_20.EndTag)
				sb.AppendLine("      " & grp.CreditorAgent__2_21.StartTag)
				sb.AppendLine("        " & grp.FinancialInstitutionIdentification__2_21__6_1_0.StartTag)
				sb.AppendLine("          " & grp.BIC__2_21__6_1_1.StartTag & grp.BIC__2_21__6_1_1.Value & grp.BIC__2_21__6_1_1.EndTag)
				sb.AppendLine("        " & grp.FinancialInstitutionIdentification__2_21__6_1_0.EndTag)
				sb.AppendLine("      " & grp.CreditorAgent__2_21.EndTag)
				sb.AppendLine("      " & grp.ChargeBearer__2_24.StartTag & grp.ChargeBearer__2_24.Value & grp.ChargeBearer__2_24.EndTag)
				' Also only for debits, the creditor scheme identification is written, with its
				' identifier and proprietary scheme name nested four levels deep.
				If Not _isCredit Then
					sb.AppendLine("      " & grp.CreditorSchemeIdentification__2_27.StartTag)
					sb.AppendLine("        " & grp.Identification__2_27__9_1_12.StartTag)
					sb.AppendLine("          " & grp.PrivatIdentification__2_27__9_1_21.StartTag)
					sb.AppendLine("            " & grp.Other__2_27__9_1_27.StartTag)
					sb.AppendLine("              " & grp.Identification__2_27__9_1_28.StartTag & grp.Identification__2_27__9_1_28.Value & grp.Identification__2_27__9_1_28.EndTag)
					sb.AppendLine("              " & grp.SchemeName__2_27__9_1_29.StartTag)
					sb.AppendLine("                " & grp.Proprietary__2_27__9_1_30.StartTag & grp.Proprietary__2_27__9_1_30.Value & grp.Proprietary__2_27__9_1_30.EndTag)
					sb.AppendLine("              " & grp.SchemeName__2_27__9_1_29.EndTag)
					sb.AppendLine("            " & grp.Other__2_27__9_1_27.EndTag)
					sb.AppendLine("          " & grp.PrivatIdentification__2_27__9_1_21.EndTag)
					sb.AppendLine("        " & grp.Identification__2_27__9_1_12.EndTag)
					sb.AppendLine("      " & grp.CreditorSchemeIdentification__2_27.EndTag)
				End If
				' Transactions are written only when the array exists and holds at least one
				' element. The loop then runs over indices 0 to Length - 1.
				If Not grp.clsSEPAData Is Nothing AndAlso grp.clsSEPAData.Count > 0 Then
					For i As Int64 = 0 To grp.clsSEPAData.Length - 1
						sb.AppendLine("      " & grp.clsSEPAData(i).DirectDebitTransactionInformation__2_28.StartTag)
						sb.AppendLine("        " & grp.clsSEPAData(i).PaymentIdentification__2_29.StartTag)
						sb.AppendLine("          " & grp.clsSEPAData(i).EndToEndIdentification__2_31.StartTag & grp.clsSEPAData(i).EndToEndIdentification__2_31.Value & grp.clsSEPAData(i).EndToEndIdentification__2_31.EndTag)
						sb.AppendLine("        " & grp.clsSEPAData(i).PaymentIdentification__2_29.EndTag)
						' For credits, the instructed amount is wrapped in an Amount element. For
						' debits it stands directly under the transaction and is followed by the
						' mandate identifier, the signature date and the amendment indicator.
						If _isCredit Then
							sb.AppendLine("        " & grp.clsSEPAData(i).Amount__2_37.StartTag)
							sb.AppendLine("          " & grp.clsSEPAData(i).InstructedAmount__2_44.StartTag & grp.clsSEPAData(i).InstructedAmount__2_44.Value & grp.clsSEPAData(i).InstructedAmount__2_44.EndTag)
							sb.AppendLine("        " & grp.clsSEPAData(i).Amount__2_37.EndTag)
						Else
							sb.AppendLine("        " & grp.clsSEPAData(i).InstructedAmount__2_44.StartTag & grp.clsSEPAData(i).InstructedAmount__2_44.Value & grp.clsSEPAData(i).InstructedAmount__2_44.EndTag)
							sb.AppendLine("        " & grp.clsSEPAData(i).DirectDebitTransaction__2_46.StartTag)
							sb.AppendLine("          " & grp.clsSEPAData(i).MandateRelatedInformation__2_47.StartTag)
							sb.AppendLine("            " & grp.clsSEPAData(i).MandateIdentification__2_48.StartTag & grp.clsSEPAData(i).MandateIdentification__2_48.Value & grp.clsSEPAData(i).MandateIdentification__2_48.EndTag)
							sb.AppendLine("            " & grp.clsSEPAData(i).DateOfSignature__2_49.StartTag & grp.clsSEPAData(i).DateOfSignature__2_49.Value & grp.clsSEPAData(i).DateOfSignature__2_49.EndTag)
							sb.AppendLine("            " & grp.clsSEPAData(i).AmendmentIndicator__2_50.StartTag & grp.clsSEPAData(i).AmendmentIndicator__2_50.Value & grp.clsSEPAData(i).AmendmentIndicator__2_50.EndTag)
							sb.AppendLine("          " & grp.clsSEPAData(i).MandateRelatedInformation__2_47.EndTag)
							sb.AppendLine("        " & grp.clsSEPAData(i).DirectDebitTransaction__2_46.EndTag)
						End If
						' Both layouts then write the debtor agent BIC, debtor name, debtor IBAN
						' and unstructured remittance text, using the same element properties
						' whatever _isCredit is.
						sb.AppendLine("        " & grp.clsSEPAData(i).DebtorAgent__2_70.StartTag)
						sb.AppendLine("          " & grp.clsSEPAData(i).FinancialInstitutionIdentification__2_70__6_1_0.StartTag)
						sb.AppendLine("            " & grp.clsSEPAData(i).BIC__2_70__6_1_1.StartTag & grp.clsSEPAData(i).BIC__2_70__6_1_1.Value & grp.clsSEPAData(i).BIC__2_70__6_1_1.EndTag)
						sb.AppendLine("          " & grp.clsSEPAData(i).FinancialInstitutionIdentification__2_70__6_1_0.EndTag)
						sb.AppendLine("        " & grp.clsSEPAData(i).DebtorAgent__2_70.EndTag)
						sb.AppendLine("        " & grp.clsSEPAData(i).Debtor__2_72.StartTag)
						sb.AppendLine("          " & grp.clsSEPAData(i).Name__2_72__9_1_0.StartTag & grp.clsSEPAData(i).Name__2_72__9_1_0.Value & grp.clsSEPAData(i).Name__2_72__9_1_0.EndTag)
						sb.AppendLine("        " & grp.clsSEPAData(i).Debtor__2_72.EndTag)
						sb.AppendLine("        " & grp.clsSEPAData(i).DebtorAccount__2_73.StartTag)
						sb.AppendLine("          " & grp.clsSEPAData(i).Identification__2_73__1_1_0.StartTag)
						sb.AppendLine("            " & grp.clsSEPAData(i).IBAN__2_73__1_1_1.StartTag & grp.clsSEPAData(i).IBAN__2_73__1_1_1.Value & grp.clsSEPAData(i).IBAN__2_73__1_1_1.EndTag)
						sb.AppendLine("          " & grp.clsSEPAData(i).Identification__2_73__1_1_0.EndTag)
						sb.AppendLine("        " & grp.clsSEPAData(i).DebtorAccount__2_73.EndTag)
						sb.AppendLine("        " & grp.clsSEPAData(i).RemittanceInformation__2_88.StartTag)
						sb.AppendLine("          " & grp.clsSEPAData(i).Unstructured__2_89.StartTag & grp.clsSEPAData(i).Unstructured__2_89.Value & grp.clsSEPAData(i).Unstructured__2_89.EndTag)
						sb.AppendLine("        " & grp.clsSEPAData(i).RemittanceInformation__2_88.EndTag)
						sb.AppendLine("      " & grp.clsSEPAData(i).DirectDebitTransactionInformation__2_28.EndTag)
					Next
					sb.AppendLine("    " & grp.PaymentInformation__2_0.EndTag)
				End If
			End Sub

			''' <summary>
			''' Returns fixed text typed as Object; dbPrimaryFieldName below does the same for the
			''' key column name.
			''' </summary>
			Public ReadOnly Property dbTableName() As Object
				Get
					Return "AA_DTAUS"
				End Get
			End Property

			Public ReadOnly Property dbPrimaryFieldName() As Object
				Get
					Return "Dta_IdKey"
				End Get
			End Property
		End Class

		''' <summary>
		''' Holds the header field values as strings. Each getter replaces Nothing with an empty
		''' string and keeps it, so any field can be padded, cut or upper-cased without a null
		''' check. An unset field turns into a field made only of padding characters.
		''' </summary>
		Public Class clsDataOutputDTAUS0Header

			Private _Satzlänge As String
			Public Property SatzLänge() As String
				Get
					' Nothing becomes "" on the first read and stays that way; every getter in
					' this class follows the same rule.
					If _Satzlänge Is Nothing Then _Satzlänge = ""
					Return _Satzlänge
				End Get
				Set(ByVal Value As String)
					_Satzlänge = Value
				End Set
			End Property
			Private _Satzart As String
			Public Property SatzArt() As String
				Get
					If _Satzart Is Nothing Then _Satzart = ""
					Return _Satzart
				End Get
				Set(ByVal Value As String)
					_Satzart = Value
				End Set
			End Property
			Private _Kennzeichen As String
			Public Property Kennzeichen() As String
				Get
					If _Kennzeichen Is Nothing Then _Kennzeichen = ""
					Return _Kennzeichen
				End Get
				Set(ByVal Value As String)
					_Kennzeichen = Value
				End Set
			End Property
			Private _BLZ As String
			Public Property BLZ() As String
				Get
					If _BLZ Is Nothing Then _BLZ = ""
					Return _BLZ
				End Get
				Set(ByVal Value As String)
					_BLZ = Value
				End Set
			End Property
			Private _X30 As String
			Public Property X30() As String
				Get
					If _X30 Is Nothing Then _X30 = ""
					Return _X30
				End Get
				Set(ByVal Value As String)
					_X30 = Value
				End Set
			End Property
			Private _Kundenname As String
			Public Property Kundenname() As String
				Get
					If _Kundenname Is Nothing Then _Kundenname = ""
					Return _Kundenname
				End Get
				Set(ByVal Value As String)
					_Kundenname = Value
				End Set
			End Property
			Private _Datum As String
			Public Property Datum() As String
				Get
					If _Datum Is Nothing Then _Datum = ""
					Return _Datum
				End Get
				Set(ByVal Value As String)
					_Datum = Value
				End Set
			End Property
			Private _X20 As String
			Public Property X20() As String
				Get
					If _X20 Is Nothing Then _X20 = ""
					Return _X20
				End Get
				Set(ByVal Value As String)
					_X20 = Value
				End Set
			End Property
			Private _KontoNr As String
			Public Property KontoNr() As String
				Get
					If _KontoNr Is Nothing Then _KontoNr = ""
					Return _KontoNr
				End Get
				Set(ByVal Value As String)
					_KontoNr = Value
				End Set
			End Property
			Private _ReferenzNr As String
			Public Property ReferenzNr() As String
				Get
					If _ReferenzNr Is Nothing Then _ReferenzNr = ""
					Return _ReferenzNr
				End Get
				Set(ByVal Value As String)
					_ReferenzNr = Value
				End Set
			End Property
			Private _X20Reserve As String
			Public Property X20Reserve() As String
				Get
					If _X20Reserve Is Nothing Then _X20Reserve = ""
					Return _X20Reserve
				End Get
				Set(ByVal Value As String)
					_X20Reserve = Value
				End Set
			End Property
			Private _Währungskennzeichen As String
			Public Property Währungskennzeichen() As String
				Get
					If _Währungskennzeichen Is Nothing Then _Währungskennzeichen = ""
					Return _Währungskennzeichen
				End Get
				Set(ByVal Value As String)
					_Währungskennzeichen = Value
				End Set
			End Property


		End Class

		Partial Public Class clsDataOutputDTAUS0Data
			''' <summary>
			''' The three Int64 keys are public fields and start at 0. The string properties below
			''' follow the same Nothing-to-empty getter rule as the header class.
			''' </summary>
			Public IdKey As Int64
			Public HeaderIdKey As Int64
			Public IncomingPaymentIdKey As Int64
			Private _Satzlänge As String
			Public Property SatzLänge() As String
				Get
					If _Satzlänge Is Nothing Then _Satzlänge = ""
					Return _Satzlänge
				End Get
				Set(ByVal Value As String)
					_Satzlänge = Value
				End Set
			End Property
			Private _Satzart As String
			Public Property Satzart() As String
				Get
					If _Satzart Is Nothing Then _Satzart = ""
					Return _Satzart
				End Get
				Set(ByVal Value As String)
					_Satzart = Value
				End Set
			End Property
			Private _BLZ1 As String
			Public Property BLZ1() As String
				Get
					If _BLZ1 Is Nothing Then _BLZ1 = ""
					Return _BLZ1
				End Get
				Set(ByVal Value As String)
					_BLZ1 = Value
				End Set
			End Property
			Private _BLZ2 As String
			Public Property BLZ2() As String
				Get
					If _BLZ2 Is Nothing Then _BLZ2 = ""
					Return _BLZ2
				End Get
				Set(ByVal Value As String)
					_BLZ2 = Value
				End Set
			End Property
			Private _KontoNr As String
			Public Property KontoNr() As String
				Get
					If _KontoNr Is Nothing Then _KontoNr = ""
					Return _KontoNr
				End Get
				Set(ByVal Value As String)
					_KontoNr = Value
				End Set
			End Property
			Private _BankIntern As String
			Public Property BankIntern() As String
				Get
					If _BankIntern Is Nothing Then _BankIntern = ""
					Return _BankIntern
				End Get
				Set(ByVal Value As String)
					_BankIntern = Value
				End Set
			End Property
			Private _Textschlüssel As String
			Public Property Textschlüssel() As String
				Get
					If _Textschlüssel Is Nothing Then _Textschlüssel = ""
					Return _Textschlüssel
				End Get
				Set(ByVal Value As String)
					_Textschlüssel = Value
				End Set
			End Property
			''' <summary>
			''' Backing fields for the rest of the record values. All are strings except _BetragEU,
			''' which is a Decimal and so starts at 0 rather than Nothing.
			''' </summary>
			Private _TextschlüsselZusatz As String
			Private _X20 As String
			Private _BetragDM As String
			Private _BLZ As String
			Private _KontoNr2 As String
			Private _BetragEU As Decimal
			Private _X20Reserve As String
			Private _ZahlungspflichtName As String
			Private _X20Ende As String
			Private _ZahlungsempfängerName As String
			Private _Verwendungszweck As String
			Private _Währungskennzeichen As String
			Private _X20Reserve2 As String
			Private _Erweiterungszeichen As String
			Private _KennzeichenErweiterungTeil1 As String
			Private _TextErweiterungTeil1 As String
			Private _KennzeichenErweiterungTeil2 As String
			Private _TextErweiterungTeil2 As String
			Private _X20Ende2 As String
			Private _KennzeichenErweiterungTeil3 As String
			Private _TextErweiterungTeil3 As String
			Private _KennzeichenErweiterungTeil4 As String
			Private _TextErweiterungTeil4 As String
			Private _KennzeichenErweiterungTeil5 As String
			Private _TextErweiterungTeil5 As String
			Private _KennzeichenErweiterungTeil6 As String
			Private _TextErweiterungTeil6 As String
			Private _X20Ende3 As String
		End Class

End Class
