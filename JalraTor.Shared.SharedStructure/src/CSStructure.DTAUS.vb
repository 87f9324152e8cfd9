Partial Public Class CSStructure

		Partial Public Class clsDataOutputDTAUS0Data
			' The properties of the fields declared in CSStructure.DTAUSDataOutput.vb.
			Public Property TextschlüsselZusatz() As String
				Get
					' The getter fills in a missing value lazily. When the field is Nothing, it is
					' overwritten with "" before returning, so callers never get Nothing and need
					' no null check. Reading the property also writes the field, so afterwards the
					' field holds "" rather than Nothing.
					If _TextschlüsselZusatz Is Nothing Then _TextschlüsselZusatz = ""
					Return _TextschlüsselZusatz
				End Get
				Set(ByVal Value As String)
					' The setter stores the value exactly as given, with no trimming, padding or
					' length check. Assigning Nothing is allowed and becomes "" only on the next
					' read.
					_TextschlüsselZusatz = Value
				End Set
			End Property
			''' <summary>
			''' This uses the same lazy empty-string pattern. For example, on a fresh instance X20
			''' returns "" and the field holds "" from then on.
			''' </summary>
			Public Property X20() As String
				Get
					If _X20 Is Nothing Then _X20 = ""
					Return _X20
				End Get
				Set(ByVal Value As String)
					_X20 = Value
				End Set
			End Property
			''' <summary>
			''' BetragDM is text and is kept apart from the numeric BetragEU. Nothing in these
			''' properties converts one into the other.
			''' </summary>
			Public Property BetragDM() As String
				Get
					If _BetragDM Is Nothing Then _BetragDM = ""
					Return _BetragDM
				End Get
				Set(ByVal Value As String)
					_BetragDM = Value
				End Set
			End Property
			''' <summary>
			''' BLZ follows the empty-string rule. Any formatting of its content, such as padding to
			''' a width, is left to the code that writes the record.
			''' </summary>
			Public Property BLZ() As String
				Get
					If _BLZ Is Nothing Then _BLZ = ""
					Return _BLZ
				End Get
				Set(ByVal Value As String)
					_BLZ = Value
				End Set
			End Property
			Public Property KontoNr2() As String
				Get
					If _KontoNr2 Is Nothing Then _KontoNr2 = ""
					Return _KontoNr2
				End Get
				Set(ByVal Value As String)
					_KontoNr2 = Value
				End Set
			End Property
			''' <summary>
			''' BetragEU is a Decimal, so it has no null case. An unset instance reads 0, and the
			''' getter does no replacement.
			''' </summary>
			Public Property BetragEU() As Decimal
				Get
					Return _BetragEU
				End Get
				Set(ByVal Value As Decimal)
					' Any Decimal, including negative or fractional values, is stored unchanged.
					' Nothing here rounds it or checks its range.
					_BetragEU = Value
				End Set
			End Property
			Public Property X20Reserve() As String
				Get
					If _X20Reserve Is Nothing Then _X20Reserve = ""
					Return _X20Reserve
				End Get
				Set(ByVal Value As String)
					_X20Reserve = Value
				End Set
			End Property
			''' <summary>
			''' Both name properties and Verwendungszweck accept text of any length. Nothing here
			''' cuts the text to a field width.
			''' </summary>
			Public Property ZahlungspflichtName() As String
				Get
					If _ZahlungspflichtName Is Nothing Then _ZahlungspflichtName = ""
					Return _ZahlungspflichtName
				End Get
				Set(ByVal Value As String)
					_ZahlungspflichtName = Value
				End Set
			End Property
			Public Property X20Ende() As String
				Get
					If _X20Ende Is Nothing Then _X20Ende = ""
					Return _X20Ende
				End Get
				Set(ByVal Value As String)
					_X20Ende = Value
				End Set
			End Property
			Public Property ZahlungsempfängerName() As String
				Get
					If _ZahlungsempfängerName Is Nothing Then _ZahlungsempfängerName = ""
					Return _ZahlungsempfängerName
				End Get
				Set(ByVal Value As String)
					_ZahlungsempfängerName = Value
				End Set
			End Property
			Public Property Verwendungszweck() As String
				Get
					If _Verwendungszweck Is Nothing Then _Verwendungszweck = ""
					Return _Verwendungszweck
				End Get
				Set(ByVal Value As String)
					_Verwendungszweck = Value
				End Set
			End Property
			''' <summary>
			''' Währungskennzeichen is free text with no check against BetragDM or BetragEU. Keeping
			''' it consistent with whichever amount is filled in is up to the caller.
			''' </summary>
			Public Property Währungskennzeichen() As String
				Get
					If _Währungskennzeichen Is Nothing Then _Währungskennzeichen = ""
					Return _Währungskennzeichen
				End Get
				Set(ByVal Value As String)
					_Währungskennzeichen = Value
				End Set
			End Property
			Public Property X20Reserve2() As String
				Get
					If _X20Reserve2 Is Nothing Then _X20Reserve2 = ""
					Return _X20Reserve2
				End Get
				Set(ByVal Value As String)
					_X20Reserve2 = Value
				End Set
			End Property
			''' <summary>
			''' Erweiterungszeichen is stored independently of the Kennzeichen/Text pairs below.
			''' Nothing here updates it when those pairs change.
			''' </summary>
			Public Property Erweiterungszeichen() As String
				Get
					If _Erweiterungszeichen Is Nothing Then _Erweiterungszeichen = ""
					Return _Erweiterungszeichen
				End Get
				Set(ByVal Value As String)
					_Erweiterungszeichen = Value
				End Set
			End Property
			''' <summary>
			''' The six Kennzeichen/Text pairs are separate properties. Filling a
			''' TextErweiterungTeil does not set its matching Kennzeichen, and nothing counts how
			''' many pairs are in use.
			''' </summary>
			Public Property KennzeichenErweiterungTeil1() As String
				Get
					If _KennzeichenErweiterungTeil1 Is Nothing Then _KennzeichenErweiterungTeil1 = ""
					Return _KennzeichenErweiterungTeil1
				End Get
				Set(ByVal Value As String)
					_KennzeichenErweiterungTeil1 = Value
				End Set
			End Property
			Public Property TextErweiterungTeil1() As String
				Get
					If _TextErweiterungTeil1 Is Nothing Then _TextErweiterungTeil1 = ""
					Return _TextErweiterungTeil1
				End Get
				Set(ByVal Value As String)
					_TextErweiterungTeil1 = Value
				End Set
			End Property
			Public Property KennzeichenErweiterungTeil2() As String
				Get
					If _KennzeichenErweiterungTeil2 Is Nothing Then _KennzeichenErweiterungTeil2 = ""
					Return _KennzeichenErweiterungTeil2
				End Get
				Set(ByVal Value As String)
					_KennzeichenErweiterungTeil2 = Value
				End Set
			End Property
			Public Property TextErweiterungTeil2() As String
				Get
					If _TextErweiterungTeil2 Is Nothing Then _TextErweiterungTeil2 = ""
					Return _TextErweiterungTeil2
				End Get
				Set(ByVal Value As String)
					_TextErweiterungTeil2 = Value
				End Set
			End Property
			Public Property X20Ende2() As String
				Get
					If _X20Ende2 Is Nothing Then _X20Ende2 = ""
					Return _X20Ende2
				End Get
				Set(ByVal Value As String)
					_X20Ende2 = Value
				End Set
			End Property
			Public Property KennzeichenErweiterungTeil3() As String
				Get
					If _KennzeichenErweiterungTeil3 Is Nothing Then _KennzeichenErweiterungTeil3 = ""
					Return _KennzeichenErweiterungTeil3
				End Get
				Set(ByVal Value As String)
					_KennzeichenErweiterungTeil3 = Value
				End Set
			End Property
			Public Property TextErweiterungTeil3() As String
				Get
					If _TextErweiterungTeil3 Is Nothing Then _TextErweiterungTeil3 = ""
					Return _TextErweiterungTeil3
				End Get
				Set(ByVal Value As String)
					_TextErweiterungTeil3 = Value
				End Set
			End Property
			Public Property KennzeichenErweiterungTeil4() As String
				Get
					If _KennzeichenErweiterungTeil4 Is Nothing Then _KennzeichenErweiterungTeil4 = ""
					Return _KennzeichenErweiterungTeil4
				End Get
				Set(ByVal Value As String)
					_KennzeichenErweiterungTeil4 = Value
				End Set
			End Property
			Public Property TextErweiterungTeil4() As String
				Get
					If _TextErweiterungTeil4 Is Nothing Then _TextErweiterungTeil4 = ""
					Return _TextErweiterungTeil4
				End Get
				Set(ByVal Value As String)
					_TextErweiterungTeil4 = Value
				End Set
			End Property
			Public Property KennzeichenErweiterungTeil5() As String
				Get
					If _KennzeichenErweiterungTeil5 Is Nothing Then _KennzeichenErweiterungTeil5 = ""
					Return _KennzeichenErweiterungTeil5
				End Get
				Set(ByVal Value As String)
					_KennzeichenErweiterungTeil5 = Value
				End Set
			End Property
			Public Property TextErweiterungTeil5() As String
				Get
					If _TextErweiterungTeil5 Is Nothing Then _TextErweiterungTeil5 = ""
					Return _TextErweiterungTeil5
				End Get
				Set(ByVal Value As String)
					_TextErweiterungTeil5 = Value
				End Set
			End Property
			Public Property KennzeichenErweiterungTeil6() As String
				Get
					If _KennzeichenErweiterungTeil6 Is Nothing Then _KennzeichenErweiterungTeil6 = ""
					Return _KennzeichenErweiterungTeil6
				End Get
				Set(ByVal Value As String)
					_KennzeichenErweiterungTeil6 = Value
				End Set
			End Property
			Public Property TextErweiterungTeil6() As String
				Get
					If _TextErweiterungTeil6 Is Nothing Then _TextErweiterungTeil6 = ""
					Return _TextErweiterungTeil6
				End Get
				Set(ByVal Value As String)
					_TextErweiterungTeil6 = Value
				End Set
			End Property
			''' <summary>
			''' This last property repeats the pattern. On a fresh object every string property of
			''' this class reads "", while BetragEU reads 0.
			''' </summary>
			Public Property X20Ende3() As String
				Get
					If _X20Ende3 Is Nothing Then _X20Ende3 = ""
					Return _X20Ende3
				End Get
				Set(ByVal Value As String)
					_X20Ende3 = Value
				End Set
			End Property
		End Class

		''' <summary>
		''' The E record (footer) of a DTAUS file: record count and the sums of amounts, account
		''' numbers and bank codes.
		''' </summary>
		Public Class clsDataOutputDTAUS0Footer
			''' <summary>
			''' Unlike the data class, the footer declares its own backing field next to each
			''' property. Each field starts as Nothing and becomes "" on its first read.
			''' </summary>
			Private _SatzLänge As String
			Public Property SatzLänge() As String
				Get
					If _SatzLänge Is Nothing Then _SatzLänge = ""
					Return _SatzLänge
				End Get
				Set(ByVal Value As String)
					' Setting any footer field to Nothing is allowed; the next get turns it into
					' "".
					_SatzLänge = Value
				End Set
			End Property
			Private _Satzart As String
			''' <summary>
			''' The class does not fix Satzart to any value, so whoever builds the footer must set
			''' it.
			''' </summary>
			Public Property Satzart() As String
				Get
					If _Satzart Is Nothing Then _Satzart = ""
					Return _Satzart
				End Get
				Set(ByVal Value As String)
					_Satzart = Value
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
			''' <summary>
			''' AnzahlDS holds the record count as text. Incrementing it needs a conversion by the
			''' caller, and an unset value reads "" rather than "0".
			''' </summary>
			Private _AnzahlDS As String
			Public Property AnzahlDS() As String
				Get
					If _AnzahlDS Is Nothing Then _AnzahlDS = ""
					Return _AnzahlDS
				End Get
				Set(ByVal Value As String)
					_AnzahlDS = Value
				End Set
			End Property
			''' <summary>
			''' SummeDsDM, SummeKontoNr and SummeBLZ are stored strings that the class never
			''' computes from any data records. They stay correct only if the caller updates them as
			''' records are added.
			''' </summary>
			Private _SummeDsDM As String
			Public Property SummeDsDM() As String
				Get
					If _SummeDsDM Is Nothing Then _SummeDsDM = ""
					Return _SummeDsDM
				End Get
				Set(ByVal Value As String)
					_SummeDsDM = Value
				End Set
			End Property
			Private _SummeKontoNr As String
			Public Property SummeKontoNr() As String
				Get
					If _SummeKontoNr Is Nothing Then _SummeKontoNr = ""
					Return _SummeKontoNr
				End Get
				Set(ByVal Value As String)
					_SummeKontoNr = Value
				End Set
			End Property
			Private _SummeBLZ As String
			Public Property SummeBLZ() As String
				Get
					If _SummeBLZ Is Nothing Then _SummeBLZ = ""
					Return _SummeBLZ
				End Get
				Set(ByVal Value As String)
					_SummeBLZ = Value
				End Set
			End Property
			''' <summary>
			''' SummeDsEU is the only numeric field of the footer. It starts at 0 and is not tied to
			''' the BetragEU values of the data records.
			''' </summary>
			Private _SummeDsEU As Decimal
			Public Property SummeDsEU() As Decimal
				Get
					' The value is returned as is; as a value type it needs no null handling.
					Return _SummeDsEU
				End Get
				Set(ByVal Value As Decimal)
					_SummeDsEU = Value
				End Set
			End Property
			''' <summary>
			''' This is the footer's trailing property, with the same read-time replacement of
			''' Nothing by "".
			''' </summary>
			Private _X20Ende As String
			Public Property X20Ende() As String
				Get
					If _X20Ende Is Nothing Then _X20Ende = ""
					Return _X20Ende
				End Get
				Set(ByVal Value As String)
					_X20Ende = Value
				End Set
			End Property
		End Class

End Class
