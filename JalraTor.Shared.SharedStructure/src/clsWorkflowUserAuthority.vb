Imports System.Runtime.CompilerServices

Partial Public Class CSStructure
    Partial Public Class clsWorkflowUserAuthority
        Implements ICloneable
#Region "Constructor"
        ''' <summary>
        ''' Sets the starting permission state for a new user. Every Boolean right below is assigned
        ''' False except Authority_Main_MasterData_User_Show_OnlyOwn, and every Abstract member gets
        ''' a new object of its own. A new instance therefore grants nothing beyond viewing the
        ''' user's own records, and every other right must be switched on afterwards. When adding a
        ''' right, add its assignment here too; an Abstract member that is not created here stays
        ''' Nothing.
        ''' </summary>
        Public Sub New()
            ' Both keys hold -1 until something else assigns them, so a new instance can be told
            ' apart from one whose keys were set to 0 or higher.
            IdKey = -1
            ' The constructor takes no argument and reads no stored settings, so every instance
            ' created with New starts from the same rights set. Instances only differ through
            ' assignments made after construction, so code that loads rights from storage must
            ' overwrite these defaults member by member.
            MainIdKey = -1
            'Root
            Authority_Main_MasterData = False
            ' Each master data area follows the same order: the area flag, its Abstract object,
            ' the Option flag with one flag per option page, then the Other flag with its
            ' sub-areas. Keep new areas in this shape so the blocks stay comparable.
            Authority_Main_MasterData_Customer = False
            ' This is a separate object for each instance and each area. Changing the detail
            ' rights of one area never changes another area's rights or another instance's.
            Authority_Main_MasterData_Customer_Abstract = New clsAuthorityAbstract()
            ' The constructor assigns the Option parent flag and each option page flag separately.
            ' None of them is computed from another here, so a caller that grants a page has to
            ' decide for itself whether the parent flag must be granted too.
            Authority_Main_MasterData_Customer_Option = False
            ' The four address kinds (visitor, billing, shipping, contact person) are separate
            ' flags in the customer block. The same four names recur in the distributor, agent,
            ' association, user and producer blocks. The object block only has AddressVisitor.
            Authority_Main_MasterData_Customer_Option_AddressVisitor = False
            Authority_Main_MasterData_Customer_Option_AddressBilling = False
            Authority_Main_MasterData_Customer_Option_AddressShipping = False
            Authority_Main_MasterData_Customer_Option_AddressContactPerson = False
            Authority_Main_MasterData_Customer_Option_AdditionalInfoMain = False
            Authority_Main_MasterData_Customer_Option_BankConnection = False
            Authority_Main_MasterData_Customer_Option_AdditionalInfoCustomer = False
            Authority_Main_MasterData_Customer_Option_AdditionalInfoBilling = False
            ' The three CustomerSub flags for distributor, agent and association exist only in the
            ' customer block. The partner blocks further down have no matching sub-pages pointing
            ' back to customers, apart from the CustomerList and CustomerDiff pages.
            Authority_Main_MasterData_Customer_Option_CustomerSubDistributor = False
            Authority_Main_MasterData_Customer_Option_CustomerSubAgent = False
            Authority_Main_MasterData_Customer_Option_CustomerSubAssociation = False
            Authority_Main_MasterData_Customer_Option_SubObject = False
            Authority_Main_MasterData_Customer_Option_Image = False
            Authority_Main_MasterData_Customer_Option_Paper = False
            Authority_Main_MasterData_Customer_Option_Statistic = False
            Authority_Main_MasterData_Customer_Option_MainAgreement = False
            Authority_Main_MasterData_Customer_Option_DocumentHistory = False
            ' The option pages keep the same billing versus commercial agency split as the
            ' document areas under Other. Here OrderOutput_Billing and
            ' OrderOutput_CommercialAgency are plain flags, while the document areas below also
            ' carry Abstract objects.
            Authority_Main_MasterData_Customer_Option_OrderOutput_Billing = False
            Authority_Main_MasterData_Customer_Option_OrderOutput_CommercialAgency = False
            Authority_Main_MasterData_Customer_Option_AccountStatement = False
            Authority_Main_MasterData_Customer_Option_MainNotice = False
            Authority_Main_MasterData_Customer_Option_MainInfo = False
            Authority_Main_MasterData_Customer_Option_MainPopUp = False
            Authority_Main_MasterData_Customer_Option_BriefCase = False
            Authority_Main_MasterData_Customer_Option_HelpForSale = False
            Authority_Main_MasterData_Customer_Option_Model = False
            Authority_Main_MasterData_Customer_Option_ArticleList = False
            Authority_Main_MasterData_Customer_Option_SpecialCondition = False
            ' Discount and the two provision flags, Agency and Agent, are separate option pages.
            ' The same Agency/Agent split of MainTypeArticleProvision appears again under the
            ' ConstantTypes options further down, where it is also two independent flags.
            Authority_Main_MasterData_Customer_Option_SpecialMainTypeArticleDiscount = False
            Authority_Main_MasterData_Customer_Option_SpecialMainTypeArticleProvision_Agency = False
            Authority_Main_MasterData_Customer_Option_SpecialMainTypeArticleProvision_Agent = False
            Authority_Main_MasterData_Customer_Option_MainStatus = False
            'Other
            Authority_Main_MasterData_Customer_Other = False
            ' The Event flag is assigned before its Abstract object, and every pair in this
            ' constructor is handled the same way. Each line is an independent assignment, so
            ' swapping the flag and the object within a pair gives the same finished instance.
            Authority_Main_MasterData_Customer_Other_Event = False
            ' Event uses clsAuthorityAbstract, while Reminder and History use
            ' clsAuthorityAbstractEnum. When adding a sibling area, create the same class its
            ' counterparts use in the other master data blocks.
            Authority_Main_MasterData_Customer_Other_Event_Abstract = New clsAuthorityAbstract()
            ' Reminder and History in the customer block each get a flag plus a
            ' clsAuthorityAbstractEnum object. Among the master data blocks shown, Event and
            ' History appear only under the customer's Other area.
            Authority_Main_MasterData_Customer_Other_Reminder = False
            ' Every Reminder sub-area in the master data blocks uses clsAuthorityAbstractEnum, for
            ' customer, distributor, agent, association, user, producer and object alike.
            Authority_Main_MasterData_Customer_Other_Reminder_Abstract = New clsAuthorityAbstractEnum()
            Authority_Main_MasterData_Customer_Other_History = False
            Authority_Main_MasterData_Customer_Other_History_Abstract = New clsAuthorityAbstractEnum()
            ' The DocumentCommercialAgency flag starts False, like its five document-kind objects
            ' below. Creating those objects does not grant anything by itself, since the flag
            ' stays False until it is switched on after construction.
            Authority_Main_MasterData_Customer_Other_DocumentCommercialAgency = False
            ' Commercial agency documents get one Abstract object per document kind (offering,
            ' order, delivery, bill and credit). Each kind can be configured on its own under the
            ' single DocumentCommercialAgency flag.
            Authority_Main_MasterData_Customer_Other_DocumentCommercialAgency_Abstract_Offering = New clsAuthorityAbstractEnum()
            Authority_Main_MasterData_Customer_Other_DocumentCommercialAgency_Abstract_Order = New clsAuthorityAbstractEnum()
            Authority_Main_MasterData_Customer_Other_DocumentCommercialAgency_Abstract_Delivery = New clsAuthorityAbstractEnum()
            Authority_Main_MasterData_Customer_Other_DocumentCommercialAgency_Abstract_Bill = New clsAuthorityAbstractEnum()
            Authority_Main_MasterData_Customer_Other_DocumentCommercialAgency_Abstract_Credit = New clsAuthorityAbstractEnum()
            Authority_Main_MasterData_Customer_Other_DocumentBilling = False
            ' These are the same five document kinds for billing, created as objects separate from
            ' the commercial agency ones. Settings on one side never appear on the other.
            Authority_Main_MasterData_Customer_Other_DocumentBilling_Abstract_Offering = New clsAuthorityAbstractEnum()
            Authority_Main_MasterData_Customer_Other_DocumentBilling_Abstract_Order = New clsAuthorityAbstractEnum()
            Authority_Main_MasterData_Customer_Other_DocumentBilling_Abstract_Delivery = New clsAuthorityAbstractEnum()
            Authority_Main_MasterData_Customer_Other_DocumentBilling_Abstract_Bill = New clsAuthorityAbstractEnum()
            Authority_Main_MasterData_Customer_Other_DocumentBilling_Abstract_Credit = New clsAuthorityAbstractEnum()
            ' The payment receipt area breaks the pattern of the document areas above. It gets one
            ' clsAuthorityAbstract object instead of one clsAuthorityAbstractEnum object per
            ' document kind, and it also has the extra ReleaseAllowed flag.
            Authority_Main_MasterData_Customer_Other_DocumentPaymentReceipt = False
            Authority_Main_MasterData_Customer_Other_DocumentPaymentReceipt_Abstract = New clsAuthorityAbstract()
            ' ReleaseAllowed is its own flag beside the payment receipt Abstract object. Releasing
            ' can stay denied while the receipt area itself is granted.
            Authority_Main_MasterData_Customer_Other_DocumentPaymentReceipt_ReleaseAllowed = False
            ' Ticket is the last customer Other area. Like Event and PaymentReceipt, it pairs its
            ' flag with a clsAuthorityAbstract object rather than the Enum variant.
            Authority_Main_MasterData_Customer_Other_Ticket = False
            Authority_Main_MasterData_Customer_Other_Ticket_Abstract = New clsAuthorityAbstract()
            '-----------------------------------------------------------------------------
            'Distributor
            Authority_Main_MasterData_Distributor = False
            ' The distributor block has more option pages than the other partner blocks, but it is
            ' built from the same kinds of members: one flag, one Abstract object, and plain
            ' option flags.
            Authority_Main_MasterData_Distributor_Abstract = New clsAuthorityAbstract()
            '-----------------------------------------------------------------------------
            Authority_Main_MasterData_Distributor_Option = False
            ' The distributor option pages begin with the same address, additional info and bank
            ' pages as the customer block. The distributor-only pages then follow, namely
            ' SalesPlan, the provision and allowance pages, MainReliability,
            ' MainGeneralPriceInformation and the MORE group.
            Authority_Main_MasterData_Distributor_Option_AddressVisitor = False
            Authority_Main_MasterData_Distributor_Option_AddressBilling = False
            Authority_Main_MasterData_Distributor_Option_AddressShipping = False
            Authority_Main_MasterData_Distributor_Option_AddressContactPerson = False
            Authority_Main_MasterData_Distributor_Option_AdditionalInfoMain = False
            Authority_Main_MasterData_Distributor_Option_BankConnection = False
            Authority_Main_MasterData_Distributor_Option_AdditionalInfoDistributor = False
            Authority_Main_MasterData_Distributor_Option_SalesPlan = False
            Authority_Main_MasterData_Distributor_Option_AdditionalInfoBilling = False
            Authority_Main_MasterData_Distributor_Option_ProvisionInfoDistributor = False
            Authority_Main_MasterData_Distributor_Option_SubProvisionDistributor = False
            Authority_Main_MasterData_Distributor_Option_SubAllowanceDistributor = False
            Authority_Main_MasterData_Distributor_Option_Image = False
            Authority_Main_MasterData_Distributor_Option_Paper = False
            Authority_Main_MasterData_Distributor_Option_MainNotice = False
            Authority_Main_MasterData_Distributor_Option_MainInfo = False
            Authority_Main_MasterData_Distributor_Option_MainPopUp = False
            Authority_Main_MasterData_Distributor_Option_MainReliability = False
            Authority_Main_MasterData_Distributor_Option_MainGeneralPriceInformation = False
            Authority_Main_MasterData_Distributor_Option_BriefCase = False
            Authority_Main_MasterData_Distributor_Option_Statistic = False
            Authority_Main_MasterData_Distributor_Option_CustomerList = False
            Authority_Main_MasterData_Distributor_Option_CustomerDiffListMaterialGroup = False
            Authority_Main_MasterData_Distributor_Option_CustomerDiffListDistributor = False
            Authority_Main_MasterData_Distributor_Option_AgentDiffListDistributor = False
            Authority_Main_MasterData_Distributor_Option_DocumentHistory = False
            ' The MORE flag and its three MORE sub-flags (Text, Area, Assortment) are separate
            ' Booleans. They can be set in any combination, because the constructor makes none of
            ' them depend on another.
            Authority_Main_MasterData_Distributor_Option_MORE = False
            Authority_Main_MasterData_Distributor_Option_MOREText = False
            Authority_Main_MasterData_Distributor_Option_MOREArea = False
            Authority_Main_MasterData_Distributor_Option_MOREAssortment = False
            'Other
            Authority_Main_MasterData_Distributor_Other_DocumentBilling = False
            ' Distributor billing documents use the Request and Booking kinds instead of the five
            ' customer document kinds. Each kind has its own clsAuthorityAbstractEnum object.
            Authority_Main_MasterData_Distributor_Other_DocumentBilling_Abstract_Request = New clsAuthorityAbstractEnum()
            ' Request and Booking are the only document kinds under the distributor's
            ' DocumentBilling area. Distributor has no commercial agency document area in this
            ' constructor.
            Authority_Main_MasterData_Distributor_Other_DocumentBilling_Abstract_Booking = New clsAuthorityAbstractEnum()
            ' The distributor Other flag is assigned after its DocumentBilling members, which is
            ' not the order the other blocks use. The assignments do not depend on each other, so
            ' this ordering has no effect on the resulting defaults.
            Authority_Main_MasterData_Distributor_Other = False
            Authority_Main_MasterData_Distributor_Other_InwardGoodsMovement = False
            ' InwardGoodsMovement is assigned only in the distributor block, and its object is a
            ' clsAuthorityAbstract. The Reminder object that follows uses
            ' clsAuthorityAbstractEnum, like the other Reminder areas.
            Authority_Main_MasterData_Distributor_Other_InwardGoodsMovement_Abstract = New clsAuthorityAbstract()
            Authority_Main_MasterData_Distributor_Other_Reminder = False
            Authority_Main_MasterData_Distributor_Other_Reminder_Abstract = New clsAuthorityAbstractEnum()
            '-----------------------------------------------------------------------------
            'Agent
            Authority_Main_MasterData_Agent = False
            ' The agent block has the same shape as the other partner blocks: an area flag, a
            ' clsAuthorityAbstract object, an Option flag with its pages, and an Other area. Its
            ' Other area contains only Reminder.
            Authority_Main_MasterData_Agent_Abstract = New clsAuthorityAbstract()
            Authority_Main_MasterData_Agent_Option = False
            Authority_Main_MasterData_Agent_Option_AddressVisitor = False
            Authority_Main_MasterData_Agent_Option_AddressBilling = False
            Authority_Main_MasterData_Agent_Option_AddressShipping = False
            Authority_Main_MasterData_Agent_Option_AddressContactPerson = False
            Authority_Main_MasterData_Agent_Option_AdditionalInfoMain = False
            Authority_Main_MasterData_Agent_Option_BankConnection = False
            Authority_Main_MasterData_Agent_Option_AdditionalInfoAgent = False
            ' The agent block names its provision page SubProvision. The distributor block uses
            ' SubProvisionDistributor and ProvisionInfoDistributor instead, so code that maps
            ' pages between partner kinds must use each block's own member names.
            Authority_Main_MasterData_Agent_Option_SubProvision = False
            Authority_Main_MasterData_Agent_Option_Image = False
            Authority_Main_MasterData_Agent_Option_Paper = False
            Authority_Main_MasterData_Agent_Option_MainNotice = False
            Authority_Main_MasterData_Agent_Option_MainInfo = False
            Authority_Main_MasterData_Agent_Option_MainPopUp = False
            Authority_Main_MasterData_Agent_Option_BriefCase = False
            Authority_Main_MasterData_Agent_Option_Statistic = False
            ' CustomerList and the two CustomerDiffList pages appear in the agent, distributor and
            ' association blocks. Only distributor and association also have
            ' AgentDiffListDistributor.
            Authority_Main_MasterData_Agent_Option_CustomerList = False
            Authority_Main_MasterData_Agent_Option_CustomerDiffListMaterialGroup = False
            Authority_Main_MasterData_Agent_Option_CustomerDiffListDistributor = False
            'Other
            Authority_Main_MasterData_Agent_Other = False
            ' The agent Other area holds only the Reminder pair. Turning on
            ' Authority_Main_MasterData_Agent_Other therefore has just this one sub-area beneath
            ' it in the defaults built here.
            Authority_Main_MasterData_Agent_Other_Reminder = False
            Authority_Main_MasterData_Agent_Other_Reminder_Abstract = New clsAuthorityAbstractEnum()
            '-----------------------------------------------------------------------------
            'Association
            Authority_Main_MasterData_Association = False
            ' The association area gets its own clsAuthorityAbstract object, separate from those
            ' of customer, distributor and agent. Detail rights set on one partner kind therefore
            ' do not carry over to another.
            Authority_Main_MasterData_Association_Abstract = New clsAuthorityAbstract()
            '-----------------------------------------------------------------------------
            Authority_Main_MasterData_Association_Option = False
            Authority_Main_MasterData_Association_Option_AddressVisitor = False
            Authority_Main_MasterData_Association_Option_AddressBilling = False
            Authority_Main_MasterData_Association_Option_AddressShipping = False
            Authority_Main_MasterData_Association_Option_AddressContactPerson = False
            Authority_Main_MasterData_Association_Option_AdditionalInfoMain = False
            Authority_Main_MasterData_Association_Option_BankConnection = False
            Authority_Main_MasterData_Association_Option_AdditionalInfoAssociation = False
            Authority_Main_MasterData_Association_Option_Image = False
            Authority_Main_MasterData_Association_Option_Paper = False
            Authority_Main_MasterData_Association_Option_MainNotice = False
            Authority_Main_MasterData_Association_Option_MainInfo = False
            Authority_Main_MasterData_Association_Option_MainPopUp = False
            Authority_Main_MasterData_Association_Option_BriefCase = False
            Authority_Main_MasterData_Association_Option_Statistic = False
            ' The association option list ends with the same four list pages as the distributor
            ' block. Its additional info page is AdditionalInfoAssociation, following the per-kind
            ' naming used by AdditionalInfoCustomer, AdditionalInfoDistributor and
            ' AdditionalInfoAgent.
            Authority_Main_MasterData_Association_Option_CustomerList = False
            Authority_Main_MasterData_Association_Option_CustomerDiffListMaterialGroup = False
            Authority_Main_MasterData_Association_Option_CustomerDiffListDistributor = False
            Authority_Main_MasterData_Association_Option_AgentDiffListDistributor = False
            'Other
            Authority_Main_MasterData_Association_Other = False
            ' As with agent, the association Other area holds only the Reminder pair. It is
            ' created with the Enum variant so that it matches the other Reminder objects.
            Authority_Main_MasterData_Association_Other_Reminder = False
            Authority_Main_MasterData_Association_Other_Reminder_Abstract = New clsAuthorityAbstractEnum()
            '-----------------------------------------------------------------------------
            'User
            Authority_Main_MasterData_User = False
            ' This is the only right the constructor sets to True. A new user starts limited to
            ' their own records rather than seeing none or all.
            Authority_Main_MasterData_User_Show_OnlyOwn = True
            ' OnlyOwnGroup and NoCommission start False, so the group view and the commission-free
            ' view are not granted by default. Only the own-records view is active.
            Authority_Main_MasterData_User_Show_OnlyOwnGroup = False
            Authority_Main_MasterData_User_Show_NoCommission = False
            ' The user area's Abstract object is created after the three Show flags. Those flags
            ' are plain Booleans and are not part of this object.
            Authority_Main_MasterData_User_Abstract = New clsAuthorityAbstract()
            '-----------------------------------------------------------------------------
            Authority_Main_MasterData_User_Option = False
            ' The user option pages repeat the common address, additional info and bank pages.
            ' EmploymentInfo and ResponsibleArticleType follow after them, and these two appear
            ' only in the user block.
            Authority_Main_MasterData_User_Option_AddressVisitor = False
            Authority_Main_MasterData_User_Option_AddressBilling = False
            Authority_Main_MasterData_User_Option_AddressShipping = False
            Authority_Main_MasterData_User_Option_AddressContactPerson = False
            Authority_Main_MasterData_User_Option_AdditionalInfoMain = False
            Authority_Main_MasterData_User_Option_BankConnection = False
            Authority_Main_MasterData_User_Option_AdditionalInfoUser = False
            Authority_Main_MasterData_User_Option_EmploymentInfo = False
            Authority_Main_MasterData_User_Option_ResponsibleArticleType = False
            Authority_Main_MasterData_User_Option_Image = False
            Authority_Main_MasterData_User_Option_Paper = False
            Authority_Main_MasterData_User_Option_MainNotice = False
            Authority_Main_MasterData_User_Option_MainInfo = False
            ' The user block spells this member MainPopup, while the other blocks use MainPopUp.
            ' Any code that reaches these flags by name has to use the spelling exactly as
            ' declared.
            Authority_Main_MasterData_User_Option_MainPopup = False
            Authority_Main_MasterData_User_Option_BriefCase = False
            'Other
            Authority_Main_MasterData_User_Other = False
            ' User Reminder follows the same flag plus Enum object pattern as the partner blocks.
            ' It is independent of the Show_OnlyOwn flag set earlier, so the reminder area starts
            ' denied even though own-records viewing is granted.
            Authority_Main_MasterData_User_Other_Reminder = False
            Authority_Main_MasterData_User_Other_Reminder_Abstract = New clsAuthorityAbstractEnum()
            '-----------------------------------------------------------------------------
            'Producer
            Authority_Main_MasterData_Producer = False
            ' The producer block is the shortest of the address-bearing blocks. It has the common
            ' pages plus AdditionalInfoProducer, with no statistic or list pages.
            Authority_Main_MasterData_Producer_Abstract = New clsAuthorityAbstract()
            '-----------------------------------------------------------------------------
            Authority_Main_MasterData_Producer_Option = False
            Authority_Main_MasterData_Producer_Option_AddressVisitor = False
            Authority_Main_MasterData_Producer_Option_AddressBilling = False
            Authority_Main_MasterData_Producer_Option_AddressShipping = False
            Authority_Main_MasterData_Producer_Option_AddressContactPerson = False
            Authority_Main_MasterData_Producer_Option_AdditionalInfoMain = False
            Authority_Main_MasterData_Producer_Option_BankConnection = False
            Authority_Main_MasterData_Producer_Option_AdditionalInfoProducer = False
            Authority_Main_MasterData_Producer_Option_Image = False
            Authority_Main_MasterData_Producer_Option_Paper = False
            Authority_Main_MasterData_Producer_Option_MainNotice = False
            Authority_Main_MasterData_Producer_Option_MainInfo = False
            Authority_Main_MasterData_Producer_Option_MainPopUp = False
            Authority_Main_MasterData_Producer_Option_BriefCase = False
            ' The producer Other flag comes directly after the option pages without a separating
            ' comment. It is still a separate member from Producer_Option, and its only sub-area
            ' is Reminder.
            Authority_Main_MasterData_Producer_Other = False
            Authority_Main_MasterData_Producer_Other_Reminder = False
            Authority_Main_MasterData_Producer_Other_Reminder_Abstract = New clsAuthorityAbstractEnum()
            '-----------------------------------------------------------------------------
            'Object
            Authority_Main_MasterData_Object = False
            ' The object block differs from the partner blocks. Its option pages cover lists
            ' (customers, documents, events) and the distribution show/edit split rather than
            ' billing, shipping or bank pages.
            Authority_Main_MasterData_Object_Abstract = New clsAuthorityAbstract()
            '-----------------------------------------------------------------------------
            Authority_Main_MasterData_Object_Option = False
            ' AdditionalInfoObject is a flag of its own alongside the two Distribution flags that
            ' carry its name. A caller may need to check both this flag and the Show or Edit flag
            ' before showing or editing the distribution data.
            Authority_Main_MasterData_Object_Option_AdditionalInfoObject = False
            ' Distribution has separate Show and Edit flags, both False, so viewing can be granted
            ' without the right to edit.
            Authority_Main_MasterData_Object_Option_AdditionalInfoObject_Distribution_Show = False
            Authority_Main_MasterData_Object_Option_AdditionalInfoObject_Distribution_Edit = False
            ' AddressVisitor is the only address page in the object block. Billing, shipping and
            ' contact person pages have no object-block counterparts in this constructor.
            Authority_Main_MasterData_Object_Option_AddressVisitor = False
            Authority_Main_MasterData_Object_Option_Statistic = False
            Authority_Main_MasterData_Object_Option_CustomerList = False
            Authority_Main_MasterData_Object_Option_DocumentList = False
            Authority_Main_MasterData_Object_Option_EventList = False
            Authority_Main_MasterData_Object_Option_Image = False
            Authority_Main_MasterData_Object_Option_Paper = False
            Authority_Main_MasterData_Object_Option_MainNotice = False
            Authority_Main_MasterData_Object_Option_MainInfo = False
            Authority_Main_MasterData_Object_Option_MainPopUp = False
            Authority_Main_MasterData_Object_Option_BriefCase = False
            Authority_Main_MasterData_Object_Other = False
            Authority_Main_MasterData_Object_Other_Reminder = False
            Authority_Main_MasterData_Object_Other_Reminder_Abstract = New clsAuthorityAbstractEnum()
            '-----------------------------------------------------------------------------
            'Article
            Authority_Main_MasterData_Article = False
            ' The article block has an area flag, an Abstract object and a long Option list, but
            ' no Other area. No Reminder or document area is created for articles.
            Authority_Main_MasterData_Article_Abstract = New clsAuthorityAbstract()
            '-----------------------------------------------------------------------------
            Authority_Main_MasterData_Article_Option = False
            Authority_Main_MasterData_Article_Option_AdditionalInfoArticle = False
            Authority_Main_MasterData_Article_Option_AdditionalInternetInfoArticle = False
            Authority_Main_MasterData_Article_Option_ArticleDistributor = False
            Authority_Main_MasterData_Article_Option_BaseInfo = False
            ' BasePriceHistory, BasePrice and SalesPrice are three independent flags. A user can
            ' be allowed to see the price history without the base price page, or the reverse.
            Authority_Main_MasterData_Article_Option_BasePriceHistory = False
            Authority_Main_MasterData_Article_Option_SalesInfo = False
            Authority_Main_MasterData_Article_Option_BasePrice = False
            Authority_Main_MasterData_Article_Option_SalesPrice = False
            Authority_Main_MasterData_Article_Option_BalanceProvision = False
            Authority_Main_MasterData_Article_Option_Image = False
            Authority_Main_MasterData_Article_Option_Paper = False
            Authority_Main_MasterData_Article_Option_MaterialGroup = False
            Authority_Main_MasterData_Article_Option_Variant = False
            ' StockInfo and Stock are two different option pages, each with its own flag. Granting
            ' one leaves the other at its False default.
            Authority_Main_MasterData_Article_Option_StockInfo = False
            Authority_Main_MasterData_Article_Option_CatalogDescription = False
            Authority_Main_MasterData_Article_Option_LongText = False
            Authority_Main_MasterData_Article_Option_OfferingText = False
            Authority_Main_MasterData_Article_Option_ProductInfo = False
            Authority_Main_MasterData_Article_Option_DetailInfo = False
            Authority_Main_MasterData_Article_Option_PopUp = False
            Authority_Main_MasterData_Article_Option_Statistic = False
            Authority_Main_MasterData_Article_Option_CustomerList = False
            Authority_Main_MasterData_Article_Option_Stock = False
            Authority_Main_MasterData_Article_Option_BriefCase = False
            ' ArticleSet and ArticleSetDependencies are separate flags, as are
            ' ArticleProductionInfo and ArticleInProduction. Each pair can be granted partly.
            Authority_Main_MasterData_Article_Option_ArticleSet = False
            Authority_Main_MasterData_Article_Option_ArticleProductionInfo = False
            Authority_Main_MasterData_Article_Option_ArticleSetDependencies = False
            Authority_Main_MasterData_Article_Option_ArticleInProduction = False
            Authority_Main_MasterData_Article_Option_ArticleSerial = False
            Authority_Main_MasterData_Article_Option_AdditionalReference = False
            Authority_Main_MasterData_Article_Option_AdditionalFilter = False
            Authority_Main_MasterData_Article_Option_CrossSelling = False
            Authority_Main_MasterData_Article_Option_ArticleGroup = False
            Authority_Main_MasterData_Article_Option_VariantNote = False
            '-----------------------------------------------------------------------------
            'Search
            Authority_Main_MasterData_Search = False
            ' Main search and article search are separate flags under
            ' Authority_Main_MasterData_Search, and both start False.
            Authority_Main_MasterData_Search_Main = False
            ' The search block has no Abstract object. Its rights are exactly the parent flag and
            ' these two sub-flags.
            Authority_Main_MasterData_Search_Article = False
            '-----------------------------------------------------------------------------
            'Shop
            Authority_Main_MasterData_Shop = False
            '-----------------------------------------------------------------------------
            Authority_Main_MasterData_Shop_CustomerLogin = False
            ' The shop rights are plain flags, with no Abstract object.
            Authority_Main_MasterData_Shop_ShoppingCart = False
            '-----------------------------------------------------------------------------
            'Report
            Authority_Main_Report = False
            ' Report rights are plain flags with no Abstract objects, one per report kind. Label
            ' variants such as Label_Main and Label_Constant are separate from their report
            ' counterparts.
            Authority_Main_Report_Main = False
            ' Report_Main and Report_Label_Main are separate members, and so are Report_Constant
            ' and Report_Label_Constant further down. Printing labels and printing the report are
            ' therefore granted independently.
            Authority_Main_Report_Label_Main = False
            Authority_Main_Report_ActionEvent = False
            Authority_Main_Report_DocumentReport = False
            Authority_Main_Report_Document = False
            Authority_Main_Report_LabelDocument = False
            Authority_Main_Report_DunningLetter = False
            Authority_Main_Report_Constant = False
            Authority_Main_Report_Label_Constant = False
            Authority_Main_Report_ProvisionReport = False
            Authority_Main_Report_MainAgreement = False
            Authority_Main_Report_Meeting = False
            ' ArticleBooking is the last report flag. Textprocessing, Newsletter and MainSettings
            ' then follow as single top-level flags, and Textprocessing and Newsletter have no
            ' sub-members at all.
            Authority_Main_Report_ArticleBooking = False
            'Textprocessing
            Authority_Main_Textprocessing = False
            'Newsletter
            Authority_Main_Newsletter = False
            'MainSettings
            Authority_Main_MainSettings = False
            'Licence
            Authority_Main_MainSettings_Licence = False
            ' From here on, the settings areas follow the master data pattern. Each has an area
            ' flag, an Abstract object, an Option flag and one flag per option page.
            Authority_Main_MainSettings_Licence_Abstract = New clsAuthorityAbstract()
            ' The licence option pages include three statistic flags (Statistic, StatisticMap,
            ' StatisticShop). Each is its own Boolean, so any one of them can be granted without
            ' the others.
            Authority_Main_MainSettings_Licence_Option = False
            Authority_Main_MainSettings_Licence_Option_AdditionalInfoMain = False
            Authority_Main_MainSettings_Licence_Option_BankConnection = False
            Authority_Main_MainSettings_Licence_Option_LicenceInfo = False
            Authority_Main_MainSettings_Licence_Option_Statistic = False
            Authority_Main_MainSettings_Licence_Option_StatisticMap = False
            Authority_Main_MainSettings_Licence_Option_StatisticShop = False
            Authority_Main_MainSettings_Licence_Option_ArticleList = False
            'Workflow
            Authority_Main_MainSettings_Workflow = False
            Authority_Main_MainSettings_Workflow_Abstract = New clsAuthorityAbstract()
            Authority_Main_MainSettings_Workflow_Option = False
            ' ProgramWorkflow, ProgramFASAccountClassificationWorkflow, ProgramShopWorkflow,
            ' ComputerWorkflow and UserWorkflow are sibling option flags under Workflow_Option. No
            ' one of them is derived from another.
            Authority_Main_MainSettings_Workflow_Option_ProgramWorkflow = False
            Authority_Main_MainSettings_Workflow_Option_ProgramFASAccountClassificationWorkflow = False
            Authority_Main_MainSettings_Workflow_Option_ProgramShopWorkflow = False
            Authority_Main_MainSettings_Workflow_Option_ComputerWorkflow = False
            Authority_Main_MainSettings_Workflow_Option_UserWorkflow = False
            ' UserWorkflow_Authority is its own flag next to UserWorkflow. Both start False and
            ' can be granted independently.
            Authority_Main_MainSettings_Workflow_Option_UserWorkflow_Authority = False
            'Constant
            Authority_Main_MainSettings_Constant = False
            'ConstantTypes
            Authority_Main_MainSettings_Constant_ConstantTypes = False
            ' Each constant group (types, general organisation, legitimate organisation,
            ' organisation types, geo defaults, templates and CTI) gets its own Abstract object.
            Authority_Main_MainSettings_Constant_ConstantTypes_Abstract = New clsAuthorityAbstract()
            ' ConstantTypes follows the settings pattern with its own Option flag. Its Abstract
            ' object was created just above under the parent Authority_Main_MainSettings_Constant
            ' flag, which itself has no Abstract object.
            Authority_Main_MainSettings_Constant_ConstantTypes_Option = False
            Authority_Main_MainSettings_Constant_ConstantTypes_Option_Salutation = False
            Authority_Main_MainSettings_Constant_ConstantTypes_Option_EventType = False
            Authority_Main_MainSettings_Constant_ConstantTypes_Option_CommunicationType = False
            Authority_Main_MainSettings_Constant_ConstantTypes_Option_ContactPersonType = False
            Authority_Main_MainSettings_Constant_ConstantTypes_Option_ProductType = False
            Authority_Main_MainSettings_Constant_ConstantTypes_Option_QuantityUnit = False
            Authority_Main_MainSettings_Constant_ConstantTypes_Option_MainType = False
            ' Allowance and the two provision type flags here are the settings-side counterparts,
            ' by name, of the customer's SpecialMainTypeArticle option pages. Both sides start
            ' False and are assigned independently.
            Authority_Main_MainSettings_Constant_ConstantTypes_Option_MainTypeArticleAllowance = False
            Authority_Main_MainSettings_Constant_ConstantTypes_Option_MainTypeArticleProvision_Agency = False
            Authority_Main_MainSettings_Constant_ConstantTypes_Option_MainTypeArticleProvision_Agent = False
            Authority_Main_MainSettings_Constant_ConstantTypes_Option_Assortment = False
            'ConstantOrganisationGeneral
            Authority_Main_MainSettings_ConstantOrganisationGeneral = False
            ' ConstantOrganisationGeneral has the longest option list among the settings areas
            ' shown here. Every entry is a plain flag starting False, and the area's detail rights
            ' are held in this one Abstract object.
            Authority_Main_MainSettings_ConstantOrganisationGeneral_Abstract = New clsAuthorityAbstract()
            Authority_Main_MainSettings_ConstantOrganisationGeneral_Option = False
            Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_Department = False
            Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_Trade = False
            Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_Function = False
            Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_Group = False
            Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_Stock = False
            Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_Selection = False
            Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_HolidayGroup = False
            Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_PrintBackGroundImage = False
            Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_BoilerPlate = False
            Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_Tour = False
            Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_VariantType = False
            Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_Variant = False
            ' NewsletterBlackList and NewsletterWhiteList are separate flags and can be granted
            ' one without the other. They are also independent of the top-level
            ' Authority_Main_Newsletter flag.
            Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_NewsletterBlackList = False
            Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_NewsletterWhiteList = False
            Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_TicketType = False
            Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_MeansOfProduction = False
            Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_WorkSteps = False
            Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_Status = False
            ' KanBanBoard and KanBanProcess are settings pages under ConstantOrganisationGeneral.
            ' They are distinct from the top-level Authority_Main_KanBan flag assigned further
            ' down.
            Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_KanBanBoard = False
            Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_KanBanProcess = False
            'ConstantOrganisationLegitimate
            Authority_Main_MainSettings_ConstantOrganisationLegitimate = False
            ' The legitimate organisation area collects the legal-text and shop-category pages
            ' under its own Abstract object. The three category flags at the end are separate
            ' per-marketplace switches.
            Authority_Main_MainSettings_ConstantOrganisationLegitimate_Abstract = New clsAuthorityAbstract()
            Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option = False
            Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_StandardBusinessConditions = False
            Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_PrivacyInfo = False
            Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_Corporationform = False
            Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_Imprint = False
            Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_ContactInfo = False
            Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_SupportInfo = False
            Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_RightOfWithdrawal = False
            Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_DispatchInfo = False
            Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_Text = False
            Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_Image = False
            Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_ShopStartTemplate = False
            Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_GoogleShopCategory = False
            Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_LadenzeileCategory = False
            Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_EbayCategory = False
            'ConstantOrganisationTypes
            Authority_Main_MainSettings_ConstantOrganisationTypes = False
            ' The organisation types area has its own Abstract object and Option flag. Each type
            ' page below is one Boolean, so adding a type page means adding one member and one
            ' assignment here.
            Authority_Main_MainSettings_ConstantOrganisationTypes_Abstract = New clsAuthorityAbstract()
            Authority_Main_MainSettings_ConstantOrganisationTypes_Option = False
            Authority_Main_MainSettings_ConstantOrganisationTypes_Option_DocumentNote = False
            Authority_Main_MainSettings_ConstantOrganisationTypes_Option_DocumentText = False
            Authority_Main_MainSettings_ConstantOrganisationTypes_Option_Comment = False
            Authority_Main_MainSettings_ConstantOrganisationTypes_Option_CostCentre = False
            Authority_Main_MainSettings_ConstantOrganisationTypes_Option_Container = False
            Authority_Main_MainSettings_ConstantOrganisationTypes_Option_DeliveryCondition = False
            Authority_Main_MainSettings_ConstantOrganisationTypes_Option_SalesTax = False
            Authority_Main_MainSettings_ConstantOrganisationTypes_Option_Project = False
            Authority_Main_MainSettings_ConstantOrganisationTypes_Option_Saison = False
            Authority_Main_MainSettings_ConstantOrganisationTypes_Option_SalesCharacter = False
            Authority_Main_MainSettings_ConstantOrganisationTypes_Option_HelpForSale = False
            Authority_Main_MainSettings_ConstantOrganisationTypes_Option_Dispatch = False
            Authority_Main_MainSettings_ConstantOrganisationTypes_Option_MaterialGroup = False
            Authority_Main_MainSettings_ConstantOrganisationTypes_Option_PaymentPractice = False
            Authority_Main_MainSettings_ConstantOrganisationTypes_Option_CustomsTariffNumber = False
            Authority_Main_MainSettings_ConstantOrganisationTypes_Option_FASAccount = False
            Authority_Main_MainSettings_ConstantOrganisationTypes_Option_BonusBoilerplate = False
            'ConstantGeoDefault
            Authority_Main_MainSettings_ConstantGeoDefault = False
            ' GeoDefault gets its own Abstract object. Its PostCode pages (City, Street, Counties,
            ' GovernmentDistrict) are four independent flags rather than one shared postcode
            ' right.
            Authority_Main_MainSettings_ConstantGeoDefault_Abstract = New clsAuthorityAbstract()
            Authority_Main_MainSettings_ConstantGeoDefault_Option = False
            Authority_Main_MainSettings_ConstantGeoDefault_Option_FederalState = False
            Authority_Main_MainSettings_ConstantGeoDefault_Option_Bank = False
            Authority_Main_MainSettings_ConstantGeoDefault_Option_State = False
            Authority_Main_MainSettings_ConstantGeoDefault_Option_Currency = False
            Authority_Main_MainSettings_ConstantGeoDefault_Option_PostCodeCity = False
            Authority_Main_MainSettings_ConstantGeoDefault_Option_Language = False
            Authority_Main_MainSettings_ConstantGeoDefault_Option_PostCodeStreet = False
            Authority_Main_MainSettings_ConstantGeoDefault_Option_PostCodeCounties = False
            Authority_Main_MainSettings_ConstantGeoDefault_Option_PostCodeGovernmentDistrict = False
            'ConstantTemplates
            Authority_Main_MainSettings_ConstantTemplates = False
            ' The template pages cover mail, event, reminder and memo templates. They are settings
            ' rights and are separate from the Event and Reminder areas in the master data blocks.
            Authority_Main_MainSettings_ConstantTemplates_Abstract = New clsAuthorityAbstract()
            Authority_Main_MainSettings_ConstantTemplates_Option = False
            Authority_Main_MainSettings_ConstantTemplates_Option_Mail = False
            Authority_Main_MainSettings_ConstantTemplates_Option_Event = False
            Authority_Main_MainSettings_ConstantTemplates_Option_Reminder = False
            Authority_Main_MainSettings_ConstantTemplates_Option_Memo = False
            'ConstantCti
            Authority_Main_MainSettings_ConstantCti = False
            ' The CTI area pairs its flag with a clsAuthorityAbstract object like the other
            ' settings areas. Beyond the VoIP flags, its options cover sound files, holidays,
            ' groups and redirection.
            Authority_Main_MainSettings_ConstantCti_Abstract = New clsAuthorityAbstract()
            Authority_Main_MainSettings_ConstantCti_Option = False
            ' The three VoIP entries are separate flags, so connection, account and phone
            ' configuration can each be granted on their own.
            Authority_Main_MainSettings_ConstantCti_Option_VoIP_Connection = False
            Authority_Main_MainSettings_ConstantCti_Option_VoIP_Account = False
            Authority_Main_MainSettings_ConstantCti_Option_VoIP_PhoneConfig = False
            Authority_Main_MainSettings_ConstantCti_Option_SoundFile = False
            Authority_Main_MainSettings_ConstantCti_Option_Holiday = False
            Authority_Main_MainSettings_ConstantCti_Option_Group = False
            Authority_Main_MainSettings_ConstantCti_Option_Redirection = False
            'System
            Authority_Main_System = False
            ' System rights are plain flags under Authority_Main_System, with no Abstract object.
            Authority_Main_System_Control = False
            ' RunningProcessing, RunningChanges and RunningDelete are three separate flags.
            ' Permission to delete can stay denied while processing or changing is granted.
            Authority_Main_System_RunningProcessing = False
            Authority_Main_System_RunningChanges = False
            Authority_Main_System_RunningDelete = False
            Authority_Main_System_Interface = False
            Authority_Main_System_DataAdministration = False
            ' System_MORE is a system-level flag and a different member from
            ' Distributor_Option_MORE in the master data block. Setting one does not affect the
            ' other.
            Authority_Main_System_MORE = False
            'Kanban
            Authority_Main_KanBan = False
            'Calendar
            Authority_Main_Calendar = False
            'Meeting
            Authority_Main_Calendar_Meeting = False
            ' Each calendar function has its own Abstract object. HolidayRequest and
            ' HolidayConfirm are separate, so requesting and confirming holidays can be granted to
            ' different users.
            Authority_Main_Calendar_Meeting_Abstract = New clsAuthorityAbstract()
            ' Each calendar function pairs a flag with its own clsAuthorityAbstract object, and
            ' the parent Authority_Main_Calendar flag has no object of its own. IllEntry follows
            ' the same pattern as the holiday functions.
            Authority_Main_Calendar_HolidayRequest = False
            Authority_Main_Calendar_HolidayRequest_Abstract = New clsAuthorityAbstract()
            Authority_Main_Calendar_HolidayConfirm = False
            Authority_Main_Calendar_HolidayConfirm_Abstract = New clsAuthorityAbstract()
            Authority_Main_Calendar_IllEntry = False
            Authority_Main_Calendar_IllEntry_Abstract = New clsAuthorityAbstract()
            ' The export rights are one flag per output format plus Preview, all independent
            ' members that start False. Adding a format means adding its flag here as well.
            Authority_Main_Export = False
            ' Preview sits among the export rights but is not a file format. It is assigned
            ' separately from the format flags, so preview can be allowed while every export
            ' format stays denied.
            Authority_Main_Export_Preview = False
            Authority_Main_Export_PDF = False
            Authority_Main_Export_XHTML = False
            Authority_Main_Export_MultiMimeHTML = False
            Authority_Main_Export_XLS = False
            Authority_Main_Export_DOC = False
            Authority_Main_Export_RTF = False
            Authority_Main_Export_XPS = False
            Authority_Main_Export_MultiTIFF = False
            Authority_Main_Export_TIFF = False
            Authority_Main_Export_PNG = False
            Authority_Main_Export_JPEG = False
            Authority_Main_Export_BMP = False
            Authority_Main_Export_EMF = False
            Authority_Main_Export_Dat = False
            Authority_Main_Export_HTML = False
            Authority_Main_Export_HTMLMobile = False
            Authority_Main_Export_TTY = False
            Authority_Main_Export_TXT = False
            ' XML is the last assignment, so once the constructor returns no right other than
            ' Show_OnlyOwn is True. A right added to the class but not assigned here keeps its
            ' declared default.
            Authority_Main_Export_XML = False
        End Sub

#End Region

    End Class

End Class
