' Holds one booking record as a flat set of read-write auto-properties, with no methods, so any
' filling, checking or conversion of the values happens in code that uses it. Most members are
' numbers, dates or strings, two use enum_DATEV_BookStack types, and every clsAddInfo member
' starts with its own new instance.
Namespace CSInterface.DATEV
Public Class clsBookIncomingStack
    Public Property BelIdKey As Long
    ''' <summary>
    ''' Umsatz, WKZ_Umsatz, Kurs, BasisUmsatz and WKZ_BasisUmsatz are independent properties;
    ''' nothing here links them, so setting one does not update the others.
    ''' </summary>
    Public Property Umsatz As Double
    Public Property SH_KZ As enum_DATEV_BookStack_SollHaben_KZ
    Public Property WKZ_Umsatz As String
    Public Property Kurs As Double
    Public Property BasisUmsatz As Double
    Public Property WKZ_BasisUmsatz As String
    Public Property Konto As String
    Public Property Gegenkonto As String
    Public Property BUSchluessel As String
    ''' <summary>
    ''' Belegdatum is a plain Date, so a record whose date was never set holds Date's default value
    ''' rather than Nothing.
    ''' </summary>
    Public Property Belegdatum As Date
    Public Property Belegfeld1 As String
    Public Property Belegfeld2 As String
    Public Property Skonto As Double
    Public Property Buchungstext As String
    Public Property Postensperre As Int32
    Public Property Diverse_Adressnummer As String
    Public Property Geschaeftspartnerbank As Int32
    Public Property Sachverhalt As Int32
    Public Property Zinssperre As enum_DATEV_BookStack_Zinssperre
    Public Property Beleglink As String
    ''' <summary>
    ''' BillInfo1 to BillInfo8 each get a separate new clsAddInfo when the record is constructed, so
    ''' reading one gives an object rather than Nothing unless a caller assigns Nothing, and no two
    ''' records share these instances.
    ''' </summary>
    Public Property BillInfo1 As New clsAddInfo
    Public Property BillInfo2 As New clsAddInfo
    Public Property BillInfo3 As New clsAddInfo
    Public Property BillInfo4 As New clsAddInfo
    Public Property BillInfo5 As New clsAddInfo
    Public Property BillInfo6 As New clsAddInfo
    Public Property BillInfo7 As New clsAddInfo
    Public Property BillInfo8 As New clsAddInfo
    Public Property KOST1_Kostenstelle As String
    Public Property KOST2_Kostenstelle As String
    Public Property KOST_Menge As Double
    Public Property EU_Land_UStID As String
    Public Property EU_Steuersatz As Double
    Public Property AbwVersteuerungsart As String
    Public Property SachverhaltLL As Int32
    Public Property FunktionsergaenzungLL As Int32
    Public Property BU49Hauptfunktionstyp As Int32
    Public Property BU49Hauptfunktionsnummer As Int32
    Public Property BU49Funktionsergaenzung As Int32
    ''' <summary>
    ''' AddInfo1 to AddInfo20 follow the same pattern as the BillInfo members: twenty independently
    ''' created clsAddInfo objects per record.
    ''' </summary>
    Public Property AddInfo1 As New clsAddInfo
    Public Property AddInfo2 As New clsAddInfo
    Public Property AddInfo3 As New clsAddInfo
    Public Property AddInfo4 As New clsAddInfo
    Public Property AddInfo5 As New clsAddInfo
    Public Property AddInfo6 As New clsAddInfo
    Public Property AddInfo7 As New clsAddInfo
    Public Property AddInfo8 As New clsAddInfo
    Public Property AddInfo9 As New clsAddInfo
    Public Property AddInfo10 As New clsAddInfo
    Public Property AddInfo11 As New clsAddInfo
    Public Property AddInfo12 As New clsAddInfo
    Public Property AddInfo13 As New clsAddInfo
    Public Property AddInfo14 As New clsAddInfo
    Public Property AddInfo15 As New clsAddInfo
    Public Property AddInfo16 As New clsAddInfo
    Public Property AddInfo17 As New clsAddInfo
    Public Property AddInfo18 As New clsAddInfo
    Public Property AddInfo19 As New clsAddInfo
    Public Property AddInfo20 As New clsAddInfo
    Public Property Stueck As Int32
    Public Property Gewicht As Double
    Public Property Firma1 As String
    Public Property Fixation As Int16
    Public Property Vertreter As String
    ''' <summary>
    ''' Unlike Belegdatum, both contract dates are Nullable, so a missing date is stored as Nothing
    ''' and callers must check HasValue before reading Value.
    ''' </summary>
    Public Property Vertragsanfang As Nullable(Of Date)
    Public Property Vertragsende As Nullable(Of Date)
    Public Property Stelennummer As String
End Class
End Namespace
