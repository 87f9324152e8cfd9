' Holds one user's access rights as a flat record of public fields, nested as
' clsWorkflowUserAuthority inside the partial class CSStructure. Each right is a Boolean whose
' underscore-separated name places it in a tree of modules, record kinds, options and other
' functions. Many branches add a companion clsAuthorityAbstract or clsAuthorityAbstractEnum field
' beside their Boolean. These declarations contain no logic: callers read and write the fields
' directly, and nothing here checks that a child right is only set when its parent right is set.
' Every Boolean starts False, so a fresh instance grants nothing, and the class implements
' ICloneable so a whole permission set can be copied through Clone.
Partial Public Class CSStructure


    ''' <summary>
    ''' Klasse für die Rechte eines Benutzers
    ''' </summary>
    Partial Public Class clsWorkflowUserAuthority
        Implements ICloneable

        ''' <summary>
        ''' Record key of this permission set, stored as a Long. It and MainIdKey are the only
        ''' fields in these declarations whose names do not start with Authority_. Code that
        ''' persists or compares permission sets therefore has to handle these two keys apart from
        ''' the flags.
        ''' </summary>
        Public IdKey As Long
        ''' <summary>
        ''' Second Long key, held independently of IdKey. No relationship between the two keys is
        ''' checked in this class, so callers must set both and keep them consistent themselves.
        ''' </summary>
        Public MainIdKey As Long

        '##########################################################################################################################################################################################################################################################################################################################################################################################################
        'Hierarchien wurden in SuPrO für die bessere Lesbarkeit wie folgt gruppiert (Die Hierarchien konnte ein Rechte immer nur unter den Rechten der Übergruppen erteilt werden 
        ' d.h. wenn eine Übergruppe nicht freigegeben kann man auch das darunter liegende Recht nciht vergeben)

        '   Authority_Main_MasterData
        '      Authority_Main_MasterData_Customer
        '         Authority_Main_MasterData_Customer_Option
        '              Authority_Main_MasterData_Customer_Option_AddressVisitor
        '              Authority_Main_MasterData_Customer_Option_AddressBilling
        '              Authority_Main_MasterData_Customer_Option_AddressShipping
        '              Authority_Main_MasterData_Customer_Option_AddressContactPerson
        '              Authority_Main_MasterData_Customer_Option_AdditionalInfoCustomer
        '         Authority_Main_MasterData_Customer_Other
        '         Authority_Main_MasterData_Customer_Other_DocumentCommercialAgency
        '      Authority_Main_MasterData_Distributor
        '         Authority_Main_MasterData_Distributor_Option
        '              Authority_Main_MasterData_Distributor_Option_AddressVisitor
        '              Authority_Main_MasterData_Distributor_Option_AddressBilling
        '              Authority_Main_MasterData_Distributor_Option_AddressShipping
        '              Authority_Main_MasterData_Distributor_Option_AddressContactPerson
        '              Authority_Main_MasterData_Distributor_Option_AdditionalInfoDistributor
        '              Authority_Main_MasterData_Distributor_Option_SubProvisionDistributor
        '              Authority_Main_MasterData_Distributor_Option_SubAllowanceDistributor
        '         Authority_Main_MasterData_Distributor_Other_DocumentBilling
        '         Authority_Main_MasterData_Distributor_Other_InwardGoodsMovement
        '         Authority_Main_MasterData_Distributor_Other_Reminder
        '      Authority_Main_MasterData_Agent
        '         Authority_Main_MasterData_Agent_Option
        '              Authority_Main_MasterData_Agent_Option_AddressVisitor
        '              Authority_Main_MasterData_Agent_Option_AddressBilling
        '              Authority_Main_MasterData_Agent_Option_AddressShipping
        '              Authority_Main_MasterData_Agent_Option_AddressContactPerson
        '              Authority_Main_MasterData_Agent_Option_AdditionalInfoAgent
        '              Authority_Main_MasterData_Agent_Option_SubProvision
        '         Authority_Main_MasterData_Agent_Other_Reminder
        '      Authority_Main_MasterData_Association
        '         Authority_Main_MasterData_Association_Option
        '              Authority_Main_MasterData_Association_Option_AddressVisitor
        '              Authority_Main_MasterData_Association_Option_AddressBilling
        '              Authority_Main_MasterData_Association_Option_AddressShipping
        '              Authority_Main_MasterData_Association_Option_AddressContactPerson
        '              Authority_Main_MasterData_Association_Option_AdditionalInfoAssociation
        '         Authority_Main_MasterData_Association_Other_Reminder
        '      Authority_Main_MasterData_User
        '         Authority_Main_MasterData_User_Option
        '              Authority_Main_MasterData_User_Option_AddressVisitor
        '              Authority_Main_MasterData_User_Option_AddressBilling
        '              Authority_Main_MasterData_User_Option_AddressShipping
        '              Authority_Main_MasterData_User_Option_AddressContactPerson
        '              Authority_Main_MasterData_User_Option_AdditionalInfoUser
        '         Authority_Main_MasterData_User_Other_Reminder
        '      Authority_Main_MasterData_Producer
        '         Authority_Main_MasterData_Producer_Option
        '              Authority_Main_MasterData_Producer_Option_AddressVisitor
        '              Authority_Main_MasterData_Producer_Option_AddressBilling
        '              Authority_Main_MasterData_Producer_Option_AddressShipping
        '              Authority_Main_MasterData_Producer_Option_AddressContactPerson
        '              Authority_Main_MasterData_Producer_Option_AdditionalInfoProducer
        '      Authority_Main_MasterData_Object
        '         Authority_Main_MasterData_Object_Option
        '              Authority_Main_MasterData_Object_Option_AdditionalInfoObject
        '              Authority_Main_MasterData_Object_Option_AddressVisitor
        '              Authority_Main_MasterData_Object_Option_Statistic
        '              Authority_Main_MasterData_Object_Option_CustomerList
        '              Authority_Main_MasterData_Object_Option_DocumentList
        '              Authority_Main_MasterData_Object_Option_EventList
        '         Authority_Main_MasterData_Object_Other_Reminder
        '      Authority_Main_MasterData_Article
        '         Authority_Main_MasterData_Article_Option
        '              Authority_Main_MasterData_Article_Option_AdditionalInfoArticle
        '              Authority_Main_MasterData_Article_Option_AdditionalInternetInfoArticle
        '              Authority_Main_MasterData_Article_Option_ArticleDistributor
        '              Authority_Main_MasterData_Article_Option_BaseInfo
        '              Authority_Main_MasterData_Article_Option_SalesInfo
        '              Authority_Main_MasterData_Article_Option_BasePrice
        '              Authority_Main_MasterData_Article_Option_SalesPrice
        '              Authority_Main_MasterData_Article_Option_BalanceProvision
        '              Authority_Main_MasterData_Article_Option_Image
        '              Authority_Main_MasterData_Article_Option_MaterialGroup
        '              Authority_Main_MasterData_Article_Option_Variant
        '              Authority_Main_MasterData_Article_Option_StockInfo
        '              Authority_Main_MasterData_Article_Option_LongText
        '              Authority_Main_MasterData_Article_Option_ProductInfo
        '              Authority_Main_MasterData_Article_Option_DetailInfo
        '              Authority_Main_MasterData_Article_Option_Statistic
        '              Authority_Main_MasterData_Article_Option_CustomerList
        '              Authority_Main_MasterData_Article_Option_Stock
        '              Authority_Main_MasterData_Article_Option_ArticleSet
        '              Authority_Main_MasterData_Article_Option_ArticleProductionInfo
        '              Authority_Main_MasterData_Article_Option_ArticleSetDependencies
        '              Authority_Main_MasterData_Article_Option_ArticleSerial
        '              Authority_Main_MasterData_Article_Option_AdditionalReference
        '              Authority_Main_MasterData_Article_Option_AdditionalFilter
        '              Authority_Main_MasterData_Article_Option_ArticleGroup
        '              Authority_Main_MasterData_Article_Option_VariantNote
        '      Authority_Main_MasterData_Search
        '      Authority_Main_MasterData_Shop
        '   Authority_Main_Report
        '   Authority_Main_MainSettings
        '      Authority_Main_MainSettings_Licence
        '         Authority_Main_MainSettings_Licence_Option
        '      Authority_Main_MainSettings_Constant
        '   Authority_Main_System
        '   Authority_Main_KanBan


        '##########################################################################################################################################################################################################################################################################################################################################################################################################
        'Aufspaltung der Rechte der Mitarbeiter nach Stammdaten, Steuerungsmodulen u.ä. und der Stammdaten in die Menüstruktur der Module, Menüeinträgen u.ä.

        '##########################################################################################################################################################################################################################################################################################################################################################################################################

        'Main_MasterData
        'Hier werden die Berechtigungen bez. der Stammdaten festgelegt
        Public Authority_Main_MasterData As Boolean


        '####################################################################################################################
        'Berechtigungen bez. Kunden
        '----------------------------------

        Public Authority_Main_MasterData_Customer As Boolean
        ''' <summary>
        ''' Companion object for the customer branch, meant to be read together with the Boolean
        ''' declared just above it. It is a reference-type field with no initializer here. It holds
        ''' Nothing until some code assigns an instance, so readers must allow for Nothing before
        ''' using its members.
        ''' </summary>
        Public Authority_Main_MasterData_Customer_Abstract As clsAuthorityAbstract

        ''' <summary>
        ''' Gate for the customer option flags that follow, which all share its name as a prefix. By
        ''' the hierarchy rule stated at the top of the class, an option counts only when this flag
        ''' and Authority_Main_MasterData_Customer are both True. The fields themselves accept any
        ''' combination, so that rule is kept only by the code that sets or reads them.
        ''' </summary>
        Public Authority_Main_MasterData_Customer_Option As Boolean
        ''' <summary>
        ''' First of four address flags: visitor, billing, shipping and contact person. The same
        ''' four suffixes recur under Distributor, Agent, Association, User and Producer. A change
        ''' to the address rights of one branch usually has a matching field in each of the others.
        ''' </summary>
        Public Authority_Main_MasterData_Customer_Option_AddressVisitor As Boolean
        Public Authority_Main_MasterData_Customer_Option_AddressBilling As Boolean
        Public Authority_Main_MasterData_Customer_Option_AddressShipping As Boolean
        Public Authority_Main_MasterData_Customer_Option_AddressContactPerson As Boolean
        ''' <summary>
        ''' Separate from AdditionalInfoCustomer below, and each can be granted without the other.
        ''' An AdditionalInfoMain flag also recurs under Distributor, Agent, Association, User,
        ''' Producer and the licence options, always as an independent field of that branch.
        ''' </summary>
        Public Authority_Main_MasterData_Customer_Option_AdditionalInfoMain As Boolean
        ''' <summary>
        ''' Bank connection right for customers. It is a distinct Boolean from the BankConnection
        ''' flags of the other branches, so granting it here changes nothing elsewhere.
        ''' </summary>
        Public Authority_Main_MasterData_Customer_Option_BankConnection As Boolean
        Public Authority_Main_MasterData_Customer_Option_AdditionalInfoCustomer As Boolean
        Public Authority_Main_MasterData_Customer_Option_AdditionalInfoBilling As Boolean
        ''' <summary>
        ''' First of three related-record flags (distributor, agent, association), each granted on
        ''' its own. Holding one does not imply the other two, and SubObject below is a fourth
        ''' independent flag of the same kind.
        ''' </summary>
        Public Authority_Main_MasterData_Customer_Option_CustomerSubDistributor As Boolean
        Public Authority_Main_MasterData_Customer_Option_CustomerSubAgent As Boolean
        Public Authority_Main_MasterData_Customer_Option_CustomerSubAssociation As Boolean
        Public Authority_Main_MasterData_Customer_Option_SubObject As Boolean
        ''' <summary>
        ''' Image and Paper are two separate flags. The same pair recurs in almost every master-data
        ''' option group, so each branch controls these two pages itself.
        ''' </summary>
        Public Authority_Main_MasterData_Customer_Option_Image As Boolean
        Public Authority_Main_MasterData_Customer_Option_Paper As Boolean
        ''' <summary>
        ''' Statistic right for the customer options. The distributor, agent, association, object,
        ''' article and licence option groups each declare their own Statistic flag, and they are
        ''' not linked to this one.
        ''' </summary>
        Public Authority_Main_MasterData_Customer_Option_Statistic As Boolean
        Public Authority_Main_MasterData_Customer_Option_MainAgreement As Boolean
        ''' <summary>
        ''' Document history at option level. It is separate from the archive flags under
        ''' Customer_Other further down, which carry their own companion objects per document kind.
        ''' </summary>
        Public Authority_Main_MasterData_Customer_Option_DocumentHistory As Boolean

        ''' <summary>
        ''' The order output right is split into the same two document families, billing and
        ''' commercial agency, that the Other_DocumentBilling and Other_DocumentCommercialAgency
        ''' archive groups use below. Each half is granted on its own.
        ''' </summary>
        Public Authority_Main_MasterData_Customer_Option_OrderOutput_Billing As Boolean
        Public Authority_Main_MasterData_Customer_Option_OrderOutput_CommercialAgency As Boolean

        ''' <summary>
        ''' Account statement right for customers. It is a single Boolean with no companion object.
        ''' </summary>
        Public Authority_Main_MasterData_Customer_Option_AccountStatement As Boolean

        ''' <summary>
        ''' Notice, info and pop-up come as three independent flags. The same trio recurs in the
        ''' distributor, agent, association, user, producer and object option groups, each as its
        ''' own field.
        ''' </summary>
        Public Authority_Main_MasterData_Customer_Option_MainNotice As Boolean
        Public Authority_Main_MasterData_Customer_Option_MainInfo As Boolean
        Public Authority_Main_MasterData_Customer_Option_MainPopUp As Boolean
        ''' <summary>
        ''' BriefCase recurs in every master-data option group, including articles. Each occurrence
        ''' is a separate field that must be set per branch.
        ''' </summary>
        Public Authority_Main_MasterData_Customer_Option_BriefCase As Boolean
        Public Authority_Main_MasterData_Customer_Option_HelpForSale As Boolean
        Public Authority_Main_MasterData_Customer_Option_Model As Boolean
        Public Authority_Main_MasterData_Customer_Option_ArticleList As Boolean
        ''' <summary>
        ''' Special conditions and the three special main-type rights that follow are separate
        ''' Booleans. Any mix of them is representable.
        ''' </summary>
        Public Authority_Main_MasterData_Customer_Option_SpecialCondition As Boolean
        Public Authority_Main_MasterData_Customer_Option_SpecialMainTypeArticleDiscount As Boolean
        ''' <summary>
        ''' Provision is split into _Agency and _Agent, matching the split of the
        ''' MainTypeArticleProvision constant types under MainSettings. Granting the customer-side
        ''' right does not set those constant-type flags.
        ''' </summary>
        Public Authority_Main_MasterData_Customer_Option_SpecialMainTypeArticleProvision_Agency As Boolean
        Public Authority_Main_MasterData_Customer_Option_SpecialMainTypeArticleProvision_Agent As Boolean
        ''' <summary>
        ''' Last customer option flag. Main status is granted independently of every other customer
        ''' option.
        ''' </summary>
        Public Authority_Main_MasterData_Customer_Option_MainStatus As Boolean


        ''' <summary>
        ''' Gate for the non-option customer functions. Each function below it pairs its own Boolean
        ''' with its own companion object rather than sharing one object for the whole group.
        ''' </summary>
        Public Authority_Main_MasterData_Customer_Other As Boolean

        'Aktivitäten
        Public Authority_Main_MasterData_Customer_Other_Event As Boolean
        ''' <summary>
        ''' Activities use the plain clsAuthorityAbstract type, while the reminder and history
        ''' companions below use clsAuthorityAbstractEnum. Code that handles these companions must
        ''' take the declared type of each field into account.
        ''' </summary>
        Public Authority_Main_MasterData_Customer_Other_Event_Abstract As clsAuthorityAbstract

        'Mahnstop
        Public Authority_Main_MasterData_Customer_Other_Reminder As Boolean
        ''' <summary>
        ''' Every reminder companion in this class is declared as clsAuthorityAbstractEnum. That
        ''' holds for customer, distributor, agent, association, user, producer and object, seven
        ''' fields in all. All of them can therefore be handled by code written for that one type.
        ''' </summary>
        Public Authority_Main_MasterData_Customer_Other_Reminder_Abstract As clsAuthorityAbstractEnum

        'Historien
        Public Authority_Main_MasterData_Customer_Other_History As Boolean
        ''' <summary>
        ''' History companion, declared with the same enum-based type as the reminder companion.
        ''' Like the others, it holds Nothing until assigned.
        ''' </summary>
        Public Authority_Main_MasterData_Customer_Other_History_Abstract As clsAuthorityAbstractEnum

        'Archiv
        Public Authority_Main_MasterData_Customer_Other_DocumentCommercialAgency As Boolean
        ''' <summary>
        ''' The commercial-agency archive has one companion per document kind (offering, order,
        ''' delivery, bill, credit) instead of one for the whole archive. This lets each kind carry
        ''' its own setting. Adding a document kind means adding a field here and a matching one in
        ''' the DocumentBilling set below.
        ''' </summary>
        Public Authority_Main_MasterData_Customer_Other_DocumentCommercialAgency_Abstract_Offering As clsAuthorityAbstractEnum
        Public Authority_Main_MasterData_Customer_Other_DocumentCommercialAgency_Abstract_Order As clsAuthorityAbstractEnum
        Public Authority_Main_MasterData_Customer_Other_DocumentCommercialAgency_Abstract_Delivery As clsAuthorityAbstractEnum
        Public Authority_Main_MasterData_Customer_Other_DocumentCommercialAgency_Abstract_Bill As clsAuthorityAbstractEnum
        Public Authority_Main_MasterData_Customer_Other_DocumentCommercialAgency_Abstract_Credit As clsAuthorityAbstractEnum

        ''' <summary>
        ''' The billing archive mirrors the commercial-agency set above, with the same five document
        ''' kinds in the same order and the same companion type. Code written for one set works for
        ''' the other by choosing a different field.
        ''' </summary>
        Public Authority_Main_MasterData_Customer_Other_DocumentBilling As Boolean
        Public Authority_Main_MasterData_Customer_Other_DocumentBilling_Abstract_Offering As clsAuthorityAbstractEnum
        Public Authority_Main_MasterData_Customer_Other_DocumentBilling_Abstract_Order As clsAuthorityAbstractEnum
        Public Authority_Main_MasterData_Customer_Other_DocumentBilling_Abstract_Delivery As clsAuthorityAbstractEnum
        Public Authority_Main_MasterData_Customer_Other_DocumentBilling_Abstract_Bill As clsAuthorityAbstractEnum
        Public Authority_Main_MasterData_Customer_Other_DocumentBilling_Abstract_Credit As clsAuthorityAbstractEnum

        ''' <summary>
        ''' The payment receipt right pairs a Boolean with a clsAuthorityAbstract companion, unlike
        ''' the enum-based archive companions above it.
        ''' </summary>
        Public Authority_Main_MasterData_Customer_Other_DocumentPaymentReceipt As Boolean
        Public Authority_Main_MasterData_Customer_Other_DocumentPaymentReceipt_Abstract As clsAuthorityAbstract
        ''' <summary>
        ''' A separate Boolean from both the gate and the companion object. The right to release can
        ''' be True while DocumentPaymentReceipt is False, so a check for release should also test
        ''' the gate.
        ''' </summary>
        Public Authority_Main_MasterData_Customer_Other_DocumentPaymentReceipt_ReleaseAllowed As Boolean

        ''' <summary>
        ''' Ticket right for customers, with its own companion. It is independent of the ticket-type
        ''' constant flag under the general organisation constants.
        ''' </summary>
        Public Authority_Main_MasterData_Customer_Other_Ticket As Boolean
        Public Authority_Main_MasterData_Customer_Other_Ticket_Abstract As clsAuthorityAbstract


        '####################################################################################################################
        'Berechtigungen bez. Spediteuren
        '-------------------------------
        Public Authority_Main_MasterData_Distributor As Boolean
        ''' <summary>
        ''' Companion for the distributor branch. It is declared with the same type as the customer
        ''' companion and likewise holds Nothing until assigned.
        ''' </summary>
        Public Authority_Main_MasterData_Distributor_Abstract As clsAuthorityAbstract

        'Optionen
        Public Authority_Main_MasterData_Distributor_Option As Boolean
        ''' <summary>
        ''' Distributor options start with the same four address suffixes as the customer options.
        ''' Their full prefix differs, so the two sets never share a value.
        ''' </summary>
        Public Authority_Main_MasterData_Distributor_Option_AddressVisitor As Boolean
        Public Authority_Main_MasterData_Distributor_Option_AddressBilling As Boolean
        Public Authority_Main_MasterData_Distributor_Option_AddressShipping As Boolean
        Public Authority_Main_MasterData_Distributor_Option_AddressContactPerson As Boolean
        Public Authority_Main_MasterData_Distributor_Option_AdditionalInfoMain As Boolean
        Public Authority_Main_MasterData_Distributor_Option_BankConnection As Boolean
        Public Authority_Main_MasterData_Distributor_Option_AdditionalInfoDistributor As Boolean
        ''' <summary>
        ''' Sales plan exists only in the distributor option group among the master-data branches.
        ''' </summary>
        Public Authority_Main_MasterData_Distributor_Option_SalesPlan As Boolean
        Public Authority_Main_MasterData_Distributor_Option_AdditionalInfoBilling As Boolean
        ''' <summary>
        ''' ProvisionInfoDistributor, SubProvisionDistributor and SubAllowanceDistributor are three
        ''' independent flags. Holding the provision info right gives neither sub-right.
        ''' </summary>
        Public Authority_Main_MasterData_Distributor_Option_ProvisionInfoDistributor As Boolean
        Public Authority_Main_MasterData_Distributor_Option_SubProvisionDistributor As Boolean
        Public Authority_Main_MasterData_Distributor_Option_SubAllowanceDistributor As Boolean
        Public Authority_Main_MasterData_Distributor_Option_Image As Boolean
        Public Authority_Main_MasterData_Distributor_Option_Paper As Boolean
        Public Authority_Main_MasterData_Distributor_Option_MainNotice As Boolean
        Public Authority_Main_MasterData_Distributor_Option_MainInfo As Boolean
        Public Authority_Main_MasterData_Distributor_Option_MainPopUp As Boolean
        ''' <summary>
        ''' Reliability and general price information appear only under distributors in this class.
        ''' </summary>
        Public Authority_Main_MasterData_Distributor_Option_MainReliability As Boolean
        Public Authority_Main_MasterData_Distributor_Option_MainGeneralPriceInformation As Boolean
        Public Authority_Main_MasterData_Distributor_Option_BriefCase As Boolean
        Public Authority_Main_MasterData_Distributor_Option_Statistic As Boolean
        ''' <summary>
        ''' The customer list and the three difference lists that follow are separate flags. Agents
        ''' declare the first three but no AgentDiffListDistributor, while associations declare all
        ''' four.
        ''' </summary>
        Public Authority_Main_MasterData_Distributor_Option_CustomerList As Boolean
        Public Authority_Main_MasterData_Distributor_Option_CustomerDiffListMaterialGroup As Boolean
        Public Authority_Main_MasterData_Distributor_Option_CustomerDiffListDistributor As Boolean
        Public Authority_Main_MasterData_Distributor_Option_AgentDiffListDistributor As Boolean
        Public Authority_Main_MasterData_Distributor_Option_DocumentHistory As Boolean
        ''' <summary>
        ''' Gate for three MORE sub-flags (Text, Area, Assortment), which are told apart only by
        ''' suffix. Authority_Main_System_MORE further down is an unrelated field with a similar
        ''' name.
        ''' </summary>
        Public Authority_Main_MasterData_Distributor_Option_MORE As Boolean
        Public Authority_Main_MasterData_Distributor_Option_MOREText As Boolean
        Public Authority_Main_MasterData_Distributor_Option_MOREArea As Boolean
        Public Authority_Main_MasterData_Distributor_Option_MOREAssortment As Boolean

        'Sonstiges
        Public Authority_Main_MasterData_Distributor_Other_DocumentBilling As Boolean
        ''' <summary>
        ''' The distributor billing archive is split into Request and Booking companions, instead of
        ''' the five document kinds used for customers. Code cannot reuse the customer field names
        ''' here.
        ''' </summary>
        Public Authority_Main_MasterData_Distributor_Other_DocumentBilling_Abstract_Request As clsAuthorityAbstractEnum
        Public Authority_Main_MasterData_Distributor_Other_DocumentBilling_Abstract_Booking As clsAuthorityAbstractEnum

        ''' <summary>
        ''' By name this is the parent of the DocumentBilling flags above and of the flags below.
        ''' Declaration order has no effect on field behaviour, so its position after those flags
        ''' changes nothing.
        ''' </summary>
        Public Authority_Main_MasterData_Distributor_Other As Boolean

        ''' <summary>
        ''' Inward goods movement appears only under distributors. It uses the plain
        ''' clsAuthorityAbstract companion rather than the enum-based one.
        ''' </summary>
        Public Authority_Main_MasterData_Distributor_Other_InwardGoodsMovement As Boolean
        Public Authority_Main_MasterData_Distributor_Other_InwardGoodsMovement_Abstract As clsAuthorityAbstract

        ''' <summary>
        ''' Distributor reminder, following the same Boolean plus enum-companion pattern as every
        ''' other reminder in the class.
        ''' </summary>
        Public Authority_Main_MasterData_Distributor_Other_Reminder As Boolean
        Public Authority_Main_MasterData_Distributor_Other_Reminder_Abstract As clsAuthorityAbstractEnum


        '####################################################################################################################
        'Berechtigungen bez. Vertreter
        '-------------------------------

        Public Authority_Main_MasterData_Agent As Boolean
        ''' <summary>
        ''' Companion for the agent branch. It holds Nothing until assigned, like the other branch
        ''' companions.
        ''' </summary>
        Public Authority_Main_MasterData_Agent_Abstract As clsAuthorityAbstract

        'Optionen
        Public Authority_Main_MasterData_Agent_Option As Boolean
        ''' <summary>
        ''' The agent options repeat the common address, additional-info and bank connection flags.
        ''' They are distinct fields from those of customers and distributors.
        ''' </summary>
        Public Authority_Main_MasterData_Agent_Option_AddressVisitor As Boolean
        Public Authority_Main_MasterData_Agent_Option_AddressBilling As Boolean
        Public Authority_Main_MasterData_Agent_Option_AddressShipping As Boolean
        Public Authority_Main_MasterData_Agent_Option_AddressContactPerson As Boolean
        Public Authority_Main_MasterData_Agent_Option_AdditionalInfoMain As Boolean
        Public Authority_Main_MasterData_Agent_Option_BankConnection As Boolean
        Public Authority_Main_MasterData_Agent_Option_AdditionalInfoAgent As Boolean
        ''' <summary>
        ''' Named plain SubProvision, without a branch suffix, unlike SubProvisionDistributor. Code
        ''' that builds or compares field names across branches must allow for the difference.
        ''' </summary>
        Public Authority_Main_MasterData_Agent_Option_SubProvision As Boolean
        Public Authority_Main_MasterData_Agent_Option_Image As Boolean
        Public Authority_Main_MasterData_Agent_Option_Paper As Boolean
        Public Authority_Main_MasterData_Agent_Option_MainNotice As Boolean
        Public Authority_Main_MasterData_Agent_Option_MainInfo As Boolean
        Public Authority_Main_MasterData_Agent_Option_MainPopUp As Boolean
        Public Authority_Main_MasterData_Agent_Option_BriefCase As Boolean
        ''' <summary>
        ''' Statistic and the lists that follow are the last agent options. There is no agent
        ''' counterpart to AgentDiffListDistributor.
        ''' </summary>
        Public Authority_Main_MasterData_Agent_Option_Statistic As Boolean
        Public Authority_Main_MasterData_Agent_Option_CustomerList As Boolean
        Public Authority_Main_MasterData_Agent_Option_CustomerDiffListMaterialGroup As Boolean
        Public Authority_Main_MasterData_Agent_Option_CustomerDiffListDistributor As Boolean

        'Sonstiges
        Public Authority_Main_MasterData_Agent_Other As Boolean

        'Mahnstop
        Public Authority_Main_MasterData_Agent_Other_Reminder As Boolean
        ''' <summary>
        ''' Agent reminder companion, enum-based like every other reminder companion.
        ''' </summary>
        Public Authority_Main_MasterData_Agent_Other_Reminder_Abstract As clsAuthorityAbstractEnum


        '####################################################################################################################
        'Berechtigungen bez. Verbänden
        '----------------------------------

        Public Authority_Main_MasterData_Association As Boolean
        ''' <summary>
        ''' Companion for the association branch.
        ''' </summary>
        Public Authority_Main_MasterData_Association_Abstract As clsAuthorityAbstract

        'Optionen
        Public Authority_Main_MasterData_Association_Option As Boolean
        ''' <summary>
        ''' The association options mirror the agent set, with the same address quartet, notice,
        ''' info, pop-up and brief case flags.
        ''' </summary>
        Public Authority_Main_MasterData_Association_Option_AddressVisitor As Boolean
        Public Authority_Main_MasterData_Association_Option_AddressBilling As Boolean
        Public Authority_Main_MasterData_Association_Option_AddressShipping As Boolean
        Public Authority_Main_MasterData_Association_Option_AddressContactPerson As Boolean
        Public Authority_Main_MasterData_Association_Option_AdditionalInfoMain As Boolean
        Public Authority_Main_MasterData_Association_Option_BankConnection As Boolean
        Public Authority_Main_MasterData_Association_Option_AdditionalInfoAssociation As Boolean
        Public Authority_Main_MasterData_Association_Option_Image As Boolean
        Public Authority_Main_MasterData_Association_Option_Paper As Boolean
        Public Authority_Main_MasterData_Association_Option_MainNotice As Boolean
        Public Authority_Main_MasterData_Association_Option_MainInfo As Boolean
        Public Authority_Main_MasterData_Association_Option_MainPopUp As Boolean
        Public Authority_Main_MasterData_Association_Option_BriefCase As Boolean
        Public Authority_Main_MasterData_Association_Option_Statistic As Boolean
        Public Authority_Main_MasterData_Association_Option_CustomerList As Boolean
        Public Authority_Main_MasterData_Association_Option_CustomerDiffListMaterialGroup As Boolean
        Public Authority_Main_MasterData_Association_Option_CustomerDiffListDistributor As Boolean
        ''' <summary>
        ''' The association group declares all four list flags, including AgentDiffListDistributor,
        ''' which the agent group lacks.
        ''' </summary>
        Public Authority_Main_MasterData_Association_Option_AgentDiffListDistributor As Boolean

        'Sonstiges
        Public Authority_Main_MasterData_Association_Other As Boolean

        'Mahnstop
        Public Authority_Main_MasterData_Association_Other_Reminder As Boolean
        ''' <summary>
        ''' Association reminder companion, typed like the others.
        ''' </summary>
        Public Authority_Main_MasterData_Association_Other_Reminder_Abstract As clsAuthorityAbstractEnum


        '####################################################################################################################
        'Berechtigungen bez. Mitarbeiter
        '-------------------------------

        Public Authority_Main_MasterData_User As Boolean

        ''' <summary>
        ''' Three independent visibility flags for the user branch. OnlyOwn and OnlyOwnGroup can
        ''' both be True at once, and nothing in this class says which of them takes precedence. The
        ''' code that reads them decides that.
        ''' </summary>
        Public Authority_Main_MasterData_User_Show_OnlyOwn As Boolean
        Public Authority_Main_MasterData_User_Show_OnlyOwnGroup As Boolean
        ''' <summary>
        ''' NoCommission is a separate Boolean from the two OnlyOwn flags. It combines freely with
        ''' either of them.
        ''' </summary>
        Public Authority_Main_MasterData_User_Show_NoCommission As Boolean
        ''' <summary>
        ''' Companion for the user branch. It is declared after the three visibility flags and holds
        ''' Nothing until assigned.
        ''' </summary>
        Public Authority_Main_MasterData_User_Abstract As clsAuthorityAbstract

        Public Authority_Main_MasterData_User_Option As Boolean
        Public Authority_Main_MasterData_User_Option_AddressVisitor As Boolean
        Public Authority_Main_MasterData_User_Option_AddressBilling As Boolean
        Public Authority_Main_MasterData_User_Option_AddressShipping As Boolean
        Public Authority_Main_MasterData_User_Option_AddressContactPerson As Boolean
        Public Authority_Main_MasterData_User_Option_AdditionalInfoMain As Boolean
        Public Authority_Main_MasterData_User_Option_BankConnection As Boolean
        Public Authority_Main_MasterData_User_Option_AdditionalInfoUser As Boolean
        ''' <summary>
        ''' Employment info and responsible article type appear only in the user option group.
        ''' </summary>
        Public Authority_Main_MasterData_User_Option_EmploymentInfo As Boolean
        Public Authority_Main_MasterData_User_Option_ResponsibleArticleType As Boolean
        Public Authority_Main_MasterData_User_Option_Image As Boolean
        Public Authority_Main_MasterData_User_Option_Paper As Boolean
        Public Authority_Main_MasterData_User_Option_MainNotice As Boolean
        Public Authority_Main_MasterData_User_Option_MainInfo As Boolean
        ''' <summary>
        ''' The pop-up flag of the user branch. It is its own field, not shared with the MainPopUp
        ''' flags of the other branches.
        ''' </summary>
        Public Authority_Main_MasterData_User_Option_MainPopup As Boolean
        Public Authority_Main_MasterData_User_Option_BriefCase As Boolean

        'Sonstiges
        Public Authority_Main_MasterData_User_Other As Boolean

        'Mahnstop
        Public Authority_Main_MasterData_User_Other_Reminder As Boolean
        ''' <summary>
        ''' User reminder companion, enum-based like the rest.
        ''' </summary>
        Public Authority_Main_MasterData_User_Other_Reminder_Abstract As clsAuthorityAbstractEnum


        '####################################################################################################################
        'Berechtigungen bez. Hersteller
        '-------------------------------

        Public Authority_Main_MasterData_Producer As Boolean
        ''' <summary>
        ''' Companion for the producer branch.
        ''' </summary>
        Public Authority_Main_MasterData_Producer_Abstract As clsAuthorityAbstract


        ''' <summary>
        ''' The producer options repeat the common address, additional-info, bank, image, paper,
        ''' notice, info, pop-up and brief case flags. There are no list or statistic flags here.
        ''' </summary>
        Public Authority_Main_MasterData_Producer_Option As Boolean
        Public Authority_Main_MasterData_Producer_Option_AddressVisitor As Boolean
        Public Authority_Main_MasterData_Producer_Option_AddressBilling As Boolean
        Public Authority_Main_MasterData_Producer_Option_AddressShipping As Boolean
        Public Authority_Main_MasterData_Producer_Option_AddressContactPerson As Boolean

        Public Authority_Main_MasterData_Producer_Option_AdditionalInfoMain As Boolean
        Public Authority_Main_MasterData_Producer_Option_BankConnection As Boolean
        Public Authority_Main_MasterData_Producer_Option_AdditionalInfoProducer As Boolean
        Public Authority_Main_MasterData_Producer_Option_Image As Boolean
        Public Authority_Main_MasterData_Producer_Option_Paper As Boolean
        Public Authority_Main_MasterData_Producer_Option_MainNotice As Boolean
        Public Authority_Main_MasterData_Producer_Option_MainInfo As Boolean
        Public Authority_Main_MasterData_Producer_Option_MainPopUp As Boolean
        Public Authority_Main_MasterData_Producer_Option_BriefCase As Boolean

        'Sonstiges
        Public Authority_Main_MasterData_Producer_Other As Boolean

        'Mahnstop
        Public Authority_Main_MasterData_Producer_Other_Reminder As Boolean
        ''' <summary>
        ''' Producer reminder companion.
        ''' </summary>
        Public Authority_Main_MasterData_Producer_Other_Reminder_Abstract As clsAuthorityAbstractEnum


        '####################################################################################################################
        'Berechtigungen bez. Objekte
        '-------------------------------

        Public Authority_Main_MasterData_Object As Boolean
        ''' <summary>
        ''' Companion for the object branch.
        ''' </summary>
        Public Authority_Main_MasterData_Object_Abstract As clsAuthorityAbstract

        Public Authority_Main_MasterData_Object_Option As Boolean
        ''' <summary>
        ''' Parent by name of the two Distribution flags below. It is still a plain Boolean with no
        ''' link to them.
        ''' </summary>
        Public Authority_Main_MasterData_Object_Option_AdditionalInfoObject As Boolean

        ''' <summary>
        ''' Show and Edit are independent Booleans, so Edit can be True while Show is False. Code
        ''' that grants editing should not assume that viewing came with it.
        ''' </summary>
        Public Authority_Main_MasterData_Object_Option_AdditionalInfoObject_Distribution_Show As Boolean
        Public Authority_Main_MasterData_Object_Option_AdditionalInfoObject_Distribution_Edit As Boolean


        ''' <summary>
        ''' The object options have only a visitor address flag, none for billing, shipping or
        ''' contact person.
        ''' </summary>
        Public Authority_Main_MasterData_Object_Option_AddressVisitor As Boolean
        Public Authority_Main_MasterData_Object_Option_Statistic As Boolean
        Public Authority_Main_MasterData_Object_Option_CustomerList As Boolean
        ''' <summary>
        ''' Document list and event list are separate flags from the customer list and statistic
        ''' flags above.
        ''' </summary>
        Public Authority_Main_MasterData_Object_Option_DocumentList As Boolean
        Public Authority_Main_MasterData_Object_Option_EventList As Boolean
        Public Authority_Main_MasterData_Object_Option_Image As Boolean
        Public Authority_Main_MasterData_Object_Option_Paper As Boolean
        Public Authority_Main_MasterData_Object_Option_MainNotice As Boolean
        Public Authority_Main_MasterData_Object_Option_MainInfo As Boolean
        Public Authority_Main_MasterData_Object_Option_MainPopUp As Boolean
        Public Authority_Main_MasterData_Object_Option_BriefCase As Boolean

        'Sonstiges
        Public Authority_Main_MasterData_Object_Other As Boolean

        'Mahnstop
        Public Authority_Main_MasterData_Object_Other_Reminder As Boolean
        ''' <summary>
        ''' Object reminder companion, the seventh and last enum-based reminder field.
        ''' </summary>
        Public Authority_Main_MasterData_Object_Other_Reminder_Abstract As clsAuthorityAbstractEnum


        '####################################################################################################################
        'Berechtigungen bez. Artikel
        '-------------------------------

        Public Authority_Main_MasterData_Article As Boolean
        ''' <summary>
        ''' Companion for the article branch.
        ''' </summary>
        Public Authority_Main_MasterData_Article_Abstract As clsAuthorityAbstract

        'Optionen
        Public Authority_Main_MasterData_Article_Option As Boolean
        ''' <summary>
        ''' Additional info and additional internet info are two independent article flags.
        ''' </summary>
        Public Authority_Main_MasterData_Article_Option_AdditionalInfoArticle As Boolean
        Public Authority_Main_MasterData_Article_Option_AdditionalInternetInfoArticle As Boolean
        Public Authority_Main_MasterData_Article_Option_ArticleDistributor As Boolean
        Public Authority_Main_MasterData_Article_Option_BaseInfo As Boolean
        ''' <summary>
        ''' Kept apart from BasePrice below, so the price history can be granted without the current
        ''' base price, or the other way round.
        ''' </summary>
        Public Authority_Main_MasterData_Article_Option_BasePriceHistory As Boolean
        Public Authority_Main_MasterData_Article_Option_SalesInfo As Boolean

        Public Authority_Main_MasterData_Article_Option_BasePrice As Boolean 'Zum Anzeigen des Basepreises muss dieses Recht und auch gegebenenfalls aufeinander die entsprechenden Rechte für die Basepreisgruppen erteilt worden
        Public Authority_Main_MasterData_Article_Option_SalesPrice As Boolean 'Zum Anzeigen des Verkaufspreises muss dieses Recht und auch gegebenenfalls aufeinander die entsprechenden Rechte für die Preisgruppen erteilt worden

        Public Authority_Main_MasterData_Article_Option_BalanceProvision As Boolean
        Public Authority_Main_MasterData_Article_Option_Image As Boolean
        Public Authority_Main_MasterData_Article_Option_Paper As Boolean
        ''' <summary>
        ''' This article-side right is a different field from the MaterialGroup constant flag under
        ''' the organisation-type settings. Setting one leaves the other unchanged.
        ''' </summary>
        Public Authority_Main_MasterData_Article_Option_MaterialGroup As Boolean
        ''' <summary>
        ''' Variant here and VariantNote further down are independent flags. The settings branch has
        ''' its own Variant and VariantType constant flags as well.
        ''' </summary>
        Public Authority_Main_MasterData_Article_Option_Variant As Boolean
        ''' <summary>
        ''' StockInfo and Stock, further down, are two independent flags.
        ''' </summary>
        Public Authority_Main_MasterData_Article_Option_StockInfo As Boolean

        ''' <summary>
        ''' Catalogue description, long text and offering text are three separate text rights with
        ''' no grouping flag of their own.
        ''' </summary>
        Public Authority_Main_MasterData_Article_Option_CatalogDescription As Boolean

        Public Authority_Main_MasterData_Article_Option_LongText As Boolean
        Public Authority_Main_MasterData_Article_Option_OfferingText As Boolean

        ''' <summary>
        ''' Product info, detail info and pop-up are independent article flags.
        ''' </summary>
        Public Authority_Main_MasterData_Article_Option_ProductInfo As Boolean
        Public Authority_Main_MasterData_Article_Option_DetailInfo As Boolean
        Public Authority_Main_MasterData_Article_Option_PopUp As Boolean
        Public Authority_Main_MasterData_Article_Option_Statistic As Boolean
        Public Authority_Main_MasterData_Article_Option_CustomerList As Boolean
        Public Authority_Main_MasterData_Article_Option_Stock As Boolean
        Public Authority_Main_MasterData_Article_Option_BriefCase As Boolean

        ''' <summary>
        ''' The set, production and serial flags from here on are each granted independently.
        ''' ArticleSetDependencies is not tied to ArticleSet by anything in this class.
        ''' </summary>
        Public Authority_Main_MasterData_Article_Option_ArticleSet As Boolean
        Public Authority_Main_MasterData_Article_Option_ArticleProductionInfo As Boolean
        Public Authority_Main_MasterData_Article_Option_ArticleSetDependencies As Boolean
        Public Authority_Main_MasterData_Article_Option_ArticleInProduction As Boolean
        Public Authority_Main_MasterData_Article_Option_ArticleSerial As Boolean
        Public Authority_Main_MasterData_Article_Option_AdditionalReference As Boolean
        Public Authority_Main_MasterData_Article_Option_AdditionalFilter As Boolean
        ''' <summary>
        ''' Cross selling is a flag of its own, next to the additional reference and filter flags.
        ''' </summary>
        Public Authority_Main_MasterData_Article_Option_CrossSelling As Boolean

        ''' <summary>
        ''' Article group and variant note are the last article options.
        ''' </summary>
        Public Authority_Main_MasterData_Article_Option_ArticleGroup As Boolean
        Public Authority_Main_MasterData_Article_Option_VariantNote As Boolean

        '####################################################################################################################
        'Berechtigungen bez. Recherche
        '-------------------------------

        Public Authority_Main_MasterData_Search As Boolean

        ''' <summary>
        ''' The search module has two independent sub-flags, one for main data and one for articles.
        ''' </summary>
        Public Authority_Main_MasterData_Search_Main As Boolean
        Public Authority_Main_MasterData_Search_Article As Boolean

        '####################################################################################################################
        'Berechtigungen bez. Shop
        '-------------------------------

        Public Authority_Main_MasterData_Shop As Boolean
        ''' <summary>
        ''' Customer login and shopping cart are the two shop sub-flags. Either can be True without
        ''' the other.
        ''' </summary>
        Public Authority_Main_MasterData_Shop_CustomerLogin As Boolean
        Public Authority_Main_MasterData_Shop_ShoppingCart As Boolean


        '##########################################################################################################################################################################################################################################################################################################################################################################################################
        'Reportmodul
        '-----------
        Public Authority_Main_Report As Boolean
        ''' <summary>
        ''' The report module splits report and label rights for main data, documents and constants
        ''' into separate flags. A user can hold the label right without the report right, or the
        ''' other way round.
        ''' </summary>
        Public Authority_Main_Report_Main As Boolean
        Public Authority_Main_Report_Label_Main As Boolean
        ''' <summary>
        ''' Action event, document report, dunning letter, provision report, agreement, meeting and
        ''' article booking reports each have their own flag.
        ''' </summary>
        Public Authority_Main_Report_ActionEvent As Boolean
        Public Authority_Main_Report_DocumentReport As Boolean
        Public Authority_Main_Report_Document As Boolean
        Public Authority_Main_Report_LabelDocument As Boolean
        Public Authority_Main_Report_DunningLetter As Boolean
        Public Authority_Main_Report_Constant As Boolean
        Public Authority_Main_Report_Label_Constant As Boolean
        Public Authority_Main_Report_ProvisionReport As Boolean
        Public Authority_Main_Report_MainAgreement As Boolean
        Public Authority_Main_Report_Meeting As Boolean
        Public Authority_Main_Report_ArticleBooking As Boolean
        '##########################################################################################################################################################################################################################################################################################################################################################################################################
        'Texte bzw. Serienbebriefungen
        '-----------------------------
        Public Authority_Main_Textprocessing As Boolean

        'Newsletter ist eine Unterkategorie von Texte bzw. Serienbebriefungen und hat dort entsprechender Definitionen
        Public Authority_Main_Newsletter As Boolean   'Newsletter als eigenständiges Modul mit eigenen Menüstruktur

        '##########################################################################################################################################################################################################################################################################################################################################################################################################
        'Einstellungen
        '-------------
        Public Authority_Main_MainSettings As Boolean

        'Lizenzierung
        Public Authority_Main_MainSettings_Licence As Boolean
        ''' <summary>
        ''' Companion for the licence settings branch.
        ''' </summary>
        Public Authority_Main_MainSettings_Licence_Abstract As clsAuthorityAbstract

        ''' <summary>
        ''' Gate for the licence option flags. AdditionalInfoMain and BankConnection here are
        ''' distinct from the master-data flags with the same suffixes.
        ''' </summary>
        Public Authority_Main_MainSettings_Licence_Option As Boolean
        Public Authority_Main_MainSettings_Licence_Option_AdditionalInfoMain As Boolean
        Public Authority_Main_MainSettings_Licence_Option_BankConnection As Boolean
        Public Authority_Main_MainSettings_Licence_Option_LicenceInfo As Boolean
        ''' <summary>
        ''' Three separate statistic flags: plain, map and shop. Holding one grants neither of the
        ''' others.
        ''' </summary>
        Public Authority_Main_MainSettings_Licence_Option_Statistic As Boolean
        Public Authority_Main_MainSettings_Licence_Option_StatisticMap As Boolean
        Public Authority_Main_MainSettings_Licence_Option_StatisticShop As Boolean
        ''' <summary>
        ''' Article list for licences is independent of the customer ArticleList flag.
        ''' </summary>
        Public Authority_Main_MainSettings_Licence_Option_ArticleList As Boolean

        'Workflow
        Public Authority_Main_MainSettings_Workflow As Boolean
        ''' <summary>
        ''' Companion for the workflow settings branch. It is declared before the option gate,
        ''' unlike the other branches, with no effect on behaviour.
        ''' </summary>
        Public Authority_Main_MainSettings_Workflow_Abstract As clsAuthorityAbstract
        Public Authority_Main_MainSettings_Workflow_Option As Boolean
        ''' <summary>
        ''' Program, account-classification and shop workflows are separate flags. The computer and
        ''' user workflows below are two more.
        ''' </summary>
        Public Authority_Main_MainSettings_Workflow_Option_ProgramWorkflow As Boolean
        Public Authority_Main_MainSettings_Workflow_Option_ProgramFASAccountClassificationWorkflow As Boolean
        Public Authority_Main_MainSettings_Workflow_Option_ProgramShopWorkflow As Boolean
        Public Authority_Main_MainSettings_Workflow_Option_ComputerWorkflow As Boolean
        Public Authority_Main_MainSettings_Workflow_Option_UserWorkflow As Boolean
        ''' <summary>
        ''' The deepest workflow flag, one level below UserWorkflow by name. It is still an
        ''' independent Boolean that callers must check together with its parents.
        ''' </summary>
        Public Authority_Main_MainSettings_Workflow_Option_UserWorkflow_Authority As Boolean

        'Konstanten
        Public Authority_Main_MainSettings_Constant As Boolean

        'Gruppe Konstanten Typen
        Public Authority_Main_MainSettings_Constant_ConstantTypes As Boolean
        ''' <summary>
        ''' Companion for the constant-types group.
        ''' </summary>
        Public Authority_Main_MainSettings_Constant_ConstantTypes_Abstract As clsAuthorityAbstract

        Public Authority_Main_MainSettings_Constant_ConstantTypes_Option As Boolean
        ''' <summary>
        ''' Each constant type has its own flag, from salutation through assortment.
        ''' </summary>
        Public Authority_Main_MainSettings_Constant_ConstantTypes_Option_Salutation As Boolean
        Public Authority_Main_MainSettings_Constant_ConstantTypes_Option_EventType As Boolean
        Public Authority_Main_MainSettings_Constant_ConstantTypes_Option_CommunicationType As Boolean
        Public Authority_Main_MainSettings_Constant_ConstantTypes_Option_ContactPersonType As Boolean
        Public Authority_Main_MainSettings_Constant_ConstantTypes_Option_ProductType As Boolean
        Public Authority_Main_MainSettings_Constant_ConstantTypes_Option_QuantityUnit As Boolean
        Public Authority_Main_MainSettings_Constant_ConstantTypes_Option_MainType As Boolean
        ''' <summary>
        ''' Allowance and the two provision flags below match the customer-side special main-type
        ''' flags by suffix, but they are separate fields.
        ''' </summary>
        Public Authority_Main_MainSettings_Constant_ConstantTypes_Option_MainTypeArticleAllowance As Boolean
        Public Authority_Main_MainSettings_Constant_ConstantTypes_Option_MainTypeArticleProvision_Agency As Boolean
        Public Authority_Main_MainSettings_Constant_ConstantTypes_Option_MainTypeArticleProvision_Agent As Boolean
        Public Authority_Main_MainSettings_Constant_ConstantTypes_Option_Assortment As Boolean

        'Gruppe Konstanten Stammdaten
        Public Authority_Main_MainSettings_ConstantOrganisationGeneral As Boolean
        ''' <summary>
        ''' Companion for the general organisation constants group.
        ''' </summary>
        Public Authority_Main_MainSettings_ConstantOrganisationGeneral_Abstract As clsAuthorityAbstract

        Public Authority_Main_MainSettings_ConstantOrganisationGeneral_Option As Boolean
        ''' <summary>
        ''' Each general organisation constant list has its own flag. This group is the largest of
        ''' the settings option groups.
        ''' </summary>
        Public Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_Department As Boolean
        Public Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_Trade As Boolean
        Public Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_Function As Boolean
        Public Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_Group As Boolean
        Public Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_Stock As Boolean
        Public Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_Selection As Boolean
        Public Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_HolidayGroup As Boolean
        Public Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_PrintBackGroundImage As Boolean
        Public Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_BoilerPlate As Boolean
        Public Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_Tour As Boolean
        Public Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_VariantType As Boolean
        Public Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_Variant As Boolean
        ''' <summary>
        ''' Blacklist and whitelist are two independent flags. Either list can be granted alone.
        ''' </summary>
        Public Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_NewsletterBlackList As Boolean
        Public Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_NewsletterWhiteList As Boolean
        ''' <summary>
        ''' The ticket-type constant flag is separate from the customer ticket right.
        ''' </summary>
        Public Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_TicketType As Boolean
        Public Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_MeansOfProduction As Boolean
        Public Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_WorkSteps As Boolean
        Public Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_Status As Boolean

        ''' <summary>
        ''' Board and process rights are separate from Authority_Main_KanBan and from each other.
        ''' </summary>
        Public Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_KanBanBoard As Boolean
        Public Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_KanBanProcess As Boolean

        'Gruppe Konstanten juristische Belange
        Public Authority_Main_MainSettings_ConstantOrganisationLegitimate As Boolean
        ''' <summary>
        ''' Companion for the legal constants group.
        ''' </summary>
        Public Authority_Main_MainSettings_ConstantOrganisationLegitimate_Abstract As clsAuthorityAbstract

        Public Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option As Boolean
        ''' <summary>
        ''' Conditions, privacy info, company form, imprint, contact, support, withdrawal and
        ''' dispatch info each have their own flag.
        ''' </summary>
        Public Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_StandardBusinessConditions As Boolean
        Public Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_PrivacyInfo As Boolean
        Public Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_Corporationform As Boolean
        Public Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_Imprint As Boolean
        Public Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_ContactInfo As Boolean
        Public Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_SupportInfo As Boolean
        Public Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_RightOfWithdrawal As Boolean
        Public Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_DispatchInfo As Boolean
        Public Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_Text As Boolean
        Public Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_Image As Boolean
        Public Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_ShopStartTemplate As Boolean
        ''' <summary>
        ''' Three external category lists, one flag each, granted independently of the shop start
        ''' template above them.
        ''' </summary>
        Public Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_GoogleShopCategory As Boolean
        Public Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_LadenzeileCategory As Boolean
        Public Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_EbayCategory As Boolean

        'Gruppe Konstanten Organisationstypen
        Public Authority_Main_MainSettings_ConstantOrganisationTypes As Boolean
        ''' <summary>
        ''' Companion for the organisation-type constants group.
        ''' </summary>
        Public Authority_Main_MainSettings_ConstantOrganisationTypes_Abstract As clsAuthorityAbstract

        Public Authority_Main_MainSettings_ConstantOrganisationTypes_Option As Boolean
        ''' <summary>
        ''' Document note and document text are separate flags, and the comment flag follows as a
        ''' third.
        ''' </summary>
        Public Authority_Main_MainSettings_ConstantOrganisationTypes_Option_DocumentNote As Boolean
        Public Authority_Main_MainSettings_ConstantOrganisationTypes_Option_DocumentText As Boolean
        Public Authority_Main_MainSettings_ConstantOrganisationTypes_Option_Comment As Boolean
        Public Authority_Main_MainSettings_ConstantOrganisationTypes_Option_CostCentre As Boolean
        Public Authority_Main_MainSettings_ConstantOrganisationTypes_Option_Container As Boolean
        Public Authority_Main_MainSettings_ConstantOrganisationTypes_Option_DeliveryCondition As Boolean
        Public Authority_Main_MainSettings_ConstantOrganisationTypes_Option_SalesTax As Boolean
        Public Authority_Main_MainSettings_ConstantOrganisationTypes_Option_Project As Boolean
        Public Authority_Main_MainSettings_ConstantOrganisationTypes_Option_Saison As Boolean
        Public Authority_Main_MainSettings_ConstantOrganisationTypes_Option_SalesCharacter As Boolean
        Public Authority_Main_MainSettings_ConstantOrganisationTypes_Option_HelpForSale As Boolean
        Public Authority_Main_MainSettings_ConstantOrganisationTypes_Option_Dispatch As Boolean
        Public Authority_Main_MainSettings_ConstantOrganisationTypes_Option_MaterialGroup As Boolean
        Public Authority_Main_MainSettings_ConstantOrganisationTypes_Option_PaymentPractice As Boolean
        Public Authority_Main_MainSettings_ConstantOrganisationTypes_Option_CustomsTariffNumber As Boolean
        ''' <summary>
        ''' The FAS account constant flag is independent of the FAS account classification workflow
        ''' flag under the workflow settings.
        ''' </summary>
        Public Authority_Main_MainSettings_ConstantOrganisationTypes_Option_FASAccount As Boolean
        Public Authority_Main_MainSettings_ConstantOrganisationTypes_Option_BonusBoilerplate As Boolean

        'Gruppe Konstanten Geo Daten
        Public Authority_Main_MainSettings_ConstantGeoDefault As Boolean
        ''' <summary>
        ''' Companion for the geo-data constants group.
        ''' </summary>
        Public Authority_Main_MainSettings_ConstantGeoDefault_Abstract As clsAuthorityAbstract

        Public Authority_Main_MainSettings_ConstantGeoDefault_Option As Boolean
        Public Authority_Main_MainSettings_ConstantGeoDefault_Option_FederalState As Boolean
        Public Authority_Main_MainSettings_ConstantGeoDefault_Option_Bank As Boolean
        Public Authority_Main_MainSettings_ConstantGeoDefault_Option_State As Boolean
        Public Authority_Main_MainSettings_ConstantGeoDefault_Option_Currency As Boolean
        ''' <summary>
        ''' The four post code flags (city, street, counties, government district) are granted
        ''' independently of each other.
        ''' </summary>
        Public Authority_Main_MainSettings_ConstantGeoDefault_Option_PostCodeCity As Boolean
        Public Authority_Main_MainSettings_ConstantGeoDefault_Option_Language As Boolean
        Public Authority_Main_MainSettings_ConstantGeoDefault_Option_PostCodeStreet As Boolean
        Public Authority_Main_MainSettings_ConstantGeoDefault_Option_PostCodeCounties As Boolean
        Public Authority_Main_MainSettings_ConstantGeoDefault_Option_PostCodeGovernmentDistrict As Boolean

        'Gruppe Konstanten Vorlagen
        Public Authority_Main_MainSettings_ConstantTemplates As Boolean
        ''' <summary>
        ''' Companion for the templates group.
        ''' </summary>
        Public Authority_Main_MainSettings_ConstantTemplates_Abstract As clsAuthorityAbstract

        Public Authority_Main_MainSettings_ConstantTemplates_Option As Boolean
        ''' <summary>
        ''' Mail, event, reminder and memo templates each have their own flag. The reminder template
        ''' flag is unrelated to the per-branch reminder rights.
        ''' </summary>
        Public Authority_Main_MainSettings_ConstantTemplates_Option_Mail As Boolean
        Public Authority_Main_MainSettings_ConstantTemplates_Option_Event As Boolean
        Public Authority_Main_MainSettings_ConstantTemplates_Option_Reminder As Boolean
        Public Authority_Main_MainSettings_ConstantTemplates_Option_Memo As Boolean

        'Konstanten Voip/Cti
        Public Authority_Main_MainSettings_ConstantCti As Boolean
        ''' <summary>
        ''' Companion for the voice and telephony constants group.
        ''' </summary>
        Public Authority_Main_MainSettings_ConstantCti_Abstract As clsAuthorityAbstract

        Public Authority_Main_MainSettings_ConstantCti_Option As Boolean
        ''' <summary>
        ''' Connection, account and phone configuration are three separate flags.
        ''' </summary>
        Public Authority_Main_MainSettings_ConstantCti_Option_VoIP_Connection As Boolean
        Public Authority_Main_MainSettings_ConstantCti_Option_VoIP_Account As Boolean
        Public Authority_Main_MainSettings_ConstantCti_Option_VoIP_PhoneConfig As Boolean
        ''' <summary>
        ''' Sound file, holiday, group and redirection complete the telephony options, each as its
        ''' own Boolean.
        ''' </summary>
        Public Authority_Main_MainSettings_ConstantCti_Option_SoundFile As Boolean
        Public Authority_Main_MainSettings_ConstantCti_Option_Holiday As Boolean
        Public Authority_Main_MainSettings_ConstantCti_Option_Group As Boolean
        Public Authority_Main_MainSettings_ConstantCti_Option_Redirection As Boolean

        '##########################################################################################################################################################################################################################################################################################################################################################################################################
        'System: Hier werden die Systemrechte zusammengefasst
        '-------
        Public Authority_Main_System As Boolean

        'Steuerungsmodule
        Public Authority_Main_System_Control As Boolean
        ''' <summary>
        ''' By name these three flags sit directly under Authority_Main_System, not under
        ''' System_Control, so they can be granted without the control module flag.
        ''' </summary>
        Public Authority_Main_System_RunningProcessing As Boolean 'Anzeigen von Infos/MouseOver bez Steuerausführung bez Hintergrundausführung
        Public Authority_Main_System_RunningChanges As Boolean    'Anzeigen von Infos bez Anpassungen des Steuerungspiels
        Public Authority_Main_System_RunningDelete As Boolean     'Löschen/Dekativieren von Steuerungsdurchläufen

        'Schnittstellen
        Public Authority_Main_System_Interface As Boolean

        'Datenadministration

        Public Authority_Main_System_DataAdministration As Boolean

        'More
        Public Authority_Main_System_MORE As Boolean

        '##########################################################################################################################################################################################################################################################################################################################################################################################################
        Public Authority_Main_KanBan As Boolean

        '##########################################################################################################################################################################################################################################################################################################################################################################################################
        'Berechtigung und Freigabe zum Kalender
        '--------------------------------------
        Public Authority_Main_Calendar As Boolean

        ''' <summary>
        ''' Each calendar area pairs its own Boolean with its own companion. No calendar companion
        ''' is shared.
        ''' </summary>
        Public Authority_Main_Calendar_Meeting As Boolean
        Public Authority_Main_Calendar_Meeting_Abstract As clsAuthorityAbstract

        ''' <summary>
        ''' Request and confirm are separate rights with separate companions, so a user can be
        ''' allowed to request holidays without confirming them.
        ''' </summary>
        Public Authority_Main_Calendar_HolidayRequest As Boolean
        Public Authority_Main_Calendar_HolidayRequest_Abstract As clsAuthorityAbstract

        Public Authority_Main_Calendar_HolidayConfirm As Boolean
        Public Authority_Main_Calendar_HolidayConfirm_Abstract As clsAuthorityAbstract

        ''' <summary>
        ''' Illness entry is independent of both holiday rights.
        ''' </summary>
        Public Authority_Main_Calendar_IllEntry As Boolean
        Public Authority_Main_Calendar_IllEntry_Abstract As clsAuthorityAbstract

        '##########################################################################################################################################################################################################################################################################################################################################################################################################
        'Export
        '------
        Public Authority_Main_Export As Boolean

        ''' <summary>
        ''' Preview has its own flag beside the per-format flags below, so viewing can be allowed
        ''' without any file export.
        ''' </summary>
        Public Authority_Main_Export_Preview As Boolean
        ''' <summary>
        ''' One Boolean per output format. Checking whether a format is allowed means reading that
        ''' format's own field, and a new format needs a new field here.
        ''' </summary>
        Public Authority_Main_Export_PDF As Boolean
        Public Authority_Main_Export_XHTML As Boolean
        Public Authority_Main_Export_MultiMimeHTML As Boolean
        Public Authority_Main_Export_XLS As Boolean
        Public Authority_Main_Export_DOC As Boolean
        Public Authority_Main_Export_RTF As Boolean
        Public Authority_Main_Export_XPS As Boolean
        Public Authority_Main_Export_MultiTIFF As Boolean
        ''' <summary>
        ''' TIFF and MultiTIFF are independent flags, so single-page and multi-page output can be
        ''' granted separately.
        ''' </summary>
        Public Authority_Main_Export_TIFF As Boolean
        Public Authority_Main_Export_PNG As Boolean
        Public Authority_Main_Export_JPEG As Boolean
        Public Authority_Main_Export_BMP As Boolean
        Public Authority_Main_Export_EMF As Boolean
        Public Authority_Main_Export_Dat As Boolean
        ''' <summary>
        ''' HTML and HTMLMobile are distinct from XHTML and MultiMimeHTML above. All four are
        ''' granted one by one.
        ''' </summary>
        Public Authority_Main_Export_HTML As Boolean
        Public Authority_Main_Export_HTMLMobile As Boolean
        Public Authority_Main_Export_TTY As Boolean
        Public Authority_Main_Export_TXT As Boolean
        ''' <summary>
        ''' The last export format flag. Text-like outputs (TTY, TXT, XML, Dat) each have their own
        ''' field.
        ''' </summary>
        Public Authority_Main_Export_XML As Boolean

    End Class

End Class
