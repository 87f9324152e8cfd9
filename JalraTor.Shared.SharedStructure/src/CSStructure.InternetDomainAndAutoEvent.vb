' Holds data classes nested in CSStructure for a contract's internet setup (domain, mail accounts,
' subdomains, sub users, imprint and privacy data), lock and shop records, table field
' definitions, serial port settings and automatic event options. Each Clone here builds a fresh
' instance and copies its fields one by one. Nested objects are copied by calling their own Clone
' rather than by sharing their references. clsMainAgreementInternetInfo ties the internet pieces
' together, and its Clone cascades into each part's own Clone. Item arrays travel next to arrays
' of removed IdKeys, and both keep Nothing as Nothing when cloned.
Imports System.Drawing

Partial Public Class CSStructure

#Region " clsDomain "

    Partial Public Class clsDomain
        Implements System.ICloneable
        ''' <summary>
        ''' Value and string members are assigned directly, while the state, city, linked-main and
        ''' every date object are copied through their own Clone, so editing a date on the copy
        ''' leaves the source untouched. These nested members are dereferenced without a null check,
        ''' so each must be set before Clone is called, or a NullReferenceException is raised.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim myclsDomain As New clsDomain
            With myclsDomain
                .IdKey = IdKey
                .Domainname = Domainname
                .PassWord = PassWord
                .FtpPassword = FtpPassword
                .IP = IP
                .MailServer = MailServer
                .DenicCompany = DenicCompany
                .DenicLastName = DenicLastName
                .DenicFirstName = DenicFirstName
                .clsState_Denic = clsState_Denic.Clone
                .clsCity_Denic = clsCity_Denic.Clone
                .DenicPhone = DenicPhone
                .DenicFax = DenicFax
                .DenicEMail = DenicEMail
                .Link = Link
                .clsMain_LinkDomain = clsMain_LinkDomain.Clone
                .ConstructedBy = ConstructedBy
                .DomainInfo = DomainInfo
                .ServerManagerIgnore = ServerManagerIgnore
                .vhostconf = vhostconf
                .DomainActStart = DomainActStart
                .DomainActInfo = DomainActInfo
                .DomainActOk = DomainActOk
                .DomainNew = DomainNew
                .DomainNewRepeat = DomainNewRepeat
                .clsCSDate_DomainNewDate = clsCSDate_DomainNewDate.Clone
                .DomainNewInfo = DomainNewInfo
                .clsCSDate_DomainNewEndDate = clsCSDate_DomainNewEndDate.Clone
                .DomainNewStatusOK = DomainNewStatusOK
                .DomainKK = DomainKK
                .DomainKKRepeat = DomainKKRepeat
                .clsCSDate_DomainKKDate = clsCSDate_DomainKKDate.Clone
                .DomainKKInfo = DomainKKInfo
                .clsCSDate_DomainKKEndDate = clsCSDate_DomainKKEndDate.Clone
                .DomainKKAuthCode = DomainKKAuthCode
                .DomainKKStatusOK = DomainKKStatusOK
                .DomainExternalKK = DomainExternalKK
                .clsCSDate_DomainExternalKKDate = clsCSDate_DomainExternalKKDate.Clone
                .DomainExternalKKInfo = DomainExternalKKInfo
                .clsCSDate_DomainExternalKKEndDate = clsCSDate_DomainExternalKKEndDate.Clone
                .DomainExternalKKAuthCode = DomainExternalKKAuthCode
                .DomainDelete = DomainDelete
                .DomainDeleteRepeat = DomainDeleteRepeat
                .clsCSDate_DomainDeleteDate = clsCSDate_DomainDeleteDate.Clone
                .DomainDeleteInfo = DomainDeleteInfo
                .clsCSDate_DomainDeleteEndDate = clsCSDate_DomainDeleteEndDate.Clone
                .DomainDeleteStatusOK = DomainDeleteStatusOK
                ' The null-conditional call leaves the copy's clsSaveInfo as Nothing when the
                ' source has none, instead of failing like the nested members above.
                .clsSaveInfo = clsSaveInfo?.Clone
            End With
            Return myclsDomain
        End Function
    End Class

#End Region

#Region " clsDimensions "

    ''' <summary>
    ''' Size in three dimensions with its unit. The unit defaults to Meter and each measure to zero,
    ''' because assigning Nothing to a Decimal gives 0.
    ''' </summary>
    Public Class clsDimensions
        Implements System.ICloneable
        Public UnitOfMeasurement As enumUnitOfMeasurement = enumUnitOfMeasurement.Meter
        Public length As Decimal = Nothing
        Public width As Decimal = Nothing
        Public height As Decimal = Nothing
        ''' <summary>
        ''' Reports whether any measure was entered: it is true as soon as one of the three is above
        ''' zero. For length 0, width 2.5 and height 0 it is True; all zero, or only negative
        ''' values, gives False.
        ''' </summary>
        Public ReadOnly Property Input As Boolean
            Get
                Return length > 0 Or width > 0 Or height > 0
            End Get
        End Property
        ''' <summary>
        ''' The unit and the three Decimal values are value types, so plain assignment makes the
        ''' copy fully independent.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim myClsDimensions As New clsDimensions
            With myClsDimensions
                .UnitOfMeasurement = UnitOfMeasurement
                .length = length
                .width = width
                .height = height
            End With
            Return myClsDimensions
        End Function
    End Class

#End Region

#Region " clsCOM "

    ''' <summary>
    ''' Serial port settings as plain fields typed with the System.IO.Ports enums. Nothing on the
    ''' Long and Handshake fields means 0 and Handshake.None, so a fresh instance has an empty port
    ''' name, zero baud rate and zero data bits until filled in.
    ''' </summary>
    Public Class clsCOM
        Implements System.ICloneable
        Public PortName As String = ""
        Public BaudRate As Long = Nothing
        Public Handshake As System.IO.Ports.Handshake = Nothing
        Public DataBits As Long = Nothing
        Public Parity As System.IO.Ports.Parity = System.IO.Ports.Parity.None
        Public StopBits As System.IO.Ports.StopBits = System.IO.Ports.StopBits.None
        ''' <summary>
        ''' Every member is a string or a value type, so assignment alone yields an independent
        ''' copy.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim clsMyCOM As New clsCOM
            With clsMyCOM
                .PortName = PortName
                .BaudRate = BaudRate
                .Handshake = Handshake
                .DataBits = DataBits
                .Parity = Parity
                .StopBits = StopBits
            End With
            Return clsMyCOM
        End Function
    End Class

#End Region

#Region " SubClass Internet "

    ''' <summary>
    ''' Keeps the array of mail accounts together with an array of IdKey values of removed accounts;
    ''' either array may be Nothing.
    ''' </summary>
    Public Class clsEMailData
        Implements System.ICloneable
        Public clsEMail() As clsEMail
        Public EMail_KilledIdKey() As Long
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim myEMailData As New clsEMailData
            ' Each array goes through CloneList and back to an array only when present. A Nothing
            ' array stays Nothing on the copy rather than becoming an empty one, so code that
            ' tests for Nothing sees the same state on both.
            myEMailData.clsEMail = If(clsEMail IsNot Nothing, CloneList(clsEMail).ToArray, Nothing)
            myEMailData.EMail_KilledIdKey = If(EMail_KilledIdKey IsNot Nothing, CloneList(EMail_KilledIdKey).ToArray, Nothing)
            Return myEMailData
        End Function
    End Class

    ''' <summary>
    ''' Subdomain entries plus the IdKeys of removed ones, cloned the same way as clsEMailData.
    ''' </summary>
    Public Class clsSubDomainData
        Implements System.ICloneable
        Public clsSubDomain() As clsSubDomain
        Public Killed_SubDomain() As Long = Nothing
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim myclsSubDomainData As New clsSubDomainData
            With myclsSubDomainData
                .clsSubDomain = If(clsSubDomain IsNot Nothing, CloneList(clsSubDomain).ToArray, Nothing)
                ' Is Nothing = False evaluates as (Killed_SubDomain Is Nothing) = False, because
                ' Is and = share precedence and bind left to right. It is therefore the same IsNot
                ' Nothing test used on the line above.
                .Killed_SubDomain = If(Killed_SubDomain Is Nothing = False, CloneList(Killed_SubDomain).ToArray, Nothing)

            End With
            Return myclsSubDomainData
        End Function
    End Class

    ''' <summary>
    ''' Groups all internet data of one main agreement. Every part is created with New, so a fresh
    ''' instance never holds Nothing in them; MainAgreementIdKey starts at -1.
    ''' </summary>
    Public Class clsMainAgreementInternetInfo
        Implements System.ICloneable

        Public MainAgreementIdKey As Long = -1
        Public clsDomain As New clsDomain
        Public clsEMailData As New clsEMailData
        Public clsSubDomainData As New clsSubDomainData
        Public clsSubUserData As New clsSubUserData
        Public clsImprint As New clsImprint
        Public clsPrivacy As New clsPrivacy


        ''' <summary>
        ''' Copies the key and calls Clone on each part in turn. The parts are used without null
        ''' checks, so setting any of them to Nothing makes this Clone throw a
        ''' NullReferenceException.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim myInternetInfo As New clsMainAgreementInternetInfo
            myInternetInfo.MainAgreementIdKey = MainAgreementIdKey
            myInternetInfo.clsDomain = clsDomain.Clone
            myInternetInfo.clsEMailData = clsEMailData.Clone
            myInternetInfo.clsSubDomainData = clsSubDomainData.Clone
            myInternetInfo.clsSubUserData = clsSubUserData.Clone
            myInternetInfo.clsImprint = clsImprint.Clone
            myInternetInfo.clsPrivacy = clsPrivacy.Clone

            Return myInternetInfo
        End Function
    End Class

    Public Class clsEMail
        Implements System.ICloneable
        Public Property IdKey As Long = -1
        Public Property PassWord As String = ""
        Public Property EMail As String = ""
        Public Property PickUpType As enumEMailPicUpType = enumEMailPicUpType.None
        Public Property ForewardingAddress As String = "" ' Weiterleitungsadresse (Mail geht zwar an den Email Account aber Outlook schaftt sich die Mail et.)
        Public Property CatchAll As Boolean = False
        ''' <summary>
        ''' Limit and current usage share one unit, which MailboxSizeMax_GB_Show scales by 1024
        ''' cubed to gigabytes, so both are held in bytes; statusColor compares the two.
        ''' </summary>
        Public Property MailboxSizeMax As Long = 0
        Public Property MailboxSizeCurrent As Long = 0
        Public Property clsCsDate_Servermanager As New clsCSDate
        Public Property ServermanagerInfo As String = ""
        ''' <summary>
        ''' Exposes the limit in whole gigabytes. The getter divides as Double, and the result is
        ''' rounded to Long on return with banker's rounding: 1,610,612,736 bytes is 1.5 and shows
        ''' 2, while 2,684,354,560 bytes is 2.5 and also shows 2. A read-then-write cycle therefore
        ''' drops any fraction of a gigabyte.
        ''' </summary>
        Public Property MailboxSizeMax_GB_Show() As Long
            Get
                Return MailboxSizeMax / 1024 / 1024 / 1024
            End Get
            Set(ByVal value As Long)
                ' Long times Integer stays Long, so entering 5 stores 5,368,709,120. Inputs above
                ' about 8.6 billion overflow Long.
                MailboxSizeMax = value * 1024 * 1024 * 1024
            End Set
        End Property

        ''' <summary>
        ''' Colour for the mailbox fill level: the used share is the current usage divided by one
        ''' hundredth of the limit. With a limit of 1000 and usage of 800 the share is 80, giving
        ''' DarkOrange; 950 gives 95 and Red; 500 gives DarkGreen. Exactly 75 stays green, and
        ''' exactly 90 is still orange.
        ''' </summary>
        Public ReadOnly Property statusColor As Color
            Get
                Dim _Return As New Color

                ' Double division never throws. With a zero limit, any usage above zero gives
                ' Infinity and so Red, while zero usage gives NaN; every comparison is then false,
                ' and the colour falls to DarkGreen.
                Dim iPercent As Double = MailboxSizeMax / 100
                Dim iRealPercent As Double = MailboxSizeCurrent / iPercent

                If iRealPercent > 75 And iRealPercent <= 90 Then
                    _Return = Color.DarkOrange
                ElseIf iRealPercent > 90 Then
                    _Return = Color.Red
                Else
                    _Return = Color.DarkGreen
                End If
                Return _Return
            End Get
        End Property

        Public Property clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Copies all account fields. The date is cloned so the copy owns its own instance, and a
        ''' missing clsSaveInfo stays Nothing.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim myEMail As New clsEMail
            With myEMail
                .IdKey = IdKey
                .PassWord = PassWord
                .EMail = EMail
                .PickUpType = PickUpType
                .ForewardingAddress = ForewardingAddress
                .CatchAll = CatchAll
                .MailboxSizeMax = MailboxSizeMax
                .MailboxSizeCurrent = MailboxSizeCurrent
                .clsCsDate_Servermanager = clsCsDate_Servermanager.Clone
                .ServermanagerInfo = ServermanagerInfo
                .clsSaveInfo = clsSaveInfo?.Clone
            End With
            Return myEMail
        End Function

        ''' <summary>
        ''' Declared without an As clause, so the property is typed Object. It returns a fixed table
        ''' name string, and dbPrimaryFieldName below supplies a key column name the same way.
        ''' </summary>
        Public ReadOnly Property dbTableName
            Get
                Return "D_HauptSubVertragInternetInfoSubEMail"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName()
            Get
                Return "HptSubVtrIntISubMail_IdKey"
            End Get
        End Property


    End Class

    ''' <summary>
    ''' One subdomain entry; IdKey starts at -1 and the three enum fields at their None members.
    ''' </summary>
    Public Class clsSubDomain
        Implements System.ICloneable
        Public IdKey As Long = -1
        Public Name As String = ""
        Public Ip As String = ""
        Public TTL As enumSubDomain_TTL = enumSubDomain_TTL.None
        Public Type As enumSubDomain_Type = enumSubDomain_Type.None
        Public Priority As Integer = 0
        Public WorkType As enumSubDomain_WorkType = enumSubDomain_WorkType.None
        Public SSL As Boolean = False
        Public AsOwnSide As Boolean = False
        Public clsSaveInfo As clsSaveInfo
        ''' <summary>
        ''' Copies every field, Ip included, though it is assigned after SSL rather than in
        ''' declaration order. clsSaveInfo is the one nested reference and may be Nothing.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim mySubDomain As New clsSubDomain
            With mySubDomain
                .IdKey = IdKey
                .Name = Name
                .TTL = TTL
                .Type = Type
                .Priority = Priority
                .WorkType = WorkType
                .SSL = SSL
                .Ip = Ip
                .AsOwnSide = AsOwnSide
                .clsSaveInfo = clsSaveInfo?.Clone
            End With
            Return mySubDomain
        End Function

        ''' <summary>
        ''' Same untyped pattern as clsEMail: constant table and key column names returned as
        ''' Object.
        ''' </summary>
        Public ReadOnly Property dbTableName
            Get
                Return "D_HauptSubVertragInternetInfoSubSubDomain"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName()
            Get
                Return "HptSubVtrIntISubSubDom_IdKey"
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Sub user accounts and the IdKeys of removed ones. Clone follows the clsEMailData pattern,
    ''' keeping Nothing arrays as Nothing.
    ''' </summary>
    Public Class clsSubUserData
        Implements System.ICloneable
        Public clsSubUser() As clsSubUser
        Public SubUser_KilledIdKey() As Long
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim mySubUSerData As New clsSubUserData
            mySubUSerData.clsSubUser = If(clsSubUser IsNot Nothing, CloneList(clsSubUser).ToArray, Nothing)
            mySubUSerData.SubUser_KilledIdKey = If(SubUser_KilledIdKey IsNot Nothing, CloneList(SubUser_KilledIdKey).ToArray, Nothing)
            Return mySubUSerData
        End Function
    End Class

    Public Class clsSubUser
        Implements System.ICloneable
        Public IdKey As Long = -1
        Public Account As String = ""
        Public Password As String = ""
        Public enumSubUserAutority As enumSubUserAutority
        Public clsSaveInfo As clsSaveInfo
        ''' <summary>
        ''' Strings, a Long and an enum are copied by assignment; clsSaveInfo is cloned only when
        ''' present.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim mySubUser As New clsSubUser
            With mySubUser
                .IdKey = IdKey
                .Account = Account
                .Password = Password
                .enumSubUserAutority = enumSubUserAutority
                .clsSaveInfo = clsSaveInfo?.Clone
            End With
            Return mySubUser
        End Function

        ''' <summary>
        ''' Constant table and key column names, typed Object because no As clause is given.
        ''' </summary>
        Public ReadOnly Property dbTableName
            Get
                Return "D_HauptSubVertragInternetInfoSubUser"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName()
            Get
                Return "HptSubVtrIntISubUser_IdKey"
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The state, city, corporation form and both function objects are created with New so that
    ''' Clone can call Clone on them directly. Replacing one with Nothing makes Clone fail with a
    ''' NullReferenceException.
    ''' </summary>
    Public Class clsImprint
        Implements System.ICloneable
        Public IdKey As Long = -1
        Public Company As String = ""
        Public LastName As String = ""
        Public FirstName As String = ""
        Public clsState As New clsState
        Public clsCity As New clsCity
        Public Phone As String = ""
        Public Fax As String = ""
        Public EMail As String = ""
        Public clsCorporationForm As New clsCorporationForm
        Public clsFunction1 As New clsFunction
        Public FunctionOwner1 As String = ""
        Public clsFunction2 As New clsFunction
        Public FunctionOwner2 As String = ""
        Public ResponsiblePerson As String = ""
        Public RegisterJustice As String = ""
        Public RegisterNumber As String = ""
        Public SalesTaxIdentificationNumber As String = ""
        Public TaxNumber As String = ""
        Public RegulatoryAuthority As String = ""
        Public Others As String = ""
        Public clsSaveInfo As clsSaveInfo
        ''' <summary>
        ''' Each function object is cloned separately from its owner string, so the copy's
        ''' clsFunction1 and clsFunction2 do not share the source's instances.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim myImprint As New clsImprint
            With myImprint
                .IdKey = IdKey
                .Company = Company
                .LastName = LastName
                .FirstName = FirstName
                .clsState = clsState.Clone
                .clsCity = clsCity.Clone
                .Phone = Phone
                .Fax = Fax
                .EMail = EMail
                .clsCorporationForm = clsCorporationForm.Clone
                .clsFunction1 = clsFunction1.Clone
                .FunctionOwner1 = FunctionOwner1
                .clsFunction2 = clsFunction2.Clone
                .FunctionOwner2 = FunctionOwner2
                .ResponsiblePerson = ResponsiblePerson
                .RegisterJustice = RegisterJustice
                .RegisterNumber = RegisterNumber
                .SalesTaxIdentificationNumber = SalesTaxIdentificationNumber
                .TaxNumber = TaxNumber
                .RegulatoryAuthority = RegulatoryAuthority
                .Others = Others
                .clsSaveInfo = clsSaveInfo?.Clone
            End With
            Return myImprint
        End Function
    End Class

    ''' <summary>
    ''' Uses the same nested state and city objects as clsImprint; the Boolean named None and
    ''' enumSSL are plain values.
    ''' </summary>
    Public Class clsPrivacy
        Implements System.ICloneable
        Public IdKey As Long = -1
        Public None As Boolean = False
        Public LastName As String = ""
        Public FirstName As String = ""
        Public Addon As String = ""
        Public clsState As New clsState
        Public clsCity As New clsCity
        Public Phone As String = ""
        Public EMail As String = ""
        Public enumSSL As enumSSL = enumSSL.None
        Public clsSaveInfo As clsSaveInfo
        ''' <summary>
        ''' Copies state and city through their Clone and the rest by assignment, and keeps a
        ''' missing clsSaveInfo as Nothing.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim myPrivacy As New clsPrivacy
            With myPrivacy
                .IdKey = IdKey
                .None = None
                .LastName = LastName
                .FirstName = FirstName
                .Addon = Addon
                .clsState = clsState.Clone
                .clsCity = clsCity.Clone
                .Phone = Phone
                .EMail = EMail
                .enumSSL = enumSSL
                .clsSaveInfo = clsSaveInfo?.Clone
            End With
            Return myPrivacy
        End Function
    End Class

    ''' <summary>
    ''' A pair of strings, so Clone is a full copy by assignment.
    ''' </summary>
    Public Class clsDistributorLockInfo
        Implements System.ICloneable
        Public Distributor As String = ""
        Public LockInfo As String = ""
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim myDistributorLockInfo As New clsDistributorLockInfo
            With myDistributorLockInfo
                .Distributor = Distributor
                .LockInfo = LockInfo
            End With
            Return myDistributorLockInfo
        End Function
    End Class

    ''' <summary>
    ''' A lock flag with a main text and an optional array of per-distributor entries.
    ''' </summary>
    Public Class clsLockInfo
        Implements System.ICloneable
        Public Locked As Boolean = False
        Public MainLockInfo As String = ""
        Public clsDistributorLockInfo() As clsDistributorLockInfo
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim myLockInfo As New clsLockInfo
            myLockInfo.Locked = Locked
            myLockInfo.MainLockInfo = MainLockInfo
            ' The distributor array is rebuilt through CloneList only when present; Nothing stays
            ' Nothing.
            myLockInfo.clsDistributorLockInfo = If(clsDistributorLockInfo IsNot Nothing, CloneList(clsDistributorLockInfo).ToArray, Nothing)
            Return myLockInfo
        End Function
    End Class

    ''' <summary>
    ''' Shop record; clsDomainSearch starts with New and is cloned without a null check, so it must
    ''' stay set.
    ''' </summary>
    Public Class clsShop
        Implements System.ICloneable
        Public IdKey As Long = -1
        Public clsDomainSearch As New clsDomainSearch
        Public URL As String = ""
        Public IP As String = "" 'Wird als Manuell festgelegt oder aktuell von tlDomain zugewiesen.
        Public FTPAccount As String = ""
        Public FTPPassWord As String = ""
        Public clsSaveInfo As clsSaveInfo
        ''' <summary>
        ''' Copies URL, IP and FTP credentials as strings and clones the domain search object, so
        ''' the copy can be changed on its own.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim myShop As New clsShop
            With myShop
                .IdKey = IdKey
                .clsDomainSearch = clsDomainSearch.Clone
                .URL = URL
                .IP = IP
                .FTPAccount = FTPAccount
                .FTPPassWord = FTPPassWord
                .clsSaveInfo = clsSaveInfo?.Clone
            End With
            Return myShop
        End Function
    End Class

#End Region

#Region " clsField "

    ''' <summary>
    ''' Describes one field by name, kind, length, key flag and default text. [Default] is bracketed
    ''' because Default is a Visual Basic keyword.
    ''' </summary>
    Public Class clsField
        Implements System.ICloneable
        ''' <summary>
        ''' Returns Counter + 1 new fields, since a VB array bound is the highest index: GetArray(2)
        ''' gives indices 0, 1 and 2. Each slot gets its own instance, so no two entries share an
        ''' object. GetArray(-1) gives an empty array and the loop does not run; anything below -1
        ''' fails when the array is created.
        ''' </summary>
        Public Shared Function GetArray(Counter As Long) As clsField()
            Dim _Return(Counter) As clsField
            For i As Long = 0 To Counter
                _Return(i) = New clsField
            Next i
            Return _Return
        End Function
        Public Name As String = ""
        Public Character As enumFieldCharacter
        Public Lenght As Long = 0
        Public PrimaryKey As Boolean = False
        Public [Default] As String = ""
        ''' <summary>
        ''' The five members are strings, a Long, a Boolean and an enum, so assignment gives an
        ''' independent copy.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim myField As New clsField
            myField.Name = Name
            myField.Character = Character
            myField.Lenght = Lenght
            myField.PrimaryKey = PrimaryKey
            myField.Default = [Default]
            Return myField
        End Function
    End Class

#End Region

#Region " EventDefault "

    ''' <summary>
    ''' A switch, event type, title and boilerplate object; both objects start with New, and Clone
    ''' copies them through their own Clone.
    ''' </summary>
    Public Class clsAutoEventPhone
        Implements System.ICloneable
        Public CreateEvent As Boolean = False
        Public clsEventType As New clsEventType
        Public EventTitel As String = ""
        Public clsBoilerPlate As New clsBoilerPlate
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim myAutoEventPhone As New clsAutoEventPhone
            myAutoEventPhone.CreateEvent = CreateEvent
            myAutoEventPhone.clsEventType = clsEventType.Clone
            myAutoEventPhone.EventTitel = EventTitel
            myAutoEventPhone.clsBoilerPlate = clsBoilerPlate.Clone

            Return myAutoEventPhone
        End Function
    End Class

    ''' <summary>
    ''' Flags and nested objects grouped by the dashed comments. MailClientSelection starts at None
    ''' and Outlook_CheckIntervalInMin at 0.
    ''' </summary>
    Public Class clsAutoEventEMail
        Implements System.ICloneable
        Public MailClientSelection As enumMailSelection = enumMailSelection.None
        Public Outlook_PermanentAccess As Boolean = False
        '---
        Public SendMailAutoEvent As Boolean = False
        Public clsEventType_SendMailAuto As New clsEventType
        Public SendMailAutoEventSaveOriginal As Boolean = False
        Public SendMailAutoEventSaveOriginalAttachment As Boolean = False
        Public SendMailAutoEventAnswer As Boolean = False
        Public SendmailAutoEventForward As Boolean = False

        Public clsEventType_Outlook_MailImport As New clsEventType
        Public Outlook_MailImportSaveOriginal As Boolean = False
        Public Outlook_MailImportSaveOriginalAttachment As Boolean = False
        '---
        Public Outlook_CheckIntervalInMin As Long = 0
        Public Outlook_ContactCheck As Boolean = False
        Public Outlook_ContactBackgroundSync As Boolean = False
        Public Outlook_AppointmentCheck As Boolean = False
        Public Outlook_AppointmentBackgroundSync As Boolean = False
        '---
        Public clsSMTPMailAdjustment As New clsSMTPMailAdjustment
        ''' <summary>
        ''' Copies every flag and the interval, and clones the two event types and
        ''' clsSMTPMailAdjustment. These three must not be Nothing, since they are called directly.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim myAutoEventEMail As New clsAutoEventEMail
            myAutoEventEMail.MailClientSelection = MailClientSelection
            myAutoEventEMail.Outlook_PermanentAccess = Outlook_PermanentAccess
            myAutoEventEMail.SendMailAutoEvent = SendMailAutoEvent
            myAutoEventEMail.clsEventType_SendMailAuto = clsEventType_SendMailAuto.Clone
            myAutoEventEMail.SendMailAutoEventSaveOriginal = SendMailAutoEventSaveOriginal
            myAutoEventEMail.SendMailAutoEventSaveOriginalAttachment = SendMailAutoEventSaveOriginalAttachment
            myAutoEventEMail.SendMailAutoEventAnswer = SendMailAutoEventAnswer
            myAutoEventEMail.SendmailAutoEventForward = SendmailAutoEventForward
            myAutoEventEMail.clsEventType_Outlook_MailImport = clsEventType_Outlook_MailImport.Clone
            myAutoEventEMail.Outlook_MailImportSaveOriginal = Outlook_MailImportSaveOriginal
            myAutoEventEMail.Outlook_MailImportSaveOriginalAttachment = Outlook_MailImportSaveOriginalAttachment
            myAutoEventEMail.Outlook_CheckIntervalInMin = Outlook_CheckIntervalInMin
            myAutoEventEMail.Outlook_ContactCheck = Outlook_ContactCheck
            myAutoEventEMail.Outlook_ContactBackgroundSync = Outlook_ContactBackgroundSync
            myAutoEventEMail.Outlook_AppointmentCheck = Outlook_AppointmentCheck
            myAutoEventEMail.Outlook_AppointmentBackgroundSync = Outlook_AppointmentBackgroundSync
            myAutoEventEMail.clsSMTPMailAdjustment = clsSMTPMailAdjustment.Clone

            Return myAutoEventEMail
        End Function
    End Class

    ''' <summary>
    ''' Holds two separate clsReport instances. Clone copies each on its own, so the copy's reports
    ''' never point at the source's objects.
    ''' </summary>
    Public Class clsAutoEventFax
        Implements System.ICloneable
        Public CreateEvent As Boolean = False
        Public clsEventType As New clsEventType
        Public clsReport_Template As New clsReport
        Public clsReport_TemplateCP As New clsReport
        Public SaveOriginal As Boolean = False
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim myAutoEventFax As New clsAutoEventFax
            myAutoEventFax.CreateEvent = CreateEvent
            myAutoEventFax.clsEventType = clsEventType.Clone
            myAutoEventFax.clsReport_Template = clsReport_Template.Clone
            myAutoEventFax.clsReport_TemplateCP = clsReport_TemplateCP.Clone
            myAutoEventFax.SaveOriginal = SaveOriginal
            Return myAutoEventFax
        End Function
    End Class

    Partial Public Class clsAutoEventLetter
        Implements System.ICloneable
        ''' <summary>
        ''' The switch and SaveOriginal start as False, and the event type and the three clsReport
        ''' members each start as a fresh instance.
        ''' </summary>
        Public CreateEvent As Boolean = False
        Public clsEventType As New clsEventType
        Public clsEventType_TemplateAddress As New clsReport
        Public clsEventType_TemplateCP As New clsReport
        Public clsEventType_TemplateEvent As New clsReport
        Public SaveOriginal As Boolean = False
    End Class

#End Region

End Class
