Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports CSSharedFunction
Imports CSStyle



Partial Public Class CSMenu
  Inherits ToolStripMenuItem

  ''' <summary>
  ''' Numeric codes for the functions a menu entry can open. Each value is the identity of an
  ''' entry. Renaming a member keeps its meaning, but changing its number changes which function
  ''' that code stands for. Read the digits in groups: the hundred-thousands digit is the
  ''' top-level area, the next two digits are the entry within that area, and the last three
  ''' digits are a sub-entry. For example, 403105 splits into 4 (base settings), 03 (constants)
  ''' and 105 (main types group 1, item 05, product type). Visual Basic accepts two members with
  ''' the same value without complaint, so check a new number against the whole list before adding
  ''' it.
  ''' </summary>
  Public Enum MenuItemType_Enum
    ''' <summary>
    ''' Zero is what a field or variable of this enum type holds before anything is assigned. An
    ''' entry whose code was never set therefore reads as Unknown rather than as a real function.
    ''' </summary>
    Unknown = 0

    ''' <summary>
    ''' Area 1, master data. Entries step by 1000, as in 101000 customer and 102000 distributor.
    ''' An entry's sub-entries add 1 to 999 to it, as 107001 for article input under 107000.
    ''' </summary>
    MasterData = 100000
    ''' <summary>
    ''' The enum has no As clause, so its underlying type is Integer, and each value here fits well
    ''' inside that range. The three digit groups can be read with integer arithmetic. For 107001, v
    ''' \ 100000 gives area 1, (v \ 1000) Mod 100 gives entry 07, and v Mod 1000 gives sub-entry
    ''' 001.
    ''' </summary>
    MasterData_Customer = 101000
    MasterData_Distributor = 102000
    MasterData_Agent = 103000
    MasterData_Association = 104000
    MasterData_User = 105000
    MasterData_Producer = 106000
    ''' <summary>
    ''' Article is both an entry in its own right and the header of the 107xxx run. Its first
    ''' sub-entry follows at 107001, so a second article function would take 107002.
    ''' </summary>
    MasterData_Article = 107000
    MasterData_ArticleInput = 107001
    ''' <summary>
    ''' The search entry has two sub-entries: 108001 for the main search and 108002 for the article
    ''' search. A third search function would take 108003.
    ''' </summary>
    MasterData_Search = 108000
    MasterData_Search_Main = 108001
    MasterData_Search_Article = 108002
    ''' <summary>
    ''' The shop entry puts its customer login at 109001 and its shopping cart at 109002. Both read
    ''' as area 1, entry 09.
    ''' </summary>
    MasterData_Shop = 109000
    MasterData_Shop_CustomerLogin = 109001
    MasterData_Shop_ShoppingCart = 109002
    ''' <summary>
    ''' Telephony-related master data spreads over entries 10 to 12: 110000 here, the call list at
    ''' 111000 and placing a call at 112000.
    ''' </summary>
    MasterData_CTI = 110000
    MasterData_CallList = 111000
    ''' <summary>
    ''' The archive is the first sub-entry of the call list, 111000 + 1. The next member uses the
    ''' tens place of the sub-entry, 111010, so it still reads as area 1, entry 11, sub-entry 010.
    ''' </summary>
    MasterData_CallList_Archive = 111001
    MasterData_VoIP = 111010
    MasterData_MakeCall = 112000
    ''' <summary>
    ''' External documents use five consecutive sub-entries, 113001 to 113005. The last two are
    ''' variants without articles, and the second of them is for batch processing. A further variant
    ''' would take 113006.
    ''' </summary>
    MasterData_DocumentExtern = 113000
    MasterData_DocumentExtern_Booking = 113001
    MasterData_DocumentExtern_Billing = 113002
    MasterData_DocumentExtern_CommercialAgency = 113003
    MasterData_DocumentExtern_CommercialAgencyWithoutArticle = 113004
    MasterData_DocumentExtern_CommercialAgencyWithoutArticle_BatchProcessing = 113005
    ''' <summary>
    ''' Events and objects close area 1 at entries 14 and 15, so the next free master-data entry is
    ''' 116000.
    ''' </summary>
    MasterData_EventExtern = 114000
    MasterData_Object = 115000

    ''' <summary>
    ''' Area 2, reports. Each report has its own thousand step and no sub-entries.
    ''' </summary>
    Report = 200000
    ''' <summary>
    ''' Report entries run from 201000 to 215000 without gaps. For example, 207000 splits into area
    ''' 2, entry 07 (the dunning letter) and sub-entry 000. The next report would be 216000.
    ''' </summary>
    Report_Main = 201000
    ''' <summary>
    ''' Label reports sit directly after the report they belong to: main at 201000 with labels at
    ''' 202000, document at 205000 with labels at 206000, and constant at 209000 with labels at
    ''' 210000.
    ''' </summary>
    Report_LabelMain = 202000
    Report_Action = 203000
    Report_DocumentReport = 204000
    Report_Document = 205000
    Report_LabelDocument = 206000
    Report_DunningLetter = 207000
    Report_ProvisionReport = 208000
    Report_Constant = 209000
    Report_LabelConstant = 210000
    Report_MainAgreement = 211000
    Report_CashRegisterReport = 212000
    Report_CashRegister = 213000
    Report_Meeting = 214000
    Report_ArticleBooking = 215000

    ''' <summary>
    ''' Area 3, text processing, which has a single entry.
    ''' </summary>
    TextProcessing = 300000
    ''' <summary>
    ''' The only entry in area 3 is 301000, which reads as area 3, entry 01.
    ''' </summary>
    TextProcessing_Main = 301000

    ''' <summary>
    ''' Area 4, base settings. Licence, workflow and constants take the thousand steps 401000 to
    ''' 404000.
    ''' </summary>
    BaseSetting = 400000
    ''' <summary>
    ''' The licence entry has one sub-entry, the statistic map at 401001. Workflow at 402000 has
    ''' none.
    ''' </summary>
    BaseSetting_Licence = 401000
    BaseSetting_Licence_StatisticMap = 401001
    BaseSetting_Workflow = 402000

    ''' <summary>
    ''' The constants group splits its sub-entries by hundreds: 403100 main types, 403200
    ''' organisation types, 403300 general organisation, 403400 legal texts, 403500 geographic
    ''' defaults, 403600 templates and 403700 telephony. Each group header ends in 00 and its
    ''' items count up from 01, which leaves room for 99 items per group.
    ''' </summary>
    BaseSetting_Constant = 403000
    ''' <summary>
    ''' Main types count from 403101 to 403115, fifteen items, so the next free code in this group
    ''' is 403116. Items must stay below 403200, or they run into the organisation types.
    ''' </summary>
    BaseSetting_Constant_MainTypes = 403100
    BaseSetting_Constant_MainTypes_Salutation = 403101
    BaseSetting_Constant_MainTypes_EventType = 403102
    BaseSetting_Constant_MainTypes_CommunicationType = 403103
    BaseSetting_Constant_MainTypes_ContactPersonType = 403104
    BaseSetting_Constant_MainTypes_ProductType = 403105
    BaseSetting_Constant_MainTypes_QuantityUnit = 403106
    BaseSetting_Constant_MainTypes_MainType = 403107
    BaseSetting_Constant_MainTypes_MainTypeArticle_Allowance = 403108
    BaseSetting_Constant_MainTypes_MainTypeArticle_Provision_Agency = 403109
    BaseSetting_Constant_MainTypes_MainTypeArticle_Provision_Agent = 403110
    BaseSetting_Constant_MainTypes_FocusBoni = 403111
    BaseSetting_Constant_MainTypes_Partner = 403112
    BaseSetting_Constant_MainTypes_PartnerMailTemplate = 403113
    BaseSetting_Constant_MainTypes_PartnerPackage = 403114
    BaseSetting_Constant_MainTypes_Assortment = 403115

    ''' <summary>
    ''' Organisation types take 403201 to 403218, and the next free code is 403219. For example,
    ''' 403207 reads as area 4, entry 03, sub-entry 207, which is group 2, item 07, sales tax.
    ''' </summary>
    BaseSetting_Constant_OrganisationTypes = 403200
    BaseSetting_Constant_OrganisationTypes_DocumentNote = 403201
    BaseSetting_Constant_OrganisationTypes_DocumentText = 403202
    BaseSetting_Constant_OrganisationTypes_Comment = 403203
    BaseSetting_Constant_OrganisationTypes_CostCentre = 403204
    BaseSetting_Constant_OrganisationTypes_Container = 403205
    BaseSetting_Constant_OrganisationTypes_DeliveryCondition = 403206
    BaseSetting_Constant_OrganisationTypes_SalesTax = 403207
    BaseSetting_Constant_OrganisationTypes_Project = 403208
    BaseSetting_Constant_OrganisationTypes_Saison = 403209
    BaseSetting_Constant_OrganisationTypes_SalesType = 403210
    BaseSetting_Constant_OrganisationTypes_HelpForSale = 403211
    BaseSetting_Constant_OrganisationTypes_Dispatch = 403212
    BaseSetting_Constant_OrganisationTypes_MaterialGroup = 403213
    BaseSetting_Constant_OrganisationTypes_PaymentPractice = 403214
    BaseSetting_Constant_OrganisationTypes_CustomsTariffNumber = 403215
    BaseSetting_Constant_OrganisationTypes_FASAccount = 403216
    BaseSetting_Constant_OrganisationTypes_BonusBoilerplate = 403217
    BaseSetting_Constant_OrganisationTypes_CreditReason = 403218

    ''' <summary>
    ''' General organisation items run from 403301 to 403320 without a gap, using twenty of the 99
    ''' places in this group.
    ''' </summary>
    BaseSetting_Constant_OrganisationGeneral = 403300
    BaseSetting_Constant_OrganisationGeneral_Department = 403301
    BaseSetting_Constant_OrganisationGeneral_Trade = 403302
    BaseSetting_Constant_OrganisationGeneral_Function = 403303
    BaseSetting_Constant_OrganisationGeneral_Group = 403304
    BaseSetting_Constant_OrganisationGeneral_Stock = 403305
    BaseSetting_Constant_OrganisationGeneral_Selection = 403306
    BaseSetting_Constant_OrganisationGeneral_HolidayGroup = 403307
    BaseSetting_Constant_OrganisationGeneral_PrintBackGroundImage = 403308
    BaseSetting_Constant_OrganisationGeneral_BoilerPlate = 403309
    BaseSetting_Constant_OrganisationGeneral_Tour = 403310
    BaseSetting_Constant_OrganisationGeneral_VariantType = 403311
    BaseSetting_Constant_OrganisationGeneral_Variant = 403312
    BaseSetting_Constant_OrganisationGeneral_NewsletterBlackList = 403313
    BaseSetting_Constant_OrganisationGeneral_NewsletterWhiteList = 403314
    BaseSetting_Constant_OrganisationGeneral_TicketType = 403315
    BaseSetting_Constant_OrganisationGeneral_MeansOfProduction = 403316
    BaseSetting_Constant_OrganisationGeneral_WorkSteps = 403317
    BaseSetting_Constant_OrganisationGeneral_KanBanBoard = 403318
    BaseSetting_Constant_OrganisationGeneral_KanBanProcess = 403319
    BaseSetting_Constant_OrganisationGeneral_Status = 403320

    ''' <summary>
    ''' Legal-text items take 403401 to 403414. The group also holds shop templates and category
    ''' lists, so a member belongs here by its number, not by the group name.
    ''' </summary>
    BaseSetting_Constant_OrganisationLegitimate = 403400
    BaseSetting_Constant_OrganisationLegitimate_StandardBusinessConditions = 403401
    BaseSetting_Constant_OrganisationLegitimate_PrivacyInfo = 403402
    BaseSetting_Constant_OrganisationLegitimate_CorporationForm = 403403
    BaseSetting_Constant_OrganisationLegitimate_Imprint = 403404
    BaseSetting_Constant_OrganisationLegitimate_ContactInfo = 403405
    BaseSetting_Constant_OrganisationLegitimate_SupportInfo = 403406
    BaseSetting_Constant_OrganisationLegitimate_RightOfWithdrawal = 403407
    BaseSetting_Constant_OrganisationLegitimate_DispatchInfo = 403408
    BaseSetting_Constant_OrganisationLegitimate_Text = 403409
    BaseSetting_Constant_OrganisationLegitimate_Image = 403410
    BaseSetting_Constant_OrganisationLegitimate_ShopStartTemplate = 403411
    BaseSetting_Constant_OrganisationLegitimate_GoogleShopCategory = 403412
    BaseSetting_Constant_OrganisationLegitimate_LadenzeileCategory = 403413
    BaseSetting_Constant_OrganisationLegitimate_EbayCategory = 403414

    ''' <summary>
    ''' The bank entry at 403507 splits the post-code defaults. City and street sit at 403505 and
    ''' 403506, and counties and government districts at 403508 and 403509.
    ''' </summary>
    BaseSetting_Constant_GeoDefault = 403500
    BaseSetting_Constant_GeoDefault_State = 403501
    BaseSetting_Constant_GeoDefault_FederalState = 403502
    BaseSetting_Constant_GeoDefault_Language = 403503
    BaseSetting_Constant_GeoDefault_Currency = 403504
    BaseSetting_Constant_GeoDefault_PostCodeCity = 403505
    BaseSetting_Constant_GeoDefault_PostCodeStreet = 403506
    BaseSetting_Constant_GeoDefault_Bank = 403507
    BaseSetting_Constant_GeoDefault_PostCodeCounties = 403508
    BaseSetting_Constant_GeoDefault_PostCodeGovernmentDistrict = 403509

    ''' <summary>
    ''' Templates use only four items, 403601 to 403604, for mail, event, reminder and memo.
    ''' </summary>
    BaseSetting_Constant_Templates = 403600
    BaseSetting_Constant_Templates_Mail = 403601
    BaseSetting_Constant_Templates_Event = 403602
    BaseSetting_Constant_Templates_Reminder = 403603
    BaseSetting_Constant_Templates_Memo = 403604

    ''' <summary>
    ''' Telephony is the highest constants group, so a new group would start at 403800. Its items
    ''' run from 403701 to 403707, and the first three cover the VoIP connection, account and phone
    ''' configuration.
    ''' </summary>
    BaseSetting_Constant_Cti = 403700
    BaseSetting_Constant_Cti_VoIp_Connection = 403701
    BaseSetting_Constant_Cti_VoIp_Account = 403702
    BaseSetting_Constant_Cti_VoIp_PhoneConfig = 403703
    BaseSetting_Constant_Cti_Soundfile = 403704
    BaseSetting_Constant_Cti_Holiday = 403705
    BaseSetting_Constant_Cti_Group = 403706
    BaseSetting_Constant_Cti_Redirection = 403707

    ''' <summary>
    ''' This value sits outside the 403xxx constants block, so it is a separate base-settings
    ''' entry, not one of the constant groups.
    ''' </summary>
    BaseSetting_ConstantSave = 404000

    ''' <summary>
    ''' This member shares the name System with the .NET root namespace. Reach it as
    ''' MenuItemType_Enum.System; a bare System in code still names the namespace.
    ''' </summary>
    System = 500000

    ''' <summary>
    ''' Area 5 uses the entry digits for broad sections: 501 control, 502 running processing, 503
    ''' running changes, 504 running deletions, 505 and 506 interfaces, and 507 data
    ''' administration. Single functions follow from 508000.
    ''' </summary>
    System_Control = 501000
    ''' <summary>
    ''' Billing is the first control function, 501001, which reads as area 5, entry 01, sub-entry
    ''' 001.
    ''' </summary>
    System_Control_Billing = 501001

    ''' <summary>
    ''' The incoming-payments header itself holds 501002, and its functions take the next seven
    ''' values, 501003 to 501009.
    ''' </summary>
    System_Control_IncomingPayments = 501002
    ''' <summary>
    ''' The incoming-payment functions continue the same 501xxx run as billing (501001) and
    ''' management (501010). They are not nested in a separate hundreds group.
    ''' </summary>
    System_Control_IncomingPayments_SEPA = 501003
    System_Control_IncomingPayments_Reserve_SEPA = 501004
    System_Control_IncomingPayments_SEPA_Edit = 501005
    System_Control_IncomingPayments_Import_sFirm = 501006
    System_Control_IncomingPayments_Import_ProfiCash = 501007
    System_Control_IncomingPayments_Import_DATEV = 501008
    System_Control_IncomingPayments_Import_SyviBex = 501009

    ''' <summary>
    ''' Management, dunning and invoicing resume the control run at 501010 to 501012, after the
    ''' payment functions. The next control function would be 501013.
    ''' </summary>
    System_Control_Management = 501010
    System_Control_Dunning = 501011
    System_Control_Invoicing = 501012

    ''' <summary>
    ''' Running processing counts 502001 to 502006 in the ones place. The article inventory at
    ''' 502004 is the only entry here with sub-entries.
    ''' </summary>
    System_RunningProcessing = 502000
    System_RunningProcessing_AgencyMarkBillAsPayed = 502001
    System_RunningProcessing_Documents = 502002
    System_RunningProcessing_OrderArrears = 502003
    System_RunningProcessing_ArticleInventory = 502004
    ''' <summary>
    ''' These two sub-entries of 502004 use the hundreds digit, 502101 and 502102. Their sibling
    ''' entries count 502001 to 502006, so the two runs do not collide.
    ''' </summary>
    System_RunningProcessing_ArticleInventory_Input = 502101
    System_RunningProcessing_ArticleInventory_ProcessAdvanceInventory = 502102
    ''' <summary>
    ''' These two resume the ones run after the inventory sub-entries, at 502005 and 502006.
    ''' </summary>
    System_RunningProcessing_IncomingPayments = 502005
    System_RunningProcessing_EventEntry = 502006

    ''' <summary>
    ''' Running changes start at 503001 with marking. The article-related changes begin at 503004
    ''' with the cash-discount flag.
    ''' </summary>
    System_RunningChanges = 503000
    System_RunningChanges_Marking = 503001
    System_RunningChanges_ArticleInternetInfo = 503002
    System_RunningChanges_ArticleInternetTextTransfer = 503003
    System_RunningChanges_Article_AllowedForCashDiscount = 503004
    System_RunningChanges_Article_AllowedForReduction = 503005
    System_RunningChanges_Article_AllowedForAddition = 503006
    System_RunningChanges_Article_HandlingOfGoodsFactor = 503007
    System_RunningChanges_Article_Price = 503008
    System_RunningChanges_Article_PriceToVariant = 503009
    System_RunningChanges_Article_SalesTax = 503010
    System_RunningChanges_Article_QuantityUnit = 5030111
    System_RunningChanges_Article_ReorderLevel = 503012
    System_RunningChanges_Article_PreferentialOrderSize = 5030113
    System_RunningChanges_Article_SetInventoryTo0 = 5030114
    System_RunningChanges_MainMatchCode = 5030115
    ''' <summary>
    ''' From 503016 the run covers master-data fields such as main type, group, trade and tour, one
    ''' value per field, up to the document note at 503030.
    ''' </summary>
    System_RunningChanges_MainType = 503016
    System_RunningChanges_Group = 503017
    System_RunningChanges_Trade = 503018
    System_RunningChanges_Tour = 503019
    System_RunningChanges_Category = 503020
    System_RunningChanges_ToDun = 503021
    System_RunningChanges_CalculateSalesTax = 503022
    System_RunningChanges_Selection = 503023
    System_RunningChanges_Function = 503024
    System_RunningChanges_Department = 503025
    System_RunningChanges_EventType = 503026
    System_RunningChanges_PaymentPractice = 503027
    System_RunningChanges_DeliveryCondition = 503028
    System_RunningChanges_Dispatch = 503029
    System_RunningChanges_DocumentNote = 503030

    ''' <summary>
    ''' Each of distributor, agent and association is followed by its _Standard and _Category
    ''' variants in the next two values. For example, 503031 is followed by 503032 and 503033.
    ''' </summary>
    System_RunningChanges_CustomerDistributor = 503031
    System_RunningChanges_CustomerDistributor_Standard = 503032
    System_RunningChanges_CustomerDistributor_Category = 503033
    System_RunningChanges_CustomerAgent = 503034
    System_RunningChanges_CustomerAgent_Standard = 503035
    System_RunningChanges_CustomerAgent_Category = 503036
    System_RunningChanges_CustomerAssociation = 503037
    System_RunningChanges_CustomerAssociation_Standard = 503038
    System_RunningChanges_CustomerAssociation_Category = 503039
    System_RunningChanges_CustomerDistributor_MORE = 503040
    System_RunningChanges_CustomerHelpForSale_MORE = 503041
    ''' <summary>
    ''' After the customer-relation entries, the run continues with 503042 to 503046. The next free
    ''' value is 503047.
    ''' </summary>
    System_RunningChanges_Newsletter = 503042
    System_RunningChanges_RecordNumber = 503043
    System_RunningChanges_BriefCaseFolder = 503044
    System_RunningChanges_OnlineAccess = 503045
    System_RunningChanges_BankConnectionCheck = 503046

    ''' <summary>
    ''' Running deletions count up from 504001 under their 504000 header.
    ''' </summary>
    System_RunningDelete = 504000
    ''' <summary>
    ''' The first deletion covers article internet info, the same data as the running change at
    ''' 503002.
    ''' </summary>
    System_RunningDelete_ArticleInternetInfo = 504001
    System_RunningDelete_Reminder = 504002
    System_RunningDelete_Document = 504003
    System_RunningDelete_Event = 504004
    System_RunningDelete_Main = 504005
    ''' <summary>
    ''' The four post-code deletions run from 504006 to 504009 in the same order as the geographic
    ''' defaults at 403505, 403506, 403508 and 403509: city, street, counties, government district.
    ''' </summary>
    System_RunningDelete_Postcode_City = 504006
    System_RunningDelete_Postcode_Street = 504007
    System_RunningDelete_Postcode_Counties = 504008
    System_RunningDelete_Postcode_GovernmentDistrict = 504009
    ''' <summary>
    ''' Price deletions take 504010 for the base price and 504011 for the sales price.
    ''' </summary>
    System_RunningDelete_Article_BasePrice = 504010
    System_RunningDelete_Article_SalesPrice = 504011
    ''' <summary>
    ''' This member is placed at 504051, well above the run of deletions that ends at 504011.
    ''' </summary>
    System_RunningDelete_MORE = 504051

    ''' <summary>
    ''' Standard interfaces count up from 505001 under 505000. The individual interfaces start in
    ''' the next thousand.
    ''' </summary>
    System_Interface = 505000
    ''' <summary>
    ''' The office interface is the first standard interface, 505001, which reads as area 5, entry
    ''' 05, sub-entry 001.
    ''' </summary>
    System_Interface_Office = 505001
    ''' <summary>
    ''' The numbered address interfaces are not adjacent. MainAddress2 and MainAddress3 follow at
    ''' 505003 and 505004, MainAddress4 is at 505013, and MainAddress5 and MainAddress6 are at
    ''' 505055 and 505057.
    ''' </summary>
    System_Interface_MainAddress = 505002
    System_Interface_MainAddress2 = 505003
    System_Interface_MainAddress3 = 505004
    System_Interface_MainArticleFromExport = 505005
    System_Interface_CustomsTariffNumber = 505006
    System_Interface_GoogleShopCategory = 505007
    System_Interface_ShopRowCategory = 505008
    System_Interface_Bank = 505009
    ''' <summary>
    ''' The post-code city and street imports at 505010 and 505011 are separate members from the
    ''' post-code entries at 505021 and 505022.
    ''' </summary>
    System_Interface_PostCodeCity = 505010
    System_Interface_PostCodeStreet = 505011
    System_Interface_OutlookContactImport = 505012
    System_Interface_MainAddress4 = 505013
    System_Interface_ArticleImageExport = 505014
    System_Interface_EbayCategory = 505015
    System_Interface_EbayOrder = 505016
    ''' <summary>
    ''' The first article import and its changes-only variant take consecutive values, 505017 and
    ''' 505018. Further numbered article imports sit at 505054, 505056 and 505058.
    ''' </summary>
    System_Interface_ArticleImport1 = 505017
    System_Interface_ArticleImport1_OnlyChanges = 505018
    System_Interface_PostCode = 505021
    System_Interface_Austria_PostCode = 505022
    System_Interface_PostCode_City_Delete = 504023
    System_Interface_PostCode_Street_Delete = 504024
    System_Interface_PostCode_Counties = 504025
    System_Interface_PostCode_Counties_Delete = 504026
    System_Interface_PostCode_GovernmentDistrict = 504027
    System_Interface_PostCode_GovernmentDistrict_Delete = 504028
    System_Interface_PostCode_Complete = 504029
    System_Interface_TradeShow = 505050
    System_Interface_TradeShow_Export = 554051
    System_Interface_TradeShow_Import = 554052
    ''' <summary>
    ''' From 505053 the standard interfaces continue one by one up to 505059. Article imports and
    ''' address interfaces alternate at 505054 to 505057.
    ''' </summary>
    System_Interface_MagentoShop = 505053
    System_Interface_ArticleImport2 = 505054
    System_Interface_MainAddress5 = 505055
    System_Interface_ArticleImport3 = 505056
    System_Interface_MainAddress6 = 505057
    System_Interface_ArticleImport4 = 505058
    System_Interface_ArticleImport_Datanorm = 505059

    ''' <summary>
    ''' Individual interfaces share the 506xxx range. Each block starts with a _Main entry, and
    ''' its functions follow it with consecutive values, for example 506040 and then 506043 to
    ''' 506050. Members are not declared in numeric order; 506521 to 506549 sit before 506060, for
    ''' instance. Find the next free number by value, not by position in the list.
    ''' </summary>
    System_Interface_Individual = 506000
    ''' <summary>
    ''' Two interfaces sit directly under the 506000 header, at 506001 and 506002, before the first
    ''' individual block at 506010.
    ''' </summary>
    System_Interface_Ladenzeile = 506001
    System_Interface_GoogleShopping = 506002

    ''' <summary>
    ''' Blocks are numbered by tens where there is room. This one takes 506010 with five functions
    ''' at 506011 to 506015, and the next block starts at 506020.
    ''' </summary>
    System_Interface_Individual_0000001_CS_Main = 506010
    System_Interface_Individual_0000001_CS_Galabau = 506011
    System_Interface_Individual_0000001_CS_Excel = 506012
    System_Interface_Individual_0000001_CS_Excel2 = 506013
    System_Interface_Individual_0000001_CS_Galabau_Bayern = 506014
    System_Interface_Individual_0000001_CS_Galabau_l4f = 506015

    ''' <summary>
    ''' The header 506020 has one function, 506021. The block after it uses 506030, with its order
    ''' and bill documents at 506031 and 506032.
    ''' </summary>
    System_Interface_Individual_0000368_Obtatia_Main = 506020
    System_Interface_Individual_0000368_Obtatia = 506021
    System_Interface_Individual_0000376_Ralleria_Main = 506030
    System_Interface_Individual_0000376_Ralleria_Document_Order = 506031
    System_Interface_Individual_0000376_Ralleria_Document_Bill = 506032
    ''' <summary>
    ''' This block's header, 506040, is followed by 506043, and its functions then run to 506050.
    ''' Values 506041 and 506042 are not used in it. Its export and import steps continue far away,
    ''' at 506521 and 506541.
    ''' </summary>
    System_Interface_Individual_0001952_Cysatix_Main = 506040
    System_Interface_Individual_0001952_Cysatix_Document_Import = 506043
    System_Interface_Individual_0001952_Cysatix_ArticlePrice_ImportFromExport = 506044
    System_Interface_Individual_0001952_Cysatix_Customer_Import = 506045
    System_Interface_Individual_0001952_Cysatix_ProvisionCare = 506046
    System_Interface_Individual_0001952_Cysatix_Distributor_Import = 506047
    System_Interface_Individual_0001952_Cysatix_Article_Import = 506048
    System_Interface_Individual_0001952_Cysatix_Stock_Import = 506049
    System_Interface_Individual_0001952_Cysatix_Import_PriceList = 506050

    ''' <summary>
    ''' The export and import runs mirror each other, and the last digit is the same step number
    ''' in both. For example, the main records are 506521 and 506541, and the memo popups are
    ''' 506529 and 506549. A new step should take the same last digit in both runs.
    ''' </summary>
    System_Interface_Individual_0001952_Cysatix_Export1_Main = 506521
    System_Interface_Individual_0001952_Cysatix_Export2_Address_ContactPerson = 506522
    System_Interface_Individual_0001952_Cysatix_Export3_Address_Visitor = 506523
    System_Interface_Individual_0001952_Cysatix_Export4_Address_Shipping = 506524
    System_Interface_Individual_0001952_Cysatix_Export5_Address_Billing = 506525
    System_Interface_Individual_0001952_Cysatix_Export6_CustomerDistributorInfo = 506526
    System_Interface_Individual_0001952_Cysatix_Export7_CustomerAgentInfo = 506527
    System_Interface_Individual_0001952_Cysatix_Export8_CustomerAssociationInfo = 506528
    System_Interface_Individual_0001952_Cysatix_Export9_Memo_Popup = 506529

    System_Interface_Individual_0001952_Cysatix_Import1_Main = 506541
    System_Interface_Individual_0001952_Cysatix_Import2_Address_ContactPerson = 506542
    System_Interface_Individual_0001952_Cysatix_Import3_Address_Visitor = 506543
    System_Interface_Individual_0001952_Cysatix_Import4_Address_Shipping = 506544
    System_Interface_Individual_0001952_Cysatix_Import5_Address_Billing = 506545
    System_Interface_Individual_0001952_Cysatix_Import6_CustomerDistributorInfo = 506546
    System_Interface_Individual_0001952_Cysatix_Import7_CustomerAgentInfo = 506547
    System_Interface_Individual_0001952_Cysatix_Import8_CustomerAssociationInfo = 506548
    System_Interface_Individual_0001952_Cysatix_Import9_Memo_Popup = 506549

    ''' <summary>
    ''' This block is the longest in the 506xxx range, with 28 values from 506060 to 506087. The
    ''' block after it therefore starts at 506088 rather than at a round ten.
    ''' </summary>
    System_Interface_Individual_talraTec_Main = 506060
    System_Interface_Individual_talraTec_Document = 506061
    System_Interface_Individual_talraTec_DocumentGeneral = 506062
    System_Interface_Individual_talraTec_HelpForSaleImageExport = 506063
    System_Interface_Individual_talraTec_TourPlanExport = 506064
    System_Interface_Individual_talraTec_TourPlanExport2 = 506065
    System_Interface_Individual_talraTec_TourPlanImport = 506066
    ''' <summary>
    ''' Numbered exports take consecutive values, as CustomerExport and CustomerExport2 do at 506067
    ''' and 506068, and the matching import comes next at 506069.
    ''' </summary>
    System_Interface_Individual_talraTec_CustomerExport = 506067
    System_Interface_Individual_talraTec_CustomerExport2 = 506068
    System_Interface_Individual_talraTec_CustomerImport = 506069
    System_Interface_Individual_talraTec_CustomerGeneralExport = 506070
    System_Interface_Individual_talraTec_CustomerGeneralExport2 = 506071
    System_Interface_Individual_talraTec_CustomerGeneralImport = 506072
    System_Interface_Individual_talraTec_AssociationExport = 506073
    System_Interface_Individual_talraTec_AssociationExport2 = 506074
    System_Interface_Individual_talraTec_AssociationImport = 506075
    System_Interface_Individual_talraTec_CategoryGroupExport = 506076
    System_Interface_Individual_talraTec_CategoryGroupExport2 = 506077
    System_Interface_Individual_talraTec_CustomerContactPersonExport = 506078
    System_Interface_Individual_talraTec_CustomerContactPersonExport2 = 506079
    System_Interface_Individual_talraTec_CustomerContactPersonImport = 506080
    System_Interface_Individual_talraTec_DocumentProvisionExport = 506081
    System_Interface_Individual_talraTec_DocumentProvisionExport2 = 506082
    ''' <summary>
    ''' The automatic document run is a triple: the run itself, its upload and its protocol, at
    ''' 506083 to 506085. The same triple pattern recurs at 506163 to 506165.
    ''' </summary>
    System_Interface_Individual_talraTec_Document_Automatic = 506083
    System_Interface_Individual_talraTec_Document_Automatic_Upload = 506084
    System_Interface_Individual_talraTec_Document_Automatic_Protocol = 506085
    System_Interface_Individual_talraTec_ExportDownload = 506086
    System_Interface_Individual_talraTec_ExportDownload2 = 506087

    ''' <summary>
    ''' Two small blocks sit back to back here: 506088 to 506090, then 506091 to 506094.
    ''' </summary>
    System_Interface_Individual_0003392_BelroLix_Main = 506088
    System_Interface_Individual_0003392_BelroLix_Document_Import = 506089
    System_Interface_Individual_0003392_BelroLix_Customer_Export = 506090

    System_Interface_Individual_0001145_Melrizo_Main = 506091
    System_Interface_Individual_0001145_Melrizo_WM = 506092
    System_Interface_Individual_0001145_Melrizo_Boso = 506093
    System_Interface_Individual_0001145_Melrizo_Jace = 506094

    ''' <summary>
    ''' From 506100 the blocks return to round tens, such as 506100 and 506120, with ten or twenty
    ''' values left for each block.
    ''' </summary>
    System_Interface_Individual_0081805_Velbemex_Main = 506100
    System_Interface_Individual_0081805_Velbemex_Customer = 506101
    System_Interface_Individual_0081805_Velbemex_Article = 506102

    System_Interface_Individual_0090089_Caldevia_Main = 506120
    System_Interface_Individual_0090089_Caldevia_Keso_Document = 506121
    System_Interface_Individual_0090089_Caldevia_EiElectronics_Document = 506122
    System_Interface_Individual_0090089_Caldevia_ArticleImport = 506123

    System_Interface_Individual_0090694_Taldetro_Main = 506130
    System_Interface_Individual_0090694_Taldetro_Customer = 506131
    System_Interface_Individual_0090694_Taldetro_Document_Bruckner = 506132
    System_Interface_Individual_0090694_Taldetro_Document_Nann = 506133

    System_Interface_Individual_0003792_Alnevan_Main = 506140
    System_Interface_Individual_0003792_Alnevan_ArticleImport = 506141
    System_Interface_Individual_0003792_Alnevan_ArticleExportGambio = 506142

    System_Interface_Individual_0004092_Lorrevik_Main = 506150
    System_Interface_Individual_0004092_Lorrevik_Order = 506151
    System_Interface_Individual_0004092_Lorrevik_Bill = 506152

    ''' <summary>
    ''' This block uses 506156 and 506157, between the blocks at 506150 and 506160, inside the
    ''' ten-step spacing.
    ''' </summary>
    System_Interface_Individual_0099600_ABS_Main = 506156
    System_Interface_Individual_0099600_ABS_Order = 506157

    ''' <summary>
    ''' The header 506160 has bill imports at 506161 and 506162, then the automatic triple at 506163
    ''' to 506165.
    ''' </summary>
    System_Interface_Individual_0004391_DORRAFEN_Main = 506160
    System_Interface_Individual_0004391_DORRAFEN_Document_Bill_Amazon = 506161
    System_Interface_Individual_0004391_DORRAFEN_Document_Bill_Bremer = 506162

    System_Interface_Individual_0004391_DORRAFEN_Document_Bill_Amazon_Automatic = 506163
    System_Interface_Individual_0004391_DORRAFEN_Document_Bill_Amazon_Automatic_Upload = 506164
    System_Interface_Individual_0004391_DORRAFEN_Document_Bill_Amazon_Automatic_Protocol = 506165

    ''' <summary>
    ''' This two-member block, 506166 and 506167, uses the rest of the 50616x decade before the next
    ''' block at 506170.
    ''' </summary>
    System_Interface_Individual_0001469_Dalnolia_Main = 506166
    System_Interface_Individual_0001469_Dalnolia_ArticleImport = 506167

    System_Interface_Individual_0000012_Welnedor_Main = 506170
    System_Interface_Individual_0000012_Welnedor_BAZ = 506171
    System_Interface_Individual_0000012_Welnedor_GGB_DocumentOrder = 506172
    System_Interface_Individual_0000012_Welnedor_GGB_DocumentOffering = 506173
    System_Interface_Individual_0000012_Welnedor_GGB_CustomerImport = 506174

    ''' <summary>
    ''' This block fills its whole decade, with header 506180 and nine functions at 506181 to
    ''' 506189.
    ''' </summary>
    System_Interface_Individual_0003095_Vogel_Main = 506180
    System_Interface_Individual_0003095_Vogel_ArticleImportFromExport = 506181
    System_Interface_Individual_0003095_Vogel_ArticleImportFromExport2 = 506182
    System_Interface_Individual_0003095_Vogel_ArticleImportYatego = 506183
    System_Interface_Individual_0003095_Vogel_FordArticlePriceImport = 506184
    System_Interface_Individual_0003095_Vogel_FordArticlePriceImport_Extern = 506185
    System_Interface_Individual_0003095_Vogel_ArticleImport = 506186
    System_Interface_Individual_0003095_Vogel_MapcoArticleStockAdjustment = 506187
    System_Interface_Individual_0003095_Vogel_ExistingArticleDistribution = 506188
    System_Interface_Individual_0003095_Vogel_ArticleImport_Carbox = 506189

    ''' <summary>
    ''' The header 506190 has three functions at 506191 to 506193, and the block after it begins
    ''' directly at 506200.
    ''' </summary>
    System_Interface_Individual_0000701_Quanebex_Main = 506190
    System_Interface_Individual_0000701_Quanebex_Customer = 506191
    System_Interface_Individual_0000701_Quanebex_Document = 506192
    System_Interface_Individual_0000701_Quanebex_Document_Keso = 506193
    System_Interface_Individual_0003458_Cydatix_Main = 506200
    System_Interface_Individual_0003458_Cydatix_Article = 506201

    ''' <summary>
    ''' This block starts at 506211, one past a round ten, with two functions at 506212 and 506213.
    ''' </summary>
    System_Interface_Individual_0000051_Fenvatec_Main = 506211
    System_Interface_Individual_0000051_Fenvatec = 506212
    System_Interface_Individual_0000051_Fenvatec2 = 506213

    ''' <summary>
    ''' The numbers jump here from 506213 to 506313. Each of the next two blocks packs a header and
    ''' one function: 506313 with 506314, and 506315 with 506316.
    ''' </summary>
    System_Interface_Individual_0095783_Peltetec_Main = 506313
    System_Interface_Individual_0095783_Peltetec_CustomerImport = 506314
    System_Interface_Individual_0095815_Nordwest_Main = 506315
    System_Interface_Individual_0095815_Nordwest_ArticleCustomerList = 506316


    ''' <summary>
    ''' This block is split over three runs: 506320 to 506329 here, 506340 to 506369 further down,
    ''' and 506400 to 506408. Only 506320 is a header; the later runs have none.
    ''' </summary>
    System_Interface_Individual_00XXXXX_TorreRen_Main = 506320
    System_Interface_Individual_00XXXXX_TorreRen_StatisticExport = 506321
    System_Interface_Individual_00XXXXX_TorreRen_StatisticBillExport = 506322
    System_Interface_Individual_00XXXXX_TorreRen_StatisticAgreementSegmentExport = 506323
    System_Interface_Individual_00XXXXX_TorreRen_StatisticAgreementAgentExport = 506324
    System_Interface_Individual_00XXXXX_TorreRen_HistoryExport = 506325
    System_Interface_Individual_00XXXXX_TorreRen_StatisticAgreementSegmentExport_NoSegment = 506326
    System_Interface_Individual_00XXXXX_TorreRen_StatisticAgreementSegmentExport_NoDate = 506327
    System_Interface_Individual_00XXXXX_TorreRen_StatisticAgreementSegmentExport_NoSegmentNoDate = 506328
    System_Interface_Individual_00XXXXX_TorreRen_ProvisionExport = 506329

    ''' <summary>
    ''' Between the first and second runs of the block above, three small blocks lie between 506330
    ''' and 506337.
    ''' </summary>
    System_Interface_Individual_0010723_Stein_Main = 506330
    System_Interface_Individual_0010723_Stein_DocumentImport = 506331

    System_Interface_Individual_0096067_Bribenor_Main = 506332
    System_Interface_Individual_0096067_Bribenor_CustomerImport = 506333
    System_Interface_Individual_0096067_Bribenor_DocumentImport = 506334

    System_Interface_Individual_0096595_ZalneVex_Main = 506336
    System_Interface_Individual_0096595_ZalneVex_CustomerImport = 506337

    ''' <summary>
    ''' The second run of the block headed at 506320 continues here from 506340, without a new
    ''' header.
    ''' </summary>
    System_Interface_Individual_00XXXXX_TorreRen_ObjectExport = 506340
    System_Interface_Individual_00XXXXX_TorreRen_OverduePayments = 506341
    System_Interface_Individual_00XXXXX_TorreRen_CommissionStop = 506342
    System_Interface_Individual_00XXXXX_TorreRen_YearPlanExport = 506343
    System_Interface_Individual_00XXXXX_TorreRen_YearPlanExportMasterList = 506344
    System_Interface_Individual_00XXXXX_TorreRen_MasterList = 506345
    System_Interface_Individual_00XXXXX_TorreRen_CommissionCalculation = 506346
    System_Interface_Individual_00XXXXX_TorreRen_CommissionCalculationDataClean = 506347
    System_Interface_Individual_00XXXXX_TorreRen_OPOS = 506348
    System_Interface_Individual_00XXXXX_TorreRen_Pilot = 506349
    System_Interface_Individual_00XXXXX_TorreRen_PilotEdit = 506350
    System_Interface_Individual_00XXXXX_TorreRen_Credits = 506351
    System_Interface_Individual_00XXXXX_TorreRen_PilotEditProvisionMaintenance = 506352
    System_Interface_Individual_00XXXXX_TorreRen_PilotEditReadOnly = 506353
    System_Interface_Individual_00XXXXX_TorreRen_OverviewObjectExport = 506354
    System_Interface_Individual_00XXXXX_TorreRen_SegmentAgentCustomerExport = 506355
    System_Interface_Individual_00XXXXX_TorreRen_MasterListAtLastQuitDate = 506356
    System_Interface_Individual_00XXXXX_TorreRen_BillCredits = 506357
    System_Interface_Individual_00XXXXX_TorreRen_SalesControl_ObjectEditor_Export = 506358
    System_Interface_Individual_00XXXXX_TorreRen_SalesControl_ObjectEditor_Import = 506359
    System_Interface_Individual_00XXXXX_TorreRen_LatePayment_Export = 506360
    System_Interface_Individual_00XXXXX_TorreRen_OverviewObjectExportExtended = 506361
    System_Interface_Individual_00XXXXX_TorreRen_DocumentEndCalculateExport = 506362
    System_Interface_Individual_00XXXXX_TorreRen_OPOS_Overview = 506363
    System_Interface_Individual_00XXXXX_TorreRen_UserAgent_Export = 506364
    System_Interface_Individual_00XXXXX_TorreRen_PilotEditTeamLeader = 506365
    System_Interface_Individual_00XXXXX_TorreRen_PilotEditTeamLeaderReadOnly = 506366
    System_Interface_Individual_00XXXXX_TorreRen_CustomerWithOpenAgreements = 506367
    System_Interface_Individual_00XXXXX_TorreRen_MasterListStorno = 506368
    System_Interface_Individual_00XXXXX_TorreRen_ExportExcel_AgreementOnClosedObject = 506369

    ''' <summary>
    ''' The two-member blocks at 506371 and 506381 each start one past a round ten.
    ''' </summary>
    System_Interface_Individual_0000382_Dalrevia_Main = 506371
    System_Interface_Individual_0000382_Dalrevia_Document_Import_Gwinner = 506372

    System_Interface_Individual_0096589_Pelvalor_Main = 506381
    System_Interface_Individual_0096589_Pelvalor_DocumentImport = 506382
    System_Interface_Individual_0096589_Pelvalor_EventImport = 506383

    ''' <summary>
    ''' Two blocks sit back to back: 506384 to 506386 and 506387 to 506392.
    ''' </summary>
    System_Interface_Individual_0003694_Torridex_Main = 506384
    System_Interface_Individual_0003694_Torridex_ArticleImport = 506385
    System_Interface_Individual_0003694_Torridex_ArticleImport2 = 506386
    System_Interface_Individual_0091868_Tornefen_Main = 506387
    System_Interface_Individual_0091868_Tornefen_Magento_DocumentImport = 506388
    System_Interface_Individual_0091868_Tornefen_Magento_StockExport = 506389
    System_Interface_Individual_0091868_Tornefen_Magento_DocumentInfoExport = 506390
    System_Interface_Individual_0091868_Tornefen_ArticleImageImport = 506391
    System_Interface_Individual_0091868_Tornefen_DocumentImport = 506392

    ''' <summary>
    ''' The third run of the block headed at 506320 starts here at 506400.
    ''' </summary>
    System_Interface_Individual_00XXXXX_TorreRen_ArticleInserted_Export = 506400
    System_Interface_Individual_00XXXXX_TorreRen_ExportExcel_ExistingCustomers = 506401
    System_Interface_Individual_00XXXXX_TorreRen_SegmentPayout = 506402
    System_Interface_Individual_00XXXXX_TorreRen_OverviewObjectExportOverall = 506403
    System_Interface_Individual_00XXXXX_TorreRen_OverviewObjectExportWithOutAgents = 506404
    System_Interface_Individual_00XXXXX_TorreRen_EventImport = 506405
    System_Interface_Individual_00XXXXX_TorreRen_BackofficeUserImport = 506406
    System_Interface_Individual_00XXXXX_TorreRen_ServerLog = 506407
    System_Interface_Individual_00XXXXX_TorreRen_ExportExcel_ObjectsInDistrictsByGroups = 506408

    ''' <summary>
    ''' The header 506411 has one function, at 506412.
    ''' </summary>
    System_Interface_Individual_0006442_Quarinia_Main = 506411
    System_Interface_Individual_0006442_Quarinia_DocumentExport = 506412

    ''' <summary>
    ''' This block starts a fresh hundred at 506501, with seven functions at 506502 to 506508.
    ''' </summary>
    System_Interface_Individual_0090688_Cyvovio_Main = 506501
    System_Interface_Individual_0090688_Cyvovio_DocumentImport_Diversign = 506502
    System_Interface_Individual_0090688_Cyvovio_DocumentImport_Erlau = 506503
    System_Interface_Individual_0090688_Cyvovio_DocumentImport_Flaminia = 506504
    System_Interface_Individual_0090688_Cyvovio_DocumentImport_Frattini = 506505
    System_Interface_Individual_0090688_Cyvovio_DocumentImport_Mauersberger = 506506
    System_Interface_Individual_0090688_Cyvovio_DocumentImport_Nolff = 506507
    System_Interface_Individual_0090688_Cyvovio_Export = 506508

    ''' <summary>
    ''' This block uses 506511 and 506512, the last individual block before the mirrored export and
    ''' import runs at 506521.
    ''' </summary>
    System_Interface_Individual_0036056_Torvanor_Main = 506511
    System_Interface_Individual_0036056_Torvanor_Order = 506512

    ''' <summary>
    ''' The generic export and import entries sit after the individual blocks, at 506601 to
    ''' 506606. Customer data comes first, then contact persons, with export before import in each
    ''' pair.
    ''' </summary>
    System_Interface_ExportImport = 506601
    ''' <summary>
    ''' Customer data has a header at 506602, with export at 506603 and import at 506604. Contact
    ''' persons follow at 506605 and 506606 without a header of their own.
    ''' </summary>
    System_Interface_ExportImport_Customer = 506602
    System_Interface_ExportImport_Customer_Export = 506603
    System_Interface_ExportImport_Customer_Import = 506604
    System_Interface_ExportImport_Customer_ContactPerson_Export = 506605
    System_Interface_ExportImport_Customer_ContactPerson_Import = 506606

    ''' <summary>
    ''' Data-administration functions count up from 507001. No member uses 507002 or 507008.
    ''' </summary>
    System_DataAdministration = 507000
    System_DataAdministration_SalesTax = 507001
    System_DataAdministration_NetGrossCalculator = 507003
    System_DataAdministration_DeleteDoubleWorkflowEntrys = 507004
    System_DataAdministration_SetArticlePictureAsStandard = 507005
    System_DataAdministration_ScaleArticlePicture = 507006
    System_DataAdministration_SetStockAsStandard = 507007
    System_DataAdministration_StockCalculationTrigger = 507009
    ''' <summary>
    ''' Cost allocation and IBAN/BIC take 507010 and 507011.
    ''' </summary>
    System_DataAdministration_SetCostAllocation = 507010
    System_DataAdministration_SetIbanBic = 507011
    System_DataAdministration_ddr = 5070112
    System_DataAdministration_ddr2 = 5070113
    System_DataAdministration_Temp_Customer0006642 = 5070114
    System_DataAdministration_SetAGS = 5070115
    System_DataAdministration_SetArticleMaterialGroupAsStandard = 507103

    System_DataAdministration_SetArticleGrossPreisFromNetPrice = 5070101
    System_DataAdministration_SetArticleNetPreisFromGrossPrice = 5070102
    ''' <summary>
    ''' The mail-to-shop-login function resumes the ones run at 507012. The price and note settings
    ''' follow at 507013 and 507014.
    ''' </summary>
    System_DataAdministration_SetMailAddressToShopLogin = 507012

    System_DataAdministration_SetCategoryPriceFrom1To0 = 507013
    System_DataAdministration_SetDocumentNotePriceFromAllToNone = 507014

    ''' <summary>
    ''' Deleting documents without a customer link and the payment trigger take 507015 and 507016.
    ''' </summary>
    System_DataAdministration_DeleteDocumentWithoutConnectToCustomer = 507015

    System_DataAdministration_SetIncomingPaymentTrigger = 507016

    ''' <summary>
    ''' The city export at 507017 comes before the sixteen street exports.
    ''' </summary>
    System_DataAdministration_ExportCity = 507017
    ''' <summary>
    ''' The street export for federal state n has the value 507017 + n. State 01 is 507018 and
    ''' state 16 is 507033, directly after the city export at 507017.
    ''' </summary>
    System_DataAdministration_ExportStreet_FederalState_01 = 507018
    System_DataAdministration_ExportStreet_FederalState_02 = 507019
    System_DataAdministration_ExportStreet_FederalState_03 = 507020
    System_DataAdministration_ExportStreet_FederalState_04 = 507021
    System_DataAdministration_ExportStreet_FederalState_05 = 507022
    System_DataAdministration_ExportStreet_FederalState_06 = 507023
    System_DataAdministration_ExportStreet_FederalState_07 = 507024
    System_DataAdministration_ExportStreet_FederalState_08 = 507025
    System_DataAdministration_ExportStreet_FederalState_09 = 507026
    System_DataAdministration_ExportStreet_FederalState_10 = 507027
    System_DataAdministration_ExportStreet_FederalState_11 = 507028
    System_DataAdministration_ExportStreet_FederalState_12 = 507029
    System_DataAdministration_ExportStreet_FederalState_13 = 507030
    System_DataAdministration_ExportStreet_FederalState_14 = 507031
    System_DataAdministration_ExportStreet_FederalState_15 = 507032
    ''' <summary>
    ''' State 16 at 507033 is the last street export. The next value, 507034, goes to taking over
    ''' document procedures.
    ''' </summary>
    System_DataAdministration_ExportStreet_FederalState_16 = 507033

    ''' <summary>
    ''' After the street exports, the ones run continues through 507034 to 507037.
    ''' </summary>
    System_DataAdministration_TakeOverDocumentProcedure = 507034
    System_DataAdministration_Msc = 507035

    System_DataAdministration_SetEventSearchText = 507036

    System_DataAdministration_SetStockNullToStock = 507037

    ''' <summary>
    ''' Three functions share the 0091029 prefix and take 507038 to 507040. The same prefix appears
    ''' in the design choice at 521001.
    ''' </summary>
    System_DataAdministration_0091029_SetAgreementNumber = 507038
    System_DataAdministration_0091029_SetAgentInAgreement = 507039
    System_DataAdministration_0091029_SetObjectTypeInAgreement = 507040

    System_DataAdministration_CustomerSub_SetFirstEntryToStandard = 50750

    ''' <summary>
    ''' From 507051 the data-administration functions continue one by one to 507065.
    ''' </summary>
    System_DataAdministration_SetFederalState = 507051

    System_DataAdministration_SetReportDocumentCopy = 507052

    ''' <summary>
    ''' Address data to main has its header at 507053 and two targets: customer at 507054 and
    ''' distributor at 507055.
    ''' </summary>
    System_DataAdministration_SetAddressDataToMain = 507053
    System_DataAdministration_SetAddressDataToMain_Customer = 507054
    System_DataAdministration_SetAddressDataToMain_Distributor = 507055

    System_DataAdministration_SetAddressBill_DistributionToPost = 507056

    System_DataAdministration_SetArticleStock = 507057

    System_DataAdministration_ChangeStorageToBillPosWithoutDelivery = 507058

    ''' <summary>
    ''' Setting the bank connection as standard and setting its state take 507059 and 507060.
    ''' </summary>
    System_DataAdministration_SetBankConnectionAsStandard = 507059
    System_DataAdministration_SetBankConnectionState = 507060

    System_DataAdministration_tbu = 507061

    System_DataAdministration_SetArticleDeliveryTimeFromStockInfoToInternetInfo = 507062

    ''' <summary>
    ''' The number in this member's name, 0001952, also appears in the individual interface blocks
    ''' from 506040.
    ''' </summary>
    System_DataAdministration_0001952 = 507063

    System_DataAdministration_IconScale = 507064

    ''' <summary>
    ''' The number in this member's name, 0006442, also appears in the interface block at 506411.
    ''' </summary>
    System_DataAdministration_0006442 = 507065

    System_DataAdministration_SetCustomerDistributorInfo_FromDocuments = 50766

    System_DataAdministration_Rso = 50767

    System_DataAdministration_DorlazaEvrevoLocationSettings = 50768
    System_DataAdministration_DorlazaSycnLocationLicenseSettings = 50769

    ''' <summary>
    ''' Restoring data sets returns to area-5 thousand steps at 508000, entry 08. Entries 508 to 515
    ''' each take a whole thousand and have no sub-entries here.
    ''' </summary>
    System_RestoreDatasets = 508000

    System_DeleteTempPath = 509000
    System_BoilerPlate = 510000

    ''' <summary>
    ''' The four single-user licence functions take entries 511 to 514, in the order backup,
    ''' restore, shrink and update.
    ''' </summary>
    System_SingleUserLicenseBackup = 511000
    System_SingleUserLicenseRestore = 512000
    System_SingleUserLicenseShrink = 513000
    System_SingleUserLicenseUpdate = 514000
    ''' <summary>
    ''' This entry closes the run of single functions at 515000, before the interfaces that have
    ''' their own thousands.
    ''' </summary>
    System_MORE = 515000

    ''' <summary>
    ''' These interfaces have their own thousand steps in area 5, each with its functions numbered
    ''' from 001 under the header.
    ''' </summary>
    System_Interface_GDPDU = 516000
    System_Interface_GDPDU_Export = 516001

    ''' <summary>
    ''' The accounting interface has four functions, 517001 to 517004: two imports and two exports.
    ''' </summary>
    System_Interface_FAS = 517000
    System_Interface_FAS_Import_Account = 517001
    System_Interface_FAS_Export_Debitor = 517002
    System_Interface_FAS_Export_Booking = 517003
    System_Interface_FAS_Import_DebitorAdjustment = 517004

    System_Interface_EDIFACT = 518000
    System_Interface_EDIFACT_Import = 518001

    ''' <summary>
    ''' This header sits at 519010 rather than at a round 519000, and its export is one step above,
    ''' at 519011.
    ''' </summary>
    System_Interface_FederalOfficeOfStatistics = 519010
    System_Interface_FederalOfficeOfStatistics_Export = 519011

    ''' <summary>
    ''' Remote licence backup takes entry 20 of area 5 as a single function.
    ''' </summary>
    System_RemoteLicenseBackup = 520000

    ''' <summary>
    ''' The design choices are 521001 to 521003, one sub-entry per style.
    ''' </summary>
    System_Design = 521000
    ''' <summary>
    ''' The three design sub-entries read as area 5, entry 21, sub-entries 001 to 003.
    ''' </summary>
    System_Design_0091029A = 521001
    System_Design_Standard = 521002
    System_Design_Black = 521003

    ''' <summary>
    ''' The phone interface jumps to entry 30, 530000, with its one function at 530001. No member
    ''' uses entries 22 to 29 of area 5.
    ''' </summary>
    System_Interface_Phone = 530000
    System_Interface_Phone_Starface = 530001

    ''' <summary>
    ''' Area 6, additional applications.
    ''' </summary>
    AdditionalApplication = 600000
    ''' <summary>
    ''' The cash register is the only additional application, at 601000.
    ''' </summary>
    AdditionalApplication_CashRegister = 601000


    ''' <summary>
    ''' Area 7, help. Each help topic has a thousand step.
    ''' </summary>
    Help = 700000
    ''' <summary>
    ''' Help topics run from 701000 to 707000, and only the quick-start guide and the explainer
    ''' videos have sub-entries.
    ''' </summary>
    Help_Info = 701000
    Help_Versioninfo = 702000
    Help_Support = 703000
    Help_OnlineManual = 704000
    Help_Manual = 705000
    Help_QuickStartGuide = 706000

    ''' <summary>
    ''' Quick-start guide topics count up from 706001 to 706011 under 706000.
    ''' </summary>
    Help_QuickStartGuide_2FA = 706001
    Help_QuickStartGuide_Dashboard = 706002
    Help_QuickStartGuide_DatabaseInfo = 706003
    Help_QuickStartGuide_ManualUpdate = 706004
    Help_QuickStartGuide_Newsletter = 706005
    Help_QuickStartGuide_PortActivation = 706006
    Help_QuickStartGuide_Shop = 706007
    Help_QuickStartGuide_TaxConsultant = 706008
    Help_QuickStartGuide_RestoreDataRecord = 706009
    Help_QuickStartGuide_IndividualDisplay = 706010
    ''' <summary>
    ''' Eleven quick-start topics are declared, so the next topic would be 706012.
    ''' </summary>
    Help_QuickStartGuide_MasterRecordTransfer = 706011

    Help_ExplainerVideos = 707000
    ''' <summary>
    ''' This sub-entry uses the hundreds digit, 707100, under 707000.
    ''' </summary>
    Help_ExplainerVideos_VoIP = 707100

    ''' <summary>
    ''' Area 8, newsletters.
    ''' </summary>
    Newsletter = 800000
    ''' <summary>
    ''' Newsletter entries take 801000 to 803000. The distribution change at 803000 belongs to area
    ''' 8, not to the running changes at 503xxx.
    ''' </summary>
    Newsletter_Main = 801000
    Newsletter_Protocol = 802000
    Newsletter_RunningChanges_NewsletterDistribution = 803000

    ''' <summary>
    ''' Area 9, mail logs. Each log kind has a thousand step.
    ''' </summary>
    Mail_Protocol = 900000
    ''' <summary>
    ''' Each kind of mail log is one thousand step from 901000. The shop logs at 906000 are the only
    ''' kind with sub-entries.
    ''' </summary>
    Mail_Protocol_Invoicing = 901000
    Mail_Protocol_Dunning = 902000
    Mail_Protocol_Holiday = 903000
    Mail_Protocol_Newsletter = 904000
    Mail_Protocol_CustomerPortal = 905000
    Mail_Protocol_Shop = 906000
    ''' <summary>
    ''' Shop mail logs count up under 906000. ShopA is 906001, and Shop1 to Shop5 take 906002 to
    ''' 906006, so ShopN is 906001 + N.
    ''' </summary>
    Mail_Protocol_ShopA = 906001
    Mail_Protocol_Shop1 = 906002
    Mail_Protocol_Shop2 = 906003
    Mail_Protocol_Shop3 = 906004
    Mail_Protocol_Shop4 = 906005
    Mail_Protocol_Shop5 = 906006
    ''' <summary>
    ''' The agreement, general and credit logs continue the thousand steps at 907000, 908000 and
    ''' 909000, after the shop logs.
    ''' </summary>
    Mail_Protocol_Agreement = 907000
    Mail_Protocol_General = 908000
    Mail_Protocol_Credit = 909000

    ''' <summary>
    ''' The EDI log continues the thousand steps at 910000, after the credit log at 909000.
    ''' </summary>
    Mail_Protocol_EDI = 910000
    ''' <summary>
    ''' This entry sits at 916000, so no member uses entries 11 to 15 of area 9. The entry at 917000
    ''' follows directly after it.
    ''' </summary>
    Mail_Protocol_MORE = 916000

    Mail_Protocol_MORESyrono = 917000

    ''' <summary>
    ''' The brackets are needed because End is a reserved word in Visual Basic. They only escape
    ''' the name, so the member is referred to as MenuItemType_Enum.[End].
    ''' </summary>
    [End] = 1000000

  End Enum

End Class
