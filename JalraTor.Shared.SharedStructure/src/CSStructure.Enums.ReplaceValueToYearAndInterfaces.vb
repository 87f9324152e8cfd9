' Declares enumerations and interfaces as nested members of the partial class CSStructure, so code
' elsewhere reaches them as CSStructure.enumX or CSStructure.iX. Every enum member has an explicit
' number, so a member's value never depends on where it sits in the list, and several enums
' deliberately leave gaps or list members out of numeric order. The enums hold no logic; their
' numbers carry the meaning, so changing a number changes what any stored or compared value means.
' The interfaces declare properties and method signatures only, and some of them use the enums
' declared here, such as enumSort in iDashboard_Basic.
Imports JalraTor.[Shared].SharedStructure.Excel.Statistic.DORLAZA
Imports JalraTor.[Shared].SharedStructure.GoToClasses

Partial Public Class CSStructure


    'Diese vb-Datei setzt bei der Entwicklung eine Übersicht der Klasse voraus.
    'Hierzu bitte in Visual Studio die Übersicht anzeigen lassen, dann können alle Elemente dieser Datei eingeklappt
    'und durchsucht werden.

    'Um die Leserlichkeit zu erhöhen, bitte bei neuerungen/umschreibung die Struktur von existierenden Elementen anpassen.
    'Bitte hierbei die Strukturierung der Elemente immer beibehalten oder sogar erhöhen.

#Region "Enums"
    ''' <summary>
    ''' Members are grouped into numeric blocks: 1 to 16 are general date and login values, 31 to 41
    ''' Main, 61 to 69 Customer, 71 to 75 BankConnection, 81 to 88 User, 101 to 117 Document, 121 to
    ''' 124 Event, 141 to 150 Ticket, 161 to 197 Agreement, 201 to 215 ELTADEX, 221 to 242 article
    ''' and DIGOOH values, 251 to 275 shop, newsletter and billing values, and 301 to 331
    ''' DocumentHeader. A new member needs a number that is not already used. VB accepts a duplicate
    ''' value without complaint, and two names would then compare equal.
    ''' </summary>
    Public Enum enumReplaceValue As Integer
        None = 0
        DateLong = 1
        DateShort = 2
        DateShort_Today = 3
        ''' <summary>
        ''' Value 16 is listed here with the other TodayPlus members but is numbered after
        ''' ContactPerson_LetterOfAddress (15). Renumbering it to fit the list order would shift the
        ''' values of 4 to 8.
        ''' </summary>
        DateShort_TodayPlus5 = 16
        DateShort_TodayPlus7 = 4
        DateShort_TodayPlus10 = 5
        DateShort_TodayPlus14 = 6
        DateShort_TodayPlus21 = 7
        DateShort_TodayPlus28 = 8
        WhitelistAuthentication = 9
        PasswordForgottenToken = 10
        ContactPerson_Salutation = 11
        ContactPerson_Title = 12
        ContactPerson_FirstName = 13
        ContactPerson_LastName = 14
        ContactPerson_LetterOfAddress = 15
        ''' <summary>
        ''' The Main block runs 31 to 41 with no gaps, so 42 to 60 are unused before the Customer
        ''' block starts.
        ''' </summary>
        Main_IdKey = 31
        Main_Company1 = 32
        Main_Company2 = 33
        Main_Company3 = 34
        Main_Street = 35
        Main_PostCode = 36
        Main_City = 37
        Main_Phone = 38
        Main_Fax = 39
        Main_Internet = 40
        Main_Mail = 41
        ''' <summary>
        ''' Customer runs 61 to 69 and BankConnection follows directly at 71 to 75. Only 70 lies
        ''' between them, so the Customer block cannot grow past one more member without colliding.
        ''' </summary>
        Customer_Number = 61
        Customer_DebitorNumber = 62
        Customer_Other1 = 63
        Customer_Other2 = 64
        Customer_Other3 = 65
        Customer_OnlineAccess = 66
        Customer_OnlineMail = 67
        Customer_OnlinePassword = 68
        Customer_Trade = 69
        BankConnection_BankName = 71
        BankConnection_BankCity = 72
        BankConnection_BIC = 73
        BankConnection_IBAN = 74
        BankConnection_IBANMask = 75
        User_Salutation = 81
        User_Title = 82
        User_LastName = 83
        User_FirstName = 84
        User_Phone = 85
        User_Fax = 86
        User_Mail = 87
        User_Signature = 88
        ''' <summary>
        ''' Document members run 101 to 117. Document_AktDunningDatePlus5 takes 117, the last
        ''' number, although it is listed between AktDunningDate (111) and AktDunningDatePlus7
        ''' (112).
        ''' </summary>
        Document_Number = 101
        Document_Date = 102
        Document_NumberCustomer = 103
        Document_DateCustomer = 104
        Document_PaypalPlusDocumentReference = 105
        Document_PaymentPractice_HeadText = 106
        Document_CollectiveBillNumber = 107
        Document_Agent = 108
        Document_AgreementNumber = 109
        Document_OpenSum = 110
        Document_AktDunningDate = 111
        Document_AktDunningDatePlus5 = 117
        Document_AktDunningDatePlus7 = 112
        Document_AktDunningDatePlus14 = 113
        Document_DocumentNumberFree = 114
        Document_Type = 115
        Document_Type_EDI = 116
        Event_StartDate = 121
        Event_EndDate = 122
        Event_Title = 123
        Event_Text = 124
        Ticket_IdKey = 141
        Ticket_Titel = 142
        Ticket_State = 143
        Ticket_OpeningDate = 144
        Ticket_LastEntryDate = 145
        Ticket_LastEntryText = 146
        Ticket_LastEntrySource = 147
        Ticket_Link = 148
        Ticket_ProcessTimeDay = 149
        Ticket_ProcessTimeHour = 150
        Agreement_Name = 161
        Agreement_Number = 162
        Agreement_Info = 163
        Agreement_StartDate = 164
        Agreement_EndDate = 165
        Agreement_Quit = 166
        Agreement_QuitDate = 167
        Agreement_Agent = 168
        Agreement_Object = 169
        Agreement_BillingMode = 170
        Agreement_AgreementMode = 171
        Agreement_Sum = 172
        Agreement_NetSum = 173
        Agreement_Position_ArticleNumber = 174
        Agreement_Position_ArticleDescription1 = 175
        Agreement_Position_Lot = 176
        Agreement_Position_Price = 177
        Agreement_Position_AllowancePercent = 178
        Agreement_Position_AllowanceSum = 179
        Agreement_Position_Sum = 180
        Agreement_Position_NetSum = 181
        Agreement_Position_ArticleDescription2 = 182
        Agreement_Position_ArticleDescription3 = 183
        Agreement_Position_ArticleDescription4 = 184
        Agreement_Position_ArticleDescription5 = 185
        ''' <summary>
        ''' Numbering jumps from 185 to 191, so 186 to 190 are unused. The Agreement members listed
        ''' after this point continue at 191 to 197.
        ''' </summary>
        Agreement_PaymentPractice = 191
        Agreement_Position_DistributorArticleNumber = 192
        Agreement_GraduationDate = 193
        Agreement_SumPerYear = 194
        Agreement_NetSumPerYear = 195
        Agreement_RunningTime_Month = 196
        Agreement_ObjectID = 197
        ''' <summary>
        ''' The ELTADEX members take 201 to 215 in list order. Agreement_ELTADEX_ObjectBlock belongs
        ''' to the same family but sits at 330, at the end of the enum.
        ''' </summary>
        Agreement_ELTADEX_SendStartDate = 201
        Agreement_ELTADEX_SendEndDate = 202
        Agreement_ELTADEX_SendStartDatePlus28 = 203
        Agreement_ELTADEX_TodayDatePlus7 = 204
        Agreement_ELTADEX_TodayDatePlus14 = 205
        Agreement_ELTADEX_TodayDatePlus28 = 206
        Agreement_ELTADEX_GraduationDate = 207
        Agreement_ELTADEX_Flatrate = 208
        Agreement_ELTADEX_SumPerYear = 209
        Agreement_ELTADEX_NetSumPerYear = 210
        Agreement_ELTADEX_Location = 211
        Agreement_ELTADEX_Spotlink = 212
        Agreement_ELTADEX_Package = 213
        Agreement_ELTADEX_SpotLength = 214
        Agreement_ELTADEX_SpotFrequency = 215
        ''' <summary>
        ''' Each of the three article slots takes five consecutive numbers in the same member order
        ''' (Matchcode, Description1 to 3, Price). The value is 221 + 5 × (slot − 1) + position. For
        ''' example, Agreement_Article3_Price is 221 + 10 + 4 = 235.
        ''' </summary>
        Agreement_Article1_Matchcode = 221
        Agreement_Article1_ArticleDescription1 = 222
        Agreement_Article1_ArticleDescription2 = 223
        Agreement_Article1_ArticleDescription3 = 224
        Agreement_Article1_Price = 225
        Agreement_Article2_Matchcode = 226
        Agreement_Article2_ArticleDescription1 = 227
        Agreement_Article2_ArticleDescription2 = 228
        Agreement_Article2_ArticleDescription3 = 229
        Agreement_Article2_Price = 230
        Agreement_Article3_Matchcode = 231
        Agreement_Article3_ArticleDescription1 = 232
        Agreement_Article3_ArticleDescription2 = 233
        Agreement_Article3_ArticleDescription3 = 234
        Agreement_Article3_Price = 235
        ''' <summary>
        ''' DIGOOH takes 241 and 242 only. The Shop block starts at 251, leaving 243 to 250 unused.
        ''' </summary>
        Agreement_DIGOOH_PriceOverAll = 241
        Agreement_DIGOOH_PriceNetOverALl = 242
        Shop_Name = 251
        Shop_Link = 252
        Shop_ArticleDescription = 253
        Shop_ArticleLink = 254
        Shop_MailShop = 255
        Shop_QuestionMail = 256
        Shop_QuestionTime = 257
        Newsletter_CheckoutAboutCS = 261
        Newsletter_CheckoutWithoutCS = 262
        RepresentativeBilling_Month = 271
        RepresentativeBilling_Year = 272
        RepresentativeBilling_Block = 273
        RepresentativeBilling_NextMonthSalary = 274
        RepresentativeBilling_TextFree = 275
        DocumentHeader_DocumentNumber = 301
        ''' <summary>
        ''' DocumentHeader_DocumentCollectiveBillNumber is 331, outside the 301 to 329 run it is
        ''' listed with. 330 belongs to Agreement_ELTADEX_ObjectBlock, so 330 is not free for a new
        ''' DocumentHeader member.
        ''' </summary>
        DocumentHeader_DocumentCollectiveBillNumber = 331
        DocumentHeader_DiscountPeriodDate1 = 302
        DocumentHeader_DiscountPeriodPercent1 = 303
        DocumentHeader_DiscountAmount1 = 304
        DocumentHeader_DiscountSum1 = 305
        DocumentHeader_DiscountPeriodDate2 = 306
        DocumentHeader_DiscountPeriodPercent2 = 307
        DocumentHeader_DiscountAmount2 = 308
        DocumentHeader_DiscountSum2 = 309
        DocumentHeader_DiscountPeriodDateTotal = 310
        DocumentHeader_DiscountPeriodPercentTotal = 311
        DocumentHeader_DiscountAmountTotal = 312
        DocumentHeader_DiscountSumTotal = 313
        DocumentHeader_BookingFrom = 314
        DocumentHeader_PaymentPart = 315
        DocumentHeader_PaymentPartSum = 316
        DocumentHeader_Currency = 317
        DocumentHeader_BankConnection_BankName = 318
        DocumentHeader_BankConnection_BankCity = 319
        DocumentHeader_BankConnection_AccountOwner = 320
        DocumentHeader_BankConnection_BankCode = 321
        DocumentHeader_BankConnection_BankAccountNumber = 322
        DocumentHeader_BankConnection_BIC = 323
        DocumentHeader_BankConnection_IBAN = 324
        DocumentHeader_BankConnection_MandateReferenceNumber = 325
        DocumentHeader_CreditorID = 326
        DocumentHeader_BillingText = 327
        DocumentHeader_BillingSum = 328
        DocumentHeader_BankConnection_IBANMask = 329
        Agreement_ELTADEX_ObjectBlock = 330
    End Enum

    Public Enum enumReportCharacter As Integer
        None = 0
        List = 1
        Label = 2
        WordDocument = 3
    End Enum

    Public Enum enumReportProcessIn As Integer
        None = 0
        Selection = 1
        Preview = 2
        Printer = 3
    End Enum

    Public Enum enumRetoureProcessing As Integer
        None = 0
        ReplacementDelivery = 1
        Credit = 2
    End Enum

    Public Enum enumSSL As Integer
        None = 0
        EV = 1
        OV = 2
        DV = 3
    End Enum

    ''' <summary>
    ''' This enum has no None member, so an unset field of this type reads as Commission (0).
    ''' </summary>
    Public Enum enumSalesCharacter As Integer
        Commission = 0
        Model = 1
    End Enum

    Public Enum enumSalesIdentifier As Integer
        None = 0
        Trader = 1
        Consumer = 2
    End Enum

    Public Enum enumScaleType As Integer
        None = 0
        Lot = 1
        Sum = 2
    End Enum

    ''' <summary>
    ''' The year filters are 1 to 3 and NotOlderThan stands apart at 11. Any check by range
    ''' therefore has to treat 11 on its own.
    ''' </summary>
    Public Enum enumSearchFilter As Integer
        None = 0
        AllYears = 1
        CurrentYear = 2
        PrevousYear = 3
        NotOlderThan = 11
    End Enum

    ''' <summary>
    ''' Values come in hundreds-based groups: 1 address, 11 to 26 additional info, 51 and 52
    ''' article, 101 and 102 billing, 201 communication, 300 and 301 event and reminder, 401
    ''' document, 501 to 503 customer links, 601 agreement and 701 ticket.
    ''' </summary>
    Public Enum enumSearchFilterButton As Integer
        None = 0
        Address = 1
        AdditionalInfo = 11
        BillingAdditionalInfo = 12
        CustomerAdditionalInfo = 21
        DistributorAdditionalInfo = 22
        AgentAdditionalInfo = 23
        AssociationAdditionalInfo = 24
        UserAdditionalInfo = 25
        ObjectAdditionalInfo = 26
        Article = 51
        ArticleSerialNumber = 52
        Billing = 101
        CommercialAgency = 102
        Communication = 201
        [Event] = 300
        Reminder = 301
        Document = 401
        CustomerDistributorInfo = 501
        CustomerAgentInfo = 502
        CustomerAssociationInfo = 503
        MainAgreement = 601
        Ticket = 701
    End Enum

    ''' <summary>
    ''' Every pair follows one pattern: the _Standard member has an odd value and the matching
    ''' _Individual member is that value plus one. For example, Ticket_Standard is 41 and
    ''' Ticket_Individual is 42. Standard and Individual members can therefore be matched by value.
    ''' The numbering is not in list order.
    ''' </summary>
    Public Enum enumSearchGroup As Integer
        None = 0
        Main_Standard = 1
        Main_Individual = 2
        Address_Standard = 3
        Address_Individual = 4
        Communication_Standard = 11
        Communication_Individual = 12
        Reminder_Standard = 21
        Reminder_Individual = 22
        Document_Standard = 23
        Document_Individual = 24
        CustomerDistributorInfo_Standard = 25
        CustomerDistributorInfo_Individual = 26
        ''' <summary>
        ''' These pairs fill 5 to 8, and the Event pair fills 9 and 10, so 1 to 12 are all taken
        ''' even though the list jumps around.
        ''' </summary>
        CustomerAgentInfo_Standard = 5
        CustomerAgentInfo_Individual = 6
        CustomerAssociationInfo_Standard = 7
        CustomerAssociationInfo_Individual = 8
        MainAgreement_Standard = 27
        MainAgreement_Individual = 28
        Ticket_Standard = 41
        Ticket_Individual = 42
        Event_Standard = 9
        Event_Individual = 10
        Article_Standard = 91
        Article_Individual = 92
        ArticleSerialNumber_Standard = 93
        ArticleSerialNumber_Individual = 94
    End Enum

    Public Enum enumSendMailTo As Integer
        None = 0
        Distributor = 1
        Agent = 2
        CP = 3
    End Enum

    Public Enum enumServerTask As Integer
        None = 0
        CreateLicense = 1
        ShrinkDatabase = 2
        SetLicenseToAvailable = 3
    End Enum

    Public Enum enumSetArticleField As Integer
        None = 0
        AllowedForCashDiscount = 1
        AllowedForReduction = 2
        AllowedForAddition = 3
        Price = 4
        SalesTax = 5
        ReorderLevel = 6
        PreferentialOrderSize = 7
        QuantityUnit = 8
        PriceToVariant = 9
    End Enum

    ''' <summary>
    ''' Values run without a gap from 0 to 51. A new control type takes 52. Unknown is 0, so it is
    ''' the value of an unset field.
    ''' </summary>
    Public Enum enumShopControlTyp As Integer
        Unknown = 0
        Text = 1
        Image = 2
        OfferSingleFrame = 3
        TemplateContent = 4
        TemplateHeader = 5
        TemplateCategories = 6
        TemplateDirectory = 7
        TemplateShoppingCart = 8
        ArticleList = 9
        TemplateArticleList = 10
        ArticleListHeading = 11
        TemplateArticleDetail = 12
        ArticleDetailHeading = 13
        ArticleDetail = 14
        TemplateNavigation = 15
        OfferWithBorder = 16
        PayTyps = 17
        Facebook_LikeButton = 18
        TemplateOtherPageLink = 19
        TemplateUserInfo = 20
        TemplateSearchField = 21
        TemplateImage = 22
        TemplateImageButton = 23
        TemplateTable = 24
        TemplateTableRow = 25
        TemplateTableColumn = 26
        TemplateTalbeCell = 27
        TemplateCategories_LastArticle = 28
        TemplateCategories_UserData = 29
        TemplateCategories_SnowChain = 30
        TemplateContractFormaular = 31
        MaterialGroup = 32
        TemplateActivMaterialGroup = 33
        TemplateLabel = 34
        TemplateCategoriesHori = 35
        TemplateArticleList_ArticleCell = 36
        TemplateArticleList_ArticleCell_Alternativ = 37
        ArticleList_SelectionVariation = 38
        ArticleList_SelectionVariationBox = 39
        ArticleList_SelectionVariationBoxItem = 40
        TemplateTrustedShop_Badge = 41
        TemplateShoppingCart_Small = 42
        ProducerLink = 43
        SlideShow = 44
        SlideShowItem = 45
        ArticleList_SelectionVariationReset = 46
        NewArticle = 47
        TemplateCategoriesVertGroup = 48
        RandomArticle = 49
        TemplateActivMaterialGroupImage = 50
        TemplateCategories_SnowChain2 = 51
    End Enum

    ''' <summary>
    ''' The first six values match enumShopControl_AlignmentTD member for member, so converting by
    ''' number between the two enums keeps TopLeft through BottomRight.
    ''' </summary>
    Public Enum enumShopControl_Alignment As Integer
        TopLeft = 0
        TopCenter = 1
        TopRight = 2
        BottomLeft = 3
        BottomCenter = 4
        BottomRight = 5
    End Enum

    ''' <summary>
    ''' This enum adds the three Middle members at 6 to 8. None of them has a counterpart in
    ''' enumShopControl_Alignment, so converting one of them across by number gives a value with no
    ''' named member there.
    ''' </summary>
    Public Enum enumShopControl_AlignmentTD As Integer
        TopLeft = 0
        TopCenter = 1
        TopRight = 2
        BottomLeft = 3
        BottomCenter = 4
        BottomRight = 5
        MiddleLeft = 6
        MiddleCenter = 7
        MiddleRight = 8
    End Enum

    ''' <summary>
    ''' The leading underscores are part of the member names, so ToString on these values returns
    ''' "_default", "_light" or "_like" with the underscore included.
    ''' </summary>
    Public Enum enumShopControl_Facebook_LikeButtonStyle As Integer
        _default = 0
        button_count = 1
        box_count = 2
    End Enum

    Public Enum enumShopControl_Facebook_colorScheme As Integer
        _light = 0
        _dark = 1
    End Enum

    Public Enum enumShopControl_Facebook_displayType As Integer
        _like = 0
        _recommend = 1
    End Enum

    Public Enum enumShopControl_Facebook_font As Integer
        arial = 0
        lucida_grande = 1
        gegoe_ui = 2
        tahoma = 3
        trebuchet_ms = 4
        verdana = 5
    End Enum

    ''' <summary>
    ''' Page types run 1 to 17 and ContactForm stands apart at 30, leaving 18 to 29 unused.
    ''' </summary>
    Public Enum enumShopDesignPageTyp As Integer
        None = 0
        Start = 1
        Listing = 2
        Details = 3
        shoppingCart = 4
        Terms = 5
        Imprint = 6
        Contact = 7
        DeliveryTerms = 8
        Login = 9
        LoginOverview = 10
        LoginDataEdit = 11
        LoginOrderOverview = 12
        LoginOrderDetails = 13
        RightOfRescission = 14
        Logout = 15
        Search = 16
        newSearch = 17
        ContactForm = 30
    End Enum

    Public Enum enumShopDesignTabPosition As Integer
        None = 0
        Left = 1
        Top = 2
        Right = 3
        Bottom = 4
    End Enum

    Public Enum enumShopDocumentType As Integer
        None = 0
        Order = 1
        Request = 2
    End Enum

    ''' <summary>
    ''' The numbers are identical to enumShopDocumentType (None 0, Order 1, Request 2), so a cast by
    ''' value between the two enums maps each member to its namesake.
    ''' </summary>
    Public Enum enumShopOrder As Integer
        None = 0
        Order = 1
        Request = 2
    End Enum

    Public Enum enumShopPriceAttribute As Integer
        None = 0
        PriceFrom = 1
        UVP = 2
    End Enum

    Public Enum enumShopSchema As Integer
        None = 0
        Schema1 = 1
        Schema2 = 2
        Schema3 = 3
        Schema4 = 4
        Schema5 = 5
    End Enum

    Public Enum enumShopStockShow As Integer
        None = 0
        Lot = 1
        TrafficLight = 2
    End Enum

    Public Enum enumShopType As Integer
        None = 0
        B2C = 1
        B2B = 2
    End Enum

    ''' <summary>
    ''' The underlying type is Short, as it is for enumShowKey, enumSimplePriority,
    ''' enumSubIdentifier, enumTelephonyGroupType, enumTelephony_AudioFile_Type, enumTextBoxInfo and
    ''' enumUnpayedBillingBillState. A value above 32767 cannot be converted into these types.
    ''' </summary>
    Public Enum enumShowCharacter As Short
        None = 0
        ShowMain = 1
        ShowNotice = 2
        ShowInfo = 3
        ShowContactPersonAdditionalInfo = 4
        ShowPicture = 5
        ShowContactPersonSignature = 6
    End Enum

    ''' <summary>
    ''' Values are grouped by screen: 1 to 5 main views, 11 to 17 commercial agency, 21 to 28
    ''' billing and booking, 31 to 33 inward goods movement, 50 and 51 history views, and 101 to 103
    ''' constants.
    ''' </summary>
    Public Enum enumShowKey As Short
        None = 0
        Main = 1
        MainDocument = 2
        MainEvent = 3
        MainCommunicationCall = 4
        MainTicket = 5
        Document_CommercialAgency_WithArticle_Top = 11
        Document_CommercialAgency_WithArticle_Bottom = 12
        Document_CommercialAgency_WithArticle_Position = 13
        DocumentCommercialAgencyIncomingPaymentsTop = 14
        DocumentCommercialAgencyIncomingPaymentsBottom = 15
        Document_CommercialAgency_WithoutArticle_Top = 16
        Document_CommercialAgency_WithoutArticle_Bottom = 17
        DocumentBillingTop = 21
        DocumentBillingBottom = 22
        DocumentBillingPosition = 23
        DocumentBillingIncomingPaymentsTop = 24
        DocumentBillingIncomingPaymentsBottom = 25
        DocumentBookingTop = 26
        DocumentBookingBottom = 27
        DocumentBookingPosition = 28
        DocumentBilling_InwardGoodsMovement_Top = 31
        DocumentBilling_InwardGoodsMovement_Bottom = 32
        DocumentBilling_InwardGoodsMovement_Position = 33
        DocumentHistoryTreeView = 50
        DocumentHistoryListView = 51
        Constant_ProjectInfo_Customer = 101
        Constant_ProjectInfo_Document = 102
        Constant_ProjectInfo_Event = 103
    End Enum

    ''' <summary>
    ''' Normal is 0 and therefore the unset value. The numbers do not follow priority rank, because
    ''' Low (1) is numerically greater than Normal (0), so comparisons should name members rather
    ''' than use greater-than or less-than.
    ''' </summary>
    Public Enum enumSimplePriority As Short
        Normal = 0
        Low = 1
        Height = 2
    End Enum

    Public Enum enumSingelInfoType As Integer
        None = 0
        LastDunning = 1
        LastBillRunning = 2
        LastSepaCreating = 3
        LastBookingFromIncoming = 4
    End Enum

    Public Enum enumSort As Integer
        None = 0
        Ascending = 1
        Descending = 2
    End Enum

    ''' <summary>
    ''' The numbered shop sources are 1 to 5, a further shop source is 11, and Normal is 101. Every
    ''' shop source is below Normal in value.
    ''' </summary>
    Public Enum enumSourceOfDocument As Integer
        None = 0
        Shop1 = 1
        Shop2 = 2
        Shop3 = 3
        Shop4 = 4
        Shop5 = 5
        ShopMagento = 11
        Normal = 101
    End Enum

    Public Enum enumSpecialConditionType As Integer
        None = 0
        Price = 1
        Allowance = 2
    End Enum

    Public Enum enumSpecialDayType As Integer
        None = 0
        Telephony = 1
        Holiday = 2
        Ill = 3
    End Enum

    ''' <summary>
    ''' Each TopN member's value equals its row count, for example Top50 = 50, so the number can be
    ''' used directly as a limit. All is 0 and Count is the only negative value, so neither should
    ''' be used as a row count.
    ''' </summary>
    Public Enum enumSqlStatementReturn As Integer
        Count = -1
        All = 0
        Top1 = 1
        Top10 = 10
        Top50 = 50
        Top100 = 100
        Top150 = 150
        Top200 = 200
        Top250 = 250
        Top500 = 500
    End Enum

    ''' <summary>
    ''' Values are not in list order. The base types are 1 to 7, then GrossProfit 21, Plan 31 and
    ''' the 51 member, and Count, Start, End and Average fill 8 to 11 below them.
    ''' </summary>
    Public Enum enumStatisticType As Integer
        None = 0
        Net = 1
        Sum = 2
        Total = 3
        Lot = 4
        AgencyProvision = 5
        AgentProvision = 6
        VoucherAccounting = 7
        GrossProfit = 21
        Plan = 31
        MORE_DistributorOnlineAccess = 51
        ''' <summary>
        ''' Count starts at 8, directly after VoucherAccounting (7). Average ends at 11, so 12 to 20
        ''' are the free numbers before GrossProfit.
        ''' </summary>
        Count = 8
        Start = 9
        [End] = 10
        Average = 11
    End Enum

    Public Enum enumStatisticWorkStatus As Integer
        None = 0
        Working = 1
        Done = 2
        ToUpdate = 3
    End Enum

    ''' <summary>
    ''' The names are colours with values 0 to 8. none is 0, so an unset field reads as none.
    ''' </summary>
    Public Enum enumStatus As Integer
        none = 0
        red = 1
        yellow = 2
        green = 3
        black = 4
        grey = 5
        orange = 6
        white = 7
        purple = 8
    End Enum

    Public Enum enumStockShow As Integer
        None = 0
        TotalStock = 1
        DayExact = 2
    End Enum

    ''' <summary>
    ''' Each member's value is a list index, not the number in its name. For example, TTL_43200 is
    ''' 3, so casting it to Integer gives 3. The seconds must be read from the member itself: 14400
    ''' seconds is 4 hours and 86400 is one day.
    ''' </summary>
    Public Enum enumSubDomain_TTL As Integer
        None = 0
        TTL_14400 = 1
        TTL_28800 = 2
        TTL_43200 = 3
        TTL_57600 = 4
        TTL_86400 = 5
        TTL_129600 = 6
        TTL_172800 = 7
        TTL_259200 = 8
        TTL_345600 = 9
    End Enum

    ''' <summary>
    ''' The member names are DNS record type names, but the values are a local sequence from 1 to 10
    ''' and not the DNS type codes. For example, AAAA is 2 here.
    ''' </summary>
    Public Enum enumSubDomain_Type As Integer
        None = 0
        A = 1
        AAAA = 2
        CNAME = 3
        MX = 4
        PTR = 5
        TXT = 6
        SRV = 7
        CAA = 8
        NS = 9
        TLSA = 10
    End Enum

    Public Enum enumSubDomain_WorkType As Integer
        None = 0
        CS_CMS = 1
        Shop = 2
    End Enum

    Public Enum enumSubIdentifier As Short
        None = 0
        [Event] = 1
        CommercialAgency = 2
        Billing = 3
        Ordering = 4
        Document = 5
        DocumentPosition = 6
        Ticket = 7
    End Enum

    Public Enum enumSubUserAutority As Integer
        None = 0
        Administrator = 1
        Writer = 2
        WriterAll = 3
    End Enum

    Public Enum enumSumCharacter As Integer
        None = 0
        Sum = 1
        Net = 2
        Lot = 3
        ProvisionSum_CommercialAgency = 4
        ProvisionSum_Agent = 5
    End Enum

    Public Enum enumTelephonyGroupType As Short
        Group = 0
        DirectDial = 1
        PhoneTransfer = 2
    End Enum

    Public Enum enumTelephonyType As Integer
        None = 0
        VoIP = 1
        TAPI = 2
    End Enum

    ''' <summary>
    ''' None is -1 here and Greeting is 0, so an unset field of this type reads as Greeting rather
    ''' than None.
    ''' </summary>
    Public Enum enumTelephony_AudioFile_Type As Short
        None = -1
        Greeting = 0
        MailboxWithRecording = 1
        MailboxWithoutRecording = 2
        MusicOnHold = 3
        Advertisment = 4
        ErrorInfo = 5
    End Enum

    ''' <summary>
    ''' Customer values are 1 and 2, then one hundred-block per party (distributor 101, agent 201,
    ''' association 301, user 401, object 501), and article values start at 1001. The largest value,
    ''' 1003, fits in the Short underlying type.
    ''' </summary>
    Public Enum enumTextBoxInfo As Short
        None = 0
        CustomerNumber = 1
        DebitorNumber = 2
        DistributorNumber = 101
        AgentNumber = 201
        AssociationNumber = 301
        UserNumber = 401
        ObjectNumber = 501
        ArticleNumber = 1001
        DistributorArticleNumber = 1002
        ArticleCode = 1003
    End Enum

    Public Enum enumTextType As Integer
        None = 0
        Conditions = 1
        DataProtection = 2
        Imprint = 3
        Contact = 4
        Support = 5
        RightOfWithdrawal = 6
        DeliveryTerms = 7
        Texts = 8
    End Enum

    ''' <summary>
    ''' Text box kinds are grouped: 1 to 9 basic kinds, 10 to 13 percentages, 20 to 25 quantities,
    ''' currencies and measures, 31 IBAN, 41 Alpha, and 101 ErrorMsg.
    ''' </summary>
    Public Enum enumTextboxArt As Integer
        None = 0
        Normal = 1
        Memo = 2
        Numeric = 3
        Number = 4
        Mail = 5
        Url = 6
        Phone = 7
        File = 8
        Search = 9
        Percent_Allowance = 10
        Percent_Provision = 11
        Percent_SalesTax = 12
        Percent_Addition = 13
        Lot = 20
        Currency_Euro = 21
        Weight = 22
        Volume = 23
        Currency_Dollar = 24
        Dimensions = 25
        IBAN = 31
        Alpha = 41
        ErrorMsg = 101
    End Enum

    ''' <summary>
    ''' States step by ten in lifecycle order, so the number rises as a ticket moves on. A test such
    ''' as value &gt;= Closed matches both Closed (40) and Closed_Automatic (50), and the open
    ''' states lie between 10 and 30.
    ''' </summary>
    Public Enum enumTicketState As Integer
        None = 0
        Opened = 10
        Open_InternIsWaiting = 20
        Open_InProcess = 30
        Closed = 40
        Closed_Automatic = 50
    End Enum

    Public Enum enumTicketTypeInfo As Integer
        None = 0
        Document = 1
        DocumentPosition = 2
    End Enum

    ''' <summary>
    ''' Single-digit values are main transport modes. The refined modes 21, 22, 30, 50 and 51 use a
    ''' tens digit equal to the main mode listed above them (2, 3 or 5). PickUp (90) and Mixed (6)
    ''' follow no such parent.
    ''' </summary>
    Public Enum enumTransportType As Integer
        None = 0
        SeaFreight = 1
        RailFreight = 2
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

    Public Enum enumTwoFactAuthProductType As Integer
        None = 0
        OfficePortale_Client = 10
        OfficePortale_App = 11
    End Enum

    Public Enum enumTwoFactAuthType As Integer
        None = 0
        Mail = 1
        APP = 2
        SMS = 3
    End Enum

    Public Enum enumTwoFactAuthVerifiedDuration As Integer
        None = 0
        Continuous = 1
        Monthly = 2
        Yearly = 3
    End Enum

    Public Enum enumTypeOfCall As Integer
        Unknown = 0
        InboundAcd = 1
        InboundExtern = 2
        InboundIntern = 3
        OutboundExtern = 4
        OutboundIntern = 5
    End Enum

    Public Enum enumELTADEXProvisionType As Integer
        None = 0
        Agent = 1
        TeamLeader1 = 2
        TeamLeader2 = 3
        SalesManager = 4
    End Enum

    Public Enum enumELTADEXSalesPlan As Integer
        None = 0
        Call_Ju = 1
        ADM_Ju = 2
        Call_Gu = 3
        ADM_Gu = 4
    End Enum

    Public Enum enumUnitOfMeasurement As Integer
        Meter = 0
        Centimeter = 1
        Millimeter = 2
    End Enum

    ''' <summary>
    ''' States rise with escalation, from unpaid through the past payment target and account
    ''' statement to the three dunning levels (4 to 6), so their order can be compared numerically.
    ''' </summary>
    Public Enum enumUnpayedBillingBillState As Short
        None = 0
        Unpayed = 1
        PastPaymentTarget = 2
        AccountStatement = 3
        Dunning1 = 4
        Dunning2 = 5
        Dunning3 = 6
    End Enum

    Public Enum enumUpDown As Integer
        Up = 0
        Down = 1
    End Enum

    Public Enum enumUserAuthorisation As Integer
        None = 0
        Admin = 1
        Limited_Max = 2
        Limited_Min = 3
    End Enum

    Public Enum enumVariantShow As Integer
        None = 0
        ArticleVariant = 1
        VariantNote = 2
    End Enum

    Public Enum enumVoIPAccountType As Integer
        None = 0
        Hardphone = 1
        Softphone_Computer = 2
        Softphone_Mobile = 3
    End Enum

    Public Enum enumVoIPKeyboardConfigAction As Integer
        None = 0
        Forwarding = 1
    End Enum

    Public Enum enumVoIPKeyboardConfigActionType As Integer
        None = 0
        Cold = 1
        Warm = 2
    End Enum

    ''' <summary>
    ''' Hardphone models are numbered from 1 and softphones from 1001, so a value of 1001 or more is
    ''' a softphone entry.
    ''' </summary>
    Public Enum enumVoIPPhoneDeviceType As Integer
        None = 0
        Hardphone_Fanvil_X4G = 1
        Softphone_CS = 1001
    End Enum

    Public Enum enumWaitingQueue_Type As Integer
        None = 0
        WithTimeout = 1
        WithoutTimeOut = 2
        WithTimeoutAfterRedirectionExperiment = 3
    End Enum

    Public Enum enumWorkflowDisplayKey As Integer
        None = 0
        ProgrammWorkflow = 1
        ComputerWorkflow = 2
        UserWorkflow = 3
        CTIGroup = 4
        CTIRedirection = 5
        CTISoundfile = 6
    End Enum

    Public Enum enumWorkflowUserDashboardCalendarDisplayTypeHolyday As Integer
        None = 0
        OwnFederalState = 1
        AllFederalState = 2
    End Enum

    Public Enum enumWorkflowUserDashboardCalendarDisplayTypeMeetingVacation As Integer
        None = 0
        All = 1
        Group = 2
        Own = 3
    End Enum

    ''' <summary>
    ''' Each member's value equals the number in its name.
    ''' </summary>
    Public Enum enumYear As Integer
        Year0 = 0
        Year1 = 1
        Year2 = 2
        Year3 = 3
        Year4 = 4
        Year5 = 5
        Year6 = 6
        Year7 = 7
        Year8 = 8
        Year9 = 9
        Year10 = 10
        ''' <summary>
        ''' Year16 is listed before Year11 but still has value 16. Enum.GetValues returns members
        ''' sorted by value, so it comes last there whatever its place in the list.
        ''' </summary>
        Year16 = 16
        Year11 = 11
        Year12 = 12
        Year13 = 13
        Year14 = 14
        Year15 = 15
    End Enum
#End Region

#Region "Interfaces"
    Public Interface iAgreementContainer
        Property Agreement As clsAgreementInfoWithAddInfos
    End Interface

    ''' <summary>
    ''' Implementers hold a folder key, its title and the list of files it contains. The interface
    ''' does not say whether Files may be Nothing.
    ''' </summary>
    Public Interface iBriefcaseBaseFolder
        Property FolderIdKey As Long
        Property Title As String

        Property Files As List(Of clsBriefcaseFile)
    End Interface

    Public Interface iCanBeTemplate
        Property Template As Boolean
    End Interface

    ''' <summary>
    ''' Implementers define ordering between dashboard entries themselves. Each method compares the
    ''' current entry with the given Item, and the interface fixes no rule that the three results
    ''' must agree with one another.
    ''' </summary>
    Public Interface iDashboardEntry
        Function IsLower(Item As iDashboardEntry) As Boolean
        Function IsUpper(Item As iDashboardEntry) As Boolean
        Function IsEqual(Item As iDashboardEntry) As Boolean
    End Interface

    ''' <summary>
    ''' Adds meeting data to the comparison contract. MeetingType is read-only, so an implementer
    ''' fixes its own type, and the nullable start and end dates allow a meeting without a date.
    ''' </summary>
    Public Interface iDashboardMeeting
        Inherits iDashboardEntry

        ReadOnly Property MeetingType As enumDashboardMeetingType
        Property IdKey As Long
        Property DateStart As Date?
        Property DateEnd As Date?
    End Interface

    Public Interface iDashboard_Ground
        Property Index As Long
        Property DisplayStyle As enumDashboardDisplayStyle
    End Interface

    ''' <summary>
    ''' Anything implementing this must also provide Index and DisplayStyle from iDashboard_Ground,
    ''' plus a sort direction and background colour.
    ''' </summary>
    Public Interface iDashboard_Basic
        Inherits iDashboard_Ground
        Property Sort As enumSort
        Property BackgroundColor As Color
    End Interface

    ''' <summary>
    ''' Extends iDatabaseItem with a property whose name is the same as its type, clsSaveInfo.
    ''' </summary>
    Public Interface iDatabaseItemWithSaveInfo
        Inherits iDatabaseItem
        Property clsSaveInfo As clsSaveInfo
    End Interface


    ''' <summary>
    ''' RunTime is kept as a String and LastChangeDate is nullable, so an implementer can report
    ''' settings that have never been changed.
    ''' </summary>
    Public Interface iEdiAutomaticSettings
        Property EdiVersion As enumEdiDocument
        Property AutomaticMode As enumEdiAutomaticMailMode
        Property RunTime As String
        Property LastChangeDate As Date?
    End Interface

    ''' <summary>
    ''' These are three separate Boolean flags. The interface does not stop them being set together
    ''' or all left False.
    ''' </summary>
    Public Interface iFilter_Country
        Property OnlyWithInland As Boolean
        Property OnlyWithOutlandInEu As Boolean
        Property OnlyWithOutlandOutEu As Boolean
    End Interface

    ''' <summary>
    ''' Every member takes the sender first, followed by keys and a flag, so an implementer can tell
    ''' which control raised the request.
    ''' </summary>
    Public Interface iController_Dashboard


        Sub GoToItem(ByVal sender As Object, iGoTo As iGoTo)
        Sub StartOrder(ByVal sender As Object, ArtIdKey As Long, IsSeparate As Boolean)
        Sub AcknowlegeAgreement(ByVal sender As Object, ContractIdKey As Long, IsAcknowlege As Boolean)
        Sub EditCompleteAgreement(ByVal sender As Object, ContractIdKey As Long, IsEdit As Boolean)
        Sub GotoCustomerDeliveryInfo(ByVal sender As Object, MainIdKey As Long, DeliveryInfoIdKey As Long)
    End Interface

    ''' <summary>
    ''' Port is nullable, so a caller may leave it out. The ByRef retEx parameter lets an
    ''' implementation hand an exception back alongside the return value, which means callers need a
    ''' variable to receive it.
    ''' </summary>
    Public Interface iController_ServerState

        Function GetServerState(ByVal Server As String, Port As Long?, MaxTimeout As Integer, ByRef retEx As Exception) As clsServerState
        Function GetLicenseState(ByVal Server As String, Port As Long?, License As String, MaxTimeout As Integer, ByRef retEx As Exception) As clsLicenseState

        Function GetUserInLicence(ByVal Server As String, Port As Long?, LicenceName As String, WithUsers As Boolean, WithAgents As Boolean, MaxTimeout As Integer, ByRef retEx As Exception) As List(Of clsLoginData)
        Function GetLicense(ByVal Server As String, Port As Long?, LicenceList As List(Of clsLicenceData), ByRef retEx As Exception) As List(Of String)
        Function GetAvailableLicenceList(ByRef retEx As Exception) As List(Of clsLicenceData)
    End Interface

    ''' <summary>
    ''' Mirrors the first two methods of iController_ServerState without the Server and Port
    ''' arguments, so which server is queried depends on the implementer.
    ''' </summary>
    Public Interface iDatabaseController_ServerState
        Function GetServerState(MaxTimeout As Integer, ByRef retEx As Exception) As clsServerState
        Function GetLicenseState(License As String, MaxTimeout As Integer, ByRef retEx As Exception) As clsLicenseState
    End Interface

    Public Interface iHookupNumbers
        Property StatePrefix As String
        Property Prefix As String
        Property Contact As String
    End Interface

    ''' <summary>
    ''' Three Decimal components. The interface sets no range for any of them.
    ''' </summary>
    Public Interface iHSL
        Property H As Decimal
        Property S As Decimal
        Property L As Decimal

    End Interface
#End Region
End Class
