' Holds one booking row as plain public auto-properties, with no logic or validation. Unset scalar
' properties keep their type defaults: 0, Nothing, Date.MinValue, or the enum member with value 0.
' Each BillInfo and AddInfo property starts with its own new clsAddInfo, so callers can set its
' members without first creating an object.
Imports JalraTor.Shared.SharedStructure.CSInterface.DATEV

Namespace CSInterface.DATEV
''' <summary>
''' Datenstruktur für DATEV Import  von Buchungsstapel
''' </summary>
Public Class clsBookStack


    ''' <summary>
    ''' The constructor is empty; the property initializers below still run whenever an instance is
    ''' created.
    ''' </summary>
    Public Sub New()
    End Sub




    Public Property BelIdKey As Long
    Public Property Umsatz As Double

    ''' <summary>
    ''' Unless assigned, this holds the enum member whose value is 0.
    ''' </summary>
    Public Property SH_KZ As enum_DATEV_BookStack_SollHaben_KZ
    Public Property WKZ_Umsatz As String
    ''' <summary>
    ''' Nothing here links Umsatz, Kurs and BasisUmsatz, so their consistency depends entirely on
    ''' the caller.
    ''' </summary>
    Public Property Kurs As Double
    Public Property BasisUmsatz As Double

    Public Property WKZ_BasisUmsatz As String
    Public Property Konto As String
    Public Property Gegenkonto As String

    ''' <summary>
    ''' BUSKey and BUSchluessel are stored separately; neither is derived from the other.
    ''' </summary>
    Public Property BUSKey As Integer
    Public Property BUSchluessel As String
    ''' <summary>
    ''' An unassigned Belegdatum reads as Date.MinValue, unlike the nullable contract dates further
    ''' down.
    ''' </summary>
    Public Property Belegdatum As Date

    Public Property Belegfeld1 As String
    Public Property Belegfeld2 As String
    Public Property Skonto As Double

    Public Property Buchungstext As String
    Public Property Postensperre As Integer

    Public Property Diverse_Adressnummer As String
    Public Property Geschaeftspartnerbank As Integer

    Public Property Sachverhalt As Integer
    Public Property Zinssperre As enum_DATEV_BookStack_Zinssperre

    Public Property Beleglink As String
    ''' <summary>
    ''' Each slot gets a separate clsAddInfo per booking object, so changing one slot never affects
    ''' another.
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
    Public Property SachverhaltLL As Integer
    Public Property FunktionsergaenzungLL As Integer

    Public Property BU49Hauptfunktionstyp As Integer
    Public Property BU49Hauptfunktionsnummer As Integer
    Public Property BU49Funktionsergaenzung As Integer

    ''' <summary>
    ''' These twenty slots are initialized the same way, one distinct instance each.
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


    Public Property Stueck As Integer
    Public Property Gewicht As Double
    Public Property Firma1 As String
    Public Property Fixation As Short
    Public Property Vertreter As String
    ''' <summary>
    ''' Nothing here means no contract date was given, which stays distinguishable from a real date
    ''' value.
    ''' </summary>
    Public Property Vertragsanfang As Date?
    Public Property Vertragsende As Date?
    Public Property Stelennummer As String

End Class
End Namespace
