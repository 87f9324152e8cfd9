' Declares the enumerations nested in the partial class CSStructure, each giving fixed numeric
' codes to one kind of choice. The choices cover field kinds, edit and dataset states, comparison
' operators, EDI settings, ERP documents, agreements and commissions, billing, cash register
' fields, telephony states, dashboard options and CSS styling. There are no methods or shared
' state, so the enums depend on each other only through numbers they happen to share, as noted at
' each enum. The underlying type varies between Short, Long and the default Integer. Many members
' take implicit numbers, so a member inserted mid-list shifts every later value.
Imports JalraTor.Shared.SharedStructure.CSStructure.tbl_Reminder
Imports JalraTor.Shared.SharedStructure.CSStructure.tbl_License
Imports JalraTor.Shared.SharedStructure.CSStructure.tbl_CustomerOnline
Imports JalraTor.Shared.SharedStructure.CSStructure.tbl_BriefCase
Imports Newtonsoft
Imports CSProject = JalraTor.Shared.SharedStructure.CSStructure.tbl_Project

Partial Public Class CSStructure
#Region "Enums"

#Region "Allgemeine Eigenschaften"
    ''' <summary>
    ''' Stored as Short with implicit numbering: Id 0, Text 1, Memo 2, Integer 3, DateTime 4, Number
    ''' 5, Bool 6, Object 7, Byte 8. The brackets only escape VB keywords and are not part of the
    ''' member names.
    ''' </summary>
    Public Enum enumFieldCharacter As Short
        Id = 0
        Text
        Memo
        [Integer]
        DateTime
        Number
        Bool
        [Object]
        [Byte]
    End Enum
    ''' <summary>
    ''' Implicit numbering gives None 0, New 1, Edit 2. A field that is never set reads as None.
    ''' </summary>
    Public Enum enumEditMode As Short
        None = 0
        [New]
        Edit
    End Enum
    ''' <summary>
    ''' Members take implicit values None 0, First 1, Last 2.
    ''' </summary>
    Public Enum enumDs
        None = 0
        First
        Last
    End Enum
    ''' <summary>
    ''' All values are implicit, from None 0 through LoadList 7, then CheckIfRecordExist 8 and
    ''' CheckIfRecordDelete 9. Adding a member anywhere but the end renumbers every member after it.
    ''' </summary>
    Public Enum enumDsState
        None = 0
        Normal
        Delete
        Save
        Wait
        [Search]
        [SearchActive]
        LoadList

        'Für EventLog
        CheckIfRecordExist
        CheckIfRecordDelete
    End Enum
    ''' <summary>
    ''' Implicit values are none 0, Delete 1, Kill 2. The zero member is spelled in lower case here,
    ''' unlike the None members elsewhere.
    ''' </summary>
    Enum enumDelInfo
        none
        Delete
        Kill
    End Enum
    ''' <summary>
    ''' Three states rather than a Boolean: the default none (0) means neither yes (1) nor no (2)
    ''' has been chosen.
    ''' </summary>
    Public Enum enumChecked
        none
        yes
        no
    End Enum
    ''' <summary>
    ''' Every value is explicit, so the order of the lines could change without changing any stored
    ''' number. None (0) stands for no comparison.
    ''' </summary>
    Public Enum enumEqualOperator
        None = 0
        Equal = 1
        NotEqual = 2
        Greater = 3
        Lower = 4
        GreaterEqual = 5
        LowerEqual = 6
    End Enum
#End Region

#Region "ERP Allgemeine Eigenschaften"
    ''' <summary>
    ''' Explicit codes 0 to 4. None is the default for an unset field.
    ''' </summary>
    Public Enum enumDocumentDelivery
        None = 0
        Post = 1
        ePost = 2
        Mail = 3
        EDI = 4
    End Enum
    ''' <summary>
    ''' The enum has no Flags attribute, so each value is a single choice. Print Or New would also
    ''' yield 3, the number of NewOrEdit, so combining members bitwise cannot be told apart from
    ''' choosing NewOrEdit.
    ''' </summary>
    Public Enum enumDocumentCopyToAgent
        None = 0
        Print = 1
        [New] = 2
        NewOrEdit = 3
    End Enum
    ''' <summary>
    ''' Implicit values: None 0, AfterEditWithQuery 1, AfterEditAlways 2, AfterEditNever 3.
    ''' </summary>
    Public Enum enumDeleteDocumentCopy
        None = 0
        AfterEditWithQuery
        AfterEditAlways
        AfterEditNever
    End Enum
#End Region

#Region "EDI"
    ''' <summary>
    ''' Implicit values None 0, File 1, Mail 2.
    ''' </summary>
    Public Enum enumEDITransfer
        None = 0
        File
        Mail
    End Enum
    ''' <summary>
    ''' The numbers are positions, not version numbers: Version_3_0 is 1, Version_3_3 is 2 and
    ''' Version_3_5 is 3. Compare versions by member, never by reading the number as a version.
    ''' </summary>
    Public Enum enumEDIVersion
        None = 0
        Version_3_0
        Version_3_3
        Version_3_5
    End Enum
    ''' <summary>
    ''' The member names follow UN/EDIFACT message type codes. Their numbers are only implicit
    ''' positions 1 to 6, starting with INVOIC at 1.
    ''' </summary>
    Public Enum enumEdiDocument
        None = 0
        INVOIC
        ORDERS
        ORDRSP
        DESADV
        PRODAT
        PRICAT
    End Enum
    ''' <summary>
    ''' The numbers are fixed order-type codes, not positions, so they are declared out of numeric
    ''' order (126 comes after 228). Any new member needs its exact code written out.
    ''' </summary>
    Public Enum enumEDIOrderType
        None = 0
        OrderStock = 120          '       Auftrag lagerbestimmt
        CustomerOrder = 220       '       Kundenauftrag
        CallOffOrder = 221         '       Abrufauftrag
        PartFromCallOffOrder = 226  '       Teilmange aus einem Abrufauftrag
        OrderCommission = 227      '  Auftrag kommissionsbestimmt
        OrderExhibition = 228   ' Auftrag Ausstellung
        ThirdPartyOrder = 126     '  Drittkäuferauftrag
        OpenPurchaseOrderQuantity = 248 ' offenen Bestellmenge
        CentralisedBuying = 447 'CentralisedBuying (Zentraleinkauf) 

        ''' <summary>
        ''' Each exception variant is its base code plus 1000. OrderStock 120 becomes 1120,
        ''' CentralisedBuying 447 becomes 1447, and OrderCommission 227 becomes 1227. Subtracting
        ''' 1000 from an exception value therefore recovers its base type.
        ''' </summary>
        ExceptionOrderStock = 1120  '  Ausnahmeauftrag lager
        ExceptionOrderCentralisedBuying = 1447 'CentralisedBuying (Zentraleinkauf) 
        ExceptionOrderCommission = 1227 'Ausnahmeauftrag Kommissionsbestimmt


    End Enum
    ''' <summary>
    ''' Stored as Short. SeaFreight and RailFreight take implicit values 1 and 2, and every later
    ''' member is explicit. Inserting a line before RailExpress would therefore shift only those
    ''' first two.
    ''' </summary>
    Public Enum enumEDITransportType As Short
        None = 0
        SeaFreight
        RailFreight
        ''' <summary>
        ''' Two-digit codes refine a one-digit mode through their leading digit. Rail 2 has 21 and
        ''' 22, Street 3 has 30, and PostalItem 5 has 50 and 51. PickUp 90 and Mixed 6 stand alone.
        ''' </summary>
        RailExpress = 21
        RailWagon = 22
        Street = 3
        Dispatch = 30
        AirFreight = 4
        PostalItem = 5
        ParcelService = 50
        ParcelServiceExpress = 51
        PickUp = 90
        Mixed = 6
    End Enum
    ''' <summary>
    ''' Explicit values 0 to 3. None means no automatic mail.
    ''' </summary>
    Public Enum enumEdiAutomaticMailMode
        None = 0
        AfterAccept = 1
        AfterTime = 2
        AtTime = 3
    End Enum


#End Region

#Region "Weitere Eigenschaften"
    ''' <summary>
    ''' Values are grouped by tens: 10 and 11 for the client and server of one application, 20 for
    ''' the website.
    ''' </summary>
    Public Enum enumActivityLogApplication
        None = 0
        OfficePortale_Client = 10
        OffciePortale_Server = 11
        More_WebSite = 20
    End Enum
    ''' <summary>
    ''' Login_Distributer is 10, which leaves 1 to 9 unused.
    ''' </summary>
    Public Enum enumActivityLog_More_WebSite
        None = 0
        Login_Distributer = 10
    End Enum
    ''' <summary>
    ''' Stored as Short; the largest value, 1112, is far below the Short limit of 32767. The numbers
    ''' fall into ranges: addresses 1 to 4, main and customer panels mostly in the 100s, article
    ''' panels in the 200s, licences in the 300s, reminders in the 400s, inputs in the 500s, further
    ''' main panels in the 600s and history in the 700s.
    ''' </summary>
    Public Enum enumAdditionalInfoDisplay As Short
        None = 0
        ''' <summary>
        ''' The address values 1 to 4 match enumAddressIdentifier member for member, so a cast
        ''' between the two keeps the meaning.
        ''' </summary>
        AddressVisitor = 1
        AddressBilling = 2
        AddressShipping = 3
        AddressContactPerson = 4
        Search = 11
        AdditionalInfo_MainBankConnection = 102
        AdditionalInfo_MainImage = 103
        AdditionalInfo_MainAgreement = 104
        AdditionalInfo_MainStatistic = 105
        AdditionalInfo_MainDocumentHistory = 106
        AdditionalInfo_MainAdditionalInfo = 107
        AdditionalInfo_MainNotice = 108
        AdditionalInfo_MainInfo = 109
        AdditionalInfo_MainStatisticContainerBoxControl = 611
        AdditionalInfo_MainAgreementTempTable = 612
        AdditionalInfo_MainAccountStatement = 601
        AdditionalInfo_ShopStatistic = 602
        AdditionalInfo_MainAgreement_CA = 603
        AdditionalInfo_MainOrderOutput_Billing = 605
        AdditionalInfo_MainOrderOutput_CommercialAgency = 606
        AdditionalInfo_MainStatisticMap = 607
        AdditionalInfo_MainStatus = 608
        ''' <summary>
        ''' The numbers are not in declaration order: 133, 130 and 135 follow 612. Check a new
        ''' number against the whole list before adding it.
        ''' </summary>
        AdditionalInfo_MainPopUp = 133
        AdditionalInfo_MainReliability = 130
        AdditionalInfo_MainGeneralPriceInformation = 135
        AdditionalInfo_MainPaper = 238
        AdditionalInfo_MainBriefCase = 110
        AdditionalInfo_Customer = 111
        Option_DistributorAdditionalInfo = 112
        AdditionalInfo_Agent = 113
        AdditionalInfo_Association = 114
        AdditionalInfo_Producer = 116
        AdditionalInfo_ProducerInternetInfo = 156
        AdditionalInfo_Object = 155
        Option_DistributorProvisionInfo = 117
        Option_HelpForSale = 118
        Option_DistributorSalesPlan = 151
        Option_DistributorSubProvision = 152
        Option_DistributorSubAllowance = 153
        Option_AgentSubProvision = 154
        ''' <summary>
        ''' The 1100 block holds four consecutive distributor options, 1100 to 1103. The 1111 and
        ''' 1112 entries that follow are separate object panels.
        ''' </summary>
        Option_talraTec_DistributorText = 1100
        Option_talraTec_DistributorInfo = 1101
        Option_talraTec_DistributorAssortment = 1102
        Option_talraTec_DistributorArea = 1103
        AdditionalInfo_Object_Agreement_MBA_Listing = 1111
        AdditionalInfo_Object_Editor = 1112
        Option_User_AdditionalInfo = 161
        Option_User_HolidayEntitlement = 162
        Option_User_ResponsibleArticleType = 163
        AdditionalInfo_BillingInfo = 119
        Option_Model = 120
        Option_ArticleList = 131
        Option_Customer_SpecialCondition = 132
        Option_Customer_SpecialMainTypeArticleDiscount = 134
        Option_Customer_SpecialMainTypeArticleProvision = 135
        Option_CustomerList = 136
        Option_CustomerDiffListAssociation_MaterialGroup = 137
        Option_CustomerDiffListDistributor_MaterialGroup = 138
        Option_CustomerDiffListAgent_MaterialGroup = 139
        Option_CustomerDiffListAssociation_Distributor = 140
        Option_CustomerDiffListDistributor_Distributor = 141
        Option_CustomerDiffListAgent_Distributor = 142
        Option_AgentDiffListAssociation_Distributor = 143
        Option_AgentDiffListDistributor_Distributor = 144
        Option_Customer_SpecialMainTypeArticleProvision_Agency = 145
        Option_Customer_SpecialMainTypeArticleProvision_Agent = 146
        Option_ArticleCommissionList = 147
        AdditionalInfo_CustomerSubDistributor = 121
        AdditionalInfo_CustomerSubAgent = 122
        AdditionalInfo_CustomerSubAssociation = 123
        AdditionalInfo_SubObject = 124
        AdditionalInfo_AgentSubAgent = 125
        ''' <summary>
        ''' Article is 201, and the article panels run without gaps from 202 to 237.
        ''' </summary>
        Article = 201
        AdditionalInfo_ArticleAdditionalInfo = 202
        AdditionalInfo_ArticleInternetInfo = 203
        AdditionalInfo_ArticleBaseInfo = 204
        AdditionalInfo_ArticleSalesInfo = 205
        AdditionalInfo_ArticleBasePrice = 206
        AdditionalInfo_ArticleSalesPrice = 207
        AdditionalInfo_ArticleImage = 208
        AdditionalInfo_ArticleVariant = 209
        AdditionalInfo_ArticleMaterialGroup = 210
        AdditionalInfo_ArticleStockInfo = 211
        AdditionalInfo_ArticleCatalogDescription = 212
        AdditionalInfo_ArticleLongtext = 213
        AdditionalInfo_ArticleDetailInfo = 214
        AdditionalInfo_ArticleStatistic = 215
        AdditionalInfo_ArticleStock = 216
        AdditionalInfo_ArticleBriefCase = 217
        AdditionalInfo_ArticlePopUp = 218
        AdditionalInfo_ArticleCrossSelling = 219
        AdditionalInfo_ArticleBalanceProvision = 220
        AdditionalInfo_ArticleOfferingText = 221
        AdditionalInfo_ArticleCustomerList = 222
        AdditionalInfo_ArticleProductInfo = 223
        AdditionalInfo_ArticleSet = 224
        AdditionalInfo_ArticleSerial = 225
        AdditionalInfo_ArticlePaper = 226
        AdditionalInfo_ArticleVariantNote = 227
        AdditionalInfo_ArticleGroup = 228
        AdditionalInfo_ArticleAdditionalFilter = 229
        AdditionalInfo_ArticleAdditionalReference = 230
        AdditionalInfo_ArticleDistributor = 231
        AdditionalInfo_ArticleProductionInfo = 232
        AdditionalInfo_ArticleBasePriceHistory = 233
        AdditionalInfo_ArticleBaseSalesHistory = 234
        AdditionalInfo_ArticleSetDependencies = 235
        AdditionalInfo_ArticleInProduction = 236
        AdditionalInfo_MainList = 237
        AdditionalInfo_MainListHeigh = 238
        ''' <summary>
        ''' Licence entries sit in the 300s: 301, 302, 303 and 305, with 304 unused.
        ''' </summary>
        LicenceInfo = 301
        Licence_SalesPlan = 305
        MediaLicenceProvision = 302
        MediaLicenceObjectAgreement = 303
        ''' <summary>
        ''' An external-input variant is its base plus one here. Reminder 401 has
        ''' ReminderExternInput 402, and History 701 has HistoryExternInput 702.
        ''' </summary>
        Reminder = 401
        ReminderExternInput = 402
        History = 701
        HistoryExternInput = 702
        [Event] = 501
        EventExternInput = 601
        ''' <summary>
        ''' Document input kinds fill 502 to 511, skipping 507. CashRegisterBooking sits apart at
        ''' 551.
        ''' </summary>
        CommercialAgencyInput_WithArticle = 502
        CommercialAgencyInput_WithoutArticle = 503
        BillingInput = 504
        CommercialIncomingPaymentsInput = 505
        BillingIncomingPaymentsInput = 506
        CommercialInwardGoodsMovementInput = 508
        BillingInwardGoodsMovementInput = 509
        Ticket = 510
        Phone = 511
        CashRegisterBooking = 551
        Constant_MailTemplate = 701
        InlaySearch = 1001
    End Enum
    ''' <summary>
    ''' AddressAll uses 10001, well outside the single addresses 1 to 4. A check against the 1 to 4
    ''' range excludes it.
    ''' </summary>
    Public Enum enumAddressIdentifier
        None = 0
        AddressVisitor = 1
        AddressBilling = 2
        AddressShipping = 3
        AddressContactPerson = 4
        AddressAll = 10001
    End Enum
    Public Enum enumAgreementEntryStopInfoDisplayType
        None = 0
        ProvStorno = 1
        ProvStop = 2
    End Enum
    ''' <summary>
    ''' Explicit values 0 to 3. FullTime comes before the periodic Year and HalfYear options.
    ''' </summary>
    Public Enum enumAgreementExtensionType
        None = 0
        FullTime = 1
        Year = 2
        HalfYear = 3
    End Enum
    Public Enum enumAgreementMode
        None = 0
        SumPerBill = 1
        SumOneTime = 2
    End Enum
    ''' <summary>
    ''' Agents take 1 and 2 and upsellers take 3 and 4. A value of 3 or more therefore means an
    ''' upseller slot.
    ''' </summary>
    Public Enum enumAgreementSubAgent
        None = 0
        Agent1 = 1
        Agent2 = 2
        Upseller1 = 3
        Upseller2 = 4
    End Enum
    ''' <summary>
    ''' Explicit codes, grouped: basic payment kinds 1 to 22, numbered correction variants 30 to 32,
    ''' numbered special bonus variants 40 to 42, a note-only entry at 43, and focus bonus states 50
    ''' to 53.
    ''' </summary>
    Public Enum enumAgreementSubProvisionPaymentType
        None = 0
        Advance = 1
        Refunds = 2
        Commission = 3
        ''' <summary>
        ''' With the second argument False, the Obsolete attribute gives a compiler warning, not an
        ''' error, wherever AdvanceCompensation (4) is used. Stored 4 values still convert.
        ''' </summary>
        <Obsolete("Keine automatische Verrechnung mehr. ist alles Provision.", False)>
        AdvanceCompensation = 4
        SpecialPayment = 5
        Holdback = 6
        SpecialAdvance = 7
        ProductionPayment = 8
        SpecialBoni = 9
        SpecialMali = 10
        CommissionCorrection = 11
        AdditionalAdvance = 12
        SpecialHoldback = 13
        CommissionStorno = 14
        AdvanceStorno = 15
        ManuallyPaybackValue = 16
        ''' <summary>
        ''' Obsolete without an error flag is also only a warning. ManuallyOpenPaybackValue keeps
        ''' its number 17 so that existing data still maps to it.
        ''' </summary>
        <Obsolete("Wird nicht mehr verwendet.")>
        ManuallyOpenPaybackValue = 17
        SpecialBoniIncentive = 18
        ManuallyPaybackMaliValue = 19
        AdvanceStorno_Holdback = 20
        ProvisionReduction_Advance = 21
        ProvisionReduction_Provision = 22
        CommissionCorrection_1 = 30
        CommissionCorrection_2 = 31
        CommissionCorrection_3 = 32
        SpecialBoni_1 = 40
        SpecialBoni_2 = 41
        SpecialBoni_3 = 42
        ''' <summary>
        ''' OnlyNote takes 43, directly after the SpecialBoni range 40 to 42, rather than a block of
        ''' its own.
        ''' </summary>
        OnlyNote = 43
        FocusBoni = 50
        FocusBoni_Canceled = 51
        FocusBoni_Manually = 52
        FocusBoni_ManuallyCanceled = 53
    End Enum
    ''' <summary>
    ''' CommercialAgency 2 and Billing 3 have the same numbers as in enumDocumentSource, so casting
    ''' between the two enums keeps these two meanings. No member uses 1.
    ''' </summary>
    Public Enum enumAgreementType
        None = 0
        CommercialAgency = 2
        Billing = 3
    End Enum
    Public Enum enumAgreement_ShowDateType
        None = 0
        DateStart = 1
        DateSign = 2
        DateDateOver = 3
    End Enum
    ''' <summary>
    ''' The values rise with the progress of a booking, Open 1 to Done 4, so a numeric comparison
    ''' such as state &gt;= Due selects due, overdue and done bookings.
    ''' </summary>
    Public Enum enumArticleBookingState
        None = 0
        Open = 1
        Due = 2
        OverDue = 3
        Done = 4
    End Enum
    ''' <summary>
    ''' RebookingProductionOrderArticle is declared between Produced 7 and RebookingProduction_Back
    ''' 8 but takes 66. Other is 11, which leaves 10 unused.
    ''' </summary>
    Public Enum enumArticleBookingType
        None = 0
        Inventory = 1
        Difference = 2
        Rebooking = 3
        RebookingCommission = 4
        BackpostingCommission = 5
        RebookingProduction = 6
        Produced = 7
        RebookingProductionOrderArticle = 66
        RebookingProduction_Back = 8
        RebookingProduction_Pre = 9
        Other = 11
    End Enum
    ''' <summary>
    ''' Error is a VB keyword, so the member name needs brackets. Its value is 2.
    ''' </summary>
    Public Enum enumAutoImportState
        None = 0
        OK = 1
        [Error] = 2
        Skip = 3
    End Enum
    ''' <summary>
    ''' Each member carries a German display text in a DescriptionAttribute. The text can be read by
    ''' reflection on the enum field and does not depend on the member name.
    ''' </summary>
    Public Enum enumBackofficeUserState
        <System.ComponentModel.Description("Kein Status")>
        None = 0
        <System.ComponentModel.Description("Zurück zu Neuvertrieb")>
        BackToNewSales = 50
        <System.ComponentModel.Description("Zurück an Admin")>
        BackToAdmin = 100
    End Enum
    ''' <summary>
    ''' The periodic modes use 1 to 4 and the one-time modes use 10 and 20. A test such as value
    ''' &gt;= 10 separates one-time billing.
    ''' </summary>
    Public Enum enumBillingMode
        None = 0
        Monthly = 1
        Yearly = 2
        HalfYearly = 3
        Quarter = 4
        OneTime = 10
        OneTimeInPart = 20
    End Enum
    Public Enum enumBillingStateClarified
        None = 0
        Clarified = 1
        Unexplained = 2
        ClarifiedBO = 3
    End Enum
    Public Enum enumBoilerPlateCharacter
        None = 0
        BoilerPlate = 1
        DocumentText = 2
    End Enum
    Public Enum enumBonusCharacter
        None = 0
        Sum = 1
        Percent = 2
    End Enum
    Public Enum enumBriefcaseFileAccessType
        None = 0
        Free = 1
        FreeToDate = 2
        Password = 3
        CustomerNumber = 4
        CustomerMailAny = 5
        CustomerPortalLogin = 6
    End Enum
    Public Enum enumCSMainAgreementType
        None = 0
        Software = 1
        Internet = 2
        Shop = 3
    End Enum
    ''' <summary>
    ''' The CSS enums use lower-case member names, so ToString returns the CSS keyword spelling for
    ''' most members. Here scroll (0) is the default.
    ''' </summary>
    Public Enum enumCSSStyleEnum_BackgroundAttachment
        scroll = 0
        fixed = 1
    End Enum
    ''' <summary>
    ''' The nine positions fill a three-by-three grid row by row. The value is row*3 + column + 1,
    ''' with top, center, bottom as rows 0 to 2 and left, center, right as columns 0 to 2. For
    ''' example, CenterRight is 1*3 + 2 + 1 = 6.
    ''' </summary>
    Public Enum enumCSSStyleEnum_BackgroundPosition
        None = 0
        TopLeft = 1
        TopCenter = 2
        TopRight = 3
        CenterLeft = 4
        CenterCenter = 5
        CenterRight = 6
        BottomLeft = 7
        BottomCenter = 8
        BottomRight = 9
    End Enum
    ''' <summary>
    ''' noReapeat is declared last but holds 0, so an unset value means no repeat rather than
    ''' repeat.
    ''' </summary>
    Public Enum enumCSSStyleEnum_BackgroundRepeat
        repeat = 1
        repeatX = 2
        repeatY = 3
        noReapeat = 0
    End Enum
    ''' <summary>
    ''' Double is a VB keyword, so that member is written _double. Its ToString therefore returns
    ''' "_double", not the CSS word "double".
    ''' </summary>
    Public Enum enumCSSStyleEnum_BorderStyle
        none = 0
        hidden = 1
        dotted = 2
        dashed = 3
        solid = 4
        _double = 5
        groove = 6
        ridge = 7
        inset = 8
        outset = 9
    End Enum
    ''' <summary>
    ''' Static is a VB keyword, hence _static. It holds 0, so an unset position reads as _static,
    ''' even though absolute is declared first.
    ''' </summary>
    Public Enum enumCSSStyleEnum_Position
        absolute = 1
        relative = 2
        _static = 0
        fixed = 3
    End Enum
    ''' <summary>
    ''' px holds 0 and is the default unit. prozent is the percent unit, and auto is bracketed
    ''' because it is declared as [auto].
    ''' </summary>
    Public Enum enumCSSStyleEnum_Size
        px = 0
        pt = 1
        prozent = 2
        [auto] = 3
        em = 4
    End Enum
    ''' <summary>
    ''' left holds 0 and is therefore the alignment of an unset value.
    ''' </summary>
    Public Enum enumCSSStyleEnum_TextAlign
        left = 0
        center = 1
        right = 2
        justify = 3
    End Enum
    Public Enum enumCalculationInput
        None = 0
        Percent = 1
        Sum = 2
    End Enum
    Public Enum enumCalculationType
        None = 0
        Net = 1
        NetLessDiscount = 2
    End Enum
    Public Enum enumCallCharacter
        None = 0
        Extern = 1
        Intern = 2
    End Enum
    Public Enum enumCashRegisterDrawerType
        None = 0
        Glancetron8040Baby = 1
        Glancetron8070 = 2
    End Enum
    Public Enum enumCashType
        None = 0
        Article_With_Images = 1
        MaterialGroup = 2
        Article_Scan = 3
    End Enum
    ''' <summary>
    ''' The cash register info-field enums are declared As Long with None 0. Here OtherInfo1 to
    ''' OtherInfo3 are 6 to 8, not the 4 to 6 they have in enumFASKeyField.
    ''' </summary>
    Public Enum enumCash_AgentInfoField As Long
        None = 0
        Company1 = 1
        Company2 = 2
        Company3 = 3
        AgentNumber = 4
        AgentType = 5
        OtherInfo1 = 6
        OtherInfo2 = 7
        OtherInfo3 = 8
    End Enum
    ''' <summary>
    ''' The article fields run from 1 to 15 without gaps, starting with the five name lines.
    ''' </summary>
    Public Enum enumCash_ArticleInfoField As Long
        None = 0
        ArticleName1 = 1
        ArticleName2 = 2
        ArticleName3 = 3
        ArticleName4 = 4
        ArticleName5 = 5
        ArticleNumber = 6
        ArticleCode = 7
        ArticleType = 8
        ProductType = 9
        DistributorMatchcode = 10
        DistributorArticleNumber = 11
        Category = 12
        SalesTax = 13
        ManufacturerMatchcode = 14
        ManufacturingCountry = 15
    End Enum
    Public Enum enumCash_CustomerInfoField As Long
        None = 0
        Company1 = 1
        Company2 = 2
        Company3 = 3
        CustomerNumber = 4
        CustomerType = 5
        OtherInfo1 = 6
        OtherInfo2 = 7
        OtherInfo3 = 8
    End Enum
    Public Enum enumCash_UserInfoField As Long
        None = 0
        LastName = 1
        FirstName = 2
        UserNumber = 3
        UserType = 4
        ExternLoginName = 5
        OtherInfo1 = 6
        OtherInfo2 = 7
        OtherInfo3 = 8
    End Enum
    ''' <summary>
    ''' The levels rise from VeryWeak 1 to VeryStrong 5, so ordering by number orders by strength;
    ''' for example Strong (4) is greater than Medium (3).
    ''' </summary>
    Public Enum enumClassification
        None = 0
        VeryWeak = 1
        Weak = 2
        Medium = 3
        Strong = 4
        VeryStrong = 5
    End Enum
    ''' <summary>
    ''' To is a VB keyword, hence the brackets. The three recipient kinds are 1 to 3.
    ''' </summary>
    Public Enum enumCombineSendType
        None = 0
        [To] = 1
        Cc = 2
        Bcc = 3
    End Enum
    Public Enum enumCommunicationGroup As Short
        None = 0
        Phone = 1
        Mobile = 2
        Fax = 3
        EMail = 4
        Internet = 5
        Letter = 6
    End Enum
    ''' <summary>
    ''' Declared As Long with a single negative member, Server = -3.
    ''' </summary>
    Public Enum enumComputerIdkey As Long
        Server = -3
    End Enum
    Public Enum enumConnect
        None = 0
        COMPORT = 1
        Network = 2
        USB = 3
        Printer = 4
    End Enum
    ''' <summary>
    ''' The packet members are 10 plus the packet number: CS_Packet1 is 11 and CS_Packet4 is 14.
    ''' </summary>
    Public Enum enumConstructedBy
        None = 0
        CS = 1
        AdvertisingAgency = 2
        Typo3 = 3
        Typo3Admin = 4
        CMS = 5
        WordPress = 6
        CMSNew = 7
        Shop = 8
        CS_Packet1 = 11
        CS_Packet2 = 12
        CS_Packet3 = 13
        CS_Packet4 = 14
    End Enum
    ''' <summary>
    ''' The Flags attribute with power-of-two values lets origins combine. OtherEuCountry Or
    ''' OtherOutEuCountry gives 6, and HasFlag(OtherEuCountry) is True for 6. None (0) means no
    ''' origin is set.
    ''' </summary>
    <Flags>
    Public Enum enumCountryOrigin
        None = 0
        OwnCoutnry = 1
        OtherEuCountry = 2
        OtherOutEuCountry = 4
    End Enum
    ''' <summary>
    ''' The numbers are not in declaration order: 28 to 36 come after the 101 entries. Take the next
    ''' number above the highest used one rather than the next line's position.
    ''' </summary>
    <Serializable>
    Public Enum enumCsLicenseState
        NotAvailable = 0
        Available = 1
        Backup = 2
        Restore = 3
        Shrink = 4
        DatabaseSync = 5
        WaitingForDatabaseSync = 6
        MoreSync = 7
        Newsletter = 8
        SendArticleStockInfo = 9
        Unknown = 10
        Deleted = 11
        RefreashAgreements = 12
        SetStock = 13
        MoreSendProtocoll = 14
        ReflexDataTransfer = 15
        TicketSystem = 16
        AutoMailSend = 17
        AutoPasswortReset = 18
        Datatransfer = 19
        DatatransferZip = 20
        EvrevoSync = 21
        AutoMailForDocument = 22
        AutoMailForEdiDocument = 23
        CalendarRepeatMeetingSeries = 24
        ImportDocuments = 25
        TwoFactAuth = 26
        DatatransferMore = 27
        Article_BasePriceChange = 101
        Article_StockInfoSend = 101
        CalendarChangesFromCustomerDeliverInfo = 28
        ObjectSetEndDate = 29
        MoreProtocolSendToDeliveryman = 30
        GenerateReports_Singel = 31
        GenerateReports_Periodisch = 32
        AutoPrint = 33
        GoogleShopUpdateStart = 34
        UpdateLicence = 35
        DataTransferJira = 36
    End Enum
    ''' <summary>
    ''' The working states run from 0 to 7, and Unknown jumps to 10, the same number Unknown has in
    ''' enumCsLicenseState.
    ''' </summary>
    <Serializable>
    Public Enum enumCsServerState
        NotAvailable = 0
        Available = 1
        RestartPending = 2
        ShutdownPending = 3
        Boot = 4
        SafeMode = 5
        WorkTasks = 6
        Shrink = 7
        Unknown = 10
    End Enum
    ''' <summary>
    ''' The telephony enums are mostly declared As Short. Each starts its own list at 0, so equal
    ''' numbers across these enums do not mean equal states.
    ''' </summary>
    Public Enum enumCtiCallEventType
        Unknown = 0
        Irrelevant = 1
        Outbound = 2
        InboundAcd = 3
        Inbound = 4
    End Enum
    ''' <summary>
    ''' The call states are 0 to 8, and NoACDCall takes 10, which leaves 9 unused.
    ''' </summary>
    Public Enum enumCti_ACDCallState As Short
        Connecting = 0
        PlayingWelcomeSound = 1
        WaitingInWaitQueue = 2
        RedirectedToRedirectionTarget = 3
        RedirectedToAcdUser = 4
        PlayingMailboxSoundWithoutRecording = 5
        PlayingMailboxSoundWithRecording = 6
        RecordingMailbox = 7
        Disconnected = 8
        NoACDCall = 10
    End Enum
    ''' <summary>
    ''' LoggedOut is 0, so an unset user state reads as logged out.
    ''' </summary>
    Public Enum enumCti_AcdUserState As Short
        LoggedOut = 0
        Available = 1
        Inbound = 2
        Outbound = 3
        InternalInbound = 4
        InternalOutbound = 5
        PauseByACD = 6
        Rework = 7
        Pause = 8
        ShortPause = 9
        MeetingIntern = 10
        MeetingExtern = 11
        OutOfOffice = 12
        Ringback = 13
    End Enum
    Public Enum enumCti_CallState As Short
        Unknown = 0
        Pending = 1
        Connected = 2
        Disconnected = 3
        Missed = 4
        Waitqueue = 5
        ListeningToMailbox = 6
        RecordingMailbox = 7
        ListeningToGreeting = 8
    End Enum
    Public Enum enumCti_GroupState As Short
        Available = 0
        AllAgentsBusy = 1
        NoAgentsLoggedIn = 2
        NoReachability = 3
    End Enum
    Public Enum enumCti_TypeOfCall As Short
        Unknown = 0
        Inbound = 1
        Outbound = 2
        Internal = 3
    End Enum
    Public Enum enumCti_TypeOfCaller As Short
        Unknown = 0
        AcdUser = 1
        AcdGroup = 2
        Address = 3
    End Enum
    Public Enum enumCurrentCallState
        Unknown = 0
        ListeningToAcdGreeting = 1
        WaitingInQueue = 2
        ListeningToAcdMailbox = 3
        TalkingToAcdMailbox = 4
        Ringback = 5
        Rejected = 6
        Connecting = 7
        Connected = 8
        Disconnected = 9
    End Enum
    ''' <summary>
    ''' The same periods have other numbers in enumBillingMode. Quarter is 2 here but 4 there, and
    ''' Year is 4 here but Yearly is 2 there, so values must be mapped by name, not cast.
    ''' </summary>
    Public Enum enumCycleMode
        None = 0
        Month = 1
        Quarter = 2
        HalfYear = 3
        Year = 4
    End Enum
    ''' <summary>
    ''' Declared As Long. Invisible holds 0, so an unset style hides the element.
    ''' </summary>
    Public Enum enumDashboardDisplayStyle As Long
        Invisible = 0
        Compact = 1
        Detailed = 2
    End Enum
    Public Enum enumDashboardMeetingType
        None = 0
        Meeting = 1
        Vacation = 2
        Holyday = 3
    End Enum
    Public Enum enumDashboardShowTypeAgreement
        None = 0
        Backlash = 1
        Polling = 2
    End Enum
    Public Enum enumDashboardStockType As Long
        None = 0
        Stock_Current = 1
        Stock_OrderProposal = 2
    End Enum
    Public Enum enumDeliveryCharacter
        None = 0
        Packet = 1
        Transport = 2
    End Enum
    Public Enum enumDeliverySelection
        None = 0
        All = 1
        WithImprintDate = 2
        WithoutImprintDate = 3
    End Enum
    Public Enum enumDeliveryShowType
        None = 0
        ExpectedDelivery = 1
        DesireDelivery = 2
    End Enum
    ''' <summary>
    ''' Monday is 1 and Sunday is 7, with Week as 0. This differs from System.DayOfWeek, where
    ''' Sunday is 0, so a direct cast would turn Sunday into Week.
    ''' </summary>
    Public Enum enumDeliveryShowType_CalendarWeek
        Week = 0
        Monday = 1
        Tuesday = 2
        Wednesday = 3
        Thursday = 4
        Friday = 5
        Saturday = 6
        Sunday = 7
    End Enum
    Public Enum enumDeliveryType
        None = 0
        EL = 1
        VL = 2
        EV = 1
    End Enum
    Public Enum enumDeliveryTypeSelection
        None = 0
        Now = 1
        Delayed = 2
    End Enum
    Public Enum enumDifference
        None = 0
        Difference = 1
        DifferenceInProduce = 2
    End Enum
    Public Enum enumDisplayType
        None = 0
        Glancetron8802 = 1
        Glancetron8034 = 2
        EpsonDMD110 = 3
    End Enum
    Public Enum enumDocumentAdministration
        All = 0
        TakeOver = 1
    End Enum
    ''' <summary>
    ''' Stored as Short. The dunning-related outstanding states fill 4 to 12, and OtherDocument
    ''' jumps to 100.
    ''' </summary>
    Public Enum enumDocumentBillStatus As Short
        None = 0
        Ok = 1
        Outstanding = 2
        OutstandingStatementOfAccount = 3
        OutstandingDunningStatus1 = 4
        OutstandingDunningStatus2 = 5
        OutstandingDunningStatus3 = 6
        OutstandingDunningStatusAdvocat = 7
        OutstandingDunningStatusSection = 8
        OutstandingDunningStatusAdjust = 9
        OutstandingDunningCashing = 10
        OutstandingDunningClarificationCase = 11
        OutstandingDunningInstallmentPayer = 12
        NoneGranted = 13
        PartPayed = 14
        PartReceived = 15
        ''' <summary>
        ''' The four cancellation states, 16 to 19, differ only by whether the cancellation happened
        ''' before or after receiving or sending.
        ''' </summary>
        CanceledAfterReceive = 16
        CanceledAfterSend = 17
        CanceledBeforReceive = 18
        CanceledBeforSend = 19
        OtherDocument = 100
    End Enum
    ''' <summary>
    ''' Explicit reason codes 1 to 25. Values 8 to 20 line up with
    ''' enumDocumentRetoureReason_SyviBex.
    ''' </summary>
    Public Enum enumDocumentCreditReason_DORLAZA
        None = 0
        LocationElimination = 1
        SiteSelection = 2
        TechnicalFault = 3
        PerformanceIssue = 4
        ChangeOfInvoice = 5
        LocationProblem = 6
        InvalidBill = 7
        WishReclassification = 8
        FinalSettlement = 9
        KulanzCredit = 10
        SpecialRight = 11
        VirusCorona = 12
        Insolvency = 13
        SalesTaxChanged = 14
        UpSelling = 15
        ReplacementReceipt = 16
        SpecialAgentRemuneration = 17
        AgencyDiscount = 18
        BusinessDeregistration = 19
        CancellationTheFinalAccount = 20
        EnergySavingMeasures = 21
        CancellationAfterTermination = 22
        ComparisonAccordingToLawyerDebtCollection = 23
        NonPayerDebtCollectionLawyer = 24
        RejectionByThePartner = 25
    End Enum
    Public Enum enumDocumentDisplayNameType
        DocumentKeyShow = 0
        DocumentNumberFree = 1
    End Enum
    Public Enum enumDocumentFileTransfer
        None = 0
        Copy = 1
        Move = 2
    End Enum
    ''' <summary>
    ''' Date is a VB keyword, hence the brackets. The sort keys are Date 1 and Number 2.
    ''' </summary>
    Public Enum enumDocumentGroundSort As Short
        None = 0
        [Date] = 1
        Number = 2
    End Enum
    ''' <summary>
    ''' The address inlays use their own order: Visitor 20, Shipping 21, Billing 22, ContactPerson
    ''' 23. In enumAddressIdentifier Billing comes before Shipping, so neither a cast nor a fixed
    ''' offset maps one enum onto the other.
    ''' </summary>
    Public Enum enumDocumentInlay As Short
        None = 0
        Header = 10
        Footer = 11
        Association = 12
        Season = 13
        Project = 14
        ExpectedDelivery = 15
        Reminder = 16
        PaymentPractice = 17
        DeliveryCondition = 18
        Dispatch = 19
        AddressVisitor = 20
        AddressShipping = 21
        AddressBilling = 22
        AddressContactPerson = 23
        Saison = 24
        CostAllocation = 25
        [Object] = 26
        DunningInfo = 27
        DocumentText = 28
        Agent2 = 29
        Container = 30
        Agent3 = 31
        EDI = 32
        BriefCase = 33
        Agent4 = 34
        Agent5 = 35
        ''' <summary>
        ''' The document link inlays take 51 to 53, separate from the 10 to 35 block.
        ''' </summary>
        DocumentLinkDelivery = 51
        DocumentLinkBill = 52
        DocumentLinkBooking = 53
        Document_CreditReason = 61
        Document_Retoure = 71
    End Enum
    Public Enum enumDocumentInputCharacter
        None = 0
        WithArticle = 1
        WithoutArticle = 2
    End Enum
    Public Enum enumDocumentNumberShow
        None = 0
        DocumentNumber = 1
        FreeDocumentNumber = 2
        ProcessNumber = 3
    End Enum
    ''' <summary>
    ''' For 8 to 20, names and numbers match enumDocumentCreditReason_DORLAZA. For 1–7 they differ, so a
    ''' cast between the two keeps the name only from 8 upward.
    ''' </summary>
    Public Enum enumDocumentRetoureReason_SyviBex
        None = 0
        TransportDamage = 1
        TechnicalDefect = 2
        ProductionError = 3
        WrongDelivery = 4
        HandlingError = 5
        GoodwillReturn = 6
        DeviationOfTheApprovedGoods = 7
        WishReclassification = 8
        FinalSettlement = 9
        KulanzCredit = 10
        SpecialRight = 11
        VirusCorona = 12
        Insolvency = 13
        SalesTaxChanged = 14
        UpSelling = 15
        ReplacementReceipt = 16
        SpecialAgentRemuneration = 17
        AgencyDiscount = 18
        BusinessDeregistration = 19
        CancellationTheFinalAccount = 20
    End Enum
    ''' <summary>
    ''' Stored as Short. The incoming-payment sources are 11 and 12 and the voucher source is 14,
    ''' which leaves 13 unused.
    ''' </summary>
    Public Enum enumDocumentSource As Short
        None = 0
        CommercialAgency = 2
        Billing = 3
        CommercialAgencyIncomingPayments = 11
        BillingIncomingPayments = 12
        BillingVoucherAccounting = 14
    End Enum
    ''' <summary>
    ''' Stored as Short. Each finished variant is its base type plus 100.
    ''' </summary>
    Public Enum enumDocumentType As Short
        None = 0
        Offering = 1
        Order = 2
        Delivery = 3
        Bill = 4
        Credit = 5
        Cash = 6
        Request = 7
        CashRetoure = 8
        CommissionSettlement = 9
        Booking = 11
        Retoure = 12
        AAccountBill = 15
        Plan = 21
        ''' <summary>
        ''' For example, Offering 1 gives OfferingFinish 101, Bill 4 gives BillFinish 104, and
        ''' Retoure 12 gives RetoureFinish 112. Only the types listed with a Finish member have one;
        ''' CashRetoure 8 has none.
        ''' </summary>
        OfferingFinish = 101
        OrderFinish = 102
        DeliveryFinish = 103
        BillFinish = 104
        CreditFinish = 105
        CashFinish = 106
        RequestFinish = 107
        CommissionSettlementFinish = 109
        BookingFinish = 111
        RetoureFinish = 112
        MainAgreement = 121
        BillCredit = 131
    End Enum
    Public Enum enumDtaIdentifier
        None = 0
        DTA = 1
        SEPA = 2
    End Enum
    Public Enum enumDunningBasis
        None = 0
        DocumentDate = 1
        CreationDate = 2
    End Enum
    ''' <summary>
    ''' A copy is its dunning level plus 10: Dunning1 1 gives Dunning1Copy 11, and Dunning3 3 gives
    ''' Dunning3Copy 13.
    ''' </summary>
    Public Enum enumDunningState
        None = 0
        Dunning1 = 1
        Dunning2 = 2
        Dunning3 = 3
        Dunning1Copy = 11
        Dunning2Copy = 12
        Dunning3Copy = 13
    End Enum
    Public Enum enumEMailPicUpType
        None = 0
        PickUp = 1
        EMail = 2
    End Enum
    Public Enum enumEvent_AutoInputType
        None = 0
        Mail = 1
        Document = 2
        [Event] = 3
    End Enum
    ''' <summary>
    ''' Explicit values 0 to 6. OtherInfo1 to OtherInfo3 are 4 to 6 here, which differs from the
    ''' cash register info-field enums.
    ''' </summary>
    Public Enum enumFASKeyField
        None = 0
        DebitorNumber = 1
        CustomerNumber = 2
        Id = 3
        OtherInfo1 = 4
        OtherInfo2 = 5
        OtherInfo3 = 6
    End Enum
#End Region




#End Region

End Class
