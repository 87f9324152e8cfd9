' Data-transfer classes for customer records and the criteria used to select them. CustomerData,
' with its lists of ProtocolEntry and ImageEntry, is shaped for XmlSerializer: internal keys and
' raw name parts are hidden with XmlIgnore, and each exported property gets its XML element name
' from XmlElement. Two agent full-name properties are computed from hidden first- and last-name
' fields when the object is serialized. The two filter classes only carry criteria and hold no
' logic.
Imports System.Xml.Serialization
Imports CSStructure

Namespace CSInterface.Wolf

#Region "Filter"
    ''' <summary>
    ''' Search criteria for customer lists.
    ''' </summary>
    Public Class clsFilter_Customer
        Public Property CostCentreIdKey As Long

        ''' <summary>
        ''' The select definitions are created eagerly, so callers can set their members without a
        ''' null check. The range properties below start as Nothing.
        ''' </summary>
        Public Property Distributor As New clsSQLSelectDefinition
        Public Property Agent As New clsSQLSelectDefinition
        Public Property Association As New clsSQLSelectDefinition
        Public Property State As New clsSQLSelectDefinition

        ''' <summary>
        ''' Nullable, so Nothing stays distinct from an explicit False.
        ''' </summary>
        Public Property DistributorActive As Boolean? = Nothing
        Public Property Active As Boolean? = Nothing

        Public Property SalesArea As clsFilterAkvieRange
        Public Property SalesAreaCovered As clsFilterAkvieRange
        Public Property SalesAreaOther1 As clsFilterAkvieRange
        Public Property SalesAreaOther2 As clsFilterAkvieRange
        Public Property PostCode As String = Nothing

        ''' <summary>
        ''' Each period bound can be left Nothing on its own, independent of the WithPeriodSales
        ''' flag.
        ''' </summary>
        Public Property WithPeriodSales As Boolean
        Public Property PeriodSalesSumFrom As Date?
        Public Property PeriodSalesSumTo As Date?
        Public Property PeriodSalesSumValueFrom As Decimal?
        Public Property PeriodSalesSumValueTo As Decimal?

    End Class
#End Region


    ''' <summary>
    ''' One customer row for XML export. Each exported property uses its XmlElement name rather than
    ''' the property name.
    ''' </summary>
    Public Class CustomerData

        ''' <summary>
        ''' Database keys are marked XmlIgnore and SoapIgnore, so they stay in memory but never
        ''' reach the serialized output.
        ''' </summary>
        <XmlIgnore>
        <SoapIgnore>
        Public Property IdKey As Long

        <XmlIgnore>
        <SoapIgnore>
        Public Property Distributer_IdKey As Long

        <XmlElement(ElementName:="Lieferant")>
        Public Property Distributor As String

        <XmlElement(ElementName:="Kundennummer")>
        Public Property CustomerNumer As String

        <XmlElement(ElementName:="Bezeichnung1")>
        Public Property Name1 As String

        <XmlElement(ElementName:="Bezeichnung2")>
        Public Property Name2 As String

        <XmlIgnore>
        <SoapIgnore>
        Public Property Ass_IdKey As Long?

        <XmlElement(ElementName:="Verband1")>
        Public Property Ass_Name1 As String


        <XmlElement(ElementName:="Land")>
        Public Property Country As String

        <XmlElement(ElementName:="PLZ")>
        Public Property Zip As String

        <XmlElement(ElementName:="Ort")>
        Public Property City As String

        <XmlElement(ElementName:="Strasse")>
        Public Property Street As String

        <XmlElement(ElementName:="Hausnummer")>
        Public Property HouseNr As String

        <XmlElement(ElementName:="HausnummerZusatz")>
        Public Property HouseNrAdditional As String


        <XmlIgnore>
        <SoapIgnore>
        Public Property Agent_FirstName As String

        <XmlIgnore>
        <SoapIgnore>
        Public Property Agent_LastName As String

        'https://stackoverflow.com/questions/57371919/vb-net-solve-xmlserialize-with-properties-unknownattribute

        'https://stackoverflow.com/questions/40336260/how-to-exclude-properties-from-xmlserializer
        <XmlElement(ElementName:="Vertreter")>
        Public Property Agent_FullName As String
            Get
                ' Builds the name from the two hidden fields. With both set it returns "Last,
                ' First", so first X and last Y give "Y, X". With only one set it returns that one
                ' alone, and with neither it returns an empty string. Whitespace-only values count
                ' as absent. The empty setter exists because XmlSerializer only writes properties
                ' that have both accessors, and any value read back from XML is dropped.
                Dim _Result As String = String.Empty
                If Not String.IsNullOrWhiteSpace(Agent_FirstName) AndAlso
                    Not String.IsNullOrWhiteSpace(Agent_LastName) Then
                    _Result = String.Format("{1}, {0}", Agent_FirstName, Agent_LastName)
                ElseIf Not String.IsNullOrWhiteSpace(Agent_FirstName) AndAlso
                    String.IsNullOrWhiteSpace(Agent_LastName) Then
                    _Result = Agent_FirstName
                ElseIf String.IsNullOrWhiteSpace(Agent_FirstName) AndAlso
                    Not String.IsNullOrWhiteSpace(Agent_LastName) Then
                    _Result = Agent_LastName
                End If
                Return _Result
            End Get
            Set(value As String)
            End Set
        End Property

        ''' <summary>
        ''' The rhythm start is hidden from XML, while the rhythm and the next planned visit are
        ''' exported.
        ''' </summary>
        <XmlIgnore>
        <SoapIgnore>
        Public Property VisitRhythmStart As Date?
        <XmlElement(ElementName:="BSR")>
        Public Property VisitRhythm As Integer?

        <XmlElement(ElementName:="NaechsterGeplanterBesuch")>
        Public Property NextPlantVisit As Date?

        '######################### letzter Besuch ######################################################

        <XmlElement(ElementName:="letzterBesuchstag")>
        Public Property LastVisit_Date As Date?

        ''' <summary>
        ''' These two carry XmlIgnore without SoapIgnore, so SOAP-encoded serialization, which reads
        ''' SoapIgnore, would still include them.
        ''' </summary>
        <XmlIgnore>
        Public Property LastVisit_Agent_FirstName As String
        <XmlIgnore>
        Public Property LastVisit_Agent_LastName As String

        <XmlElement(ElementName:="BesuchDruch")>
        Public Property LastVisit_AgentFullName As String
            Get
                ' Same rules as Agent_FullName, applied to the last-visit agent fields, and with
                ' the same no-op setter.
                Dim _Result As String = String.Empty
                If Not String.IsNullOrWhiteSpace(LastVisit_Agent_FirstName) AndAlso
                    Not String.IsNullOrWhiteSpace(LastVisit_Agent_LastName) Then
                    _Result = String.Format("{1}, {0}", LastVisit_Agent_FirstName, LastVisit_Agent_LastName)
                ElseIf Not String.IsNullOrWhiteSpace(LastVisit_Agent_FirstName) AndAlso
                    String.IsNullOrWhiteSpace(LastVisit_Agent_LastName) Then
                    _Result = LastVisit_Agent_FirstName
                ElseIf String.IsNullOrWhiteSpace(LastVisit_Agent_FirstName) AndAlso
                    Not String.IsNullOrWhiteSpace(LastVisit_Agent_LastName) Then
                    _Result = LastVisit_Agent_LastName
                End If
                Return _Result
            End Get
            Set(value As String)
            End Set
        End Property

        <XmlElement(ElementName:="Ansprechpartner")>
        Public Property LastVisit_ContactPerson As String

        <XmlElement(ElementName:="Berichtsnotiz")>
        Public Property LastVisit_Note As String

        ''' <summary>
        ''' Because XmlElement sits on a List, each entry is written as a repeated element with no
        ''' wrapper element. The list starts as Nothing until it is assigned.
        ''' </summary>
        <XmlElement(ElementName:="Besuchsfragen")>
        Public Property LastVisit_Protocol As List(Of ProtocolEntry)


        <XmlElement(ElementName:="Bilder")>
        Public Property LastVisit_Images As List(Of ImageEntry)


    End Class

    ''' <summary>
    ''' One visit question with every answer field present side by side. Index is kept out of the
    ''' XML.
    ''' </summary>
    Public Class ProtocolEntry

        <XmlIgnore>
        <SoapIgnore>
        Public Property Index As Integer

        <XmlElement(ElementName:="Frage")>
        Public Property Title As String

        <XmlElement(ElementName:="AntwortArt")>
        Public Property Context_Type As enumContextType

        <XmlElement(ElementName:="AntwortText")>
        Public Property Context_Text As String

        ''' <summary>
        ''' Not nullable, so it is always written as true or false.
        ''' </summary>
        <XmlElement(ElementName:="AntwortBoolean")>
        Public Property Context_IsChecked As Boolean

        <XmlElement(ElementName:="AntwortBinaryUrl")>
        Public Property Context_ImagePath As String

    End Class

    Public Class ImageEntry
        <XmlElement(ElementName:="BinaryUrl")>
        Public Property ImagePath As String

    End Class


    ''' <summary>
    ''' Criteria holding a single distributor key.
    ''' </summary>
    Public Class clsFilter_DistributorCustomerData

        Public Property Distributor_IdKey As Long

    End Class


End Namespace
