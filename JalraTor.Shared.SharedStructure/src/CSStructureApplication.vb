' Declares data types nested in the partial class CSStructure: a filter and serializable contracts
' for protocols made of ordered entries and cross-entry terms, telephone-system interface settings
' with copying and validation, plain export records, and enumerations. The DataContract classes
' hand only their DataMember properties to DataContractSerializer. The settings class pairs its
' values with fixed table and key-column names, and Valid gathers every failed check into one
' Exception message.
Imports System.Runtime.Serialization

Partial Public Class CSStructure

    ''' <summary>
    ''' Filter whose DeliveryIdKeys and Protocol_IdKey start as Nothing.
    ''' </summary>
    Public Class clsFilter_MoreProtocol

        Public Property DeliveryIdKeys As List(Of Long) = Nothing
        Public Property Protocol_IdKey As Long? = Nothing
        ''' <summary>
        ''' Defaults to True, unlike the two members above, which start as Nothing.
        ''' </summary>
        Public Property IsActive As Boolean? = True

    End Class

    ''' <summary>
    ''' Only the DataMember-marked properties take part in DataContractSerializer output.
    ''' </summary>
    <DataContract()> _
    Public Class clsMoreAgentBaseInfo

        <DataMember()> _
        Public Property UserIdKey As Long = -1
        <DataMember()> _
        Public Property UserName As String = ""
        <DataMember()> _
        Public Property CostPlaceID As Long? = Nothing

    End Class

    ''' <summary>
    ''' Protocol header whose Entrys list holds the individual entries.
    ''' </summary>
    <DataContract()> _
    Public Class clsMoreProtocol

        <DataMember()> _
        Public Property IdKey As Long = -1
        <DataMember()> _
        Public Property Main_IdKey As Long = -1
        <DataMember()> _
        Public Property IsActive As Boolean = True

        <DataMember()> _
        Public Property EventType_IdKey As Long = -1
        <DataMember()> _
        Public Property MainAssociation_IdKey As Long?

        <DataMember()> _
        Public Property DeliveryType_IdKey As Long?

        <DataMember()> _
        Public Property SendMail_CurrentActive As Boolean

        ''' <summary>
        ''' DataContractSerializer creates objects without running constructors or property
        ''' initializers, so after deserialization this list is Nothing unless the data contains it.
        ''' </summary>
        <DataMember()> _
        Public Property Entrys As List(Of clsMoreProtocolEntry) = New List(Of clsMoreProtocolEntry)()

    End Class

    ''' <summary>
    ''' One protocol entry, addressed by Index, whose Control properties describe an input control,
    ''' its value range and its dropdown content.
    ''' </summary>
    <DataContract()> _
    Public Class clsMoreProtocolEntry

        <DataMember()> _
        Public Property Index As Integer
        <DataMember()> _
        Public Property DescriptionCheckBox As String
        <DataMember()> _
        Public Property ControlType As enumMOREControlType?
        <DataMember()> _
        Public Property ControlValueAreaType As enumMORERangeType?
        ''' <summary>
        ''' Start and end are both nullable, and no code here checks that start does not exceed end.
        ''' </summary>
        <DataMember()> _
        Public Property ControlValueAreaStart As Integer?
        <DataMember()> _
        Public Property ControlValueAreaEnd As Integer?
        <DataMember()> _
        Public Property ControlValueIsMust As Boolean
        ''' <summary>
        ''' The dropdown entries are held in a single string, not a list.
        ''' </summary>
        <DataMember()> _
        Public Property ControlDropdownEntrys As String

        ''' <summary>
        ''' A parameterless constructor is kept alongside the others so an instance can be created
        ''' with no arguments.
        ''' </summary>
        Public Sub New()
        End Sub

        Public Sub New(Index As Integer)
            Me.Index = Index
        End Sub

        ''' <summary>
        ''' Copies each argument unchanged into the property of the same name, without validation.
        ''' </summary>
        Public Sub New(Index As Integer, DescriptionCheckBox As String, ControlType As enumMOREControlType?, ControlValueAreaType As enumMORERangeType?, ControlValueAreaStart As Integer?, ControlValueAreaEnd As Integer?, ControlValueIsMust As Boolean, ControlDropdownEntrys As String)
            Me.Index = Index
            Me.DescriptionCheckBox = DescriptionCheckBox
            Me.ControlType = ControlType
            Me.ControlValueAreaType = ControlValueAreaType
            Me.ControlValueAreaStart = ControlValueAreaStart
            Me.ControlValueAreaEnd = ControlValueAreaEnd
            Me.ControlValueIsMust = ControlValueIsMust
            Me.ControlDropdownEntrys = ControlDropdownEntrys
        End Sub

    End Class

    ''' <summary>
    ''' Relates the entry at Own_Index to the entry at Foreign_Index by comparing against Value with
    ''' EqualOperator, inside the protocol given by Protocol_IdKey.
    ''' </summary>
    <DataContract()> _
    Public Class clsMoreProtocolTerm

        <DataMember()> _
        Public Property IdKey As Long = -1
        <DataMember()> _
        Public Property Protocol_IdKey As Long
        <DataMember()> _
        Public Property Own_Index As Integer
        <DataMember()> _
        Public Property Foreign_Index As Integer
        <DataMember()> _
        Public Property Value As String
        <DataMember()> _
        Public Property EqualOperator As enumEqualOperator

    End Class

    ''' <summary>
    ''' Settings for the telephone-system interface, with field-by-field copying through Clone and a
    ''' check through Valid.
    ''' </summary>
    Public Class clsStarfaceSettingsElement
        Implements ICloneable

        Public Property clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Returns a fixed string, typed as Object.
        ''' </summary>
        Public ReadOnly Property dbTableName As Object
            Get
                Return "B_KonstantenProgramm_SchnittstelleTelefonanlage"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName As Object
            Get
                Return "KonProgSTA_IdKey"
            End Get
        End Property

        Public Property IdKey As Long = 0
        Public Property URL As String = ""
        Public Property User As String = ""
        Public Property Pass As String = ""
        Public Property AddressBook As String = ""

        Public Property SelectedMobile As Long?
        Public Property SelectedHome As Long?
        Public Property SelectedOffice As Long?

        ''' <summary>
        ''' Copies every value property; strings and nullable Longs need no deeper copy, and
        ''' clsSaveInfo gets its own Clone, or stays Nothing when unset.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone

            Dim i As New clsStarfaceSettingsElement

            i.IdKey = IdKey
            i.URL = URL
            i.User = User
            i.Pass = Pass
            i.AddressBook = AddressBook
            i.SelectedMobile = SelectedMobile
            i.SelectedHome = SelectedHome
            i.SelectedOffice = SelectedOffice

            i.clsSaveInfo = clsSaveInfo?.Clone()

            Return i

        End Function

        ''' <summary>
        ''' Runs every check instead of stopping at the first one. RetEx is set only when a check
        ''' fails and is left untouched on success, so callers should read it only when the result
        ''' is False.
        ''' </summary>
        Public Function Valid(Optional ByRef RetEx As Exception = Nothing) As Boolean

            Dim iRet As Boolean = True

            Dim l As New List(Of String)

            ' The four string properties must not be Nothing, because Trim is called on them;
            ' their defaults are empty strings, and whitespace-only text counts as empty.
            If URL.Trim = "" Then iRet = False : l.Add("URL Fehlerhaft")
            If User.Trim = "" Then iRet = False : l.Add("Benutzer Fehlerhaft")
            If Pass.Trim = "" Then iRet = False : l.Add("Passwort Fehlerhaft")
            If AddressBook.Trim = "" Then iRet = False : l.Add("Adressbuch Fehlerhaft")

            ' With a Nothing value, the "= 0" part yields Nothing, but "Is Nothing" is True, so
            ' the whole condition is True. For example, Nothing fails, 0 fails, and 5 passes.
            If SelectedOffice = 0 Or SelectedOffice Is Nothing Then iRet = False : l.Add("Auswahl für Firmenrufnummer Fehlerhaft")
            If SelectedHome = 0 Or SelectedHome Is Nothing Then iRet = False : l.Add("Auswahl für Privatrufnummer Fehlerhaft")
            If SelectedMobile = 0 Or SelectedMobile Is Nothing Then iRet = False : l.Add("Auswahl für Mobilnummer Fehlerhaft")

            ' Flags equal office and home selections, for example 7 and 7. If either is Nothing,
            ' the comparison yields Nothing, which If treats as false, so only the missing-value
            ' message from above appears.
            If SelectedHome = SelectedOffice Then iRet = False : l.Add("Auswahl für Firmen- und Privatrufnummer Identisch")

            If iRet = False Then

                Dim s As String = ""

                ' Joins the messages with vbNewLine and no trailing break. Two failures give "URL
                ' Fehlerhaft", a line break, then "Benutzer Fehlerhaft".
                For Each li As String In l
                    If s = "" Then
                        s = li
                    Else
                        s = s & vbNewLine & li
                    End If
                Next

                Dim r As New Exception(s)

                RetEx = r

            End If


            Return iRet


        End Function


    End Class

    ''' <summary>
    ''' Contact record made of public fields, with office, mobile and home numbers stored as
    ''' separate strings.
    ''' </summary>
    Public Class StarfaceExportContactElement
        Public ID As String
        Public GUID As String
        Public ContactType As Long
        Public FirstName As String
        Public LastName As String
        Public CompanyName As String
        Public OfficePhoneNumber As String
        Public MobileNumber As String
        Public HomePhoneNumber As String
        Public Additional As String
        Public Street As String
        Public plz As String
        Public City As String
        Public Country As String
        Public EMail As String
        Public Homepage As String

    End Class

    Public Class StarfaceExportComElement

        Public Property ID As Long
        Public Property Name As String

    End Class

    ''' <summary>
    ''' Each instance carries one address with a single communication pair, KomType with KomContent.
    ''' </summary>
    Public Class StarfaceExportDatabaseResult

        Public Adr_IdKey As Long
        Public KD_HptIdKey As Long
        Public Adr_Kng As Long
        Public CompanyName As String
        Public FirstName As String
        Public LastName As String
        Public street As String
        Public plz As String
        Public city As String
        Public country As String
        Public KomType As Long
        Public KomContent As String

    End Class

    ''' <summary>
    ''' Selects gross or net values; the members take the implicit values 0 and 1.
    ''' </summary>
    Public Enum CSCashpointDocumentSalesType
        UseGross
        UseNet
    End Enum

    ''' <summary>
    ''' Obsolete with error set to True, so any use of this structure is a compile error that points
    ''' to clsCSUpdatePublishChangeSet.
    ''' </summary>
    <Obsolete("Bitte clsCSUpdatePublishChangeSet verwende", True)> _
    Public Structure CSUpdatePublishChangeSet

        Public Inserts As List(Of CSStructure.CSSoftwareFile)
        Public Updates As List(Of CSStructure.CSSoftwareFile)
        Public Deletes As List(Of CSStructure.CSSoftwareFile)
        Public Identicals As List(Of CSStructure.CSSoftwareFile)

        Public UploadFileSize As Long

    End Structure

    ''' <summary>
    ''' Short-backed enumeration whose members are numbered out of order and partly implicitly, each
    ''' implicit member taking the previous value plus one.
    ''' </summary>
    Public Enum ConstantEnumeration As Short

        None = 0
        MainType = 1
        Selection = 2
        Group = 3
        Trade = 4
        Department = 5
        [Function] = 6
        ArticleCharacter = 7
        DocumentNote = 8
        CorporationForm = 9
        CostCentre = 10
        ContactPersonType = 11
        Project = 12
        HelpForSale = 13
        Dispatch = 14
        EventType = 15
        State = 16
        DeliveryCondition = 17
        Tour = 18
        ProductType = 19
        MaterialGroup = 20
        PaymentPractice = 21
        Salutation = 22
        SalesTax = 23
        SalesType = 24
        CommunicationType = 25
        Saison = 26

        BackGroundImage = 27
        Comment = 28
        ''' <summary>
        ''' Counting on from Comment = 28, these six members are 29 through 34, directly before
        ''' CustomsTariffNumber = 35.
        ''' </summary>
        StandardBusinessConditions
        Imprint
        PrivacyInfo
        RightOfWithdrawal
        SupportInfo
        ContactInfo

        CustomsTariffNumber = 35

        HolidayGroup = 36
        ''' <summary>
        ''' Implicitly 37.
        ''' </summary>
        Holiday

        [Object] = 38
        FederalState = 39
        VariantType = 40
        [Variant] = 41
        Stock = 42
        PostCodeCity = 43
        PostCodeStreet = 44
        Bank = 45

        Language = 46
        BoilerPlate = 47
        DispatchInfo = 48

        Text = 49
        Image = 50

        ShopStartTemplate = 55
        BonusBoilerplate = 56
        DocumentText = 57
        QuantityUnit = 58

        GoogleShopCategory = 59

        LadenzeileCategory = 201
        EbayCategory = 202

        CreditReason = 203

        MainStatus = 204

        PostCodeCounties = 211
        PostCodeGovernmentDistrict = 212

        FASAccount = 501

        Assortment = 511

        AcdGroup = 51
        AcdRedirection = 52
        Telephony_AudioFile = 53

        ''' <summary>
        ''' Shares the value 101 with [Event] further down, so converting 101 to a name cannot tell
        ''' the two apart.
        ''' </summary>
        Telephony_VoIP_Connection = 101
        Telephony_VoIP_Account = 102
        Telephony_VoIP_PhoneConfig = 103

        MainTypeArticleAllowance = 60

        MailTemplate = 61
        MainTypeArticle_Provision_Agency = 62
        MainTypeArticle_Provision_Agent = 63

        MainTypeObjectFocusBoni = 65

        MainTypeObjectPartner = 66
        MainTypeObjectPartnerMailTemplate = 67
        MainTypeObjectPartnerPackage = 68

        Newsletter = 71
        NewsletterBlackList = 72
        NewsletterWhiteList = 75

        MeansOfProduction = 73
        WorkSteps = 74

        TicketType = 76

        EventTemplate = 77
        MemoTemplate = 78
        ReminderTemplate = 79

        Currency = 81
        Container = 82

        KanBanBoard = 91
        KanBanProcess = 92

        [Event] = 101

        Article = 1001

        ArticleDescriptionChange = 1002

        MainAddress = 1011
        AddressVisitor = 1012
        AddressShipping = 1013
        AddressBilling = 1014
        AddressContactPerson = 1015

    End Enum

    ''' <summary>
    ''' Implicit values: NONE 0, BuildIn 1, Capi 2.
    ''' </summary>
    Public Enum DTMFEngine As Short
        NONE
        BuildIn
        Capi
    End Enum

    ''' <summary>
    ''' Dim fields in a Structure are Public; the Serializable attribute makes this
    ''' binary-serializable.
    ''' </summary>
    <Serializable()> _
    Structure DatenSicherung
        Dim Database As String
        Dim CreateDateTime As DateTime
        Dim Size As Long
        Dim Path As String
    End Structure

    Public Enum DeviceStatus
        Offline = 0
        Online = 1
        InCall = 2
    End Enum

    ''' <summary>
    ''' Pairs a licence string with the raw bytes of its file.
    ''' </summary>
    <Serializable()> _
    Structure LicenceFile
        Dim Licence As String
        Dim File() As Byte
    End Structure

    ''' <summary>
    ''' Every value is implicit from 0, for example InsertDs = 0, ServerSafeMode = 16 and
    ''' READ_BY_ID_VERSION = 19, so inserting a member mid-list shifts every later value.
    ''' </summary>
    Public Enum LogMessageType As Long
        InsertDs
        UpdateDs
        DeleteDs
        KillDs
        LockDs
        UnlockDs
        BackupLicence
        RestoreLicence
        ShrinkLicence
        CreateLicence
        DeleteLicence
        UserLogin
        UserLogout
        ShutdownServer
        UpdateLicence
        CheckIntegrity
        ServerSafeMode
        READ_BY_ID
        READ_BY_FILTER
        READ_BY_ID_VERSION
    End Enum

End Class
