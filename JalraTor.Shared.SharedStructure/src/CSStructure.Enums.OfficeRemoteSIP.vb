' Declares shared data shapes and named constants used across the program: a log result code,
' address and reminder records with the states, issues and options used to sync them, a two-value
' logical operator, numbered server and licence task identifiers, and SIP call-clearing reasons.
' Nothing here holds behaviour or shared state. Every enum member is given an explicit number, so
' the stored values do not depend on declaration order. Because the class is Partial, other
' declarations of CSStructure can add members to the same class.
Partial Public Class CSStructure

    ''' <summary>
    ''' Backed by Long, with Success as 0, so a default or unassigned LogResult reads as Success
    ''' rather than Error.
    ''' </summary>
    Public Enum LogResult As Long
        Success = 0
        [Error] = 1
    End Enum

#Region "Outlook"
    ''' <summary>
    ''' Dim inside a Structure declares public fields, so callers can read and write every member
    ''' directly; as a value type, assigning an entry copies its fields instead of sharing one
    ''' instance.
    ''' </summary>
    Public Structure OfficeAddressEntry
        Dim AddressIdKey As Long
        Dim Firstname As String
        Dim Lastname As String
        Dim Salutation As String
        Dim CompanyName As String
        ''' <summary>
        ''' Nullable, so a missing birthday is Nothing instead of Date.MinValue; callers must check
        ''' HasValue before reading Value.
        ''' </summary>
        Dim Birthday As Date?
        Dim DefaultPhoneNr As String
        Dim DefaultFaxNr As String
        Dim DefaultEmailAddress As String
        Dim DefaultMobileNr As String
        Dim DefaultWebPage As String
        Dim PostalCode As String
        Dim Cityname As String
        Dim Street As String
        Dim HouseNr As String
        ''' <summary>
        ''' EditDate is a plain Date and therefore always has a value, Date.MinValue when never set,
        ''' while DeleteDate beside it can be Nothing.
        ''' </summary>
        Dim EditDate As Date
        Dim DeleteDate As Date?
    End Structure

    ''' <summary>
    ''' Follows the same pattern as the address entry: a Long key, a required EditDate and a
    ''' nullable DeleteDate.
    ''' </summary>
    Public Structure OfficeReminderEntry
        Dim ReminderIdKey As Long
        Dim ReminderDate As Date
        Dim ReminderTitle As String
        Dim ReminderInfo As String
        Dim EditDate As Date
        Dim DeleteDate As Date?
    End Structure

    ''' <summary>
    ''' Unknown is 0, so a default-initialized sync state is Unknown.
    ''' </summary>
    Public Enum OfficePartSyncState As Long
        Unknown = 0
        NoSyncing = 1
        Current = 2
        OutOfDate = 3
        NotSyncedYet = 4
    End Enum

    Public Enum OfficeSyncIssue As Long
        Unknown = 0
        InsertInPortaleOrDeleteInOffice = 1
        InsertInOfficeOrDeleteInPortale = 2
        UpdateInPortaleOrUpdateInOffice = 3
        UpdateInOffice = 4
        DeleteInOffice = 5
        InsertInPortaleOrDeleteFromHardDisk = 6
    End Enum

    Public Enum OfficeSyncOption As Long
        Unknown = 0
        ''' <summary>
        ''' DoNothing shares the value 0 with Unknown, so the two compare equal and a check against
        ''' either one also matches the other; a default-initialized option is both at once.
        ''' </summary>
        DoNothing = 0
        InsertInPortale = 1
        InsertInOffice = 2
        DeleteInPortale = 3
        DeleteInOffice = 4
        UpdateInPortale = 5
        UpdateInOffice = 6
        DeleteFromHardDisk = 7
    End Enum
#End Region

    ''' <summary>
    ''' Stored as Short with OR at 0, so an unassigned operator means OR.
    ''' </summary>
    Public Enum Operator_Enum As Short
        [OR] = 0
        [AND] = 1
    End Enum

#Region "Remote"
    ''' <summary>
    ''' Every number from 0 to 58 is used exactly once, but not in declaration order;
    ''' Licence_DataTransferJira is 49 yet sits between 17 and 18. Since all values are explicit,
    ''' moving members changes nothing stored, and a new member needs 59 or higher to avoid
    ''' clashing.
    ''' </summary>
    Public Enum RemoteServerTask As Integer
        Unknown = 0
        Server_LicenceUpdateByNewLicence = 1
        Server_Update_NoConnectionAvailable = 2
        Server_Update_FrameworkUpdateAvailable = 3
        Server_Update_Error = 4
        Server_Update_Complete = 5
        ServerResetLog = 6

        Licence_Delete = 7
        Licence_CannotRestore = 8
        Licence_CannotDelete = 9
        Licence_KickUser = 10
        Licence_GoogleShopUpdateStart = 11
#Region "no longer exist"
        Licence_Newsletter = 12
        Licence_ArticleBasePriceChange = 13
        Licence_ArticleStockInfoSend = 14
        Licence_CheckAgreementEnd = 15
        Licence_DataTransfer = 16
        Licence_DataTransferZip = 17
#End Region
        Licence_DataTransferJira = 49
        Prg_NoPasswordFilePrgEnd = 18
        Prg_ShowInfo = 19
        Server_Shrink = 20
        Licence_Shrink = 21
#Region "no longer exist"
        Licence_AutoSendMail = 22
        Licence_AutoPasswortReset = 23
        License_EvrevoSync = 24
        License_AutoMailForDocument = 25
        License_EvrevoSync_Customer = 26
        License_EvrevoSync_Agreement = 27
        License_AutoMailForEdiDocument = 28
#End Region
        License_CalendarRepeatMeetingSeries = 29
#Region "no longer exist"
        License_ImportDocuments = 30
#End Region
        License_EvrevoSync_Agent = 31
        License_MoreProtocolSend = 32
        License_TwoFactAuth = 33
        License_SetAvailable = 34
        License_GenerateReports_Singel = 35
        License_GenerateReports_Periodisch = 36
#Region "no longer exist"
        Licence_DataTransfer_MORE = 37
        License_Calendar_ChangesFromCustomerDeliverInfo = 38
#End Region
        License_ObjectSetEndDate = 39

        License_EvrevoSync_Branche = 40
        License_MoreProtocolSendToDeliveryman = 41
        License_TicketSystem = 42
        License_AutoPrint = 43
        License_SetStock = 44
        Licence_DatabaseSync = 45
        Licence_Backup = 46
        Licence_Restore = 47
        Licence_UpdateLicence = 48
        ProgramVersion = 50
        Licence_Exist = 51
        LicenceRestore = 52
        LicenceExpiredDelete = 53
        CalendarCleanupProcessing = 54
        CalendarSyncProcessing = 55
        Underpasses = 56
        PostDataCSV_Import = 57
        Exchange_365_Transfer = 58
    End Enum

    ''' <summary>
    ''' UShort holds every listed value, the largest being 13567. NoCauseAvailable is the only
    ''' member outside the 13057 to 13567 range and is the value an unset reason takes.
    ''' </summary>
    Public Enum SIPReason As UShort
        'https://www.iana.org/assignments/sip-parameters/sip-parameters.xhtml#sip-parameters-2
        NoCauseAvailable = 0
        ProtocolErrorLayer1 = 13057
        ProtocolErrorLayer2 = 13058
        ProtocolErrorLayer3 = 13059
        AnotherApplicationGotThatCall = 13060
        ClearedByCallControllSupervision = 13061
        ConnectionCleared = 13440
        UnallocatedNumber = 13441
        NoTransitRouting = 13442
        NoDestinationRouting = 13443
        ChannelUnacceptable = 13446
        CurrentChannelCallIdentified = 13447
        NormalCallClearing = 13456
        UserBusy = 13457
        NoUserResponding = 13458
        NoUserAnswer = 13459
        CallRejected = 13461
        CallNumberChanged = 13462
        NonSelectedUserClearing = 13466
        DestinationOutOfOrder = 13467
        InvalidNumberFormat = 13468
        FacilityRejected = 13469
        StatusResponse = 13470
        ConnectionClearedUnspecified = 13471
        NoChannelAvailable = 13474
        NetworkOutOfOrder = 13478
        TemporaryFailure = 13481
        SwitchingError = 13482
        AccessInfoIgnored = 13483
        RequestedChannelUnavailable = 13484
        ResourceUnavailable = 13487
        QosUnavailble = 13488
        RequestedFacilityNotSubscribed = 13489
        FacilityLocked = 13497
        FacilityUnavailable = 13498
        ServiceUnavailable = 13503
        FacilityNotImplemented = 13505
        ChannelTypeNotImplemented = 13506
        RequestedFacilityNotImplemented = 13509
        OnlyRestrictedDataService = 13510
        ServiceNotImplemented = 13519
        InvalidCallReferenceValue = 13521
        IdChannelNotExists = 13522
        CallExistsNotId = 13523
        CallIdInUse = 13524
        NoCallSuspended = 13525
        CallIdConnectionCleared = 13526
        FalseDestinationCallNumber = 13528
        InvalidTransitNetwork = 13531
        InvalidMessage = 13535
        MandInfoElementMissing = 13536
        MessageTypeNotExistingOrNotImplemented = 13537
        MessageTypeNotStateCompatible = 13538
        InfoNotExistingOrNotImplemented = 13539
        InvalidInfoContent = 13540
        MessageNotCompatibleToCallState = 13541
        TimeOut = 13542
        ProtocolErrorUnspecified = 13551
        ConnectionErrorUnspecified = 13567
    End Enum

#End Region

End Class
