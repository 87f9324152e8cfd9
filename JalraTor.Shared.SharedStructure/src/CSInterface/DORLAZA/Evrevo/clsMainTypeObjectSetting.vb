' Defines the data records for location and license synchronisation: two settings classes stored
' as database items, whose table and key names are preset as defaults, and XML-mapped location and
' customer records. Each settings Clone builds a new instance, copies the plain values and calls
' Clone on each nested object that is present. Standort combines its two nested information
' objects into a cached match text. AmbientKunde and Ansprechpartner replace reference equality
' with a comparison of their fields, and the customer comparison passes the contact comparison on
' to Ansprechpartner.Equals.
Imports CSStructure
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace CSInterface.DORLAZA.Evrevo

    Public Class clsSyncObjectLicenseMainTypeSetting
        Implements iDatabaseItem
        Implements ICloneable


        Public Property IdKey As Long Implements CSStructure.iDatabaseItem.IdKey
        Public Property clsMainType As clsMainType
        Public Property clsMainTypeObjectPartner As clsMainTypeObjectPartner
        Public Property IsActiv As Boolean = True
        Public Property DoCreateNewObjects As Boolean = True
        Public Property Target_License As String
        Public Property Target_Server As String
        Public Property Target_clsMainType As clsMainType
        Public Property clsSaveInfo As clsSaveInfo

        Public Property dbTableName As String = "B_SyncStandortLizenz" Implements iDatabaseItem.dbTableName
        Public Property dbPrimaryFieldName As String = "SyncStandortLizenz_IdKey" Implements iDatabaseItem.dbPrimaryFieldName

        ''' <summary>
        ''' dbTableName and dbPrimaryFieldName are not copied, so the clone carries the default
        ''' table and key names even if the source changed them.
        ''' </summary>
        Public Overloads Function Clone() As Object Implements ICloneable.Clone

            Dim itmClone = New clsSyncObjectLicenseMainTypeSetting

            itmClone.IdKey = Me.IdKey
            ' The null-conditional call leaves the clone's property Nothing when the source has
            ' none, instead of throwing.
            itmClone.clsMainType = Me.clsMainType?.Clone()
            itmClone.clsMainTypeObjectPartner = Me.clsMainTypeObjectPartner?.Clone()
            itmClone.clsSaveInfo = Me.clsSaveInfo?.Clone()

            itmClone.IsActiv = Me.IsActiv

            itmClone.Target_License = Me.Target_License
            itmClone.Target_clsMainType = Me.Target_clsMainType?.Clone()

            itmClone.DoCreateNewObjects = Me.DoCreateNewObjects

            itmClone.Target_Server = Me.Target_Server

            Return itmClone

        End Function

    End Class

    Public Class Standort

        <XmlIgnore>
        <SoapIgnore>
        Private _MatchCode As String = Nothing

        <XmlIgnore>
        <SoapIgnore>
        Public ReadOnly Property MatchCode As String
            Get

                ' The first non-blank result is cached and never rebuilt, so later changes to the
                ' chain or address fields do not reach MatchCode. A blank result is recomputed on
                ' each read. Both nested objects must be set before the first read, or a
                ' NullReferenceException is thrown.
                If String.IsNullOrWhiteSpace(_MatchCode) Then
                    ' Blank parts are dropped before joining, so no double spaces appear: Kette
                    ' "A", Ort "B", an empty Strasse and Hausnummer "5" give "A B 5".
                    _MatchCode = String.Join(" ", {Me.Standortinformation.Kette,
                                  Me.Gebietsinformation.Ort,
                                  Me.Gebietsinformation.Strasse,
                                  Me.Gebietsinformation.Hausnummer}.Where(Function(obj) Not String.IsNullOrWhiteSpace(obj)).Select(Function(obj) obj))
                End If

                Return _MatchCode
            End Get
        End Property


        <XmlAttribute("Standortnummer")>
        Public Property Standortnummer As String

        <XmlElement>
        Public Property Standortinformation As clsStandortinformation

        <XmlElement>
        Public Property Gebietsinformation As clsGebietsinformation

    End Class

    Public Class clsStandortinformation

        Public Property Status As Integer

        ''' <summary>
        ''' XML reads and writes the end date only through this text form, because the nullable
        ''' BeendetDatum is excluded from serialization.
        ''' </summary>
        <XmlElement(ElementName:="BeendetDatum", IsNullable:=True)>
        Public Property BeendetDatumText As String
            Get
                If Me.BeendetDatum.HasValue Then
                    ' An empty date is written as Nothing, which IsNullable turns into an xsi:nil
                    ' element instead of leaving the element out.
                    Return Me.BeendetDatum.Value.ToString("yyyy-MM-dd")
                Else
                    Return Nothing
                End If
            End Get
            Set(value As String)
                If Not String.IsNullOrWhiteSpace(value) Then
                    Dim intBeendetDatum As Date
                    ' TryParse uses the current culture. Text it cannot parse clears the date
                    ' instead of raising an error, so bad input reads the same as a missing date.
                    If System.DateTime.TryParse(value, intBeendetDatum) Then
                        Me.BeendetDatum = intBeendetDatum
                    Else
                        Me.BeendetDatum = Nothing
                    End If
                Else
                    Me.BeendetDatum = Nothing
                End If
            End Set
        End Property

        <XmlIgnore>
        <SoapIgnore>
        Public Property BeendetDatum As Date?

        Public Property ExterneStandortNr As String
        Public Property StandortName As String
        Public Property Lokalisierung As String
        Public Property Mindestverkaufspreis As String
        Public Property Netz As String
        Public Property Partner As String
        Public Property Kette As String

    End Class

    Public Class clsGebietsinformation
        Public Property Strasse As String
        Public Property Hausnummer As String
        Public Property PLZ As String
        Public Property Ort As String
        Public Property Bundesland As String
    End Class

    Public Class clsEvrevoSyncObjectMainTypeSetting
        Implements iDatabaseItem
        Implements ICloneable


        Public Property IdKey As Long Implements CSStructure.iDatabaseItem.IdKey
        Public Property clsMainType As clsMainType
        Public Property IsActiv As Boolean = True
        ''' <summary>
        ''' Net starts as an empty string and Partner as Nothing, so a new instance tells the two
        ''' apart, and Clone keeps those values.
        ''' </summary>
        Public Property Net As String = String.Empty
        Public Property Partner As String = Nothing
        Public Property clsSaveInfo As clsSaveInfo

        Public Property dbTableName As String = "B_EvrevoSyncStandort" Implements iDatabaseItem.dbTableName
        Public Property dbPrimaryFieldName As String = "EvrevoSyncStandort_IdKey" Implements iDatabaseItem.dbPrimaryFieldName

        Public Overloads Function Clone() As Object Implements ICloneable.Clone

            Dim itmClone = New clsEvrevoSyncObjectMainTypeSetting
            itmClone.IdKey = Me.IdKey
            itmClone.clsMainType = Me.clsMainType?.Clone()
            itmClone.clsSaveInfo = Me.clsSaveInfo?.Clone()
            itmClone.IsActiv = Me.IsActiv
            itmClone.Net = Me.Net
            itmClone.Partner = Me.Partner

            Return itmClone

        End Function


    End Class

    Public Class AmbientKunde

        Public Property Kundennummer As String
        <XmlElement(IsNullable:=True)>
        Public Property Ansprechpartner As Ansprechpartner
        <XmlElement(IsNullable:=True)>
        Public Property Besucheradresse As Adresse
        <XmlElement(IsNullable:=True)>
        Public Property Rechnungsadresse As Adresse

        Public Overrides Function Equals(obj As Object) As Boolean

            ' Reference equality is the fallback result: Nothing and objects of other types give
            ' False, and the same instance gives True.
            Dim blnEquals As Boolean = MyBase.Equals(obj)

            If obj Is Nothing Then Return blnEquals

            If TypeOf obj Is AmbientKunde Then
                blnEquals = True
                With DirectCast(obj, AmbientKunde)
                    ' String.Equals is ordinal and case-sensitive, and two Nothing values count as
                    ' equal.
                    If Not String.Equals(Me.Kundennummer, .Kundennummer) Then blnEquals = False
                    ' Object.Equals calls Ansprechpartner's own Equals, so two contacts are
                    ' compared field by field rather than by reference.
                    If Not Object.Equals(Me.Ansprechpartner, .Ansprechpartner) Then blnEquals = False
                    If Not Object.Equals(Me.Besucheradresse, .Besucheradresse) Then blnEquals = False
                    If Not Object.Equals(Me.Rechnungsadresse, .Rechnungsadresse) Then blnEquals = False
                End With
            End If

            Return blnEquals

        End Function

    End Class

    Public Class Ansprechpartner
        Public Property Anrede As String
        Public Property Vorname As String
        Public Property Nachname As String
        Public Property Firma As String

        Public Overrides Function Equals(obj As Object) As Boolean

            ' The fallback works the same way as in AmbientKunde: Nothing or another type yields
            ' False.
            Dim blnEquals As Boolean = MyBase.Equals(obj)

            If obj Is Nothing Then Return blnEquals

            If TypeOf obj Is Ansprechpartner Then
                blnEquals = True
                With DirectCast(obj, Ansprechpartner)
                    ' Only salutation, first name and last name are compared, so two contacts that
                    ' differ only in Firma count as equal.
                    If Not String.Equals(Me.Anrede, .Anrede) Then blnEquals = False
                    If Not String.Equals(Me.Vorname, .Vorname) Then blnEquals = False
                    If Not String.Equals(Me.Nachname, .Nachname) Then blnEquals = False
                End With
            End If

            Return blnEquals
        End Function

    End Class


End Namespace
