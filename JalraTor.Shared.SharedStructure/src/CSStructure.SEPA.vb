' Holds shared data types: message and recipient records that can clone themselves, a log entry, a
' cashpoint document, and the building blocks of SEPA payment XML (ISO 20022 pain.001 credit
' transfer or pain.008 direct debit), plus a DTAUS container that parses fixed-width header and
' footer records. For SEPA, clsDTAUS owns one clsSEPA, which holds a clsSEPAHeader and six
' clsSEPAGroup instances, and each group holds an array of clsSEPAData. Each field at every level
' is an xmlValue that supplies its start tag, end tag and a transliterated value. The isCredit
' flag is handed down through the constructors and switches element names at every level. Changing
' isCredit or batch on clsDTAUS rebuilds the whole clsSEPA tree.
Imports System.Text
Imports Newtonsoft.Json
Imports CSMail
Imports CSStyle.StyleClass
Imports System.ComponentModel


Partial Public Class CSStructure

    Public Class clsMessage
        Implements ICloneable

        Public Property IdKey As Long
        Public Property UserIdKey As Long
        Public Property SentPointInTime As clsCSDate
        Public Property MessageText As String

        Public Property clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Copies the scalar fields directly and calls Clone on the date and save-info members; the
        ''' null-conditional keeps a Nothing member as Nothing instead of throwing. The result is
        ''' typed Object, so callers must cast it back to clsMessage.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpClsMessage As New clsMessage
            tmpClsMessage.IdKey = Me.IdKey
            tmpClsMessage.UserIdKey = Me.UserIdKey
            tmpClsMessage.SentPointInTime = Me.SentPointInTime?.Clone
            tmpClsMessage.MessageText = Me.MessageText
            tmpClsMessage.clsSaveInfo = Me.clsSaveInfo?.Clone
            Return tmpClsMessage
        End Function
    End Class


    Public Class clsMessageRecipient
        Implements ICloneable


        Public Property IdKey As Long
        Public Property UserIdKey As Long
        Public Property MessageIdKey As Long
        Public Property ReadPointInTime As clsCSDate
        Public Property MessageHandled As Boolean

        Public Property clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Works like clsMessage.Clone: scalars and the MessageHandled flag are copied,
        ''' ReadPointInTime and clsSaveInfo are cloned only when set, and the caller must cast the
        ''' Object result.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpClsMessageRecipient As New clsMessageRecipient
            tmpClsMessageRecipient.IdKey = Me.IdKey
            tmpClsMessageRecipient.UserIdKey = Me.UserIdKey
            tmpClsMessageRecipient.MessageIdKey = Me.MessageIdKey
            tmpClsMessageRecipient.ReadPointInTime = Me.ReadPointInTime?.Clone
            tmpClsMessageRecipient.MessageHandled = Me.MessageHandled
            tmpClsMessageRecipient.clsSaveInfo = Me.clsSaveInfo?.Clone
            Return tmpClsMessageRecipient
        End Function
    End Class


    ''' <summary>
    ''' A cashpoint receipt whose totals are all derived from Positions on each read, so they always
    ''' match the current list. The class is marked Obsolete, so any use of it raises a compiler
    ''' warning.
    ''' </summary>
    <Serializable()>
    <Obsolete()>
    Public Class CSCashpointDocument
        Public IdKey As Long
        Public DocumentDate As Date
        Public SumGiven As Double
        Public Customer As New clsMainAddress
        Public Agent As New clsMainAddress
        Public Positions As New List(Of clsPosition)


        ''' <summary>
        ''' Position count exposed as a Double, so it can be used directly alongside the monetary
        ''' sums.
        ''' </summary>
        Public ReadOnly Property NumberOfPositions As Double
            Get
                Return Positions.Count
            End Get
        End Property

        ''' <summary>
        ''' Sums AllowanceSum across every position; an empty list yields 0. Each position must have
        ''' clsPositionArticle and its clsCalculationInput set, or the read throws.
        ''' </summary>
        Public ReadOnly Property SumOfAllowance As Double
            Get
                Return Convert.ToDouble(Aggregate obj In Positions Into Sum(obj.clsPositionArticle.clsCalculationInput.AllowanceSum))
            End Get
        End Property

        Public ReadOnly Property SumOfPositionsBeforeAllowance As Double
            Get
                Return Convert.ToDouble(Aggregate obj In Positions Into Sum(obj.clsPositionArticle.clsCalculationInput.Sum))
            End Get
        End Property
        Public ReadOnly Property SumOfPositionsAfterAllowance As Double
            Get
                Return Convert.ToDouble(Aggregate obj In Positions Into Sum(obj.clsPositionArticle.clsCalculationInput.SumNet))
            End Get
        End Property

        ''' <summary>
        ''' Change due to the customer, taken from the net sum after allowance. Example: SumGiven 50
        ''' with a net sum of 42.30 gives 7.70; the result is negative when too little was given.
        ''' </summary>
        Public ReadOnly Property SumChange As Double
            Get
                Return SumGiven - SumOfPositionsAfterAllowance
            End Get
        End Property
        ''' <summary>
        ''' Returns the total before allowance, not the net amount that SumChange uses.
        ''' </summary>
        Public ReadOnly Property SumTotal As Double
            Get
                Return SumOfPositionsBeforeAllowance
            End Get
        End Property
    End Class

    ''' <summary>
    ''' A value type, so each assignment copies it; changing a copy's TableName or LockRecordID does
    ''' not affect the original.
    ''' </summary>
    <Serializable()>
    Public Structure structLogEntry

#Region "Structure texts"

        Private tmpTableName As String
        Private tmpLockRecordID As String

#End Region


#Region "Declarations"
        Public LogMessageType As CSStructure.LogMessageType
        Public Exception As System.Exception
#End Region


#Region "Read only properties"

        ''' <summary>
        ''' The outcome is inferred only from whether an Exception is attached: Success when it is
        ''' Nothing and Error otherwise.
        ''' </summary>
        Public ReadOnly Property LogResult As CSStructure.LogResult
            Get
                If Exception Is Nothing Then

                    Return LogResult.Success
                Else

                    Return LogResult.Error
                End If

            End Get
        End Property

        ''' <summary>
        ''' Returns an empty string instead of Nothing when no exception is set, so callers can
        ''' concatenate it without checking.
        ''' </summary>
        Public ReadOnly Property ErrorMessage As String
            Get
                If Exception Is Nothing Then

                    Return ""
                Else

                    Return Exception.Message
                End If


            End Get
        End Property


        Public Property LockRecordID As String
            Get
                ' The backing field is Nothing in a default structure, and the getter turns that
                ' into an empty string.
                If tmpLockRecordID Is Nothing Then

                    Return ""
                Else

                    Return tmpLockRecordID
                End If
            End Get
            Set(value As String)
                tmpLockRecordID = value
            End Set
        End Property


        Public Property TableName As String
            Get
                ' The stored table name is reported only for the six record insert, update, delete
                ' and read message types; for any other type the getter returns "" but keeps the
                ' stored value. If LogMessageType later changes to one of those six, the earlier
                ' name shows up again.
                Select Case LogMessageType
                    Case CSStructure.LogMessageType.InsertDs, CSStructure.LogMessageType.DeleteDs, CSStructure.LogMessageType.UpdateDs, CSStructure.LogMessageType.READ_BY_ID, CSStructure.LogMessageType.READ_BY_FILTER, CSStructure.LogMessageType.READ_BY_ID_VERSION

                        Return tmpTableName
                    Case Else

                        Return ""
                End Select

            End Get
            Set(value As String)
                tmpTableName = value
            End Set
        End Property

#End Region
    End Structure


    ''' <summary>
    ''' One XML element of a SEPA file, identified by its tag name, plus a text value that is
    ''' cleaned on every read.
    ''' </summary>
    Public Class xmlValue
        Private _Name As String
        Private _Value As String
        Public dtaIdentifier As enumDtaIdentifier = enumDtaIdentifier.None

        Public Sub New()

            _Name = ""
            _Value = ""
        End Sub


        Public Property Value As String
            Get
                Dim tmpValue As String

                ' The raw value stays stored and is transliterated on each read: "&" becomes "-",
                ' German umlauts and ß are spelled out, grave and acute marks are dropped, and è/é
                ' become e. Example: "Müller & Söhne" reads as "Mueller - Soehne". The getter
                ' calls Replace on the stored string, so Value must not be set to Nothing.
                tmpValue = _Value.Replace("&", "-").Replace("Ä", "Ae").Replace("ä", "ae").Replace("Ü", "Ue").Replace("ü", "ue").Replace("Ö", "Oe").Replace("ö", "oe").Replace("ß", "ss").Replace("`", "").Replace("´", "").Replace("è", "e").Replace("é", "e")

                Return tmpValue
            End Get
            Set(value As String)
                _Value = value
            End Set
        End Property

        Public Property Name As String
            Get
                Return _Name
            End Get
            Set(value As String)
                _Name = value
            End Set
        End Property


        ''' <summary>
        ''' Only the instructed-amount element carries a currency attribute, fixed to EUR: Name
        ''' "InstdAmt" gives &lt;InstdAmt Ccy="EUR"&gt;, and any other name, such as "Amt", gives
        ''' &lt;Amt&gt;.
        ''' </summary>
        Public ReadOnly Property StartTag As String
            Get
                If _Name = "InstdAmt" Then
                    Return "<" & _Name & " Ccy=""EUR"">"
                Else
                    Return "<" & _Name & ">"
                End If

            End Get
        End Property

        Public ReadOnly Property EndTag As String
            Get
                ' The closing tag is built from the same _Name, so StartTag and EndTag always pair
                ' up; the currency attribute appears only in the start tag.
                Return "</" & _Name & ">"

            End Get
        End Property
    End Class

    ''' <summary>
    ''' Root of a SEPA document. Start opens the Document element with the ISO 20022 namespace, and
    ''' End closes it.
    ''' </summary>
    Public Class clsSEPA
        Public Comment As String = ""
        Public [Global] As String = "<?xml version=""1.0"" encoding=""UTF-8""?>"
        Public Start As String = ""
        Public [End] As String = "</Document>"
        Public clsSEPAHeader As clsSEPAHeader
        Public clsSEPAGroup_CORE_RCUR As clsSEPAGroup
        Public clsSEPAGroup_CORE_FNAL As clsSEPAGroup
        Public clsSEPAGroup_CORE_OOFF As clsSEPAGroup
        Public clsSEPAGroup_B2B_RCUR As clsSEPAGroup
        Public clsSEPAGroup_B2B_FNAL As clsSEPAGroup
        Public clsSEPAGroup_B2B_OOFF As clsSEPAGroup

        Public Sub New(isCredit As Boolean, batch As Boolean)
            If isCredit Then
                ' Credit transfers use the pain.001.001.03 namespace and direct debits use
                ' pain.008.001.02. Start already includes an XML declaration, separate from the
                ' Global field.
                Start = "<?xml version=""1.0"" encoding=""utf-8""?><Document xmlns=""urn:iso:std:iso:20022:tech:xsd:pain.001.001.03"">"
            Else
                Start = "<?xml version=""1.0"" encoding=""utf-8""?><Document xmlns=""urn:iso:std:iso:20022:tech:xsd:pain.008.001.02"">"
            End If
            clsSEPAHeader = New clsSEPAHeader(isCredit)
            ' Creates six groups, one for each pairing of CORE or B2B with the RCUR, FNAL and OOFF
            ' sequence types. All six are built the same way here: each keeps the default local
            ' instrument "CORE", and nothing in this class sets a sequence type.
            clsSEPAGroup_CORE_RCUR = New clsSEPAGroup(isCredit, batch)
            clsSEPAGroup_CORE_FNAL = New clsSEPAGroup(isCredit, batch)
            clsSEPAGroup_CORE_OOFF = New clsSEPAGroup(isCredit, batch)
            clsSEPAGroup_B2B_RCUR = New clsSEPAGroup(isCredit, batch)
            clsSEPAGroup_B2B_FNAL = New clsSEPAGroup(isCredit, batch)
            clsSEPAGroup_B2B_OOFF = New clsSEPAGroup(isCredit, batch)
        End Sub
    End Class
    Public Class clsSEPAHeader
        Public MessageRoot As New xmlValue

        Public GroupHeader__1_0 As New xmlValue With {.Name = "GrpHdr"}
        Public MessageIdentification__1_1 As New xmlValue With {.Name = "MsgId"}
        Public CreationDateTime__1_2 As New xmlValue With {.Name = "CreDtTm"}
        ''' <summary>
        ''' The transaction count starts at "0", so an empty file still has a valid count. The
        ''' control sum has no default value.
        ''' </summary>
        Public NumberOfTransactions__1_6 As New xmlValue With {.Name = "NbOfTxs", .Value = "0"}
        Public ControlSum__1_7 As New xmlValue With {.Name = "CtrlSum"}
        Public InitiatingParty__1_8 As New xmlValue With {.Name = "InitgPty"}
        Public Name__1_8__9_1_0 As New xmlValue With {.Name = "Nm"}

        Public Sub New(isCredit As Boolean)
            If isCredit Then
                ' Picks the message root element: customer credit transfer initiation or customer
                ' direct debit initiation.
                MessageRoot.Name = "CstmrCdtTrfInitn"
            Else
                MessageRoot.Name = "CstmrDrctDbtInitn"

            End If

        End Sub


    End Class

    ''' <summary>
    ''' One payment-information block. The constructor fills in the element names that depend on the
    ''' payment direction, and the other names are fixed at their declarations.
    ''' </summary>
    Public Class clsSEPAGroup
        Public PaymentInformation__2_0 As New xmlValue With {.Name = "PmtInf"}
        Public PaymentInformationIdentification__2_1 As New xmlValue With {.Name = "PmtInfId"}
        Public PaymentMethod__2_2 As New xmlValue With {.Name = "PmtMtd"}
        Public BatchBooking__2_3 As New xmlValue With {.Name = "BtchBookg"}
        Public NumberOfTransactions__2_4 As New xmlValue With {.Name = "NbOfTxs"}
        Public ControlSum__2_5 As New xmlValue With {.Name = "CtrlSum"}
        Public PaymentTypeInformation__2_6 As New xmlValue With {.Name = "PmtTpInf"}
        Public ServiceLevel__2_8 As New xmlValue With {.Name = "SvcLvl"}
        Public Code__2_9 As New xmlValue With {.Name = "Cd", .Value = "SEPA"}
        Public LocalInstrument__2_11 As New xmlValue With {.Name = "LclInstrm"}
        Public Code__2_12 As New xmlValue With {.Name = "Cd", .Value = "CORE"}
        Public SequenceType__2_14 As New xmlValue With {.Name = "SeqTp"}
        Public RequestedCollectionDate__2_18 As New xmlValue
        Public Creditor__2_19 As New xmlValue
        Public Name__2_19__9_1_0 As New xmlValue With {.Name = "Nm"}
        Public PostalAddress__2_19__9_1_1 As New xmlValue With {.Name = "PstlAdr"}
        Public Country__2_19__9_1_10 As New xmlValue With {.Name = "Ctry"}
        Public AddressLine__2_19__9_1_11 As New xmlValue With {.Name = "AdrLine"}
        Public CreditorAccount__2_20 As New xmlValue
        Public Identification__2_20__1_1_0 As New xmlValue With {.Name = "Id"}
        Public IBAN__2_20__1_1_1 As New xmlValue With {.Name = "IBAN"}
        Public CreditorAgent__2_21 As New xmlValue
        Public FinancialInstitutionIdentification__2_21__6_1_0 As New xmlValue With {.Name = "FinInstnId"}
        Public BIC__2_21__6_1_1 As New xmlValue With {.Name = "BIC"}
        Public ChargeBearer__2_24 As New xmlValue With {.Name = "ChrgBr", .Value = "SLEV"}
        Public CreditorSchemeIdentification__2_27 As New xmlValue With {.Name = "CdtrSchmeId"}
        Public Identification__2_27__9_1_12 As New xmlValue With {.Name = "Id"}
        Public PrivatIdentification__2_27__9_1_21 As New xmlValue With {.Name = "PrvtId"}
        Public Other__2_27__9_1_27 As New xmlValue With {.Name = "Othr"}
        Public Identification__2_27__9_1_28 As New xmlValue With {.Name = "Id"}
        Public SchemeName__2_27__9_1_29 As New xmlValue With {.Name = "SchmeNm"}
        Public Proprietary__2_27__9_1_30 As New xmlValue With {.Name = "Prtry", .Value = "SEPA"}


        ''' <summary>
        ''' Left as Nothing until something assigns an array, so code that reads it must check for
        ''' Nothing first.
        ''' </summary>
        Public clsSEPAData() As clsSEPAData


        Public Sub New(isCredit As Boolean, batch As Boolean)
            If isCredit Then
                ' In a credit transfer the party in the payment-information block pays the money,
                ' so the creditor-named fields are given debtor tags (Dbtr, DbtrAcct, DbtrAgt) and
                ' an execution-date tag. The direct-debit branch keeps the creditor tags and uses
                ' a collection-date tag.
                PaymentMethod__2_2.Value = "TRF"
                If batch = True Then
                    ' BtchBookg is written as the lowercase XML boolean literal "true" or "false".
                    BatchBooking__2_3.Value = "true"
                Else
                    BatchBooking__2_3.Value = "false"
                End If
                RequestedCollectionDate__2_18.Name = "ReqdExctnDt"
                Creditor__2_19.Name = "Dbtr"
                CreditorAccount__2_20.Name = "DbtrAcct"
                CreditorAgent__2_21.Name = "DbtrAgt"
            Else
                PaymentMethod__2_2.Value = "DD"
                If batch = True Then
                    BatchBooking__2_3.Value = "true"
                Else
                    BatchBooking__2_3.Value = "false"
                End If
                RequestedCollectionDate__2_18.Name = "ReqdColltnDt"
                Creditor__2_19.Name = "Cdtr"
                CreditorAccount__2_20.Name = "CdtrAcct"
                CreditorAgent__2_21.Name = "CdtrAgt"
            End If
        End Sub
    End Class

    ''' <summary>
    ''' One transaction inside a payment-information block. The counterparty fields mirror the roles
    ''' in clsSEPAGroup: in a credit transfer the counterparty is the creditor, and in a direct
    ''' debit it is the debtor.
    ''' </summary>
    Public Class clsSEPAData
        ''' <summary>
        ''' -1 means no incoming payment record is linked.
        ''' </summary>
        Public IncomingPaymentIdKey As Long = -1

        Public DirectDebitTransactionInformation__2_28 As New xmlValue  'important: Name must be request depending enteered!
        Public PaymentIdentification__2_29 As New xmlValue With {.Name = "PmtId"}
        Public EndToEndIdentification__2_31 As New xmlValue With {.Name = "EndToEndId"}
        Public Amount__2_37 As New xmlValue With {.Name = "Amt"}
        Public InstructedAmount__2_44 As New xmlValue With {.Name = "InstdAmt"}
        Public DirectDebitTransaction__2_46 As New xmlValue With {.Name = "DrctDbtTx"}
        Public MandateRelatedInformation__2_47 As New xmlValue With {.Name = "MndtRltdInf"}
        Public MandateIdentification__2_48 As New xmlValue With {.Name = "MndtId"}
        Public DateOfSignature__2_49 As New xmlValue With {.Name = "DtOfSgntr"}
        Public AmendmentIndicator__2_50 As New xmlValue With {.Name = "AmdmntInd", .Value = "false"}
        Public AmendmentInformationDetails__2_51 As New xmlValue With {.Name = "AmdmntInfDtls"}
        Public ElectronicSignature__2_62 As New xmlValue With {.Name = "ElctrncSgntr"}
        Public CreditorSchemeIdentification__2_66 As New xmlValue With {.Name = "CdtrSchmeId"}
        Public DebtorAgent__2_70 As New xmlValue  'important: Name must be request depending enteered!
        Public FinancialInstitutionIdentification__2_70__6_1_0 As New xmlValue With {.Name = "FinInstnId"}
        Public BIC__2_70__6_1_1 As New xmlValue With {.Name = "BIC"}
        Public Debtor__2_72 As New xmlValue
        Public Name__2_72__9_1_0 As New xmlValue With {.Name = "Nm"}
        Public PostalAddress__2_72__9_1_1 As New xmlValue With {.Name = "PstlAdr"}
        Public Country__2_72__9_1_10 As New xmlValue With {.Name = "Ctry"}
        Public AddressLine__2_72__9_1_11 As New xmlValue With {.Name = "AdrLine"}
        Public DebtorAccount__2_73 As New xmlValue
        Public Identification__2_73__1_1_0 As New xmlValue With {.Name = "Id"}
        Public IBAN__2_73__1_1_1 As New xmlValue With {.Name = "IBAN"}
        Public Purpose__2_76 As New xmlValue With {.Name = "Purp"}
        Public Code__2_77 As New xmlValue With {.Name = "Cd"}
        Public RemittanceInformation__2_88 As New xmlValue With {.Name = "RmtInf"}
        Public Unstructured__2_89 As New xmlValue With {.Name = "Ustrd"}

        ''' <summary>
        ''' The only constructor, so every instance has its direction-dependent tag names set.
        ''' Mandate and direct-debit fields keep their names whatever the direction.
        ''' </summary>
        Public Sub New(isCredit As Boolean)
            If isCredit Then
                DirectDebitTransactionInformation__2_28.Name = "CdtTrfTxInf"
                DebtorAgent__2_70.Name = "CdtrAgt"
                Debtor__2_72.Name = "Cdtr"
                DebtorAccount__2_73.Name = "CdtrAcct"
            Else
                DirectDebitTransactionInformation__2_28.Name = "DrctDbtTxInf"
                DebtorAgent__2_70.Name = "DbtrAgt"
                Debtor__2_72.Name = "Dbtr"
                DebtorAccount__2_73.Name = "DbtrAcct"
            End If
        End Sub
    End Class

    Partial Public Class clsDTAUS

        ''' <summary>
        ''' The two flags are stored separately so that each setter can rebuild clsSEPA using the
        ''' current value of the other flag.
        ''' </summary>
        Private _isCredit As Boolean = False
        Private _batch As Boolean = False

        Public IdKey As Long = -1
        Public AccountingDate As clsCSDate
        Public DtaIdentifier As enumDtaIdentifier = enumDtaIdentifier.None
        Private _dtaData As String = ""
        Private _sepaData As String = ""
        Public clsDTAUSHeader As New clsDataOutputDTAUS0Header
        Public clsDTAUSData() As clsDataOutputDTAUS0Data
        Public clsDTAUSFooter As New clsDataOutputDTAUS0Footer
        ''' <summary>
        ''' Defaults to a non-batch direct-debit structure until isCredit or batch is assigned.
        ''' </summary>
        Public clsSEPA As New clsSEPA(False, False)

        Public Property isCredit As Boolean
            Get
                Return _isCredit
            End Get
            Set(value As Boolean)
                _isCredit = value
                ' Replaces the whole SEPA tree, discarding any header, group or transaction values
                ' already filled in. Set isCredit and batch before filling in SEPA data.
                clsSEPA = New clsSEPA(_isCredit, _batch)
            End Set
        End Property

        Public Property batch As Boolean
            Get
                Return _batch
            End Get
            Set(value As Boolean)
                _batch = value
                clsSEPA = New clsSEPA(_isCredit, _batch)
            End Set
        End Property

        Public Shared Function getSqlFieldsString(tmpPrefixNoPoint As String) As String
            ' Produces four columns, each aliased to "prefix.column" in brackets. Example: prefix
            ' "d" gives "d.Dta_IdKey AS [d.Dta_IdKey], ...". The result ends with ", " so that
            ' more columns can be appended.
            getSqlFieldsString = CStr(tmpPrefixNoPoint & ".Dta_IdKey AS [" & tmpPrefixNoPoint & ".Dta_IdKey], " &
                                      tmpPrefixNoPoint & ".Dta_BuchungDatum AS [" & tmpPrefixNoPoint & ".Dta_BuchungDatum], " &
                                      tmpPrefixNoPoint & ".Dta_Kng AS [" & tmpPrefixNoPoint & ".Dta_Kng], " &
                                      tmpPrefixNoPoint & ".Dta_Data AS [" & tmpPrefixNoPoint & ".Dta_Data], ")
        End Function

        Public Shared Function getSqlBlockFieldsString(tmpPrefixNoPoint As String) As String
            ' Block queries use exactly the same column list as single-record queries.
            getSqlBlockFieldsString = getSqlFieldsString(tmpPrefixNoPoint)
        End Function

        Public Overrides Function ToString() As String
            ' AccountingDate must be set before this is called; the result looks like "<date>   -
            ' Id: 42".
            ToString = AccountingDate.ToCSDateString() & "   -   Id: " & IdKey.ToString()
        End Function


        Public Shared Function getDTAUSHeaderFromVolume(value As String) As clsDataOutputDTAUS0Header
            getDTAUSHeaderFromVolume = New clsDataOutputDTAUS0Header

            With getDTAUSHeaderFromVolume

                ' Fixed-width header layout: the field widths 4+1+2+8+8+27+6+4+10+10+47+1 add up
                ' to 128, so value must be at least 128 characters long or Substring throws. Each
                ' field is kept as raw text, including padding.
                .SatzLänge = value.Substring(0, 4)
                .SatzArt = value.Substring(4, 1)
                .Kennzeichen = value.Substring(5, 2)
                .BLZ = value.Substring(7, 8)
                .X30 = value.Substring(15, 8)
                .Kundenname = value.Substring(23, 27)
                .Datum = value.Substring(50, 6)
                .X20 = value.Substring(56, 4)
                .KontoNr = value.Substring(60, 10)
                .ReferenzNr = value.Substring(70, 10)
                .X20Reserve = value.Substring(80, 47)
                .Währungskennzeichen = value.Substring(127, 1)

            End With
        End Function

        Public Shared Function getDTAUSFooterFromVolume(value As String) As clsDataOutputDTAUS0Footer
            getDTAUSFooterFromVolume = New clsDataOutputDTAUS0Footer
            Dim tmpIndexOf1 As Integer

            With getDTAUSFooterFromVolume

                ' The footer is found by searching for its "128E" marker rather than by a fixed
                ' position, so leading data in value is skipped. If the marker is missing, IndexOf
                ' returns -1 and every offset moves one character back.
                tmpIndexOf1 = value.IndexOf("128E")
                .SatzLänge = value.Substring(tmpIndexOf1 + 0, 3)
                .Satzart = value.Substring(tmpIndexOf1 + 3, 1)
                .X20 = value.Substring(tmpIndexOf1 + 4, 5)
                .AnzahlDS = value.Substring(tmpIndexOf1 + 9, 7)
                .SummeDsDM = value.Substring(tmpIndexOf1 + 16, 13)
                .SummeKontoNr = value.Substring(tmpIndexOf1 + 29, 17)
                .SummeBLZ = value.Substring(tmpIndexOf1 + 46, 17)
                ' The euro sum is stored in cents. Example: "0000000012345" becomes 123.45. CDec
                ' throws if this 13-character slice is not numeric.
                .SummeDsEU = CDec(value.Substring(tmpIndexOf1 + 63, 13)) / 100
                ' Takes everything from offset 76 after the anchor to the end of the string.
                ' The string must reach at least that far, or Substring throws.
                .X20Ende = value.Substring(tmpIndexOf1 + 76, value.Length - tmpIndexOf1 - 76)

            End With
        End Function

    End Class
End Class
