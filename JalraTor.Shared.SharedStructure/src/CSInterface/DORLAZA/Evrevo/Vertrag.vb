Namespace CSInterface.DORLAZA.Evrevo
''' <summary>
''' Confirmation entry for one contract. Status stays 0 unless it is set.
''' </summary>
Public Class SyncContracts

    ''' <summary>
    ''' Die vergebene ID (Vom Verlag), da die eigentliche id als extra Parameter im Aufruf mit der Bestätigung übergeben wird
    ''' </summary>
    Public Property IDContractIntern As String

    ''' <summary>
    ''' Der Status der Bestätigung
    ''' </summary>
    Public Property Status As Integer = 0
End Class
End Namespace


Namespace CSInterface.DORLAZA.Evrevo
''' <summary>
''' Contract as exchanged in XML. Each property name is its element name unless an XmlElement
''' attribute gives another, so renaming a property changes the XML.
''' </summary>
Public Class Contract

    ''' <summary>
    ''' Die vergebene ID (Vom Verlag), da die eigentliche id als extra Parameter im Aufruf mit der Bestätigung übergeben wird
    ''' </summary>
    Public Property IDContractIntern As String

    ''' <summary>
    ''' Die Vertrag-ID (vom Fremdsystem)
    ''' </summary>
    Public Property ContractID As String

    ''' <summary>
    ''' Der zuständige Terminierer
    ''' </summary>
    Public Property terminierer As Terminierer

    ''' <summary>
    ''' Bearbeiter
    ''' </summary>
    Public Property vertreter As Vertreter

    ''' <summary>
    ''' 2. Bearbeiter
    ''' </summary>
    Public Property vertreter2 As Vertreter

    ''' <summary>
    ''' Rechnungserstellung JA/NEIN
    ''' </summary>
    Public Property Rechnungserstellung As String

    ''' <summary>
    ''' Zahlungsweise
    ''' </summary>
    Public Property Zahlungsweise As String

    ''' <summary>
    ''' Spotproduktion Ja/nein
    ''' </summary>
    Public Property Spotproduktion As Boolean

    ''' <summary>
    ''' Spotproduktionskosten
    ''' </summary>
    Public Property Spotproduktionkosten As Decimal

    ''' <summary>
    ''' Vertragsverlängerung
    ''' </summary>
    <Xml.Serialization.XmlElement("Vertragsverlängerung")>
    Public Property Vertragsverlaengerung As String

    ''' <summary>
    ''' Der Kunde
    ''' </summary>
    Public Property Kunde As AmbientKunde


    ''' <summary>
    ''' Kept out of the XML. The date travels only as text through Str_DatumEingang.
    ''' </summary>
    <Xml.Serialization.XmlIgnore()>
    Public Property DatumEingang As Nullable(Of Date)
    ''' <summary>
    ''' Writes the date as day.month.year with a two-digit day and month and a four-digit year,
    ''' dropping the time. When the date is Nothing, the element is left out.
    ''' </summary>
    <Xml.Serialization.XmlElement("DatumEingang")>
    Public Property Str_DatumEingang As String
        Get

            If Me.DatumEingang Is Nothing Then
                Return Nothing
            Else
                Return Me.DatumEingang.Value.ToString("dd.MM.yyyy", System.Globalization.CultureInfo.InvariantCulture)
            End If


        End Get
        Set(value As String)
            ' Blank text clears the date instead of keeping the old value.
            If Not String.IsNullOrWhiteSpace(value) Then
                Dim DatumTime As Date

                ' Parsed as day.month.year first, then with the current culture. Text that does not
                ' parse clears the date rather than raising an error.
                If Date.TryParseExact(value, "dd.MM.yyyy", System.Globalization.CultureInfo.InvariantCulture, System.Globalization.DateTimeStyles.None, DatumTime) OrElse Date.TryParse(value, DatumTime) Then
                    Me.DatumEingang = DatumTime
                Else
                    Me.DatumEingang = Nothing
                End If

            Else
                Me.DatumEingang = Nothing

            End If

        End Set

    End Property


    ''' <summary>
    ''' Upselling
    ''' </summary>
    Public Property Upselling As Boolean = False

    ''' <summary>
    ''' Laufzeit des Vertrags in Monaten
    ''' </summary>
    Public Property laufzeit As Integer = 0

    <Xml.Serialization.XmlIgnore()>
    Public Property DatumStart As Nullable(Of Date)
    ''' <summary>
    ''' Same text form and parsing rules as Str_DatumEingang.
    ''' </summary>
    <Xml.Serialization.XmlElement("DatumStart")>
    Public Property Str_DatumStart As String
        Get

            If Me.DatumStart Is Nothing Then
                Return Nothing
            Else
                Return Me.DatumStart.Value.ToString("dd.MM.yyyy", System.Globalization.CultureInfo.InvariantCulture)
            End If


        End Get
        Set(value As String)
            If Not String.IsNullOrWhiteSpace(value) Then
                Dim DatumTime As Date

                If Date.TryParseExact(value, "dd.MM.yyyy", System.Globalization.CultureInfo.InvariantCulture, System.Globalization.DateTimeStyles.None, DatumTime) OrElse Date.TryParse(value, DatumTime) Then
                    Me.DatumStart = DatumTime
                Else
                    Me.DatumStart = Nothing
                End If

            Else
                Me.DatumStart = Nothing

            End If

        End Set
    End Property

    <Xml.Serialization.XmlIgnore()>
    Public Property DatumEnd As Nullable(Of Date)

    ''' <summary>
    ''' Same text form and parsing rules as Str_DatumEingang.
    ''' </summary>
    <Xml.Serialization.XmlElement("DatumEnd")>
    Public Property Str_DatumEnd As String
        Get

            If Me.DatumEnd Is Nothing Then
                Return Nothing
            Else
                Return Me.DatumEnd.Value.ToString("dd.MM.yyyy", System.Globalization.CultureInfo.InvariantCulture)
            End If


        End Get
        Set(value As String)
            If Not String.IsNullOrWhiteSpace(value) Then
                Dim DatumTime As Date

                If Date.TryParseExact(value, "dd.MM.yyyy", System.Globalization.CultureInfo.InvariantCulture, System.Globalization.DateTimeStyles.None, DatumTime) OrElse Date.TryParse(value, DatumTime) Then
                    Me.DatumEnd = DatumTime
                Else
                    Me.DatumEnd = Nothing
                End If

            Else
                Me.DatumEnd = Nothing

            End If
        End Set
    End Property

    ''' <summary>
    ''' Die Bezeichnung
    ''' </summary>
    Public Property Bezeichnung As String

    ''' <summary>
    ''' Die Individuale Vereinbarungen
    ''' </summary>
    Public Property Individualvereinbarungen As Individualvereinbarung()

    ''' <summary>
    ''' Die Standorte
    ''' </summary>
    Public Property Standorte As Standorte()

    ''' <summary>
    ''' Der Downloadlink
    ''' </summary>
    Public Property DownloadLink As String

    ''' <summary>
    ''' Die Branche
    ''' </summary>
    Public Property Branche As Branche

    ''' <summary>
    ''' Written as an Mba element holding its Text.
    ''' </summary>
    Public Property Mba As Mba
End Class
End Namespace
