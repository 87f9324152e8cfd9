' Defines, inside the partial class CSStructure, named numeric codes for other code to use. They
' cover telephony call origin, call state, device state, disconnect causes and message kinds, as
' well as update languages and software products. They also cover ACD reactions, call direction,
' call type, partner and command values, workflow and text-selection modes, one rights structure,
' and a large catalogue of search, collection and report group identifiers. Nothing here runs; the
' types only bind names to numbers. Members with no explicit value take the previous member's
' value plus one, so inserting or removing such a member renumbers everything after it.
Imports CSStyle.StyleImport
Imports JalraTor.JalraTor
Imports Newtonsoft.Json

Partial Public Class CSStructure


    ''' <summary>
    ''' Each member is a single bit: OUTBOUND 1, INTERNAL 2, EXTERNAL 4, UNKNOWN 16, UNAVAIL 32,
    ''' CONFERENCE 64, INBOUND 128, with 8 left unassigned. Several origins can therefore be OR-ed
    ''' into one Int32 and tested with And, e.g. INBOUND Or EXTERNAL = 132. The enum has no Flags
    ''' attribute, so ToString on such a combination gives "132" rather than the member names.
    ''' </summary>
    Public Enum VoIPCallOrigin As Int32
        OUTBOUND = &H1
        INTERNAL = &H2
        EXTERNAL = &H4
        UNKNOWN = &H10
        UNAVAIL = &H20
        CONFERENCE = &H40
        INBOUND = &H80
    End Enum

    ''' <summary>
    ''' Sixteen members occupy the bits &amp;H1 through &amp;H8000 with no gap. A combined state is
    ''' read by masking. For example, CONNECTED Or ONHOLD = &amp;H500 = 1280, and (state And
    ''' VoIPCallState.ONHOLD) &lt;&gt; 0 is True for it while a plain equality test against ONHOLD
    ''' is False.
    ''' </summary>
    Public Enum VoIPCallState As Int32
        IDLE = &H1
        OFFERING = &H2
        ACCEPTED = &H4
        DIALTONE = &H8
        DIALING = &H10
        RINGBACK = &H20
        BUSY = &H40
        ''' <summary>
        ''' The square brackets only escape the identifier; callers still write
        ''' VoIPCallState.SPECIALINFO, and the value is &amp;H80 = 128.
        ''' </summary>
        [SPECIALINFO] = &H80
        CONNECTED = &H100
        PROCEEDING = &H200
        ONHOLD = &H400
        CONFERENCED = &H800
        ONHOLDPENDCONF = &H1000
        ONHOLDPENDTRANSFER = &H2000
        DISCONNECTED = &H4000
        UNKNOWN = &H8000
    End Enum

    ''' <summary>
    ''' OTHER is 1 and every other member is also one bit, with gaps: 2, &amp;H10, &amp;H20 and
    ''' everything between &amp;H400 and &amp;H40000 are unassigned. The top member, REMOVED, is
    ''' &amp;H1000000 = 16777216, so values fit easily in the Int32 base type.
    ''' </summary>
    Public Enum VoIPDeviceState As Int32
        OTHER = 1
        ''' <summary>
        ''' The bracketed names ([CONNECTED], [DISCONNECTED], [OPEN], [CLOSE]) are escaped
        ''' identifiers and are referenced without brackets, e.g. VoIPDeviceState.OPEN, which is
        ''' &amp;H200 = 512.
        ''' </summary>
        [CONNECTED] = &H4
        [DISCONNECTED] = &H8
        INSERVICE = &H40
        OUTOFSERVICE = &H80
        MAINTENANCE = &H100
        [OPEN] = &H200
        [CLOSE] = &H400
        REINIT = &H40000
        CAPSCHANGE = &H100000
        CONFIGCHANGE = &H200000
        TRANSLATECHANGE = &H400000
        REMOVED = &H1000000
    End Enum

    ''' <summary>
    ''' NORMAL is 1 and each later member is a further single bit up to CANCELLED = &amp;H80000. A
    ''' disconnect cause can therefore be masked out of a larger bit field just like the call-state
    ''' values.
    ''' </summary>
    Public Enum VoIPDisconnectMode As Int32
        NORMAL = 1
        [UNKNOWN] = &H2
        REJECT = &H4
        PICKUP = &H8
        FORWARDED = &H10
        BUSY = &H20
        NOANSWER = &H40
        BADADDRESS = &H80
        UNREACHABLE = &H100
        CONGESTION = &H200
        INCOMPATIBLE = &H400
        UNAVAIL = &H800
        ''' <summary>
        ''' Source order is not numeric order here. BLOCKED (&amp;H20000), CANCELLED (&amp;H80000)
        ''' and DONOTDISTURB (&amp;H40000) are declared before NODIALTONE (&amp;H1000) through
        ''' QOSUNAVAIL (&amp;H10000). Enum.GetValues returns members sorted by value, so its order
        ''' differs from the order written here.
        ''' </summary>
        BLOCKED = &H20000
        CANCELLED = &H80000
        DONOTDISTURB = &H40000
        NODIALTONE = &H1000
        NUMBERCHANGED = &H2000
        OUTOFORDER = &H4000
        TEMPFAILURE = &H8000
        QOSUNAVAIL = &H10000
    End Enum

    ''' <summary>
    ''' Unlike the enums above, these are plain message codes compared by equality, not bit flags.
    ''' They are 1 to 25 in sequence, then 251 to 255, then 29 to 32, then a phone block from 115 to
    ''' 120. No member has 26, 27 or 28.
    ''' </summary>
    Public Enum VoIPMessage As Int32
        CALLSTATE = 1
        CALLERID = 2
        CALLEDID = 3
        CONNECTEDID = 4
        REDIRECTIONID = 5
        REDIRECTINGID = 6
        DIGITMONITORING = 7
        CALLREASON = 8
        CALLORIGIN = 9
        RINGING = 10
        LINESOPEN = 11
        CHARGEINFO = 12
        DIGITGATHERING = 13
        NUMCALLS = 14
        PHONEBUTTON = 15
        PHONERING = 16
        PHONEHOOK = 17
        PHONELAMP = 18
        PHONEDISPLAY = 19
        TAPI = 20
        LINEDEVSTATE = 21
        MESSAGEWAIT = 22
        ACD_AGENTSTATE = 23
        CALLDATA = 24
        CALLINFODEVSPEC = 25
        ''' <summary>
        ''' &amp;HFB through &amp;HFF are 251 through 255, the top of the single-byte range. They
        ''' are declared before LINEOPEN but are numerically the largest codes in this enum.
        ''' </summary>
        DEVICESPECIFIC = &HFB
        DEVICESPECIFICEX = &HFC
        DEVICESPECIFIC_FEATURE = &HFD
        LINEDEVSTATE_DEVICESPECIFIC = &HFE
        LINEADRRSTATE_DEVICESPECIFIC = &HFF
        ''' <summary>
        ''' LINEOPEN to CONFERENCECHANGED take 29 to 32 explicitly. They do not continue from the
        ''' 251 to 255 block above, which they would do if the explicit values were removed.
        ''' </summary>
        LINEOPEN = 29
        LINEREQUEST = 30
        LINEFORWARD = 31
        CONFERENCECHANGED = 32
        ''' <summary>
        ''' Each PHONE_ member is derived from its base member plus &amp;H64 (100): PHONEBUTTON 15
        ''' gives 115, PHONERING 16 gives 116, and so on to PHONEDISPLAY 19, which gives 119.
        ''' Renumbering a base member therefore moves its PHONE_ counterpart with it.
        ''' </summary>
        PHONE_PHONEBUTTON = PHONEBUTTON + &H64
        PHONE_PHONERING = PHONERING + &H64
        PHONE_PHONEHOOK = PHONEHOOK + &H64
        PHONE_PHONELAMP = PHONELAMP + &H64
        PHONE_PHONEDISPLAY = PHONEDISPLAY + &H64
        ''' <summary>
        ''' &amp;H78 is 120, the value right after PHONE_PHONEDISPLAY (119), but it is a fixed
        ''' literal and does not follow if the derived members move.
        ''' </summary>
        PHONE_PHONE = &H78
    End Enum

    ''' <summary>
    ''' German is 0 and English takes 1 implicitly. A language added before English would push
    ''' English to 2.
    ''' </summary>
    Public Enum UpdateLanguageType As Integer
        German = 0
        English
    End Enum

    ''' <summary>
    ''' Values start at Unknown = 0 and count up implicitly: PortaleClient 1, PortaleServer 2,
    ''' Cashpoint 3, PortaleClientSingleUser 4. The explicit assignments further down open separate
    ''' numeric blocks for tools, terminals, mobile, VoIP and CRM products.
    ''' </summary>
    Public Enum UpdateSoftwareType As Integer
        Unknown = 0
        PortaleClient
        PortaleServer
        Cashpoint
        PortaleClientSingleUser
        ''' <summary>
        ''' Passing True to Obsolete makes any reference to ACDServer a compile error, yet the
        ''' member still holds 5. That keeps CTIServer at 6 and CashpointSingleUser at 7. Deleting
        ''' the line instead would shift them to 5 and 6 and change what stored numbers mean.
        ''' </summary>
        <Obsolete("ACD-Server wurde eingestellt.", True)>
        ACDServer
        CTIServer
        CashpointSingleUser
        ''' <summary>
        ''' The explicit 20 restarts the counting, so DotNetFramework takes 21 implicitly. Later
        ''' blocks use 50, 60, 70 and then 80 and 81 for the VoIP pair.
        ''' </summary>
        UpdateTool = 20
        DotNetFramework
        PackingListTerminal = 50
        Mobile_CE_LabelPrint = 60
        Mobile_CE_Inventory = 70
        VoIPServer = 80
        VoIPClient = 81

        DorlazaCrm = 90
    End Enum

    ''' <summary>
    ''' A value type holding six independent Boolean rights. A default or New instance has all six
    ''' False. Assigning it to another variable copies all six fields, so changing the copy leaves
    ''' the original unchanged.
    ''' </summary>
    Public Structure UserRights
        Public Administrator As Boolean
        Public Customer As Boolean
        Public Distributor As Boolean
        Public Agents As Boolean
        Public Federation As Boolean
        Public Article As Boolean
    End Structure

    ''' <summary>
    ''' The Short base type stores these in 16 bits. No member has the value 2, so CType(2S,
    ''' enumACDAction) gives a value without a name whose ToString is "2".
    ''' </summary>
    Public Enum enumACDAction As Short
        Disconnect = 0
        NoReaction = 1
        MailboxWithRecording = 3
        MailboxWithoutRecording = 4
        WaitingQueue = 5
    End Enum

    ''' <summary>
    ''' The base type is Long (64-bit). Unknown = 0 is also the value of an enum field that was
    ''' never assigned, so an uninitialised direction reads as Unknown.
    ''' </summary>
    Public Enum TapiCallDirection As Long
        Unknown = 0
        Inbound = 1
        Outbound = 2
    End Enum

    ''' <summary>
    ''' As with the direction, 0 (Unknown) is what an unassigned field holds; Intern is 1 and Extern
    ''' is 2.
    ''' </summary>
    Public Enum TapiCallType As Long
        Unknown = 0
        Intern = 1
        Extern = 2
    End Enum

    ''' <summary>
    ''' Unknown = 0 doubles as the default, while User (1) and Address (2) name the two kinds of
    ''' partner that can be set explicitly.
    ''' </summary>
    Public Enum TapiCallPartnerType As Long
        Unknown = 0
        User = 1
        Address = 2
    End Enum

    ''' <summary>
    ''' Commands run from 0 to 7 in sequence. A TapiCommand field left at its default reads as
    ''' Unknown rather than as any action.
    ''' </summary>
    Public Enum TapiCommand As Long
        Unknown = 0
        Hold = 1
        Retrieve = 2
        Disconnect = 3
        Dial = 4
        Redirect = 5
        Answer = 6
        Pickup = 7
    End Enum

    ''' <summary>
    ''' The Short base type holds values from None = 0 up through Program_CustomerPortal, which
    ''' takes 6 implicitly (Program 1, Computer 2, User 3, ProgramShop 4,
    ''' ProgramFASAccountClassification 5). Inserting a member in the middle would renumber every
    ''' member after it.
    ''' </summary>
    Public Enum WorkflowEnumeration As Short
        None = 0
        Program
        Computer
        User
        ProgramShop
        ProgramFASAccountClassification
        Program_CustomerPortal
    End Enum

    ''' <summary>
    ''' NONE is 0, and the implicit values give SELECTALL 1, SETCURSORBEGIN 2 and SETCURSOREND 3.
    ''' </summary>
    Public Enum SelectionArt As Short
        NONE = 0
        SELECTALL
        SETCURSORBEGIN
        SETCURSOREND
    End Enum

    ''' <summary>
    ''' Every member of this Long-based enum carries an explicit value, so reordering lines changes
    ''' no number. The section headings are plain comments with no effect on values. Because source
    ''' order is not numeric order, a member's group cannot be inferred from its number, only from
    ''' its name.
    ''' </summary>
    Public Enum SearchGroup_Enum As Long
        None = 0
        'Haupt
        Main_Standard = 1
        ''' <summary>
        ''' From Main (1 and 2) through MainAgreement (27 and 28), each pair puts _Standard on an
        ''' odd value and _Individual on the next even one. For example, Communication is 11 and 12,
        ''' and Reminder is 21 and 22; the sequence jumps from 12 straight to 21.
        ''' </summary>
        Main_Individual = 2
        Address_Standard = 3
        Address_Individual = 4
        CustomerAgentInfo_Standard = 5
        CustomerAgentInfo_Individual = 6
        CustomerAssociationInfo_Standard = 7
        CustomerAssociationInfo_Individual = 8
        Event_Standard = 9
        Event_Individual = 10
        Communication_Standard = 11
        Communication_Individual = 12
        Reminder_Standard = 21
        Reminder_Individual = 22
        Document_Standard = 23
        Document_Individual = 24
        CustomerDistributorInfo_Standard = 25
        CustomerDistributorInfo_Individual = 26
        MainAgreement_Standard = 27
        MainAgreement_Individual = 28
        Object_Agreement_MBA_Listing = 29
        ''' <summary>
        ''' These two are hexadecimal: &amp;H29 is 41 and &amp;H2A is 42, not 29 and 30. They keep
        ''' the Standard-odd, Individual-even pairing.
        ''' </summary>
        Ticket_Standard = &H29
        Ticket_Individual = &H2A

        ''' <summary>
        ''' The article pairs follow the same pattern: Article is 91 and 92, and ArticleSerialNumber
        ''' is 93 and 94.
        ''' </summary>
        Article_Standard = 91
        Article_Individual = 92
        ArticleSerialNumber_Standard = 93
        ArticleSerialNumber_Individual = 94

        'Collection 
        CollectionAddressCommunication = 30
        ''' <summary>
        ''' The address-related collections run from 30 to 38. In the last two lines the numeric
        ''' order is reversed: ContactPersonCommunication is 37 and ContactPerson is 38.
        ''' </summary>
        CollectionVisitor = 31
        CollectionVisitorCommunication = 32
        CollectionBilling = 33
        CollectionBillingCommunication = 34
        CollectionShipping = 35
        CollectionShippingCommunication = 36
        CollectionContactPersonCommunication = 37
        CollectionContactPerson = 38

        'Collection - Main
        CollectionMain_BankConnection = 51
        CollectionMain_CustomerSubDistributor = 52
        CollectionMain_CustomerSubAgent = 53
        CollectionMain_CustomerSubAssociation = 54
        CollectionMain_Image = 55
        CollectionMain_Agreement = 56
        CollectionMain_AgreementPosition = 57
        CollectionMain_AgreementEMail = 58
        CollectionMain_AgreementSubDomain = 59
        CollectionMain_Statistic_Selection = 60
        CollectionMain_Statistic_Document = 61
        CollectionMain_Statistic_DocumentIncomingPayments = 62
        CollectionMain_Statistic_MainAgreement = 69
        CollectionMain_Statistic_ActivityLog = 71
        CollectionMain_MainBankConnection = 72
        ''' <summary>
        ''' ShopStatisticData uses 1801, far outside the 51 to 90 range of the surrounding
        ''' CollectionMain members. BriefCase through CustomerSpecialProvision (63 to 70) are
        ''' declared after it.
        ''' </summary>
        CollectionMain_Statistic_ShopStatisticData = 1801
        CollectionMain_BriefCase = 63
        CollectionMain_HelpForSale = 64
        CollectionMain_Model = 65
        CollectionMain_CustomerSpecialCondition = 67
        CollectionMain_CustomerSpecialDiscount = 68
        CollectionMain_CustomerSpecialProvision = 70
        CollectionMain_ArticleList_Article = 81
        CollectionMain_ArticleList_Document = 82
        CollectionMain_ArticleList_DocumentPosition = 87
        CollectionMain_CustomerList_Customer = 83
        CollectionMain_CustomerList_Document = 84
        CollectionMain_CustomerList_Event = 85
        CollectionMain_CustomerList_Agreement = 86
        CollectionMain_ArticleCommissionList_Article = 89
        CollectionMain_SubObject = 88
        CollectionMain_AgreementAllowance = 90
        CollectionMain_DocumentHistory_CommercialAgency = 363
        CollectionMain_DocumentHistory_CommercialAgency_Position = 364
        CollectionMain_DocumentHistory_Billing = 365
        CollectionMain_DocumentHistory_Billing_Position = 366
        CollectionMain_DistributorAssortment = 371
        CollectionMain_DistributorMORE = 372
        CollectionMain_DistributorMOREText = 373
        CollectionMain_ObjectEditor = 381


        CollectionEvent = 101

        'Collection - Document
        CollectionDocument_CommercialAgency = 102
        ''' <summary>
        ''' WithoutArticle is declared beside the agency header (102) but takes 113, one past the
        ''' last agency movement entry (112).
        ''' </summary>
        CollectionDocument_CommercialAgency_WithoutArticle = 113
        CollectionDocument_CommercialAgency_Position_Offering = 103
        CollectionDocument_CommercialAgency_Position_Order = 104
        CollectionDocument_CommercialAgency_Position_Delivery = 105
        CollectionDocument_CommercialAgency_Position_Bill = 106
        CollectionDocument_CommercialAgency_Position_Credit = 107
        CollectionDocument_CommercialAgency_DocumentIncomingPayments = 108
        CollectionDocument_CommercialAgency_IncomingPayments = 109
        CollectionDocument_CommercialAgency_InwardGoodsMovementDocument = 110
        CollectionDocument_CommercialAgency_InwardGoodsMovement = 111
        CollectionDocument_CommercialAgency_InwardGoodsMovementPosition = 112

        CollectionDocument_Billing = 121
        ''' <summary>
        ''' Billing positions are not numbered in line order. Retoure is 141 and Booking is 132,
        ''' while Offering through Credit take 122 to 126 and AAccountBill takes 137.
        ''' </summary>
        CollectionDocument_Billing_Position_Retoure = 141
        CollectionDocument_Billing_Position_Offering = 122
        CollectionDocument_Billing_Position_Order = 123
        CollectionDocument_Billing_Position_Delivery = 124
        CollectionDocument_Billing_Position_Bill = 125
        CollectionDocument_Billing_Position_Credit = 126
        CollectionDocument_Billing_Position_Booking = 132
        CollectionDocument_Billing_DocumentIncomingPayments = 127
        CollectionDocument_Billing_IncomingPayments = 128
        CollectionDocument_Billing_InwardGoodsMovementDocument = 129
        CollectionDocument_Billing_InwardGoodsMovement = 130
        CollectionDocument_Billing_InwardGoodsMovementPosition = 131
        CollectionDocument_Billing_Position_AAccountBill = 137

        CollectionDocument_AccountStatement = 133

        Collection_MediaLicenceProvision = 134

        ''' <summary>
        ''' Both OrderOutpot entries follow on from the account statement (133) and the licence
        ''' provision (134), taking 135 for billing and 136 for agency.
        ''' </summary>
        CollectionDocument_OrderOutpot_Billing = 135
        CollectionDocument_OrderOutpot_CommercialAgency = 136

        'Collection - Workflow
        CollectionWorkflow_System = 201
        ''' <summary>
        ''' The two workflow collections take 201 for System and 202 for User.
        ''' </summary>
        CollectionWorkflow_User = 202

        'Collection - CashRegister
        Collection_CashRegisterBooking = 211

        'Collection - Constant
        CollectionConstant_Salutation = 221
        ''' <summary>
        ''' The constant collections start at 221 with Salutation and continue upward in blocks: 221
        ''' to 235, then 241 to 264, then 271 to 280, and so on.
        ''' </summary>
        CollectionConstant_EventType = 222
        CollectionConstant_CommunicationType = 223
        CollectionConstant_ContactPersonType = 224
        CollectionConstant_ProductType = 225
        CollectionConstant_MainType = 226
        CollectionConstant_MainTypeArticleAllowance = 227
        CollectionConstant_QuantityUnit = 228
        CollectionConstant_MainTypeArticleProvision_Agency = 229
        CollectionConstant_MainTypeArticleProvision_Agent = 230
        CollectionConstant_Assortment = 231
        CollectionConstant_MainTypeObjectFocusBoni = 232
        CollectionConstant_MainTypeObjectPartner = 233
        CollectionConstant_MainTypeObjectPartnerMailTemplate = 234
        CollectionConstant_MainTypeObjectPartnerPackage = 235

        CollectionConstant_Department = 241
        CollectionConstant_Trade = 242
        CollectionConstant_Function = 243
        CollectionConstant_Group = 244
        CollectionConstant_Stock = 245
        CollectionConstant_Selection = 246
        CollectionConstant_HolidayGroup = 247
        CollectionConstant_Holiday = 248
        CollectionConstant_PrintBackGroundImage = 249
        CollectionConstant_BoilerPLate = 250
        CollectionConstant_Tour = 251
        CollectionConstant_VariantType = 252
        CollectionConstant_Variant = 253
        CollectionConstant_DocumentText = 254
        CollectionConstant_NewsletterBlackList = 255
        CollectionConstant_NewsletterWhiteList = 256
        CollectionConstant_TicketType = 259
        CollectionConstant_MeansOfProduction = 260
        CollectionConstant_WorkSteps = 261
        CollectionConstant_KanBanBoard = 262
        CollectionConstant_KanBanProcess = 263
        CollectionConstant_Status = 264


        CollectionConstant_StandardBusinessConditions = 271
        CollectionConstant_PrivacyInfo = 272
        CollectionConstant_CorporationForm = 273
        CollectionConstant_Imprint = 274
        CollectionConstant_ContactInfo = 275
        CollectionConstant_SupportInfo = 86
        CollectionConstant_RightOfWithdrawal = 276
        CollectionConstant_DispatchInfo = 277
        CollectionConstant_Text = 278
        CollectionConstant_Image = 279
        CollectionConstant_ShopStartTemplate = 280

        CollectionConstant_DocumentNote = 291
        CollectionConstant_Comment = 292
        CollectionConstant_CostCentre = 293
        CollectionConstant_DeliveryCondition = 294
        CollectionConstant_SalesTax = 295
        CollectionConstant_Object = 296
        CollectionConstant_Project = 297
        CollectionConstant_Saison = 298
        CollectionConstant_SalesType = 299
        CollectionConstant_HelpForSale = 300
        CollectionConstant_Dispatch = 301
        CollectionConstant_MaterialGroup = 302
        CollectionConstant_PaymentPractice = 303
        CollectionConstant_CustomsTariffNumber = 304
        CollectionConstant_BonusBoilerplate = 305
        CollectionConstant_Bonus = 306
        CollectionConstant_FASAccount = 307
        CollectionConstant_Container = 308
        CollectionConstant_CreditReason = 309

        CollectionConstant_ProjectInfo_Customer = 311
        CollectionConstant_ProjectInfo_Document = 312
        CollectionConstant_ProjectInfo_Event = 313

        CollectionConstant_GoogleShopCategory = 314
        CollectionConstant_LadenzeileCategory = 315
        CollectionConstant_EbayCategory = 316

        CollectionConstant_FederalState = 321
        CollectionConstant_Bank = 322
        CollectionConstant_State = 323
        CollectionConstant_PostCodeCity = 324
        CollectionConstant_Language = 325
        CollectionConstant_PostCodeStreet = 326
        CollectionConstant_Currency = 327
        CollectionConstant_PostCodeCounties = 328
        CollectionConstant_PostCodeGovernmentDistrict = 329

        CollectionConstant_MailTemplate = 256
        CollectionConstant_EventTemplate = 257
        CollectionConstant_MemoTemplate = 258
        CollectionConstant_ReminderTemplate = 259

        CollectionConstant_Telephony_AudioFile = 341
        CollectionConstant_AcdGroup = 341
        CollectionConstant_AcdGroupAgents = 342
        CollectionConstant_AcdGroupHoliday = 343
        CollectionConstant_AcdRedirection = 344

        CollectionConstant_VoIPConnection = 345
        CollectionConstant_VoIPAccount = 346
        CollectionConstant_VoIPPhoneConfig = 347
        CollectionConstant_VoIPPhoneConfigKeyboardConfig = 348

        'Collection - Control
        CollectionControl_BillingDocument = 361
        CollectionControl_IncomingPaymentsDocument = 362
        CollectionControl_IncomingPaymentsDocumentEdit = 363
        CollectionControl_IncomingPaymentsDocumentBatchProcessing = 364

        CollectionControl_IncomingPayments_Interface = 365

        CollectionInfo_FilesExe = 371
        CollectionInfo_FilesDll = 372
        CollectionInfo_FilesStyle = 373
        CollectionInfo_FilesOthers = 374
        CollectionInfo_Data = 375

        'Collection - Report
        CollectionReport_Article = 401
        ''' <summary>
        ''' Reports pair each entry with its template at value plus one, e.g. Main 403 and 404,
        ''' Address 405 and 406, and ArticleSerialNumber 441 and 442. This keeps the template for
        ''' report n at n + 1.
        ''' </summary>
        CollectionReport_ArticleTemplate = 402
        CollectionReport_ArticleSerialNumber = 441
        CollectionReport_ArticleSerialNumberTemplate = 442
        CollectionReport_Main = 403
        CollectionReport_MainTemplate = 404
        CollectionReport_Address = 405
        CollectionReport_AddressTemplate = 406
        CollectionReport_ContactPerson = 407
        CollectionReport_ContactPersonTemplate = 408
        CollectionReport_ActionEvent = 409
        CollectionReport_ActionEventTemplate = 410
        CollectionReport_ActionReminder = 411
        CollectionReport_ActionReminderTemplate = 412

        CollectionReport_Label_Article = 413
        CollectionReport_Label_ArticleTemplate = 414
        CollectionReport_Label_ArticleSerialNumber = 443
        CollectionReport_Label_ArticleSerialNumberTemplate = 444
        CollectionReport_Label_Main = 415
        CollectionReport_Label_MainTemplate = 416
        CollectionReport_Label_Address = 417
        CollectionReport_Label_AddressTemplate = 418
        CollectionReport_Label_ContactPerson = 419
        CollectionReport_Label_ContactPersonTemplate = 420

        CollectionReport_DocumentReport = 421
        CollectionReport_DocumentReportTemplate = 422

        CollectionReport_Document = 423
        CollectionReport_DocumentTemplate = 424

        CollectionReport_DocumentIncomingPaymentsReport = 425
        CollectionReport_DocumentIncomingPaymentsReportTemplate = 426

        CollectionReport_ProvisionReport = 427
        CollectionReport_ProvisionReportTemplate = 428
        CollectionReport_DunningLetter = 429
        CollectionReport_DunningLetterTemplate = 430

        ''' <summary>
        ''' The collective bill print pair sits at 801 and 802, well apart from the 4xx report
        ''' numbers, but it keeps the report-then-template pairing.
        ''' </summary>
        CollectionReport_Document_CollectivBillPrint = 801
        CollectionReport_Document_CollectivBillPrint_Template = 802

        CollectionReport_DocumentPositionReport = 481
        CollectionReport_DocumentPositionReportTemplate = 482

        CollectionReport_DocumentPositionBookingReport = 483
        CollectionReport_DocumentPositionBookingReportTemplate = 484

        ''' <summary>
        ''' These are hexadecimal: &amp;H1EB through &amp;H1EE are 491 through 494, i.e. the cash
        ''' register report and cash register, each with its template.
        ''' </summary>
        CollectionReport_CashRegisterReport = &H1EB
        CollectionReport_CashRegisterReportTemplate = &H1EC
        CollectionReport_CashRegister = &H1ED
        CollectionReport_CashRegisterTemplate = &H1EE

        ''' <summary>
        ''' &amp;H1F5 is 501 and &amp;H1F6 is 502, the account movement report and its template.
        ''' </summary>
        CollectionReport_AccountMovement = &H1F5
        CollectionReport_AccountMovementTemplate = &H1F6
        ''' <summary>
        ''' List and label reports on constants use the 2001 to 2032 range, mostly with the template
        ''' one above its report, e.g. List_Constant_Bonus 2001 and 2002.
        ''' </summary>
        CollectionReport_List_Constant_Bonus = 2001
        CollectionReport_List_Constant_BonusTemplate = 2002
        CollectionReport_Label_Constant_Bonus = 2003
        CollectionReport_Label_Constant_BonusTemplate = 2004
        CollectionReport_List_Constant_Stock = 2007
        CollectionReport_List_Constant_StockTemplate = 2008
        CollectionReport_Label_Constant_Stock = 2009
        CollectionReport_Label_Constant_StockTemplate = 2004
        CollectionReport_ActionDataMediumExchange = 2005
        CollectionReport_ActionDataMediumExchangeTemplate = 2006

        CollectionReport_List_MainAgreement = 2011
        CollectionReport_List_MainAgreementTemplate = 2012

        CollectionReport_List_Meeting = 2021
        CollectionReport_List_MeetingTemplate = 2022

        CollectionReport_List_ArticleBooking = 2031
        CollectionReport_List_ArticleBookingTemplate = 2032

        'Collection - Textverarbeitung
        CollectionTextProcessing_Address = 431
        ''' <summary>
        ''' Text-processing entries follow the same pairing as reports, running 431 to 436 for
        ''' address, contact person and event, each with its template.
        ''' </summary>
        CollectionTextProcessing_AddressTemplate = 432
        CollectionTextProcessing_ContactPerson = 433
        CollectionTextProcessing_ContactPersonTemplate = 434
        CollectionTextProcessing_Event = 435
        CollectionTextProcessing_EventTemplate = 436

        'Collection - Newsletter
        CollectionNewsletter_Address = 437
        ''' <summary>
        ''' The newsletter collections take 437 for address and 438 for contact person.
        ''' </summary>
        CollectionNewsletter_ContactPerson = 438

        'Collection - Report
        CollectionReport_Label_DocumentPositionSerialNumber = 439
        CollectionReport_Label_DocumentPositionSerialNumberTemplate = 440
        ''' <summary>
        ''' The document-position and document label reports jump to 471 to 474 after the
        ''' serial-number labels at 439 and 440.
        ''' </summary>
        CollectionReport_Label_DocumentPosition = 471
        CollectionReport_Label_DocumentPositionTemplate = 472
        CollectionReport_Label_Document = 473
        CollectionReport_Label_DocumentTemplate = 474

        'Collection - zr Be- und Auswertung
        CollectionAdditionalSelection_Main = 441
        CollectionAdditionalSelection_Address = 442
        CollectionAdditionalSelection_ContactPerson = 443
        CollectionAdditionalSelection_Article = 444
        CollectionAdditionalSelection_Document = 445

        'Collection - zr Kennzeichnung 
        CollectionMarking_Main = 451
        ''' <summary>
        ''' Marking uses 451 for main records and 452 for articles.
        ''' </summary>
        CollectionMarking_Article = 452

        'Collection - für laufende Bearbeitung
        Collection_RunningProcessing_AgencyBills = 461
        ''' <summary>
        ''' The running-processing entries take 461 to 466, with 465 unassigned.
        ''' </summary>
        Collection_RunningProcessing_Document = 462
        Collection_RunningProcessing_DocumentArtOutOfStock = 463
        Collection_RunningProcessing_OrderArrears = 464
        Collection_RunningProcessing_Document_MakeIncomingPayment = 466

        StockInventory = 501
        ''' <summary>
        ''' The two advance-inventory entries take 513 and 514 but are declared beside
        ''' StockInventory (501), ahead of the 502 to 512 stock lines.
        ''' </summary>
        StockInventory_ProcessAdvanceInventory = 513
        StockInventory_ProcessAdvanceInventoryGroup = 514
        DocumentBatchProcessing = 502
        StockMovement = 503
        StockOpenOrder = 504
        StockOpenDelivery = 505
        StockOpenBooking = 506
        StockOpenIncomingGoodsMovement = 507
        StockCredit = 508
        StockBill = 509
        StockDifference = 510
        StockDifferenceProduce = 511
        PaymentShedule = 512


        ''' <summary>
        ''' Newsletter protocol entries use 601 and 602, and mail protocol entries use 611 to 613.
        ''' </summary>
        Collection_NewsletterProtocol_Template = 601
        Collection_NewsletterProtocol_Info = 602
        Collection_MailProtocol_Template = 611
        Collection_MailProtocol_Address = 612
        Collection_MailProtocol_TemplateAddress = 613

        CollectionMain_DistributorSubAllowance = 701
        CollectionMain_DistributorSubProvision = 702
        CollectionMain_AgentSubProvision = 703

        CollectionMain_User_EmploymentInfo = 704
        CollectionMain_User_ResponsibleArticleType = 705

        Collection_Log = 721

        ''' <summary>
        ''' Ticket collections are 731 and 732. The export entry below them is written in
        ''' hexadecimal: &amp;H2E5 is 741.
        ''' </summary>
        Collection_Ticket = 731
        Collection_TicketSubText = 732

        'Collection - Export
        Collection_ExportDownload = &H2E5

        'Suche
        Search_SelectionSelection = 1001
        ''' <summary>
        ''' The search groups start at 1001 and are not in numeric order. For example,
        ''' Search_Producer (1020) is declared before Search_UserSoftware (1016), and
        ''' Search_MainProducerType (1048) comes after 1050 and 1088.
        ''' </summary>
        Search_SelectionDistributor = 1002
        Search_SelectionAgent = 1003
        Search_SelectionContactPerson = 1004
        Search_SelectionProject = 1005
        Search_SelectionObject = 1006
        Search_Customer = 1011
        Search_Distributor = 1012
        Search_Agent = 1013
        Search_Association = 1014
        Search_User = 1015
        Search_Producer = 1020
        Search_UserSoftware = 1016
        Search_User_Telephony = 1017
        Search_Article = 1018
        Search_ContactPerson = 1019
        Search_CustomerDistributorInfo = 1021
        Search_AllMain = 1022
        Search_Salutation = 1031
        Search_EventType = 1032
        Search_CommunicationGroup = 1033
        Search_CommunicationType = 1034

        Search_ContactPersonType = 1035
        Search_ProductType = 1036
        Search_MainType = 1037
        Search_MainCustomerType = 1038
        Search_MainDistributorType = 1039
        Search_MainAgentType = 1040
        Search_MainAssociationType = 1041
        Search_MainUserType = 1042
        Search_MainArticleType = 1043
        Search_MainObjectType = 1050
        Search_MainObjectTypePartner = 1088

        Search_MainProducerType = 1048

        Search_BonusBoilerPlate = 1049

        Search_Department = 1051
        Search_Trade = 1052
        Search_Function = 1053
        Search_Group = 1054
        Search_Stock = 1055
        Search_Selection = 1056
        Search_HolidayGroup = 1057
        Search_Holiday = 1058
        Search_PrintBackGroundImage = 1059
        Search_BoilerPLate = 1060
        Search_Tour = 1061
        Search_VariantType = 1062
        Search_Variant = 1063
        Search_DocumentText = 1064
        Search_ArticleStock = 1066

        Search_TicketType = 1067
        Search_Assortment = 1068
        Search_WorkSteps = 1069
        Search_MeansOfProduction = 1070
        Search_KanBanBoard = 1086
        Search_KanBanProcess = 1087

        Search_StandardBusinessConditions = 1071
        Search_PrivacyInfo = 1072
        Search_CorporationForm = 1073
        Search_Imprint = 1074
        Search_ContactInfo = 1075
        Search_SupportInfo = 1076
        Search_RightOfWithdrawal = 1077
        Search_DispatchInfo = 1078
        Search_Text = 1079
        Search_Image = 1080
        Search_GoogleShopCategory = 1081
        Search_LadenzeileCategory = 1082
        Search_EbayCategory = 1083

        Search_DocumentNote = 1091
        Search_Comment = 1093
        Search_CostCentre = 1094
        Search_DeliveryCondition = 1095
        Search_SalesTax = 1096
        Search_Object = 1097
        Search_Project = 1098
        Search_Saison = 1099
        Search_SalesType = 1100
        Search_HelpForSale = 1101
        Search_Dispatch = 1102
        Search_MaterialGroup = 1103
        Search_PaymentPractice = 1104
        Search_CustomsTariffNumber = 1105
        Search_QuantityUnit = 1106
        Search_FASAccount = 1107
        Search_Container = 1108

        Search_FederalState = 1121
        Search_Bank = 1122
        Search_State = 1123
        Search_PostCode_City = 1124
        Search_Language = 1125
        Search_PostCode_Street = 1126
        Search_MailTemplate = 1065
        Search_EventTemplate = 1069
        Search_MemoTemplate = 1070
        Search_ReminderTemplate = 1084

        ''' <summary>
        ''' The telephony searches take 1141 to 1146. The ACD lists follow at 1150 to 1155 and the
        ''' VoIP connection and account at 1156 and 1157, leaving 1147 to 1149 unassigned.
        ''' </summary>
        Search_Telephony_AudioFile = 1141
        Search_AcdGroup = 1142
        Search_AcdGroupAgents = 1143
        Search_AcdGroupHoliday = 1144
        Search_AcdRedirection = 1145
        Search_CtiServerTapi = 1146

        Search_AcdAgentList = 1150
        Search_AcdCallList = 1151
        Search_AcdCallListInfo = 1152
        Search_AcdSetState = 1153
        Search_AcdStateList = 1154
        Search_AcdMailbox = 1155

        Search_Telephony_VoIP_Connection = 1156
        Search_Telephony_VoIP_Account = 1157

        ''' <summary>
        ''' The COM port settings (handshake, stop bits, parity) take 1161 to 1163, followed by the
        ''' mobile communication type at 1164.
        ''' </summary>
        Search_ComHandshake = 1161
        Search_ComStopBits = 1162
        Search_ComParity = 1163

        Search_CommunicationType_Mobile = 1164

        Search_LicenceBankConnection = 1201
        Search_Address = 1202
        Search_ReminderAdministrator = 1203
        Search_MainAgreement = 1204
        Search_Domain = 1205

        Search_EDITransportType = 1206
        Search_EDIIdentifier = 1207
        Search_XBillCode = 1208

        ''' <summary>
        ''' The position searches are out of line order: ArticleVariantPosition (1216) and
        ''' ArticlePositionWithVari (1217) are declared before Currency (1213), PriceCategory (1214)
        ''' and PriceCategorySearchMore (1215).
        ''' </summary>
        Search_ArticlePosition = 1211
        Search_CommentPosition = 1212
        Search_ArticleVariantPosition = 1216
        Search_ArticlePositionWithVari = 1217
        Search_Currency = 1213
        Search_PriceCategory = 1214
        Search_PriceCategorySearchMore = 1215


        Search_Report = 1251
        Search_TextProcessing = 1252
        Search_Label = 1253
        Search_Newsletter = 1254
        Search_Document = 1255

        ShowArticle = 1261

        Search_ShopSchema = 1271
        Search_ShopDesign = 1274
        Search_ShopCustomerLogin = 1275

        Search_DocumentCreditReason_DORLAZA = 1276
        Search_DocumentRetoureReason_SyviBex = 1277

        Search_MainStatus = 1278

        ShowShopDoc = 1281

        'Cash
        Cashpoint_ArticleInfoField = 1291
        ''' <summary>
        ''' The four cashpoint info fields take 1291 to 1294 for article, customer, agent and user.
        ''' </summary>
        Cashpoint_CustomerInfoField = 1292
        Cashpoint_AgentInfoField = 1293
        Cashpoint_UserInfoField = 1294

        Main_PickFavorite = 1300

        Main_CallList = 1301

        'Pflegeprogramm 
        Maintenance_MissingMembershipInCustomer = 1501

        'Diverse
        OutlookColors = 1599
        OutlookContactImportMainType = 1600

        ''' <summary>
        ''' These two CollectionMain members use five-digit values, 10101 and 10102, and stand apart
        ''' from the other CollectionMain entries.
        ''' </summary>
        CollectionMain_AgentSubAgent = 10101
        CollectionMain_Paper = 10102

        ''' <summary>
        ''' &amp;H27D9 is 10201, which places the visit collection near the 10101 and 10102 pair
        ''' above.
        ''' </summary>
        Collection_MOREVisit = &H27D9

        ''' <summary>
        ''' Article collections start at 1601 and run to 1625. The set, production and distributor
        ''' entries follow at 1631 to 1634.
        ''' </summary>
        CollectionArticle_SalesScaledPrice = 1601
        CollectionArticle_BaseScaledPrice = 1602
        CollectionArticle_Image = 1603
        CollectionArticle_Variant = 1604
        CollectionArticle_MaterialGroup = 1605
        CollectionArticle_MaterialGroupSelect = 1606
        CollectionArticle_StockInfo = 1607
        CollectionArticle_CrossSelling = 1608
        CollectionArticle_Set = 1609
        CollectionArticle_Serial = 1610
        CollectionArticle_Stock = 1611
        CollectionArticle_Paper = 1612
        CollectionArticle_VariantNote = 1613
        CollectionArticle_Group = 1614
        CollectionArticle_AdditionalFilter = 1615
        CollectionArticle_AdditionalReference = 1616

        CollectionArticle_Memo_OfferingText = 1617
        CollectionArticle_Memo_CatalogDescription = 1618
        CollectionArticle_Memo_Longtext = 1619
        CollectionArticle_Memo_DetailInfo = 1620
        CollectionArticle_Memo_ProductInfo = 1621
        CollectionArticle_Memo_PopupInfo = 1622
        CollectionArticle_BasePriceHistory = 1623
        CollectionArticle_SalesPriceHistory = 1624
        CollectionArticle_BasePriceInfo = 1625

        CollectionArticle_SetProduce = 1631

        CollectionArticle_ProductionInfo = 1633
        CollectionArticle_Production = 1634

        ''' <summary>
        ''' Distributor takes 1632 but is declared after 1633 and 1634, so the numbers are not in
        ''' source order.
        ''' </summary>
        CollectionArticle_Distributor = 1632

        CollectionReminder = 2001
        CollectionHistory = 2011

        ''' <summary>
        ''' The interface entries use 3101 and then 3111 to 3114.
        ''' </summary>
        Interface_DORLAZA_ObjectEditor = 3101
        Interface_Wolf_TourPlanImport = 3111
        Interface_Wolf_AssociationImport = 3112
        Interface_Wolf_CustomerImport = 3113
        Interface_Wolf_CustomerGeneralImport = 3114
        ''' <summary>
        ''' &amp;HC81 is 3201 and &amp;HCE5 is 3301, which continue the 3xxx range after the
        ''' interface entries.
        ''' </summary>
        BookingSelection = &HC81
        CollectionDeleteDatasets = &HCE5
    End Enum
End Class
