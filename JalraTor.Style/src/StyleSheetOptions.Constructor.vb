' Builds the default look of a style: every image, icon, color, font and text field that this
' constructor touches gets a starting value, so none of them is Nothing after New. Each image is a
' new, blank Bitmap. Its pixel size fixes the size of that slot, and the drawing itself is left
' empty. Colors, the filter font, the style name and version text, and the tooltip flag are set to
' fixed defaults. The class is marked Serializable, so an instance can be written out with these
' objects and read back later. Formatter deserialization does not run this constructor, so a
' read-back instance takes its values from the stream and not from the defaults set here.
Imports JalraTor.Enum.CSEnumStatic

<Serializable>
Partial Public Class StyleSheetOptions

    ''' <summary>
    ''' Assigns each field in a fixed order. No step reads another field, so the order only matters
    ''' where a local is reused and then reassigned. A Bitmap(width, height) call makes a 32-bit
    ''' ARGB image whose pixels start fully transparent. A width or height of zero or less throws
    ''' ArgumentException, which aborts construction, so any size edited here must stay positive.
    ''' Each Bitmap is an IDisposable GDI+ object and is owned by the field it is stored in.
    ''' </summary>
    Public Sub New()
        ' This is the only img_menu_ slot at 64x64. It holds 64 × 64 × 4 = 16,384 bytes of pixel
        ' data, sixteen times the 1,024 bytes of a 16x16 menu icon.
        img_menu_Shop_NoShop = New Bitmap(64, 64)
        ' The MasterData menu slots start here, each at 16x16, which is 16 × 16 × 4 = 1,024 bytes
        ' of pixels. Every line makes its own Bitmap, so no two menu fields share an image, and
        ' replacing one later leaves the others unchanged.
        img_menu_MasterData_Customer = New Bitmap(16, 16)
        img_menu_MasterData_Distributor = New Bitmap(16, 16)
        img_menu_MasterData_Agent = New Bitmap(16, 16)
        img_menu_MasterData_Association = New Bitmap(16, 16)
        img_menu_MasterData_User = New Bitmap(16, 16)
        img_menu_MasterData_Producer = New Bitmap(16, 16)
        img_menu_MasterData_Object = New Bitmap(16, 16)
        img_menu_MasterData_Article = New Bitmap(16, 16)
        img_menu_MasterData_ArticleInput = New Bitmap(16, 16)
        img_menu_MasterData_Search_Main = New Bitmap(16, 16)
        img_menu_MasterData_Search_Article = New Bitmap(16, 16)
        img_menu_MasterData_EventExtern = New Bitmap(16, 16)
        ' The DocumentExtern entries nest deeper names, such as
        ' CommercialAgencyWithoutArticle_BatchProcessing. Each level still gets its own separate
        ' 16x16 bitmap rather than reusing its parent's.
        img_menu_MasterData_DocumentExtern_Booking = New Bitmap(16, 16)
        img_menu_MasterData_DocumentExtern_Billing = New Bitmap(16, 16)
        img_menu_MasterData_DocumentExtern_CommercialAgency = New Bitmap(16, 16)
        img_menu_MasterData_DocumentExtern_CommercialAgencyWithoutArticle = New Bitmap(16, 16)
        img_menu_MasterData_DocumentExtern_CommercialAgencyWithoutArticle_BatchProcessing = New Bitmap(16, 16)
        ' The Shop entries under MasterData are separate from img_menu_Shop_NoShop, which is the
        ' 64x64 slot set at the top.
        img_menu_MasterData_Shop_CustomerLogin = New Bitmap(16, 16)
        img_menu_MasterData_Shop_ShoppingCart = New Bitmap(16, 16)
        ' CTI, CallList and MakeCall are plain 16x16 menu slots, the same size as the other
        ' MasterData entries.
        img_menu_MasterData_CTI = New Bitmap(16, 16)
        img_menu_MasterData_CallList = New Bitmap(16, 16)
        img_menu_MasterData_MakeCall = New Bitmap(16, 16)
        ' The Report menu slots follow. Main and Label pairs, such as Report_Main and
        ' Report_LabelMain, are separate fields with separate bitmaps.
        img_menu_Report_Main = New Bitmap(16, 16)
        img_menu_Report_LabelMain = New Bitmap(16, 16)
        img_menu_Report_Action = New Bitmap(16, 16)
        img_menu_Report_DocumentReport = New Bitmap(16, 16)
        img_menu_Report_Document = New Bitmap(16, 16)
        img_menu_Report_DunningLetter = New Bitmap(16, 16)
        img_menu_Report_LabelDocument = New Bitmap(16, 16)
        img_menu_Report_ProvisionReport = New Bitmap(16, 16)
        img_menu_Report_Constant = New Bitmap(16, 16)
        img_menu_Report_LabelConstant = New Bitmap(16, 16)
        img_menu_Report_MainAgreement = New Bitmap(16, 16)
        img_menu_Report_Meeting = New Bitmap(16, 16)
        img_menu_Report_ArticleBooking = New Bitmap(16, 16)
        img_menu_Report_CashRegisterReport = New Bitmap(16, 16)
        img_menu_Report_CashRegister = New Bitmap(16, 16)
        ' The TextProcessing and Newsletter menu slots use the same 16x16 size as the rest of the
        ' menu.
        img_menu_TextProcessing_Main = New Bitmap(16, 16)
        img_menu_Newsletter_Main = New Bitmap(16, 16)
        img_menu_Newsletter_Protocol = New Bitmap(16, 16)
        img_menu_Newsletter_RunningChanges_NewsletterDistribution = New Bitmap(16, 16)
        ' BaseSetting slots start here. Licence and Workflow sit directly under BaseSetting, and
        ' the Constant groups follow them.
        img_menu_BaseSetting_Licence = New Bitmap(16, 16)
        img_menu_BaseSetting_Workflow = New Bitmap(16, 16)
        ' Each Constant group has a parent slot (here MainTypes) followed by its child slots. The
        ' parent gets its own bitmap and does not share one with any child.
        img_menu_BaseSetting_Constant_MainTypes = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_MainTypes_Salutation = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_MainTypes_EventType = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_MainTypes_CommunicationType = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_MainTypes_ContactPersonType = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_MainTypes_ProductType = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_MainTypes_QuantityUnit = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_MainTypes_MainType = New Bitmap(16, 16)
        ' The three MainTypeArticle entries (Allowance and the two Provision slots) nest one level
        ' deeper than the other MainTypes children but keep the same 16x16 size.
        img_menu_BaseSetting_Constant_MainTypes_MainTypeArticle_Allowance = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_MainTypes_MainTypeArticle_Provision_Agency = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_MainTypes_MainTypeArticle_Provision_Agent = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_MainTypes_Assortment = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_MainTypes_FocusBoni = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_MainTypes_Partner = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_MainTypes_PartnerMailTemplate = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_MainTypes_PartnerPackage = New Bitmap(16, 16)
        ' The OrganisationTypes parent slot and its children, from DocumentNote through
        ' BonusBoilerplate, each get a separate 16x16 image.
        img_menu_BaseSetting_Constant_OrganisationTypes = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_OrganisationTypes_DocumentNote = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_OrganisationTypes_DocumentText = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_OrganisationTypes_Comment = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_OrganisationTypes_CostCentre = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_OrganisationTypes_Container = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_OrganisationTypes_DeliveryCondition = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_OrganisationTypes_SalesTax = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_OrganisationTypes_Project = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_OrganisationTypes_Saison = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_OrganisationTypes_SalesType = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_OrganisationTypes_HelpForSale = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_OrganisationTypes_Dispatch = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_OrganisationTypes_MaterialGroup = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_OrganisationTypes_PaymentPractice = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_OrganisationTypes_CustomsTariffNumber = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_OrganisationTypes_FASAccount = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_OrganisationTypes_BonusBoilerplate = New Bitmap(16, 16)
        ' The OrganisationGeneral parent slot and its children follow the same pattern.
        img_menu_BaseSetting_Constant_OrganisationGeneral = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_OrganisationGeneral_Department = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_OrganisationGeneral_Trade = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_OrganisationGeneral_Function = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_OrganisationGeneral_Group = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_OrganisationGeneral_Stock = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_OrganisationGeneral_Selection = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_OrganisationGeneral_HolidayGroup = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_OrganisationGeneral_PrintBackGroundImage = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_OrganisationGeneral_BoilerPlate = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_OrganisationGeneral_Tour = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_OrganisationGeneral_VariantType = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_OrganisationGeneral_Variant = New Bitmap(16, 16)
        ' The NewsletterBlackList and NewsletterWhiteList slots are distinct fields with distinct
        ' bitmaps, so they can be styled independently.
        img_menu_BaseSetting_Constant_OrganisationGeneral_NewsletterBlackList = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_OrganisationGeneral_NewsletterWhiteList = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_OrganisationGeneral_TicketType = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_OrganisationGeneral_MeansOfProduction = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_OrganisationGeneral_WorkSteps = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_OrganisationGeneral_KanBanBoard = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_OrganisationGeneral_KanBanProcess = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_OrganisationGeneral_Status = New Bitmap(16, 16)
        ' The OrganisationLegitimate parent slot and its children, including the shop category
        ' entries at the end of the group.
        img_menu_BaseSetting_Constant_OrganisationLegitimate = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_OrganisationLegitimate_StandardBusinessConditions = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_OrganisationLegitimate_PrivacyInfo = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_OrganisationLegitimate_CorporationForm = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_OrganisationLegitimate_Imprint = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_OrganisationLegitimate_ContactInfo = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_OrganisationLegitimate_SupportInfo = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_OrganisationLegitimate_RightOfWithdrawal = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_OrganisationLegitimate_DispatchInfo = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_OrganisationLegitimate_Text = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_OrganisationLegitimate_Image = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_OrganisationLegitimate_ShopStartTemplate = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_OrganisationLegitimate_GoogleShopCategory = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_OrganisationLegitimate_LadenzeileCategory = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_OrganisationLegitimate_EbayCategory = New Bitmap(16, 16)
        ' The GeoDefault parent slot and its location and bank children, all at 16x16.
        img_menu_BaseSetting_Constant_GeoDefault = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_GeoDefault_State = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_GeoDefault_FederalState = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_GeoDefault_Language = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_GeoDefault_Currency = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_GeoDefault_PostCodeCity = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_GeoDefault_PostCodeStreet = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_GeoDefault_Bank = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_GeoDefault_PostCodeCounties = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_GeoDefault_PostCodeGovernmentDistrict = New Bitmap(16, 16)
        ' The Templates parent slot with its Mail, Event, Reminder and Memo children.
        img_menu_BaseSetting_Constant_Templates = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_Templates_Mail = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_Templates_Event = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_Templates_Reminder = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_Templates_Memo = New Bitmap(16, 16)
        ' The Cti parent slot and its children. The three VoIP entries nest one level deeper but
        ' keep the same size.
        img_menu_BaseSetting_Constant_Cti = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_Cti_VoIP_Connection = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_Cti_VoIP_Account = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_Cti_VoIP_PhoneConfig = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_Cti_Soundfile = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_Cti_Holiday = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_Cti_Group = New Bitmap(16, 16)
        img_menu_BaseSetting_Constant_Cti_Redirection = New Bitmap(16, 16)
        ' ConstantSave is not inside any Constant group. It is a single slot directly under
        ' BaseSetting.
        img_menu_BaseSetting_ConstantSave = New Bitmap(16, 16)
        ' System_Control slots start here. IncomingPayments has SEPA and Import children, and
        ' SEPA_Edit nests below SEPA.
        img_menu_System_Control_Billing = New Bitmap(16, 16)
        img_menu_System_Control_IncomingPayments = New Bitmap(16, 16)
        img_menu_System_Control_IncomingPayments_SEPA = New Bitmap(16, 16)
        img_menu_System_Control_IncomingPayments_SEPA_Edit = New Bitmap(16, 16)
        img_menu_System_Control_IncomingPayments_Import = New Bitmap(16, 16)
        ' The four Document release and reserve slots have no group prefix. Each "TakingBack" slot
        ' is its own field, apart from its forward action.
        img_menu_DocumentRelease = New Bitmap(16, 16)
        img_menu_DocumentReleaseTakingBack = New Bitmap(16, 16)
        img_menu_DocumentReserve = New Bitmap(16, 16)
        img_menu_DocumentReserveTakingBack = New Bitmap(16, 16)
        ' The System_Control entries resume after the Document slots, with Management, Dunning and
        ' Invoicing.
        img_menu_System_Control_Management = New Bitmap(16, 16)
        img_menu_System_Control_Dunning = New Bitmap(16, 16)
        img_menu_System_Control_Invoicing = New Bitmap(16, 16)
        ' The RunningProcessing menu slots, each a blank 16x16 bitmap.
        img_menu_System_RunningProcessing_AgencyMarkBillAsPayed = New Bitmap(16, 16)
        img_menu_System_RunningProcessing_Documents = New Bitmap(16, 16)
        img_menu_System_RunningProcessing_IncomingPayments = New Bitmap(16, 16)
        img_menu_System_RunningProcessing_OrderArrears = New Bitmap(16, 16)
        img_menu_System_RunningProcessing_ArticleInventory = New Bitmap(16, 16)
        img_menu_System_RunningProcessing_EventEntry = New Bitmap(16, 16)
        ' RunningChanges is a single slot. The RunningDelete entries that follow are named
        ' separately per target, such as the four Postcode variants and the two Article price
        ' variants.
        img_menu_System_RunningChanges = New Bitmap(16, 16)
        img_menu_System_RunningDelete_ArticleInternetInfo = New Bitmap(16, 16)
        img_menu_System_RunningDelete_Reminder = New Bitmap(16, 16)
        img_menu_System_RunningDelete_Document = New Bitmap(16, 16)
        img_menu_System_RunningDelete_Event = New Bitmap(16, 16)
        img_menu_System_RunningDelete_Main = New Bitmap(16, 16)
        img_menu_System_RunningDelete_Postcode_City = New Bitmap(16, 16)
        img_menu_System_RunningDelete_Postcode_Street = New Bitmap(16, 16)
        img_menu_System_RunningDelete_Postcode_Counties = New Bitmap(16, 16)
        img_menu_System_RunningDelete_Postcode_GovernmentDistrict = New Bitmap(16, 16)
        img_menu_System_RunningDelete_Article_BasePrice = New Bitmap(16, 16)
        img_menu_System_RunningDelete_Article_SalesPrice = New Bitmap(16, 16)
        ' The System_Interface slots start here. MainAddress and its numbered siblings 2 to 5 are
        ' five independent fields.
        img_menu_System_Interface_Office = New Bitmap(16, 16)
        img_menu_System_Interface_MainAddress = New Bitmap(16, 16)
        img_menu_System_Interface_MainAddress2 = New Bitmap(16, 16)
        img_menu_System_Interface_MainAddress3 = New Bitmap(16, 16)
        img_menu_System_Interface_MainAddress4 = New Bitmap(16, 16)
        img_menu_System_Interface_MainAddress5 = New Bitmap(16, 16)
        img_menu_System_Interface_ArticleImport = New Bitmap(16, 16)
        img_menu_System_Interface_CustomsTariffNumber = New Bitmap(16, 16)
        ' GDPDU, FAS and EDIFACT each have a parent slot followed by their Import and Export
        ' children. The FAS children split further by what they import or export.
        img_menu_System_Interface_GDPDU = New Bitmap(16, 16)
        img_menu_System_Interface_GDPDU_Export = New Bitmap(16, 16)
        img_menu_System_Interface_FAS = New Bitmap(16, 16)
        img_menu_System_Interface_FAS_Import_Account = New Bitmap(16, 16)
        img_menu_System_Interface_FAS_Import_DebitorAdjustment = New Bitmap(16, 16)
        img_menu_System_Interface_FAS_Export_Debitor = New Bitmap(16, 16)
        img_menu_System_Interface_FAS_Export_Booking = New Bitmap(16, 16)
        img_menu_System_Interface_EDIFACT = New Bitmap(16, 16)
        img_menu_System_Interface_EDIFACT_Import = New Bitmap(16, 16)
        img_menu_System_Interface_EDIFACT_Export = New Bitmap(16, 16)
        img_menu_System_Interface_XBill_Export = New Bitmap(16, 16)
        img_menu_System_Design_0091029A = New Bitmap(16, 16)
        img_menu_System_Design_Standard = New Bitmap(16, 16)
        img_menu_System_Design_black = New Bitmap(16, 16)
        ' The remaining Interface slots are set here for the category, order, bank, postcode and
        ' individual entries. They are not grouped together with the Interface slots above them.
        img_menu_System_Interface_GoogleShopCategory = New Bitmap(16, 16)
        img_menu_System_Interface_EbayCategory = New Bitmap(16, 16)
        img_menu_System_Interface_EbayOrder = New Bitmap(16, 16)
        img_menu_System_Interface_ShopRowCategory = New Bitmap(16, 16)
        img_menu_System_Interface_Bank = New Bitmap(16, 16)
        img_menu_System_Interface_PostCode = New Bitmap(16, 16)
        img_menu_System_Interface_PostCodeCity = New Bitmap(16, 16)
        img_menu_System_Interface_PostCodeStreet = New Bitmap(16, 16)
        img_menu_System_Interface_PostCodeCounties = New Bitmap(16, 16)
        img_menu_System_Interface_PostCodeGovernmentDistrict = New Bitmap(16, 16)
        img_menu_System_Interface_Individual = New Bitmap(16, 16)
        ' The DataAdministration slots with numeric suffixes are eight separate fields, set in
        ' descending order of suffix. The named DataAdministration tasks follow them.
        img_menu_System_DataAdministration_2012 = New Bitmap(16, 16)
        img_menu_System_DataAdministration_2011 = New Bitmap(16, 16)
        img_menu_System_DataAdministration_2010 = New Bitmap(16, 16)
        img_menu_System_DataAdministration_2009 = New Bitmap(16, 16)
        img_menu_System_DataAdministration_2008 = New Bitmap(16, 16)
        img_menu_System_DataAdministration_2007 = New Bitmap(16, 16)
        img_menu_System_DataAdministration_2006 = New Bitmap(16, 16)
        img_menu_System_DataAdministration_2005 = New Bitmap(16, 16)
        img_menu_System_DataAdministration_SetStockAsStandard = New Bitmap(16, 16)
        img_menu_System_DataAdministration_DeleteDoubleWorkflowEntrys = New Bitmap(16, 16)
        img_menu_System_DataAdministration_SalesTax16 = New Bitmap(16, 16)
        img_menu_System_DataAdministration_NetGrossCalculator = New Bitmap(16, 16)
        img_menu_System_DataAdministration_DocumentSetAgentOrder = New Bitmap(16, 16)
        ' RestoreDataset sits between DataAdministration entries without that prefix. Its bitmap
        ' is still independent of its neighbours'.
        img_menu_System_RestoreDataset = New Bitmap(16, 16)
        img_menu_System_DataAdministration_SetArticlePictureAsStandard = New Bitmap(16, 16)
        img_menu_System_DataAdministration_ScaleArticlePicture = New Bitmap(16, 16)
        ' The System utility slots for the temp path, boilerplate, stock and the four
        ' SingleUserLicense actions.
        img_menu_System_DeleteTempPath = New Bitmap(16, 16)
        img_menu_System_BoilerPlate = New Bitmap(16, 16)
        img_menu_System_Stock = New Bitmap(16, 16)
        img_menu_System_SingleUserLicenseBackup = New Bitmap(16, 16)
        img_menu_System_SingleUserLicenseRestore = New Bitmap(16, 16)
        img_menu_System_SingleUserLicenseShrink = New Bitmap(16, 16)
        img_menu_System_SingleUserLicenseUpdate = New Bitmap(16, 16)
        ' MORE keeps its upper-case name and is a plain 16x16 slot. The MagentoShop, TradeShow and
        ' Datanorm interface entries follow it.
        img_menu_System_MORE = New Bitmap(16, 16)
        img_menu_System_Interface_MagentoShop = New Bitmap(16, 16)
        img_menu_System_Interface_TradeShow = New Bitmap(16, 16)
        img_menu_System_Interface_TradeShow_Export = New Bitmap(16, 16)
        img_menu_System_Interface_TradeShow_Import = New Bitmap(16, 16)
        img_menu_System_Interface_Datanorm = New Bitmap(16, 16)
        ' The AdditionalApplication and Help menu slots.
        img_menu_AdditionalApplication_CashRegister = New Bitmap(16, 16)
        img_menu_Help_Info = New Bitmap(16, 16)
        img_menu_Help_Versioninfo = New Bitmap(16, 16)
        img_menu_Help_Support = New Bitmap(16, 16)
        ' DefaultIcon sits among the Help slots but carries no Help prefix. Its size matches every
        ' other menu slot, so it can stand in for any one of them without resizing.
        img_menu_DefaultIcon = New Bitmap(16, 16)
        img_menu_Help_QuickStartGuide = New Bitmap(16, 16)
        img_menu_Help_ExplainerVideos_VoIP = New Bitmap(16, 16)
        ' The document conversion actions come in Direct and Edit pairs for each target document
        ' kind. A single AAccountBill Edit slot appears among them without a Direct partner.
        img_menu_DocumentShow = New Bitmap(16, 16)
        img_menu_DocumentToOfferingDirect = New Bitmap(16, 16)
        img_menu_DocumentToOfferingEdit = New Bitmap(16, 16)
        img_menu_DocumentToOrderDirect = New Bitmap(16, 16)
        img_menu_DocumentToOrderEdit = New Bitmap(16, 16)
        img_menu_DocumentToDeliveryDirect = New Bitmap(16, 16)
        img_menu_DocumentToDeliveryEdit = New Bitmap(16, 16)
        img_menu_DocumentToBillDirect = New Bitmap(16, 16)
        img_menu_DocumentToBillEdit = New Bitmap(16, 16)
        img_menu_DocumentToAAccountBillEdit = New Bitmap(16, 16)
        img_menu_DocumentToCreditDirect = New Bitmap(16, 16)
        img_menu_DocumentToCreditEdit = New Bitmap(16, 16)
        img_menu_DocumentToRetoureDirect = New Bitmap(16, 16)
        img_menu_DocumentToRetoureEdit = New Bitmap(16, 16)
        img_menu_DocumentToBookingDirect = New Bitmap(16, 16)
        img_menu_DocumentToBookingEdit = New Bitmap(16, 16)
        img_menu_DocumentToRequestDirect = New Bitmap(16, 16)
        img_menu_DocumentToRequestEdit = New Bitmap(16, 16)
        img_menu_DocumentToCommissionSettlementDirect = New Bitmap(16, 16)
        img_menu_DocumentToCommissionSettlementEdit = New Bitmap(16, 16)
        ' The SetInprintDate True and False slots are separate fields. Document_ShowTicket is set
        ' between them, which does not matter because no assignment here depends on another.
        img_menu_SetInprintDate_True = New Bitmap(16, 16)
        img_menu_Document_ShowTicket = New Bitmap(16, 16)
        img_menu_SetInprintDate_False = New Bitmap(16, 16)
        ' The file, folder, mail, archive and scan action slots, each 16x16.
        img_menu_CopyPdf = New Bitmap(16, 16)
        img_menu_archiv_add = New Bitmap(16, 16)
        img_menu_archiv_add_send = New Bitmap(16, 16)
        img_menu_mail_attachment_send = New Bitmap(16, 16)
        img_menu_mail_open = New Bitmap(16, 16)
        img_menu_mail_answer = New Bitmap(16, 16)
        img_menu_mail_transfer = New Bitmap(16, 16)
        img_menu_scan = New Bitmap(16, 16)
        img_menu_save = New Bitmap(16, 16)
        img_menu_file_open = New Bitmap(16, 16)
        img_menu_open_ebill = New Bitmap(16, 16)
        img_menu_file_delete = New Bitmap(16, 16)
        img_menu_file_rename = New Bitmap(16, 16)
        img_menu_file_new = New Bitmap(16, 16)
        img_menu_folder_delete = New Bitmap(16, 16)
        img_menu_folder_rename = New Bitmap(16, 16)
        img_menu_folder_new = New Bitmap(16, 16)
        img_menu_Mail_Protocol = New Bitmap(16, 16)
        ' The status images come in small, medium and big sizes of 16, 32 and 64 pixels. There are
        ' nine colors, giving 27 bitmaps in all. A big one holds 16,384 bytes of pixels, sixteen
        ' times a small one.
        img_status_none_small = New Bitmap(16, 16)
        img_status_none_medium = New Bitmap(32, 32)
        img_status_none_big = New Bitmap(64, 64)
        img_status_green_small = New Bitmap(16, 16)
        img_status_green_medium = New Bitmap(32, 32)
        img_status_green_big = New Bitmap(64, 64)
        img_status_yellow_small = New Bitmap(16, 16)
        img_status_yellow_medium = New Bitmap(32, 32)
        img_status_yellow_big = New Bitmap(64, 64)
        img_status_red_small = New Bitmap(16, 16)
        img_status_red_medium = New Bitmap(32, 32)
        img_status_red_big = New Bitmap(64, 64)
        img_status_white_small = New Bitmap(16, 16)
        img_status_white_medium = New Bitmap(32, 32)
        img_status_white_big = New Bitmap(64, 64)
        img_status_black_small = New Bitmap(16, 16)
        img_status_black_medium = New Bitmap(32, 32)
        img_status_black_big = New Bitmap(64, 64)
        img_status_Grey_small = New Bitmap(16, 16)
        img_status_Grey_medium = New Bitmap(32, 32)
        img_status_Grey_big = New Bitmap(64, 64)
        img_status_Orange_small = New Bitmap(16, 16)
        img_status_Orange_medium = New Bitmap(32, 32)
        img_status_Orange_big = New Bitmap(64, 64)
        img_status_Purple_small = New Bitmap(16, 16)
        img_status_Purple_medium = New Bitmap(32, 32)
        img_status_Purple_big = New Bitmap(64, 64)
        ' The two csnews images are 16x16. They are independent objects, so drawing one over the
        ' other never changes either field.
        img_csnews_InfoImage = New Bitmap(16, 16)
        img_csnews_OverlayNew = New Bitmap(16, 16)
        ' The CommunicationGroup images are 16x12, not square. At 16 × 12 × 4 = 768 bytes each,
        ' they match the EDI state flags further down.
        img_CommunicationGroup_Phone = New Bitmap(16, 12)
        img_CommunicationGroup_Handy = New Bitmap(16, 12)
        img_CommunicationGroup_Fax = New Bitmap(16, 12)
        img_CommunicationGroup_Mail = New Bitmap(16, 12)
        img_CommunicationGroup_Internet = New Bitmap(16, 12)
        ' The three InwardGoodsMovementStatus images share the 16x12 size used by the
        ' CommunicationGroup images.
        img_InwardGoodsMovementStatus_CompleteDelivered = New Bitmap(16, 12)
        img_InwardGoodsMovementStatus_PartielDelivered = New Bitmap(16, 12)
        img_InwardGoodsMovementStatus_NothingDelivered = New Bitmap(16, 12)
        ' The style's name, description, author and version are fixed strings. StyleVersion is
        ' text, so any comparison on it is a string comparison, not a numeric one.
        StyleName = "CS-Style 1"
        StyleDescription = "1. Farbgestaltung für CS-Portale"
        StyleAutor = "CS-Style 1"
        StyleVersion = "1.00"
        GlobalBackColor = Color.White
        ' Img_NoImage is 64x64, the same size as img_menu_Shop_NoShop and the big status images.
        Img_NoImage = New Bitmap(64, 64)
        ' The four GlobalForeColor fields encode result polarity. Positive is DarkGreen, neutral
        ' is Blue, negative is Red and warning is OrangeRed.
        GlobalForeColor_Positive = Color.DarkGreen
        GlobalForeColor_Neutral = Color.Blue
        GlobalForeColor_Negative = Color.Red
        GlobalForeColor_Warning = Color.OrangeRed
        ' The progress control background is Transparent, which has alpha 0. Only the bar itself
        ' paints, in Lime on White.
        Progress_Control_BackColor = Color.Transparent
        Progress_Bar_BackColor = Color.White
        Progress_Bar_ForeColor = Color.Lime
        ' img_Main is the largest bitmap set here. At 434 × 380 × 4 = 659,680 bytes of pixels, it
        ' alone outweighs more than six hundred 16x16 slots.
        img_Main = New Bitmap(434, 380)
        ' The logo is 155x75, or 46,500 bytes of pixels. Its 75-pixel height matches the header
        ' and footer strips below.
        img_Logo = New Bitmap(155, 75)
        ' The header and the two footer slots are 1 pixel wide and 75 high, which is 300 bytes
        ' each. Their height equals the logo's height.
        img_Header = New Bitmap(1, 75)
        img_FooterNormal = New Bitmap(1, 75)
        img_FooterActiv = New Bitmap(1, 75)
        ' The three MORE images are 16x16: one note image and a yes/no pair for the visit field.
        img_MORE_Note = New Bitmap(16, 16)
        img_MORE_VisitFieldYes = New Bitmap(16, 16)
        img_MORE_VisitFieldNo = New Bitmap(16, 16)
        ' The DocumentCharacter images cover CommercialAgency, Billing and Ordering.
        ' img_InwardGoodsMovement sits between them and the document-type images.
        img_DocumentCharacter_CommercialAgency = New Bitmap(16, 16)
        img_DocumentCharacter_Billing = New Bitmap(16, 16)
        img_DocumentCharacter_Ordering = New Bitmap(16, 16)
        img_InwardGoodsMovement = New Bitmap(16, 16)
        ' There is one 16x16 image per document type, running from Offering to Request. Cash and
        ' CashCancellation are separate fields.
        img_Document_Offering = New Bitmap(16, 16)
        img_Document_Order = New Bitmap(16, 16)
        img_Document_Delivery = New Bitmap(16, 16)
        img_Document_Bill = New Bitmap(16, 16)
        img_Document_AAccountBill = New Bitmap(16, 16)
        img_Document_Cash = New Bitmap(16, 16)
        img_Document_CashCancellation = New Bitmap(16, 16)
        img_Document_Credit = New Bitmap(16, 16)
        img_Document_Retoure = New Bitmap(16, 16)
        img_Document_Booking = New Bitmap(16, 16)
        img_Document_Request = New Bitmap(16, 16)
        ' The no-priority reminder image exists only at 16x16. Each real priority has both a small
        ' 16x16 and a big 32x32 image, so the reminder "big" size is 32, not 64.
        img_Reminder_Priority_None = New Bitmap(16, 16)
        img_small_Reminder_Priority_low = New Bitmap(16, 16)
        img_big_Reminder_Priority_low = New Bitmap(32, 32)
        img_small_Reminder_Priority_middle = New Bitmap(16, 16)
        img_big_Reminder_Priority_middle = New Bitmap(32, 32)
        img_small_Reminder_Priority_high = New Bitmap(16, 16)
        img_big_Reminder_Priority_high = New Bitmap(32, 32)
        img_small_Reminder_Priority_directly = New Bitmap(16, 16)
        img_big_Reminder_Priority_directly = New Bitmap(32, 32)
        ' The RepeateInfo images follow the same small 16 / big 32 pairing as the priority images.
        img_small_Reminder_RepeateInfo_Delay = New Bitmap(16, 16)
        img_big_Reminder_RepeateInfo_Delay = New Bitmap(32, 32)
        img_small_Reminder_RepeateInfo_IsReaded = New Bitmap(16, 16)
        img_big_Reminder_RepeateInfo_IsReaded = New Bitmap(32, 32)
        img_small_Reminder_RepeateInfo_DelayIsOver = New Bitmap(16, 16)
        img_big_Reminder_RepeateInfo_DelayIsOver = New Bitmap(32, 32)
        ' Both reminder foreground colors are White, so positive and negative reminders differ
        ' only by their background colors.
        ReminderForeColor_Positive = Color.White
        ReminderForeColor_Negative = Color.White
        ReminderBackColor_Positive = Color.Red
        ReminderBackColor_Negative = Color.DarkGreen
        ' The ticket state images pair small at 16x16 with big at 64x64. This differs from the
        ' reminder pairs, where big means 32x32.
        img_Ticket_State_Opened_Small = New Bitmap(16, 16)
        img_Ticket_State_Open_InternIsWaiting_Small = New Bitmap(16, 16)
        img_Ticket_State_Open_InProcess_Small = New Bitmap(16, 16)
        img_Ticket_State_Closed_Small = New Bitmap(16, 16)
        img_Ticket_State_Closed_Automatic_Small = New Bitmap(16, 16)
        img_Ticket_State_Opened_Big = New Bitmap(64, 64)
        img_Ticket_State_Open_InternIsWaiting_Big = New Bitmap(64, 64)
        img_Ticket_State_Open_InProcess_Big = New Bitmap(64, 64)
        img_Ticket_State_Closed_Big = New Bitmap(64, 64)
        img_Ticket_State_Closed_Automatic_Big = New Bitmap(64, 64)
        ' The intern and extern ticket text images are 16x16. The send error and send wait images
        ' exist only at 64x64.
        img_TicketText_Intern = New Bitmap(16, 16)
        img_TicketText_Extern = New Bitmap(16, 16)
        img_TicketText_SendError_Big = New Bitmap(64, 64)
        img_TicketText_SendWait_Big = New Bitmap(64, 64)
        ' The seven Ds images are 16x16 and cover save, delete, ready, search, load list and the
        ' two record checks.
        img_SaveDs = New Bitmap(16, 16)
        img_DeleteDs = New Bitmap(16, 16)
        img_ReadyDs = New Bitmap(16, 16)
        img_SearchDs = New Bitmap(16, 16)
        img_LoadListDs = New Bitmap(16, 16)
        img_CheckIfRecordExistDs = New Bitmap(16, 16)
        img_CheckIfRecordDeleteDs = New Bitmap(16, 16)
        ' One local variable is used to build five ImageImportStyle groups in turn. Each group
        ' gets four new 16x16 bitmaps for Base, Error, OK and Skip before it is stored in its
        ' field.
        Dim importImages As New ImageImportStyle()
        importImages.Base = New Bitmap(16, 16)
        importImages.Error = New Bitmap(16, 16)
        importImages.OK = New Bitmap(16, 16)
        importImages.Skip = New Bitmap(16, 16)
        img_Import_New = importImages
        ' The variable must point at a new instance before it is filled again. If it were not
        ' reassigned, img_Import_New and img_Import_Change would refer to the same object, and
        ' filling the Change group would overwrite New's images.
        importImages = New ImageImportStyle()
        importImages.Base = New Bitmap(16, 16)
        importImages.Error = New Bitmap(16, 16)
        importImages.OK = New Bitmap(16, 16)
        importImages.Skip = New Bitmap(16, 16)
        img_Import_Change = importImages
        ' A new ImageImportStyle is created for the Unchange group, for the same reason as above.
        importImages = New ImageImportStyle()
        importImages.Base = New Bitmap(16, 16)
        importImages.Error = New Bitmap(16, 16)
        importImages.OK = New Bitmap(16, 16)
        importImages.Skip = New Bitmap(16, 16)
        img_Import_Unchange = importImages
        ' A new ImageImportStyle is created for the Delete group, so its four bitmaps are not
        ' shared with Unchange.
        importImages = New ImageImportStyle()
        importImages.Base = New Bitmap(16, 16)
        importImages.Error = New Bitmap(16, 16)
        importImages.OK = New Bitmap(16, 16)
        importImages.Skip = New Bitmap(16, 16)
        img_Import_Delete = importImages
        ' img_Export also uses ImageImportStyle, with the same four 16x16 states as the import
        ' groups, in a fresh instance of its own.
        importImages = New ImageImportStyle()
        importImages.Base = New Bitmap(16, 16)
        importImages.Error = New Bitmap(16, 16)
        importImages.OK = New Bitmap(16, 16)
        importImages.Skip = New Bitmap(16, 16)
        img_Export = importImages
        ' The five MsgBox images are 32x32, or 4,096 bytes each: one for no icon and four symbol
        ' kinds.
        img_MsgBox_None = New Bitmap(32, 32)
        img_MsgBox_Stop = New Bitmap(32, 32)
        img_MsgBox_Info = New Bitmap(32, 32)
        img_MsgBox_QuestionMark = New Bitmap(32, 32)
        img_MsgBox_ExclamationMark = New Bitmap(32, 32)
        ' The state images follow the same local-reuse pattern with ImageStyle. Each of the four
        ' groups gets its own Clicked, Disabled and Enabled bitmaps.
        Dim stateImages As New ImageStyle()
        stateImages.Clicked = New Bitmap(16, 16)
        stateImages.Disabled = New Bitmap(16, 16)
        stateImages.Enabled = New Bitmap(16, 16)
        img_Up = stateImages
        ' A new ImageStyle is created before filling the Down group, so img_Up keeps its own three
        ' bitmaps.
        stateImages = New ImageStyle()
        stateImages.Clicked = New Bitmap(16, 16)
        stateImages.Disabled = New Bitmap(16, 16)
        stateImages.Enabled = New Bitmap(16, 16)
        img_Down = stateImages
        ' A new instance is created for Search_Loading, so it shares nothing with img_Down.
        stateImages = New ImageStyle()
        stateImages.Clicked = New Bitmap(16, 16)
        stateImages.Disabled = New Bitmap(16, 16)
        stateImages.Enabled = New Bitmap(16, 16)
        img_Search_Loading = stateImages
        ' The Large loading group is the only ImageStyle group at 32x32. The Up, Down and normal
        ' Search_Loading groups are 16x16.
        stateImages = New ImageStyle()
        stateImages.Clicked = New Bitmap(32, 32)
        stateImages.Disabled = New Bitmap(32, 32)
        stateImages.Enabled = New Bitmap(32, 32)
        img_Search_LoadingLarge = stateImages
        ' The message read state and messaging folder images are 16x16.
        img_StatusMessageUnread = New Bitmap(16, 16)
        img_StatusMessageRead = New Bitmap(16, 16)
        img_MessagingMailbox = New Bitmap(16, 16)
        img_MessagingInbox = New Bitmap(16, 16)
        img_MessagingOutbox = New Bitmap(16, 16)
        ' The three DockPanel images are 16x16: a drop-down and one per docking side.
        img_DockPanel_DropDown = New Bitmap(16, 16)
        img_DockPanel_DockToLeft = New Bitmap(16, 16)
        img_DockPanel_DockToRight = New Bitmap(16, 16)
        ' The call status images are 23x12, or 1,104 bytes each, a size used nowhere else. There
        ' are 25 slots: five general states, then Ringback, Missed, Connected, Connecting and
        ' Disconnected for each of the InboundAcd, Inbound, Outbound and Internal directions.
        img_Status_Unknown = New Bitmap(23, 12)
        img_Status_ListeningToAcdGreeting = New Bitmap(23, 12)
        img_Status_WaitingInQueue = New Bitmap(23, 12)
        img_Status_ListeningToMailbox = New Bitmap(23, 12)
        img_Status_TalkingToMailbox = New Bitmap(23, 12)
        img_Status_InboundAcdRingback = New Bitmap(23, 12)
        img_Status_InboundAcdMissed = New Bitmap(23, 12)
        img_Status_InboundAcdConnected = New Bitmap(23, 12)
        img_Status_InboundAcdConnecting = New Bitmap(23, 12)
        img_Status_InboundAcdDisconnected = New Bitmap(23, 12)
        img_Status_InboundRingback = New Bitmap(23, 12)
        img_Status_InboundMissed = New Bitmap(23, 12)
        img_Status_InboundConnected = New Bitmap(23, 12)
        img_Status_InboundConnecting = New Bitmap(23, 12)
        img_Status_InboundDisconnected = New Bitmap(23, 12)
        img_Status_OutboundRingback = New Bitmap(23, 12)
        img_Status_OutboundMissed = New Bitmap(23, 12)
        img_Status_OutboundConnected = New Bitmap(23, 12)
        img_Status_OutboundConnecting = New Bitmap(23, 12)
        img_Status_OutboundDisconnected = New Bitmap(23, 12)
        img_Status_InternalRingback = New Bitmap(23, 12)
        img_Status_InternalMissed = New Bitmap(23, 12)
        img_Status_InternalConnected = New Bitmap(23, 12)
        img_Status_InternalConnecting = New Bitmap(23, 12)
        img_Status_InternalDisconnected = New Bitmap(23, 12)
        ' The call agent status colors come in 14 slots. Outbound and InternalOutbound both start
        ' as LightBlue, so changing one of them here does not change the other.
        StatusColor_CallAgentReady = Color.LightGreen
        StatusColor_CallAgentNotReady = Color.White
        StatusColor_CallAgentPause = Color.OrangeRed
        StatusColor_CallAgentShortPause = Color.RosyBrown
        StatusColor_CallAgentReworking = Color.Teal
        StatusColor_CallAgentInbound = Color.Gold
        StatusColor_CallAgentOutbound = Color.LightBlue
        StatusColor_CallAgentInternalInbound = Color.Yellow
        StatusColor_CallAgentInternalOutbound = Color.LightBlue
        StatusColor_CallAgentPauseByACD = Color.Red
        StatusColor_CallAgentMeetingIntern = Color.Salmon
        StatusColor_CallAgentMeetingExtern = Color.IndianRed
        StatusColor_CallAgentOutOfOffice = Color.Silver
        StatusColor_CallAgentRingback = Color.Lime
        ' The four generic availability colors run from Silver for unknown to OrangeRed for
        ' unavailable.
        StateColor_StateUnknown = Color.Silver
        StateColor_StateAvailable = Color.LightGreen
        StateColor_StateWarning = Color.LightYellow
        StateColor_StateUnavailable = Color.OrangeRed
        ' The drive, folder and generic file images are 16x16.
        img_Unknown = New Bitmap(16, 16)
        img_Folder = New Bitmap(16, 16)
        img_Disk = New Bitmap(16, 16)
        img_Drive = New Bitmap(16, 16)
        img_DriveNetwork = New Bitmap(16, 16)
        img_DriveCd = New Bitmap(16, 16)
        img_Ram = New Bitmap(16, 16)
        img_Accept = New Bitmap(16, 16)
        img_File = New Bitmap(16, 16)
        ' The special-folder images are 48x48, or 9,216 bytes each, the only 48-pixel slots in the
        ' constructor.
        img_MyPicturesFolder = New Bitmap(48, 48)
        img_MyMusicFolder = New Bitmap(48, 48)
        img_MyDocumentsFolder = New Bitmap(48, 48)
        img_MyComputerFolder = New Bitmap(48, 48)
        img_DesktopFolder = New Bitmap(48, 48)
        ' There is one 16x16 image per file kind, starting with an Unknown fallback slot.
        img_File_Unknown = New Bitmap(16, 16)
        img_File_Excel = New Bitmap(16, 16)
        img_File_Word = New Bitmap(16, 16)
        img_File_Acrobat = New Bitmap(16, 16)
        img_File_Mail = New Bitmap(16, 16)
        img_File_Picture = New Bitmap(16, 16)
        img_File_Video = New Bitmap(16, 16)
        img_File_Sound = New Bitmap(16, 16)
        img_File_Text = New Bitmap(16, 16)
        img_File_RichText = New Bitmap(16, 16)
        img_File_CSV = New Bitmap(16, 16)
        img_File_Access = New Bitmap(16, 16)
        img_File_Archive = New Bitmap(16, 16)
        img_File_Application = New Bitmap(16, 16)
        ' The checked yes/no status pair is 16x16.
        img_status_checked_yes = New Bitmap(16, 16)
        img_status_checked_no = New Bitmap(16, 16)
        ' These eleven ico_ fields get the platform's standard Information icon and not a Bitmap,
        ' so their type must accept an Icon.
        ico_Form_Import_InterfaceIndividual = SystemIcons.Information
        ico_Form_Export_InterfaceIndividual = SystemIcons.Information
        ico_Form_Import_MainAddress = SystemIcons.Information
        ico_Form_Import_Bank = SystemIcons.Information
        ico_Form_Import_CustomsTariffNumber = SystemIcons.Information
        ico_Form_Import_FAS_Account = SystemIcons.Information
        ico_Form_Import_FAS_DebitorAdjustment = SystemIcons.Information
        ico_Form_Import_PostCodeCity = SystemIcons.Information
        ico_Form_Import_PostCodeStreet = SystemIcons.Information
        ico_Form_Control_Billing = SystemIcons.Information
        ico_Form_Control_IncomingPayments = SystemIcons.Information
        ' The Form_Change slots hold 64x32 Bitmaps (8,192 bytes) despite the ico_ prefix. There
        ' are four buttons (Minimize, Maximize, Shrink, Close), each with Normal, Hover and
        ' Clicked states, for 12 images.
        ico_Form_Change_Minimize_Normal = New Bitmap(64, 32)
        ico_Form_Change_Minimize_Hover = New Bitmap(64, 32)
        ico_Form_Change_Minimize_Clicked = New Bitmap(64, 32)
        ico_Form_Change_Maximize_Normal = New Bitmap(64, 32)
        ico_Form_Change_Maximize_Hover = New Bitmap(64, 32)
        ico_Form_Change_Maximize_Clicked = New Bitmap(64, 32)
        ico_Form_Change_Shrink_Normal = New Bitmap(64, 32)
        ico_Form_Change_Shrink_Hover = New Bitmap(64, 32)
        ico_Form_Change_Shrink_Clicked = New Bitmap(64, 32)
        ico_Form_Change_Close_Normal = New Bitmap(64, 32)
        ico_Form_Change_Close_Hover = New Bitmap(64, 32)
        ico_Form_Change_Close_Clicked = New Bitmap(64, 32)
        ' The Execute images are 16x16. The Add image has per-channel variants for Phone, Handy,
        ' Fax, Mail and Internet, matching the CommunicationGroup names above.
        img_Execute_Delete = New Bitmap(16, 16)
        img_Execute_Add = New Bitmap(16, 16)
        img_Execute_Add_Phone = New Bitmap(16, 16)
        img_Execute_Add_Handy = New Bitmap(16, 16)
        img_Execute_Add_Fax = New Bitmap(16, 16)
        img_Execute_Add_Mail = New Bitmap(16, 16)
        img_Execute_Add_Internet = New Bitmap(16, 16)
        img_Execute_Edit = New Bitmap(16, 16)
        img_Execute_Standard = New Bitmap(16, 16)
        img_Execute_Copy = New Bitmap(16, 16)
        ' Img_PaperClick and the main notification images are 35x35, or 4,900 bytes each.
        Img_PaperClick = New Bitmap(35, 35)
        Img_Notification_Favorite = New Bitmap(35, 35)
        ' The two Favorite type images are 16x16, smaller than the 35x35 Favorite image they sit
        ' beside.
        Img_Notification_Favorite_Type_Generic = New Bitmap(16, 16)
        Img_Notification_Favorite_Type_Select = New Bitmap(16, 16)
        ' Each notification area gets a None, Active and Inactive 35x35 image. This runs from
        ' Messages through Update.
        Img_Notification_Messages_None = New Bitmap(35, 35)
        Img_Notification_Messages_Active = New Bitmap(35, 35)
        Img_Notification_Messages_Inactive = New Bitmap(35, 35)
        Img_Notification_KanBan_None = New Bitmap(35, 35)
        Img_Notification_KanBan_Active = New Bitmap(35, 35)
        Img_Notification_KanBan_Inactive = New Bitmap(35, 35)
        Img_Notification_Calendar_None = New Bitmap(35, 35)
        Img_Notification_Calendar_Active = New Bitmap(35, 35)
        Img_Notification_Calendar_Inactive = New Bitmap(35, 35)
        Img_Notification_Phone_None = New Bitmap(35, 35)
        Img_Notification_Phone_Active = New Bitmap(35, 35)
        Img_Notification_Phone_Inactive = New Bitmap(35, 35)
        Img_Notification_IMAP_EDI_None = New Bitmap(35, 35)
        Img_Notification_IMAP_EDI_Active = New Bitmap(35, 35)
        Img_Notification_IMAP_EDI_Inactive = New Bitmap(35, 35)
        Img_Notification_Mailbox_None = New Bitmap(35, 35)
        Img_Notification_Mailbox_Active = New Bitmap(35, 35)
        Img_Notification_Mailbox_Inactive = New Bitmap(35, 35)
        Img_Notification_Shop_None = New Bitmap(35, 35)
        Img_Notification_Shop_Active = New Bitmap(35, 35)
        Img_Notification_Shop_Inactive = New Bitmap(35, 35)
        Img_Notification_Update_None = New Bitmap(35, 35)
        Img_Notification_Update_Active = New Bitmap(35, 35)
        Img_Notification_Update_Inactive = New Bitmap(35, 35)
        ' The OfficeSync, WordSync and ExcelSync groups each add ChangesDetected and Error to the
        ' three basic states, giving five images per group.
        Img_Notification_OfficeSync_None = New Bitmap(35, 35)
        Img_Notification_OfficeSync_Active = New Bitmap(35, 35)
        Img_Notification_OfficeSync_Inactive = New Bitmap(35, 35)
        Img_Notification_OfficeSync_ChangesDetected = New Bitmap(35, 35)
        Img_Notification_OfficeSync_Error = New Bitmap(35, 35)
        Img_Notification_WordSync_None = New Bitmap(35, 35)
        Img_Notification_WordSync_Active = New Bitmap(35, 35)
        Img_Notification_WordSync_Inactive = New Bitmap(35, 35)
        Img_Notification_WordSync_ChangesDetected = New Bitmap(35, 35)
        Img_Notification_WordSync_Error = New Bitmap(35, 35)
        Img_Notification_ExcelSync_None = New Bitmap(35, 35)
        Img_Notification_ExcelSync_Active = New Bitmap(35, 35)
        Img_Notification_ExcelSync_Inactive = New Bitmap(35, 35)
        Img_Notification_ExcelSync_ChangesDetected = New Bitmap(35, 35)
        Img_Notification_ExcelSync_Error = New Bitmap(35, 35)
        ' The four overlay images are 16x16, smaller than the 35x35 notification images.
        Img_Notification_Overlay_Search = New Bitmap(16, 16)
        Img_Notification_Overlay_Refresh = New Bitmap(16, 16)
        Img_Notification_Overlay_Warning = New Bitmap(16, 16)
        Img_Notification_Overlay_Error = New Bitmap(16, 16)
        ' OfficeSync_Working is 16x16. The sync action images that follow are 20x20, or 1,600
        ' bytes each.
        Img_OfficeSync_Working = New Bitmap(16, 16)
        ' There is one 20x20 image per sync action. Insert, Delete and Update each come in a
        ' Portale and an Office direction, plus DoNothing and DeleteFromHardDisk.
        Img_OfficeSync_DoNothing = New Bitmap(20, 20)
        Img_OfficeSync_InsertInPortale = New Bitmap(20, 20)
        Img_OfficeSync_InsertInOffice = New Bitmap(20, 20)
        Img_OfficeSync_DeleteInPortale = New Bitmap(20, 20)
        Img_OfficeSync_DeleteInOffice = New Bitmap(20, 20)
        Img_OfficeSync_UpdateInPortale = New Bitmap(20, 20)
        Img_OfficeSync_UpdateInOffice = New Bitmap(20, 20)
        Img_OfficeSync_DeleteFromHardDisk = New Bitmap(20, 20)
        ' The ItemIdentical and ItemDiffers comparison markers return to 16x16.
        Img_OfficeSync_ItemIdentical = New Bitmap(16, 16)
        Img_OfficeSync_ItemDiffers = New Bitmap(16, 16)
        ' The dashboard action images and the no-image fallback are 16x16. This fallback is
        ' separate from the 64x64 Img_NoImage.
        Img_Dashboard_Pin = New Bitmap(16, 16)
        Img_Dashboard_Unpin = New Bitmap(16, 16)
        Img_Dashboard_Refresh = New Bitmap(16, 16)
        Img_Dashboard_Edit = New Bitmap(16, 16)
        Img_Dashboard_NoImageAvailable = New Bitmap(16, 16)
        ' The SingelInfo images are 32x32, with a None slot alongside the four named items.
        Img_SingelInfo_LastBillRunning = New Bitmap(32, 32)
        Img_SingelInfo_LastBookingFromIncoming = New Bitmap(32, 32)
        img_SingelInfo_LastDunning = New Bitmap(32, 32)
        img_SingelInfo_LastSepaCreating = New Bitmap(32, 32)
        img_SingelInfo_None = New Bitmap(32, 32)
        ' The ShopEditor type and preview images are 16x16. Only the shopping basket is 32x32.
        Img_ShopEditor_TypeUnknown = New Bitmap(16, 16)
        Img_ShopEditor_TypeText = New Bitmap(16, 16)
        Img_ShopEditor_TypeImage = New Bitmap(16, 16)
        img_ShopEditor_Preview = New Bitmap(16, 16)
        img_ShopEditor_TypeOffer = New Bitmap(16, 16)
        img_ShopEditor_TypeOfferWithBorder = New Bitmap(16, 16)
        Img_ShopEditor_ShoppingBasket = New Bitmap(32, 32)
        ' The briefcase mail attachment image is a single 16x16 slot.
        img_BriefcaseMailattachment = New Bitmap(16, 16)
        ' The EDI state images are keyed by two-letter country codes, 20 in total. Each is 16x12,
        ' the same size as the CommunicationGroup images.
        img_EDI_State_BE = New Bitmap(16, 12)
        img_EDI_State_BG = New Bitmap(16, 12)
        img_EDI_State_DK = New Bitmap(16, 12)
        img_EDI_State_DE = New Bitmap(16, 12)
        img_EDI_State_FI = New Bitmap(16, 12)
        img_EDI_State_FR = New Bitmap(16, 12)
        img_EDI_State_GR = New Bitmap(16, 12)
        img_EDI_State_GB = New Bitmap(16, 12)
        img_EDI_State_IE = New Bitmap(16, 12)
        img_EDI_State_IT = New Bitmap(16, 12)
        img_EDI_State_CA = New Bitmap(16, 12)
        img_EDI_State_LU = New Bitmap(16, 12)
        img_EDI_State_NL = New Bitmap(16, 12)
        img_EDI_State_NO = New Bitmap(16, 12)
        img_EDI_State_AT = New Bitmap(16, 12)
        img_EDI_State_PT = New Bitmap(16, 12)
        img_EDI_State_SE = New Bitmap(16, 12)
        img_EDI_State_CH = New Bitmap(16, 12)
        img_EDI_State_ES = New Bitmap(16, 12)
        img_EDI_State_TR = New Bitmap(16, 12)
        ' The phone error image is 64x64. The inbound and outbound images are 35x28, or 3,920
        ' bytes each.
        Img_Phone_ErrorImage = New Bitmap(64, 64)
        Img_Phone_Inbound = New Bitmap(35, 28)
        Img_Phone_Outbound = New Bitmap(35, 28)
        ' All ten FilterSelection colors start as Transparent (alpha 0), so the filter list paints
        ' no item highlight until real colors are assigned.
        FilterSelection_ContainerBackground_ItemSelected = Color.Transparent
        FilterSelection_ContainerBackground_ItemUnselected = Color.Transparent
        FilterSelection_ItemBackground_Hover = Color.Transparent
        FilterSelection_ItemForeground_Hover = Color.Transparent
        FilterSelection_ItemBackground_Selected = Color.Transparent
        FilterSelection_ItemForeground_Selected = Color.Transparent
        FilterSelection_ItemBackground_NormalItemSelected = Color.Transparent
        FilterSelection_ItemForeground_NormalItemSelected = Color.Transparent
        FilterSelection_ItemBackground_NormalItemUnselected = Color.Transparent
        FilterSelection_ItemForeground_NormalItemUnselected = Color.Transparent
        ' The filter font is 8-point regular Verdana. Font is IDisposable and belongs to this
        ' field. If the family is not installed, GDI+ substitutes another family instead of
        ' throwing.
        FilterSelection_FontNormal = New Font("Verdana", 8.0F, FontStyle.Regular)
        ' The dynamic and filter-state images are 16x16, with separate slots for inactive, active
        ' normal and active negated filters.
        FilterSelection_DynamicIcon = New Bitmap(16, 16)
        FilterSelection_FilterInactive = New Bitmap(16, 16)
        FilterSelection_FilterActiveNormal = New Bitmap(16, 16)
        FilterSelection_FilterActiveNegate = New Bitmap(16, 16)
        ' There is one 16x16 active icon per filter kind, starting with a Generic slot. Each kind
        ' has its own bitmap, so restyling one filter leaves the others unchanged.
        FilterSelection_IconActive_Generic = New Bitmap(16, 16)
        FilterSelection_IconActive_CSAddressCharacter = New Bitmap(16, 16)
        FilterSelection_IconActive_CSAgent = New Bitmap(16, 16)
        FilterSelection_IconActive_CSAssociation = New Bitmap(16, 16)
        FilterSelection_IconActive_CSObject = New Bitmap(16, 16)
        FilterSelection_IconActive_CSBillFilterRunningProcessing = New Bitmap(16, 16)
        FilterSelection_IconActive_CSBonusBoilerPlate = New Bitmap(16, 16)
        FilterSelection_IconActive_CSStock = New Bitmap(16, 16)
        FilterSelection_IconActive_CSCommunicationType = New Bitmap(16, 16)
        FilterSelection_IconActive_CSCommunicationGroup = New Bitmap(16, 16)
        FilterSelection_IconActive_CSCorporationForm = New Bitmap(16, 16)
        FilterSelection_IconActive_CSContactPersonType = New Bitmap(16, 16)
        FilterSelection_IconActive_CSDepartment = New Bitmap(16, 16)
        FilterSelection_IconActive_CSFunction = New Bitmap(16, 16)
        FilterSelection_IconActive_CSDeliveryCondition = New Bitmap(16, 16)
        FilterSelection_IconActive_CSDeliveryFilterRunningProcessing = New Bitmap(16, 16)
        FilterSelection_IconActive_CSDispatch = New Bitmap(16, 16)
        FilterSelection_IconActive_CSDistributor = New Bitmap(16, 16)
        FilterSelection_IconActive_CSDocumentNote = New Bitmap(16, 16)
        FilterSelection_IconActive_CSDocumentPayedState = New Bitmap(16, 16)
        FilterSelection_IconActive_CSDocumentType = New Bitmap(16, 16)
        FilterSelection_IconActive_CSDunningLetter = New Bitmap(16, 16)
        FilterSelection_IconActive_CSEventType = New Bitmap(16, 16)
        FilterSelection_IconActive_CSFederalState = New Bitmap(16, 16)
        FilterSelection_IconActive_CSDocumentSource = New Bitmap(16, 16)
        FilterSelection_IconActive_CSGroup = New Bitmap(16, 16)
        FilterSelection_IconActive_CSLock = New Bitmap(16, 16)
        FilterSelection_IconActive_CSEnd = New Bitmap(16, 16)
        FilterSelection_IconActive_CSMainType = New Bitmap(16, 16)
        FilterSelection_IconActive_CSMaterialGroup = New Bitmap(16, 16)
        FilterSelection_IconActive_CSOfferFilterRunningProcessing = New Bitmap(16, 16)
        FilterSelection_IconActive_CSOrderFilterRunningProcessing = New Bitmap(16, 16)
        FilterSelection_IconActive_CSPaymentCharacter = New Bitmap(16, 16)
        FilterSelection_IconActive_CSPaymentPractice = New Bitmap(16, 16)
        FilterSelection_IconActive_CSPrintState = New Bitmap(16, 16)
        FilterSelection_IconActive_CSProductType = New Bitmap(16, 16)
        FilterSelection_IconActive_CSProject = New Bitmap(16, 16)
        FilterSelection_IconActive_CSReminderAdministrator = New Bitmap(16, 16)
        FilterSelection_IconActive_CSReminderIdentifier = New Bitmap(16, 16)
        FilterSelection_IconActive_CSSalutation = New Bitmap(16, 16)
        FilterSelection_IconActive_CSSaison = New Bitmap(16, 16)
        FilterSelection_IconActive_CSSelection = New Bitmap(16, 16)
        FilterSelection_IconActive_CSShopDocumentSeen = New Bitmap(16, 16)
        FilterSelection_IconActive_CSState = New Bitmap(16, 16)
        FilterSelection_IconActive_CSStatisticCharacter = New Bitmap(16, 16)
        FilterSelection_IconActive_CSTour = New Bitmap(16, 16)
        FilterSelection_IconActive_CSTrade = New Bitmap(16, 16)
        FilterSelection_IconActive_CSUser = New Bitmap(16, 16)
        FilterSelection_IconActive_CSYear = New Bitmap(16, 16)
        FilterSelection_IconActive_CSStartsWithString = New Bitmap(16, 16)
        FilterSelection_IconActive_CSShop = New Bitmap(16, 16)
        FilterSelection_IconActive_CSComplete = New Bitmap(16, 16)
        FilterSelection_IconActive_CSTicketType = New Bitmap(16, 16)
        FilterSelection_IconActive_CSCashRegister = New Bitmap(16, 16)
        FilterSelection_IconActive_CSArticleBookingType = New Bitmap(16, 16)
        FilterSelection_IconActive_CSCostCentre = New Bitmap(16, 16)
        FilterSelection_IconActive_CSPostCodeCounties = New Bitmap(16, 16)
        FilterSelection_IconActive_CSPostCodeGovernmentDistrict = New Bitmap(16, 16)
        FilterSelection_IconActive_CSMainStatus = New Bitmap(16, 16)
        ' The map images are 16x16: route start and finish, turn directions, five numbered points
        ' and a warning.
        Map_Start = New Bitmap(16, 16)
        Map_Finish = New Bitmap(16, 16)
        Map_Forward = New Bitmap(16, 16)
        Map_Left = New Bitmap(16, 16)
        Map_SharpLeft = New Bitmap(16, 16)
        Map_Right = New Bitmap(16, 16)
        Map_SharpRight = New Bitmap(16, 16)
        Map_Roundabout = New Bitmap(16, 16)
        Map_Uturn = New Bitmap(16, 16)
        Map_Point01 = New Bitmap(16, 16)
        Map_Point02 = New Bitmap(16, 16)
        Map_Point03 = New Bitmap(16, 16)
        Map_Point04 = New Bitmap(16, 16)
        Map_Point05 = New Bitmap(16, 16)
        Map_Warning = New Bitmap(16, 16)
        ' The Restore tree view images are 16x16 for group, entry, base, loading and selected
        ' nodes.
        img_Restore_TreeViewGroup = New Bitmap(16, 16)
        img_Restore_TreeViewEntry = New Bitmap(16, 16)
        img_Restore_TreeViewBase = New Bitmap(16, 16)
        img_Restore_TreeViewLoading = New Bitmap(16, 16)
        img_Restore_TreeViewSelected = New Bitmap(16, 16)
        ' img_AuthorityNone is 128x128, or 65,536 bytes of pixels, the largest square slot set
        ' here.
        img_AuthorityNone = New Bitmap(128, 128)
        ' The tooltip flag is the only Boolean default here and is set last. Nothing in this
        ' constructor reads it, so its position in the order does not matter.
        ToolTipShow = True
    End Sub

#Region "Opject Menu"

#End Region


#Region "Object Status"

#End Region

#Region "Object Document extern"

#End Region


#Region "News Strings"
#End Region

#Region "Scren Size Constant"
#End Region


#Region "Comunication"

#End Region

#Region "Warenbewegung"


#End Region

#Region "Dokument"


#End Region

#Region "Reminder"

#End Region

#Region "Ticket"

#End Region

#Region "Usercontrol DS"

#End Region

#Region "Background Calculatrion"
#End Region

#Region "Usercontrol Esay"
#End Region

#Region "Usercontrol Change"
#End Region

#Region "Usercontrol Execute"
#End Region


#Region "NOTIFICATION"

#End Region

#Region "SingelInfo"

#End Region

#Region "ShopEditor"

#End Region


#Region "ScreenBackground"

#End Region

#Region "Phone"
#End Region

#Region "FilterSelection"


#End Region

#Region "Map"

#End Region

#Region "Restore"

#End Region

#Region "AuthorityNone"
#End Region

#Region "More"

#End Region

End Class
