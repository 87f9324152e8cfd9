Imports JalraTor.[Shared].SharedRessources
Imports JalraTor.[Shared].SharedStructure

Partial Public Class CSStructure


    Partial Public Class clsWorkflowUserAuthority
        Implements ICloneable

#Region "Methods"

#Region "Clone"

        ''' <summary>
        ''' Builds a new clsWorkflowUserAuthority and copies every right across one assignment
        ''' at a time, so a rights profile can be duplicated and then edited without touching
        ''' the source. The return type is Object because ICloneable requires it, so callers
        ''' have to cast the result back to CSStructure.clsWorkflowUserAuthority. Any property
        ''' on the class that has no line here keeps, in the copy, whatever the parameterless
        ''' constructor gives it. That means every new right added to the class also needs its
        ''' own assignment in this method, or duplicated profiles will silently differ from
        ''' their source.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone


            ' The copy starts from the parameterless constructor. Every right side below reads
            ' from Me and never from the new object, so no assignment depends on a value set
            ' by an earlier one.
            Dim newclsWorkflowUserAuthority As CSStructure.clsWorkflowUserAuthority
            ' The new object is held in a variable of the concrete class rather than Object, so
            ' every property name below is resolved against clsWorkflowUserAuthority at compile
            ' time. Only the final Return widens it to the Object that ICloneable asks for. The
            ' method writes only to this new object and reads only from Me. If a later line
            ' throws, the source is left as it was and the half-filled copy is simply dropped.
            newclsWorkflowUserAuthority = New CSStructure.clsWorkflowUserAuthority

            'Grunddaten
            newclsWorkflowUserAuthority.IdKey = Me.IdKey
            ' IdKey and MainIdKey are taken over unchanged, so the copy still carries the
            ' identity of the original. Code that stores or looks up profiles by these keys
            ' will treat both as the same record until the caller gives the copy keys of its
            ' own.
            newclsWorkflowUserAuthority.MainIdKey = Me.MainIdKey

            'Berechtigungsbaum
            newclsWorkflowUserAuthority.Authority_Main_MasterData = Me.Authority_Main_MasterData
            ' Parent flags and their child flags are copied exactly as the source holds them,
            ' and nothing here checks one against the other. A source whose children disagree
            ' with their parent yields a copy with the same mismatch.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer = Me.Authority_Main_MasterData_Customer
            ' Clone is called on the source member, so this member must be set on the original
            ' before this method runs. The same holds for every other line below that ends in
            ' .Clone. The copy then holds the object that Clone returns rather than the
            ' original's instance, so changes made to it through the copy stay apart from the
            ' source as far as that Clone separates its data.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Abstract = Me.Authority_Main_MasterData_Customer_Abstract.Clone
            ' The Option flags for customers are plain per-tab rights. They are copied one for
            ' one with no dependency on each other, so their order here only follows the
            ' grouping of the rights tree.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Option = Me.Authority_Main_MasterData_Customer_Option
            ' AddressVisitor through AddressContactPerson are the four address tabs. The
            ' distributor, agent, association, user and producer branches below repeat the same
            ' four names, each under its own prefix. Copying one branch never touches the
            ' same-named tab of another branch. A source that shows customer shipping addresses
            ' but hides distributor shipping addresses keeps that split in the copy.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Option_AddressVisitor = Me.Authority_Main_MasterData_Customer_Option_AddressVisitor
            ' The billing address right is a separate member from the visitor address right.
            ' Granting one in the source implies nothing about the other here, because each line
            ' reads only its own member of Me.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Option_AddressBilling = Me.Authority_Main_MasterData_Customer_Option_AddressBilling
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Option_AddressShipping = Me.Authority_Main_MasterData_Customer_Option_AddressShipping
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Option_AddressContactPerson = Me.Authority_Main_MasterData_Customer_Option_AddressContactPerson
            ' AdditionalInfoMain is the general info tab, and every master data branch with
            ' address tabs carries one under its own prefix. The customer-specific tab is
            ' AdditionalInfoCustomer, two lines further down. Both are copied, so the copy keeps
            ' the general tab and the customer-specific tab independent of each other, exactly as
            ' the source holds them.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Option_AdditionalInfoMain = Me.Authority_Main_MasterData_Customer_Option_AdditionalInfoMain
            ' BankConnection appears under customers, distributors, agents, associations, users,
            ' producers and the licence settings. Each of those is its own member, and this line
            ' copies only the customer one.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Option_BankConnection = Me.Authority_Main_MasterData_Customer_Option_BankConnection
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Option_AdditionalInfoCustomer = Me.Authority_Main_MasterData_Customer_Option_AdditionalInfoCustomer
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Option_AdditionalInfoBilling = Me.Authority_Main_MasterData_Customer_Option_AdditionalInfoBilling
            ' The three CustomerSub rights cover the customer's links to distributors, agents and
            ' associations. They sit next to each other here but nothing ties them together. A
            ' source that grants only CustomerSubAgent yields a copy that grants only that one of
            ' the three.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Option_CustomerSubDistributor = Me.Authority_Main_MasterData_Customer_Option_CustomerSubDistributor
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Option_CustomerSubAgent = Me.Authority_Main_MasterData_Customer_Option_CustomerSubAgent
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Option_CustomerSubAssociation = Me.Authority_Main_MasterData_Customer_Option_CustomerSubAssociation
            ' SubObject is the customer-side right for objects. The object branch further down has
            ' its own parent value and its own cloned abstract, and neither is derived from this
            ' line.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Option_SubObject = Me.Authority_Main_MasterData_Customer_Option_SubObject
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Option_Image = Me.Authority_Main_MasterData_Customer_Option_Image
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Option_Paper = Me.Authority_Main_MasterData_Customer_Option_Paper
            ' Statistic is copied once per branch. This customer value and the later distributor,
            ' agent, association, object, article and licence Statistic values are unrelated
            ' members, so each copy matches its source branch by branch.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Option_Statistic = Me.Authority_Main_MasterData_Customer_Option_Statistic
            ' MainAgreement here is the customer tab. The report block holds a separate
            ' Authority_Main_Report_MainAgreement, so a copy can allow the tab but not the report,
            ' or the reverse, exactly when the source does.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Option_MainAgreement = Me.Authority_Main_MasterData_Customer_Option_MainAgreement
            ' DocumentHistory exists both here and in the distributor branch as two separate
            ' members. Each branch copies only its own.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Option_DocumentHistory = Me.Authority_Main_MasterData_Customer_Option_DocumentHistory
            ' Order output is split into CommercialAgency and Billing, and each is a separate
            ' right. A copy grants one without the other exactly when the source does.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Option_OrderOutput_CommercialAgency = Me.Authority_Main_MasterData_Customer_Option_OrderOutput_CommercialAgency
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Option_OrderOutput_Billing = Me.Authority_Main_MasterData_Customer_Option_OrderOutput_Billing
            ' The account statement right is independent of the two order output rights just above
            ' it. A source that may see statements but not order output keeps that combination in
            ' the copy.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Option_AccountStatement = Me.Authority_Main_MasterData_Customer_Option_AccountStatement
            ' MainNotice, MainInfo and MainPopUp form a trio that recurs in the distributor,
            ' agent, association, user, producer and object branches. Every occurrence is a
            ' separate member under its own prefix, and each is read from Me on its own line.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Option_MainNotice = Me.Authority_Main_MasterData_Customer_Option_MainNotice
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Option_MainInfo = Me.Authority_Main_MasterData_Customer_Option_MainInfo
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Option_MainPopUp = Me.Authority_Main_MasterData_Customer_Option_MainPopUp
            ' BriefCase recurs in every master data branch that has option tabs. This line handles
            ' the customer branch only.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Option_BriefCase = Me.Authority_Main_MasterData_Customer_Option_BriefCase
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Option_HelpForSale = Me.Authority_Main_MasterData_Customer_Option_HelpForSale
            ' Model and ArticleList are tabs inside the customer record. The article branch
            ' further down holds its own parent value and option tabs, and nothing there is read
            ' from these two.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Option_Model = Me.Authority_Main_MasterData_Customer_Option_Model
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Option_ArticleList = Me.Authority_Main_MasterData_Customer_Option_ArticleList
            ' SpecialCondition and SpecialMainTypeArticleDiscount are separate customer rights.
            ' The constant types block in the main settings has its own MainTypeArticleAllowance
            ' and MainTypeArticleProvision values for the lookup lists, which are also copied
            ' independently of these.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Option_SpecialCondition = Me.Authority_Main_MasterData_Customer_Option_SpecialCondition
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Option_SpecialMainTypeArticleDiscount = Me.Authority_Main_MasterData_Customer_Option_SpecialMainTypeArticleDiscount
            ' Provision rights for Agency and Agent are two independent values, copied each as
            ' it stands.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Option_SpecialMainTypeArticleProvision_Agency = Me.Authority_Main_MasterData_Customer_Option_SpecialMainTypeArticleProvision_Agency
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Option_SpecialMainTypeArticleProvision_Agent = Me.Authority_Main_MasterData_Customer_Option_SpecialMainTypeArticleProvision_Agent
            ' MainStatus is the last customer option copied. The Status value under the general
            ' organisation constants is a different member and is copied there.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Option_MainStatus = Me.Authority_Main_MasterData_Customer_Option_MainStatus


            ' The Other branch holds the follow-on records of a customer. Each kind pairs its
            ' own flag with a cloned _Abstract, so the copy's abstract for events, reminders,
            ' documents, receipts and tickets is a separate object per kind.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Other = Me.Authority_Main_MasterData_Customer_Other
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Other_Event = Me.Authority_Main_MasterData_Customer_Other_Event
            ' The event abstract is produced by calling Clone on Me's member rather than by
            ' constructing a fresh object. The copy's abstract therefore carries over whatever the
            ' source abstract holds, as far as that Clone reproduces it.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Other_Event_Abstract = Me.Authority_Main_MasterData_Customer_Other_Event_Abstract.Clone
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Other_Reminder = Me.Authority_Main_MasterData_Customer_Other_Reminder
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Other_Reminder_Abstract = Me.Authority_Main_MasterData_Customer_Other_Reminder_Abstract.Clone
            ' History has no abstract line of its own, unlike the Event and Reminder rights above
            ' it. Only its value is copied.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Other_History = Me.Authority_Main_MasterData_Customer_Other_History

            ' Document rights are split per document kind: offering, order, delivery, bill and
            ' credit. Each kind has its own cloned abstract, and the billing block below
            ' repeats the same five kinds for the billing side.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Other_DocumentCommercialAgency = Me.Authority_Main_MasterData_Customer_Other_DocumentCommercialAgency
            ' All five CommercialAgency abstracts call Clone, so each must be set on Me. For
            ' example, if Me holds Nothing in the Delivery abstract, the Offering and Order lines
            ' have already run. The Delivery call then raises a NullReferenceException, and the
            ' caller gets that exception instead of a copy.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Other_DocumentCommercialAgency_Abstract_Offering = Me.Authority_Main_MasterData_Customer_Other_DocumentCommercialAgency_Abstract_Offering.Clone
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Other_DocumentCommercialAgency_Abstract_Order = Me.Authority_Main_MasterData_Customer_Other_DocumentCommercialAgency_Abstract_Order.Clone
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Other_DocumentCommercialAgency_Abstract_Delivery = Me.Authority_Main_MasterData_Customer_Other_DocumentCommercialAgency_Abstract_Delivery.Clone
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Other_DocumentCommercialAgency_Abstract_Bill = Me.Authority_Main_MasterData_Customer_Other_DocumentCommercialAgency_Abstract_Bill.Clone
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Other_DocumentCommercialAgency_Abstract_Credit = Me.Authority_Main_MasterData_Customer_Other_DocumentCommercialAgency_Abstract_Credit.Clone

            ' DocumentBilling is a parent value separate from DocumentCommercialAgency. The copy
            ' grants billing documents while denying commercial agency documents, or the reverse,
            ' exactly when the source does.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Other_DocumentBilling = Me.Authority_Main_MasterData_Customer_Other_DocumentBilling
            ' The billing abstracts are members distinct from the CommercialAgency abstracts of
            ' the same kind names. Cloning the billing Offering abstract here does not involve the
            ' CommercialAgency Offering abstract above.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Other_DocumentBilling_Abstract_Offering = Me.Authority_Main_MasterData_Customer_Other_DocumentBilling_Abstract_Offering.Clone
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Other_DocumentBilling_Abstract_Order = Me.Authority_Main_MasterData_Customer_Other_DocumentBilling_Abstract_Order.Clone
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Other_DocumentBilling_Abstract_Delivery = Me.Authority_Main_MasterData_Customer_Other_DocumentBilling_Abstract_Delivery.Clone
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Other_DocumentBilling_Abstract_Bill = Me.Authority_Main_MasterData_Customer_Other_DocumentBilling_Abstract_Bill.Clone
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Other_DocumentBilling_Abstract_Credit = Me.Authority_Main_MasterData_Customer_Other_DocumentBilling_Abstract_Credit.Clone

            ' The payment receipt right, its cloned abstract and the release permission are
            ' three separate members. A copy keeps release permission only if the source had
            ' it set.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Other_DocumentPaymentReceipt = Me.Authority_Main_MasterData_Customer_Other_DocumentPaymentReceipt
            ' The receipt abstract is cloned, so the same non-Nothing requirement holds for it as
            ' for the document abstracts above. The release permission on the next line is a plain
            ' assignment.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Other_DocumentPaymentReceipt_Abstract = Me.Authority_Main_MasterData_Customer_Other_DocumentPaymentReceipt_Abstract.Clone
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Other_DocumentPaymentReceipt_ReleaseAllowed = Me.Authority_Main_MasterData_Customer_Other_DocumentPaymentReceipt_ReleaseAllowed

            ' The ticket right ends the customer Other group. Its abstract is cloned like the
            ' others, so Me must hold an object there for this method to reach the distributor
            ' branch.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Other_Ticket = Me.Authority_Main_MasterData_Customer_Other_Ticket
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Customer_Other_Ticket_Abstract = Me.Authority_Main_MasterData_Customer_Other_Ticket_Abstract.Clone

            ' The distributor branch follows the same layout as the customer branch: a parent
            ' flag, a cloned abstract, an Option flag and one flag per option tab.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Distributor = Me.Authority_Main_MasterData_Distributor
            ' The distributor abstract is cloned on the second line of the branch. A source with
            ' no distributor abstract stops the method here, after the whole customer branch has
            ' already been copied into the discarded object.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Distributor_Abstract = Me.Authority_Main_MasterData_Distributor_Abstract.Clone
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Distributor_Option = Me.Authority_Main_MasterData_Distributor_Option
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Distributor_Option_AddressVisitor = Me.Authority_Main_MasterData_Distributor_Option_AddressVisitor
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Distributor_Option_AddressBilling = Me.Authority_Main_MasterData_Distributor_Option_AddressBilling
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Distributor_Option_AddressShipping = Me.Authority_Main_MasterData_Distributor_Option_AddressShipping
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Distributor_Option_AddressContactPerson = Me.Authority_Main_MasterData_Distributor_Option_AddressContactPerson
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Distributor_Option_AdditionalInfoMain = Me.Authority_Main_MasterData_Distributor_Option_AdditionalInfoMain
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Distributor_Option_BankConnection = Me.Authority_Main_MasterData_Distributor_Option_BankConnection
            ' AdditionalInfoDistributor plays the same role for distributors that
            ' AdditionalInfoCustomer plays for customers. It is a separate member, and the general
            ' AdditionalInfoMain tab two lines above is copied on its own.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Distributor_Option_AdditionalInfoDistributor = Me.Authority_Main_MasterData_Distributor_Option_AdditionalInfoDistributor
            ' SalesPlan, the provision info and the sub provision and sub allowance rights
            ' exist only for distributors in this method. Agents have a single SubProvision
            ' right further down.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Distributor_Option_SalesPlan = Me.Authority_Main_MasterData_Distributor_Option_SalesPlan
            ' The distributor's AdditionalInfoBilling is its own member, apart from the customer
            ' member of the same suffix.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Distributor_Option_AdditionalInfoBilling = Me.Authority_Main_MasterData_Distributor_Option_AdditionalInfoBilling
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Distributor_Option_ProvisionInfoDistributor = Me.Authority_Main_MasterData_Distributor_Option_ProvisionInfoDistributor
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Distributor_Option_SubProvisionDistributor = Me.Authority_Main_MasterData_Distributor_Option_SubProvisionDistributor
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Distributor_Option_SubAllowanceDistributor = Me.Authority_Main_MasterData_Distributor_Option_SubAllowanceDistributor
            ' Image and Paper are copied as a pair in most branches, but each is its own member. A
            ' source that allows images but not papers for distributors gives a copy with the same
            ' split.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Distributor_Option_Image = Me.Authority_Main_MasterData_Distributor_Option_Image
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Distributor_Option_Paper = Me.Authority_Main_MasterData_Distributor_Option_Paper
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Distributor_Option_MainNotice = Me.Authority_Main_MasterData_Distributor_Option_MainNotice
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Distributor_Option_MainInfo = Me.Authority_Main_MasterData_Distributor_Option_MainInfo
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Distributor_Option_MainPopUp = Me.Authority_Main_MasterData_Distributor_Option_MainPopUp
            ' MainReliability and MainGeneralPriceInformation are copied only for distributors in
            ' this method. No other branch has a line reading a value of these names.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Distributor_Option_MainReliability = Me.Authority_Main_MasterData_Distributor_Option_MainReliability
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Distributor_Option_MainGeneralPriceInformation = Me.Authority_Main_MasterData_Distributor_Option_MainGeneralPriceInformation
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Distributor_Option_BriefCase = Me.Authority_Main_MasterData_Distributor_Option_BriefCase
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Distributor_Option_Statistic = Me.Authority_Main_MasterData_Distributor_Option_Statistic
            ' Distributors carry the customer list and three diff list rights, including
            ' AgentDiffListDistributor. The agent branch below copies the customer list and the
            ' first two diff lists, while the association branch copies all four again. Each of
            ' these is a separate member per branch.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Distributor_Option_CustomerList = Me.Authority_Main_MasterData_Distributor_Option_CustomerList
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Distributor_Option_CustomerDiffListMaterialGroup = Me.Authority_Main_MasterData_Distributor_Option_CustomerDiffListMaterialGroup
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Distributor_Option_CustomerDiffListDistributor = Me.Authority_Main_MasterData_Distributor_Option_CustomerDiffListDistributor
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Distributor_Option_AgentDiffListDistributor = Me.Authority_Main_MasterData_Distributor_Option_AgentDiffListDistributor
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Distributor_Option_DocumentHistory = Me.Authority_Main_MasterData_Distributor_Option_DocumentHistory
            ' MORE is followed by MOREText, MOREArea and MOREAssortment. All four are separate
            ' members, and the copy takes each as it stands. The system block at the end has its
            ' own Authority_Main_System_MORE, which is unrelated to these.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Distributor_Option_MORE = Me.Authority_Main_MasterData_Distributor_Option_MORE
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Distributor_Option_MOREText = Me.Authority_Main_MasterData_Distributor_Option_MOREText
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Distributor_Option_MOREArea = Me.Authority_Main_MasterData_Distributor_Option_MOREArea
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Distributor_Option_MOREAssortment = Me.Authority_Main_MasterData_Distributor_Option_MOREAssortment

            ' The Other branch for distributors covers billing documents and inward goods
            ' movement.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Distributor_Other = Me.Authority_Main_MasterData_Distributor_Other
            ' This DocumentBilling value belongs to the distributor branch and is a separate
            ' member from the customer DocumentBilling value copied earlier.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Distributor_Other_DocumentBilling = Me.Authority_Main_MasterData_Distributor_Other_DocumentBilling
            ' The Request and Booking abstracts are assigned straight from Me, with no Clone call.
            ' Because no member is called on the source value, a source holding Nothing here
            ' passes Nothing through without an exception. The copy receives the same value the
            ' source property returns, not the result of a Clone.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Distributor_Other_DocumentBilling_Abstract_Request = Me.Authority_Main_MasterData_Distributor_Other_DocumentBilling_Abstract_Request
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Distributor_Other_DocumentBilling_Abstract_Booking = Me.Authority_Main_MasterData_Distributor_Other_DocumentBilling_Abstract_Booking
            ' The inward goods movement right is a plain assignment, but its abstract on the next
            ' line is cloned. Me must therefore hold an object in that abstract, unlike the
            ' Request and Booking values just above.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Distributor_Other_InwardGoodsMovement = Me.Authority_Main_MasterData_Distributor_Other_InwardGoodsMovement
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Distributor_Other_InwardGoodsMovement_Abstract = Me.Authority_Main_MasterData_Distributor_Other_InwardGoodsMovement_Abstract.Clone

            ' The agent branch copies its parent flag, its cloned abstract and its option
            ' flags in the same way as the branches above.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Agent = Me.Authority_Main_MasterData_Agent
            ' The agent abstract is cloned, so the agent branch also needs its abstract set on the
            ' source before the method can reach the agent option tabs.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Agent_Abstract = Me.Authority_Main_MasterData_Agent_Abstract.Clone
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Agent_Option = Me.Authority_Main_MasterData_Agent_Option
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Agent_Option_AddressVisitor = Me.Authority_Main_MasterData_Agent_Option_AddressVisitor
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Agent_Option_AddressBilling = Me.Authority_Main_MasterData_Agent_Option_AddressBilling
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Agent_Option_AddressShipping = Me.Authority_Main_MasterData_Agent_Option_AddressShipping
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Agent_Option_AddressContactPerson = Me.Authority_Main_MasterData_Agent_Option_AddressContactPerson
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Agent_Option_AdditionalInfoMain = Me.Authority_Main_MasterData_Agent_Option_AdditionalInfoMain
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Agent_Option_BankConnection = Me.Authority_Main_MasterData_Agent_Option_BankConnection
            ' AdditionalInfoAgent is the agent-specific info tab. It follows the same slot in the
            ' layout as AdditionalInfoCustomer and AdditionalInfoDistributor but is its own
            ' member.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Agent_Option_AdditionalInfoAgent = Me.Authority_Main_MasterData_Agent_Option_AdditionalInfoAgent
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Agent_Option_SubProvision = Me.Authority_Main_MasterData_Agent_Option_SubProvision
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Agent_Option_Image = Me.Authority_Main_MasterData_Agent_Option_Image
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Agent_Option_Paper = Me.Authority_Main_MasterData_Agent_Option_Paper
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Agent_Option_MainNotice = Me.Authority_Main_MasterData_Agent_Option_MainNotice
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Agent_Option_MainInfo = Me.Authority_Main_MasterData_Agent_Option_MainInfo
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Agent_Option_MainPopUp = Me.Authority_Main_MasterData_Agent_Option_MainPopUp
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Agent_Option_BriefCase = Me.Authority_Main_MasterData_Agent_Option_BriefCase
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Agent_Option_Statistic = Me.Authority_Main_MasterData_Agent_Option_Statistic
            ' The agent branch carries the customer list and two diff list rights. These are
            ' separate members from the identically suffixed distributor and association rights.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Agent_Option_CustomerList = Me.Authority_Main_MasterData_Agent_Option_CustomerList
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Agent_Option_CustomerDiffListMaterialGroup = Me.Authority_Main_MasterData_Agent_Option_CustomerDiffListMaterialGroup
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Agent_Option_CustomerDiffListDistributor = Me.Authority_Main_MasterData_Agent_Option_CustomerDiffListDistributor

            ' The association branch follows the same pattern and carries the same list tabs
            ' as the distributor branch.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Association = Me.Authority_Main_MasterData_Association
            ' The association abstract is cloned, so the non-Nothing requirement applies here as
            ' it does for every other abstract copied with Clone.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Association_Abstract = Me.Authority_Main_MasterData_Association_Abstract.Clone
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Association_Option = Me.Authority_Main_MasterData_Association_Option
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Association_Option_AddressVisitor = Me.Authority_Main_MasterData_Association_Option_AddressVisitor
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Association_Option_AddressBilling = Me.Authority_Main_MasterData_Association_Option_AddressBilling
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Association_Option_AddressShipping = Me.Authority_Main_MasterData_Association_Option_AddressShipping
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Association_Option_AddressContactPerson = Me.Authority_Main_MasterData_Association_Option_AddressContactPerson
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Association_Option_AdditionalInfoMain = Me.Authority_Main_MasterData_Association_Option_AdditionalInfoMain
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Association_Option_BankConnection = Me.Authority_Main_MasterData_Association_Option_BankConnection
            ' AdditionalInfoAssociation is the association-specific info tab, copied independently
            ' of the general AdditionalInfoMain tab two lines above.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Association_Option_AdditionalInfoAssociation = Me.Authority_Main_MasterData_Association_Option_AdditionalInfoAssociation
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Association_Option_Image = Me.Authority_Main_MasterData_Association_Option_Image
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Association_Option_Paper = Me.Authority_Main_MasterData_Association_Option_Paper
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Association_Option_MainNotice = Me.Authority_Main_MasterData_Association_Option_MainNotice
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Association_Option_MainInfo = Me.Authority_Main_MasterData_Association_Option_MainInfo
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Association_Option_MainPopUp = Me.Authority_Main_MasterData_Association_Option_MainPopUp
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Association_Option_BriefCase = Me.Authority_Main_MasterData_Association_Option_BriefCase
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Association_Option_Statistic = Me.Authority_Main_MasterData_Association_Option_Statistic
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Association_Option_CustomerList = Me.Authority_Main_MasterData_Association_Option_CustomerList
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Association_Option_CustomerDiffListMaterialGroup = Me.Authority_Main_MasterData_Association_Option_CustomerDiffListMaterialGroup
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Association_Option_CustomerDiffListDistributor = Me.Authority_Main_MasterData_Association_Option_CustomerDiffListDistributor
            ' AgentDiffListDistributor closes the association branch. It is the association's own
            ' member, copied apart from the distributor member of the same suffix.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Association_Option_AgentDiffListDistributor = Me.Authority_Main_MasterData_Association_Option_AgentDiffListDistributor

            ' Apart from its option tabs, the user branch carries three visibility limits.
            ' They are copied as they stand, so a duplicated profile is limited in the same
            ' way as its source.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_User = Me.Authority_Main_MasterData_User
            ' Show_OnlyOwn and Show_OnlyOwnGroup are two members. Nothing here requires them to
            ' agree or keeps one from excluding the other, so a source with both set yields a copy
            ' with both set.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_User_Show_OnlyOwn = Me.Authority_Main_MasterData_User_Show_OnlyOwn
            newclsWorkflowUserAuthority.Authority_Main_MasterData_User_Show_OnlyOwnGroup = Me.Authority_Main_MasterData_User_Show_OnlyOwnGroup
            newclsWorkflowUserAuthority.Authority_Main_MasterData_User_Show_NoCommission = Me.Authority_Main_MasterData_User_Show_NoCommission
            ' The user abstract is cloned after the visibility limits. The order does not
            ' matter, because neither side of any assignment reads the new object.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_User_Abstract = Me.Authority_Main_MasterData_User_Abstract.Clone
            ' The user Option value and the tabs below follow the same address and info layout as
            ' the other branches. AdditionalInfoUser is the user-specific info tab.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_User_Option = Me.Authority_Main_MasterData_User_Option
            newclsWorkflowUserAuthority.Authority_Main_MasterData_User_Option_AddressVisitor = Me.Authority_Main_MasterData_User_Option_AddressVisitor
            newclsWorkflowUserAuthority.Authority_Main_MasterData_User_Option_AddressBilling = Me.Authority_Main_MasterData_User_Option_AddressBilling
            newclsWorkflowUserAuthority.Authority_Main_MasterData_User_Option_AddressShipping = Me.Authority_Main_MasterData_User_Option_AddressShipping
            newclsWorkflowUserAuthority.Authority_Main_MasterData_User_Option_AddressContactPerson = Me.Authority_Main_MasterData_User_Option_AddressContactPerson
            newclsWorkflowUserAuthority.Authority_Main_MasterData_User_Option_AdditionalInfoMain = Me.Authority_Main_MasterData_User_Option_AdditionalInfoMain
            newclsWorkflowUserAuthority.Authority_Main_MasterData_User_Option_BankConnection = Me.Authority_Main_MasterData_User_Option_BankConnection
            newclsWorkflowUserAuthority.Authority_Main_MasterData_User_Option_AdditionalInfoUser = Me.Authority_Main_MasterData_User_Option_AdditionalInfoUser
            ' EmploymentInfo and ResponsibleArticleType appear only in the user branch.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_User_Option_EmploymentInfo = Me.Authority_Main_MasterData_User_Option_EmploymentInfo
            newclsWorkflowUserAuthority.Authority_Main_MasterData_User_Option_ResponsibleArticleType = Me.Authority_Main_MasterData_User_Option_ResponsibleArticleType
            ' The user Image and Paper tabs are members of their own, apart from those of the same
            ' names in the other branches.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_User_Option_Image = Me.Authority_Main_MasterData_User_Option_Image
            newclsWorkflowUserAuthority.Authority_Main_MasterData_User_Option_Paper = Me.Authority_Main_MasterData_User_Option_Paper
            newclsWorkflowUserAuthority.Authority_Main_MasterData_User_Option_MainNotice = Me.Authority_Main_MasterData_User_Option_MainNotice
            newclsWorkflowUserAuthority.Authority_Main_MasterData_User_Option_MainInfo = Me.Authority_Main_MasterData_User_Option_MainInfo
            ' MainPopup is spelled with a lower-case p here, unlike the other branches. Visual
            ' Basic identifiers are case-insensitive, so the spelling has no effect on which
            ' member is read or written.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_User_Option_MainPopup = Me.Authority_Main_MasterData_User_Option_MainPopup
            newclsWorkflowUserAuthority.Authority_Main_MasterData_User_Option_BriefCase = Me.Authority_Main_MasterData_User_Option_BriefCase

            ' The producer branch copies its parent flag, its cloned abstract and its option
            ' tabs in the same pattern as the other master data branches.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Producer = Me.Authority_Main_MasterData_Producer
            ' The producer abstract is cloned, and the same requirement on the source applies.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Producer_Abstract = Me.Authority_Main_MasterData_Producer_Abstract.Clone
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Producer_Option = Me.Authority_Main_MasterData_Producer_Option
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Producer_Option_AddressVisitor = Me.Authority_Main_MasterData_Producer_Option_AddressVisitor
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Producer_Option_AddressBilling = Me.Authority_Main_MasterData_Producer_Option_AddressBilling
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Producer_Option_AddressShipping = Me.Authority_Main_MasterData_Producer_Option_AddressShipping
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Producer_Option_AddressContactPerson = Me.Authority_Main_MasterData_Producer_Option_AddressContactPerson
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Producer_Option_AdditionalInfoMain = Me.Authority_Main_MasterData_Producer_Option_AdditionalInfoMain
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Producer_Option_BankConnection = Me.Authority_Main_MasterData_Producer_Option_BankConnection
            ' AdditionalInfoProducer is the producer-specific info tab, copied independently of
            ' AdditionalInfoMain.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Producer_Option_AdditionalInfoProducer = Me.Authority_Main_MasterData_Producer_Option_AdditionalInfoProducer
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Producer_Option_Image = Me.Authority_Main_MasterData_Producer_Option_Image
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Producer_Option_Paper = Me.Authority_Main_MasterData_Producer_Option_Paper
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Producer_Option_MainNotice = Me.Authority_Main_MasterData_Producer_Option_MainNotice
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Producer_Option_MainInfo = Me.Authority_Main_MasterData_Producer_Option_MainInfo
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Producer_Option_MainPopUp = Me.Authority_Main_MasterData_Producer_Option_MainPopUp
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Producer_Option_BriefCase = Me.Authority_Main_MasterData_Producer_Option_BriefCase

            ' The object branch mixes option tabs with list rights for customers, documents
            ' and events. It ends with a reminder right that has its own cloned abstract.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Object = Me.Authority_Main_MasterData_Object
            ' The object abstract is cloned. The object branch also clones a second abstract for
            ' its reminder right at its end, so Me must hold objects in both.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Object_Abstract = Me.Authority_Main_MasterData_Object_Abstract.Clone
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Object_Option = Me.Authority_Main_MasterData_Object_Option
            ' AdditionalInfoObject is the parent of the Distribution Show and Edit values that
            ' follow. They are copied after it, but nothing here makes their values depend on it.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Object_Option_AdditionalInfoObject = Me.Authority_Main_MasterData_Object_Option_AdditionalInfoObject
            ' Show and Edit for the distribution info are two independent values under
            ' AdditionalInfoObject. Each is copied as it stands.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Object_Option_AdditionalInfoObject_Distribution_Show = Me.Authority_Main_MasterData_Object_Option_AdditionalInfoObject_Distribution_Show
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Object_Option_AdditionalInfoObject_Distribution_Edit = Me.Authority_Main_MasterData_Object_Option_AdditionalInfoObject_Distribution_Edit
            ' The object branch copies only the visitor address tab. It has no billing, shipping
            ' or contact person lines, so those tabs of the other branches do not carry over to
            ' objects.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Object_Option_AddressVisitor = Me.Authority_Main_MasterData_Object_Option_AddressVisitor
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Object_Option_Statistic = Me.Authority_Main_MasterData_Object_Option_Statistic
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Object_Option_CustomerList = Me.Authority_Main_MasterData_Object_Option_CustomerList
            ' DocumentList and EventList are copied only in the object branch in this method. The
            ' customer list on the line above is the object's own member.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Object_Option_DocumentList = Me.Authority_Main_MasterData_Object_Option_DocumentList
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Object_Option_EventList = Me.Authority_Main_MasterData_Object_Option_EventList
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Object_Option_Image = Me.Authority_Main_MasterData_Object_Option_Image
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Object_Option_Paper = Me.Authority_Main_MasterData_Object_Option_Paper
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Object_Option_MainNotice = Me.Authority_Main_MasterData_Object_Option_MainNotice
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Object_Option_MainInfo = Me.Authority_Main_MasterData_Object_Option_MainInfo
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Object_Option_MainPopUp = Me.Authority_Main_MasterData_Object_Option_MainPopUp
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Object_Option_BriefCase = Me.Authority_Main_MasterData_Object_Option_BriefCase
            ' Only the reminder right and its cloned abstract are copied for the object's Other
            ' group. This reminder is separate from the customer's Other_Reminder and from the
            ' Reminder template under the constant templates.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Object_Other_Reminder = Me.Authority_Main_MasterData_Object_Other_Reminder
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Object_Other_Reminder_Abstract = Me.Authority_Main_MasterData_Object_Other_Reminder_Abstract.Clone

            ' The article branch has the longest option list. Each tab, including prices,
            ' stock, sets, production and cross selling, is its own right and is copied one
            ' for one.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Article = Me.Authority_Main_MasterData_Article
            ' The article abstract is cloned. The option tabs that follow are all plain
            ' assignments.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Article_Abstract = Me.Authority_Main_MasterData_Article_Abstract.Clone
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Article_Option = Me.Authority_Main_MasterData_Article_Option

            ' AdditionalInfoArticle and AdditionalInternetInfoArticle are two separate rights. A
            ' copy can grant the internet info without the general info, exactly when the source
            ' does.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Article_Option_AdditionalInfoArticle = Me.Authority_Main_MasterData_Article_Option_AdditionalInfoArticle
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Article_Option_AdditionalInternetInfoArticle = Me.Authority_Main_MasterData_Article_Option_AdditionalInternetInfoArticle
            ' ArticleDistributor is the article-side tab for distributors. It is unrelated to the
            ' distributor master data branch copied earlier.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Article_Option_ArticleDistributor = Me.Authority_Main_MasterData_Article_Option_ArticleDistributor
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Article_Option_BaseInfo = Me.Authority_Main_MasterData_Article_Option_BaseInfo
            ' The base price history, the base price and the sales price are separate rights.
            ' A copy can see one without the others only when the source could.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Article_Option_BasePriceHistory = Me.Authority_Main_MasterData_Article_Option_BasePriceHistory
            ' SalesInfo sits between the base price history and the base price, but its position
            ' does not link it to either of them. Each is its own member.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Article_Option_SalesInfo = Me.Authority_Main_MasterData_Article_Option_SalesInfo
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Article_Option_BasePrice = Me.Authority_Main_MasterData_Article_Option_BasePrice
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Article_Option_SalesPrice = Me.Authority_Main_MasterData_Article_Option_SalesPrice
            ' BalanceProvision is the last of the article price rights and is copied on its own
            ' line like the others.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Article_Option_BalanceProvision = Me.Authority_Main_MasterData_Article_Option_BalanceProvision

            newclsWorkflowUserAuthority.Authority_Main_MasterData_Article_Option_Image = Me.Authority_Main_MasterData_Article_Option_Image
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Article_Option_Paper = Me.Authority_Main_MasterData_Article_Option_Paper
            ' MaterialGroup here is an article tab. The organisation type constants have their own
            ' MaterialGroup member further down, and the two are copied independently.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Article_Option_MaterialGroup = Me.Authority_Main_MasterData_Article_Option_MaterialGroup
            ' Variant and VariantNote are article tabs. The VariantType and Variant values under
            ' the general organisation constants are separate members.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Article_Option_Variant = Me.Authority_Main_MasterData_Article_Option_Variant
            ' StockInfo and Stock are two separate article rights, copied on different lines of
            ' this block.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Article_Option_StockInfo = Me.Authority_Main_MasterData_Article_Option_StockInfo
            ' CatalogDescription, LongText and OfferingText are three separate text rights. A copy
            ' can allow one text kind without the others when the source does.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Article_Option_CatalogDescription = Me.Authority_Main_MasterData_Article_Option_CatalogDescription
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Article_Option_LongText = Me.Authority_Main_MasterData_Article_Option_LongText
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Article_Option_OfferingText = Me.Authority_Main_MasterData_Article_Option_OfferingText
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Article_Option_ProductInfo = Me.Authority_Main_MasterData_Article_Option_ProductInfo
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Article_Option_DetailInfo = Me.Authority_Main_MasterData_Article_Option_DetailInfo

            ' The article pop-up right is named PopUp, without the Main prefix that the other
            ' branches use for their pop-up tab.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Article_Option_PopUp = Me.Authority_Main_MasterData_Article_Option_PopUp
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Article_Option_Statistic = Me.Authority_Main_MasterData_Article_Option_Statistic
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Article_Option_CustomerList = Me.Authority_Main_MasterData_Article_Option_CustomerList
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Article_Option_Stock = Me.Authority_Main_MasterData_Article_Option_Stock
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Article_Option_BriefCase = Me.Authority_Main_MasterData_Article_Option_BriefCase
            ' ArticleSet and ArticleSetDependencies are separate rights. The dependencies tab is
            ' copied two lines after the set tab, and neither value is derived from the other.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Article_Option_ArticleSet = Me.Authority_Main_MasterData_Article_Option_ArticleSet
            ' ArticleProductionInfo and ArticleInProduction are also two separate members copied
            ' one for one.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Article_Option_ArticleProductionInfo = Me.Authority_Main_MasterData_Article_Option_ArticleProductionInfo
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Article_Option_ArticleSetDependencies = Me.Authority_Main_MasterData_Article_Option_ArticleSetDependencies
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Article_Option_ArticleInProduction = Me.Authority_Main_MasterData_Article_Option_ArticleInProduction
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Article_Option_AdditionalReference = Me.Authority_Main_MasterData_Article_Option_AdditionalReference
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Article_Option_AdditionalFilter = Me.Authority_Main_MasterData_Article_Option_AdditionalFilter
            ' ArticleSerial, CrossSelling, ArticleGroup and VariantNote close the article options.
            ' Each is read from its own member of Me.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Article_Option_ArticleSerial = Me.Authority_Main_MasterData_Article_Option_ArticleSerial
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Article_Option_CrossSelling = Me.Authority_Main_MasterData_Article_Option_CrossSelling
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Article_Option_ArticleGroup = Me.Authority_Main_MasterData_Article_Option_ArticleGroup
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Article_Option_VariantNote = Me.Authority_Main_MasterData_Article_Option_VariantNote

            ' Search rights consist of one parent flag and separate flags for the main search
            ' and the article search.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Search = Me.Authority_Main_MasterData_Search
            ' The main search and the article search are separate values below the Search parent,
            ' so a copy can hold the article search without the main search.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Search_Main = Me.Authority_Main_MasterData_Search_Main
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Search_Article = Me.Authority_Main_MasterData_Search_Article

            'Shop
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Shop = Me.Authority_Main_MasterData_Shop
            ' The shop block copies a customer login right and a shopping cart right under a
            ' parent value. There is no abstract here, so nothing in this block calls Clone.
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Shop_CustomerLogin = Me.Authority_Main_MasterData_Shop_CustomerLogin
            newclsWorkflowUserAuthority.Authority_Main_MasterData_Shop_ShoppingCart = Me.Authority_Main_MasterData_Shop_ShoppingCart

            ' The report rights are flat flags with no abstract, so nothing in this block is
            ' cloned separately.
            newclsWorkflowUserAuthority.Authority_Main_Report = Me.Authority_Main_Report
            ' Report_Main and Report_Label_Main are separate values, as are Report_Constant and
            ' Report_Label_Constant further down. A label right is copied independently of its
            ' matching report right.
            newclsWorkflowUserAuthority.Authority_Main_Report_Main = Me.Authority_Main_Report_Main
            newclsWorkflowUserAuthority.Authority_Main_Report_Label_Main = Me.Authority_Main_Report_Label_Main
            newclsWorkflowUserAuthority.Authority_Main_Report_ActionEvent = Me.Authority_Main_Report_ActionEvent
            ' DocumentReport, Document and LabelDocument are three separate document report
            ' rights.
            newclsWorkflowUserAuthority.Authority_Main_Report_DocumentReport = Me.Authority_Main_Report_DocumentReport
            newclsWorkflowUserAuthority.Authority_Main_Report_Document = Me.Authority_Main_Report_Document
            newclsWorkflowUserAuthority.Authority_Main_Report_LabelDocument = Me.Authority_Main_Report_LabelDocument
            ' The dunning letter report right is copied on its own, apart from the document report
            ' rights above.
            newclsWorkflowUserAuthority.Authority_Main_Report_DunningLetter = Me.Authority_Main_Report_DunningLetter
            newclsWorkflowUserAuthority.Authority_Main_Report_Constant = Me.Authority_Main_Report_Constant
            newclsWorkflowUserAuthority.Authority_Main_Report_Label_Constant = Me.Authority_Main_Report_Label_Constant
            ' ProvisionReport, MainAgreement, Meeting and ArticleBooking are the last report
            ' rights. Report_Meeting is unrelated to the calendar meeting right copied near the
            ' end.
            newclsWorkflowUserAuthority.Authority_Main_Report_ProvisionReport = Me.Authority_Main_Report_ProvisionReport
            newclsWorkflowUserAuthority.Authority_Main_Report_MainAgreement = Me.Authority_Main_Report_MainAgreement
            newclsWorkflowUserAuthority.Authority_Main_Report_Meeting = Me.Authority_Main_Report_Meeting
            newclsWorkflowUserAuthority.Authority_Main_Report_ArticleBooking = Me.Authority_Main_Report_ArticleBooking

            ' Text processing and newsletter are single flags without sub rights.
            newclsWorkflowUserAuthority.Authority_Main_Textprocessing = Me.Authority_Main_Textprocessing
            ' The newsletter black list and white list rights under the general organisation
            ' constants are separate members and are not copied from this value.
            newclsWorkflowUserAuthority.Authority_Main_Newsletter = Me.Authority_Main_Newsletter

            ' Main settings hold licence, workflow, constant types, organisation and geo
            ' constants, templates and CTI. Each of these has an Option flag followed by one
            ' flag per tab.
            newclsWorkflowUserAuthority.Authority_Main_MainSettings = Me.Authority_Main_MainSettings
            ' The licence block copies a right, a cloned abstract, an Option value and one value
            ' per licence tab, in the same layout as the master data branches.
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_Licence = Me.Authority_Main_MainSettings_Licence
            ' The licence abstract is cloned like the master data abstracts, so the copy gets
            ' its own object here.
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_Licence_Abstract = Me.Authority_Main_MainSettings_Licence_Abstract.Clone
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_Licence_Option = Me.Authority_Main_MainSettings_Licence_Option
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_Licence_Option_AdditionalInfoMain = Me.Authority_Main_MainSettings_Licence_Option_AdditionalInfoMain
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_Licence_Option_BankConnection = Me.Authority_Main_MainSettings_Licence_Option_BankConnection
            ' LicenceInfo is the licence-specific info tab, alongside the general
            ' AdditionalInfoMain and BankConnection tabs on the lines above.
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_Licence_Option_LicenceInfo = Me.Authority_Main_MainSettings_Licence_Option_LicenceInfo
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_Licence_Option_Statistic = Me.Authority_Main_MainSettings_Licence_Option_Statistic
            ' Statistic, StatisticMap and StatisticShop are three separate licence statistic
            ' rights. The copy keeps each as the source holds it.
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_Licence_Option_StatisticMap = Me.Authority_Main_MainSettings_Licence_Option_StatisticMap
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_Licence_Option_StatisticShop = Me.Authority_Main_MainSettings_Licence_Option_StatisticShop
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_Licence_Option_ArticleList = Me.Authority_Main_MainSettings_Licence_Option_ArticleList

            ' The workflow options separate program, accounting classification, shop, computer
            ' and user workflows. UserWorkflow_Authority is copied like any other flag.
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_Workflow = Me.Authority_Main_MainSettings_Workflow
            ' The workflow abstract is cloned, so Me must hold an object there for the method to
            ' continue into the workflow options.
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_Workflow_Abstract = Me.Authority_Main_MainSettings_Workflow_Abstract.Clone
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_Workflow_Option = Me.Authority_Main_MainSettings_Workflow_Option
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_Workflow_Option_ProgramWorkflow = Me.Authority_Main_MainSettings_Workflow_Option_ProgramWorkflow
            ' The FAS account classification workflow is its own right. The FASAccount value under
            ' the organisation type constants is a different member.
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_Workflow_Option_ProgramFASAccountClassificationWorkflow = Me.Authority_Main_MainSettings_Workflow_Option_ProgramFASAccountClassificationWorkflow
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_Workflow_Option_ProgramShopWorkflow = Me.Authority_Main_MainSettings_Workflow_Option_ProgramShopWorkflow
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_Workflow_Option_ComputerWorkflow = Me.Authority_Main_MainSettings_Workflow_Option_ComputerWorkflow
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_Workflow_Option_UserWorkflow = Me.Authority_Main_MainSettings_Workflow_Option_UserWorkflow
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_Workflow_Option_UserWorkflow_Authority = Me.Authority_Main_MainSettings_Workflow_Option_UserWorkflow_Authority

            ' The constant types carry one flag per lookup list, from salutation through
            ' assortment.
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_Constant = Me.Authority_Main_MainSettings_Constant
            ' ConstantTypes sits below the Constant parent and has its own cloned abstract and
            ' Option value. Both the parent and ConstantTypes are copied, each from its own
            ' member.
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_Constant_ConstantTypes = Me.Authority_Main_MainSettings_Constant_ConstantTypes
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_Constant_ConstantTypes_Abstract = Me.Authority_Main_MainSettings_Constant_ConstantTypes_Abstract.Clone
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_Constant_ConstantTypes_Option = Me.Authority_Main_MainSettings_Constant_ConstantTypes_Option
            ' Each lookup list from salutation through assortment has its own value, copied one
            ' for one.
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_Constant_ConstantTypes_Option_Salutation = Me.Authority_Main_MainSettings_Constant_ConstantTypes_Option_Salutation
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_Constant_ConstantTypes_Option_EventType = Me.Authority_Main_MainSettings_Constant_ConstantTypes_Option_EventType
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_Constant_ConstantTypes_Option_CommunicationType = Me.Authority_Main_MainSettings_Constant_ConstantTypes_Option_CommunicationType
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_Constant_ConstantTypes_Option_ContactPersonType = Me.Authority_Main_MainSettings_Constant_ConstantTypes_Option_ContactPersonType
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_Constant_ConstantTypes_Option_ProductType = Me.Authority_Main_MainSettings_Constant_ConstantTypes_Option_ProductType
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_Constant_ConstantTypes_Option_QuantityUnit = Me.Authority_Main_MainSettings_Constant_ConstantTypes_Option_QuantityUnit
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_Constant_ConstantTypes_Option_MainType = Me.Authority_Main_MainSettings_Constant_ConstantTypes_Option_MainType
            ' MainTypeArticleAllowance and the two MainTypeArticleProvision values for Agency and
            ' Agent are three separate rights for these lookup lists.
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_Constant_ConstantTypes_Option_MainTypeArticleAllowance = Me.Authority_Main_MainSettings_Constant_ConstantTypes_Option_MainTypeArticleAllowance
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_Constant_ConstantTypes_Option_MainTypeArticleProvision_Agency = Me.Authority_Main_MainSettings_Constant_ConstantTypes_Option_MainTypeArticleProvision_Agency
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_Constant_ConstantTypes_Option_MainTypeArticleProvision_Agent = Me.Authority_Main_MainSettings_Constant_ConstantTypes_Option_MainTypeArticleProvision_Agent
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_Constant_ConstantTypes_Option_Assortment = Me.Authority_Main_MainSettings_Constant_ConstantTypes_Option_Assortment

            ' General organisation constants cover departments, trades, groups, stock,
            ' holidays, print backgrounds, variants, newsletter lists and status values. Each
            ' has its own flag.
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantOrganisationGeneral = Me.Authority_Main_MainSettings_ConstantOrganisationGeneral
            ' The general organisation constants have their own cloned abstract, and the same
            ' requirement on the source applies.
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantOrganisationGeneral_Abstract = Me.Authority_Main_MainSettings_ConstantOrganisationGeneral_Abstract.Clone
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantOrganisationGeneral_Option = Me.Authority_Main_MainSettings_ConstantOrganisationGeneral_Option
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_Department = Me.Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_Department
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_Trade = Me.Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_Trade
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_Function = Me.Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_Function
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_Group = Me.Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_Group
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_Stock = Me.Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_Stock
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_Selection = Me.Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_Selection
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_HolidayGroup = Me.Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_HolidayGroup
            ' PrintBackGroundImage and BoilerPlate are separate rights. BoilerPlate here is also a
            ' member separate from BonusBoilerplate under the organisation types.
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_PrintBackGroundImage = Me.Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_PrintBackGroundImage
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_BoilerPlate = Me.Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_BoilerPlate
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_Tour = Me.Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_Tour
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_VariantType = Me.Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_VariantType
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_Variant = Me.Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_Variant
            ' The newsletter black list and white list are two independent rights. A copy can
            ' allow editing one list but not the other, exactly when the source does.
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_NewsletterBlackList = Me.Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_NewsletterBlackList
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_NewsletterWhiteList = Me.Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_NewsletterWhiteList
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_Status = Me.Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_Status

            ' The legal organisation constants include the texts required for a shop together
            ' with the category mappings for external sales channels.
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantOrganisationLegitimate = Me.Authority_Main_MainSettings_ConstantOrganisationLegitimate
            ' The legal organisation constants have their own cloned abstract.
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantOrganisationLegitimate_Abstract = Me.Authority_Main_MainSettings_ConstantOrganisationLegitimate_Abstract.Clone
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option = Me.Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option
            ' Standard business conditions, privacy info, corporation form, imprint, contact,
            ' support, withdrawal and dispatch info are each a separate right for one legal text.
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_StandardBusinessConditions = Me.Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_StandardBusinessConditions
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_PrivacyInfo = Me.Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_PrivacyInfo
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_Corporationform = Me.Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_Corporationform
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_Imprint = Me.Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_Imprint
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_ContactInfo = Me.Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_ContactInfo
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_SupportInfo = Me.Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_SupportInfo
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_RightOfWithdrawal = Me.Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_RightOfWithdrawal
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_DispatchInfo = Me.Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_DispatchInfo
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_Text = Me.Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_Text
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_Image = Me.Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_Image
            ' ShopStartTemplate is copied alongside the legal texts, but it is its own member.
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_ShopStartTemplate = Me.Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_ShopStartTemplate
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_GoogleShopCategory = Me.Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_GoogleShopCategory
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_LadenzeileCategory = Me.Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_LadenzeileCategory
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_EbayCategory = Me.Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_EbayCategory

            ' Organisation type constants cover document texts, cost centres, taxes, payment
            ' and dispatch terms and accounting accounts. Each has its own flag.
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantOrganisationTypes = Me.Authority_Main_MainSettings_ConstantOrganisationTypes
            ' The organisation type constants have their own cloned abstract.
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantOrganisationTypes_Abstract = Me.Authority_Main_MainSettings_ConstantOrganisationTypes_Abstract.Clone
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantOrganisationTypes_Option = Me.Authority_Main_MainSettings_ConstantOrganisationTypes_Option
            ' DocumentNote, DocumentText and Comment are three separate text-type rights.
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantOrganisationTypes_Option_DocumentNote = Me.Authority_Main_MainSettings_ConstantOrganisationTypes_Option_DocumentNote
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantOrganisationTypes_Option_DocumentText = Me.Authority_Main_MainSettings_ConstantOrganisationTypes_Option_DocumentText
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantOrganisationTypes_Option_Comment = Me.Authority_Main_MainSettings_ConstantOrganisationTypes_Option_Comment
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantOrganisationTypes_Option_CostCentre = Me.Authority_Main_MainSettings_ConstantOrganisationTypes_Option_CostCentre
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantOrganisationTypes_Option_Container = Me.Authority_Main_MainSettings_ConstantOrganisationTypes_Option_Container
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantOrganisationTypes_Option_DeliveryCondition = Me.Authority_Main_MainSettings_ConstantOrganisationTypes_Option_DeliveryCondition
            ' SalesTax is a separate right from the other type lists, copied on its own line.
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantOrganisationTypes_Option_SalesTax = Me.Authority_Main_MainSettings_ConstantOrganisationTypes_Option_SalesTax
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantOrganisationTypes_Option_Project = Me.Authority_Main_MainSettings_ConstantOrganisationTypes_Option_Project
            ' Saison and SalesCharacter are separate rights, each read from its own member.
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantOrganisationTypes_Option_Saison = Me.Authority_Main_MainSettings_ConstantOrganisationTypes_Option_Saison
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantOrganisationTypes_Option_SalesCharacter = Me.Authority_Main_MainSettings_ConstantOrganisationTypes_Option_SalesCharacter
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantOrganisationTypes_Option_HelpForSale = Me.Authority_Main_MainSettings_ConstantOrganisationTypes_Option_HelpForSale
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantOrganisationTypes_Option_Dispatch = Me.Authority_Main_MainSettings_ConstantOrganisationTypes_Option_Dispatch
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantOrganisationTypes_Option_MaterialGroup = Me.Authority_Main_MainSettings_ConstantOrganisationTypes_Option_MaterialGroup
            ' PaymentPractice, CustomsTariffNumber, FASAccount and BonusBoilerplate close the
            ' organisation type list.
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantOrganisationTypes_Option_PaymentPractice = Me.Authority_Main_MainSettings_ConstantOrganisationTypes_Option_PaymentPractice
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantOrganisationTypes_Option_CustomsTariffNumber = Me.Authority_Main_MainSettings_ConstantOrganisationTypes_Option_CustomsTariffNumber
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantOrganisationTypes_Option_FASAccount = Me.Authority_Main_MainSettings_ConstantOrganisationTypes_Option_FASAccount
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantOrganisationTypes_Option_BonusBoilerplate = Me.Authority_Main_MainSettings_ConstantOrganisationTypes_Option_BonusBoilerplate

            ' The geo default constants follow the same parent, abstract and Option layout as the
            ' other settings groups.
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantGeoDefault = Me.Authority_Main_MainSettings_ConstantGeoDefault
            ' The geo default abstract is assigned straight from Me, without Clone. The copy
            ' receives the same value the source property returns, and a source holding Nothing
            ' passes through without an exception.
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantGeoDefault_Abstract = Me.Authority_Main_MainSettings_ConstantGeoDefault_Abstract

            ' The geo options cover federal states, banks, states, currencies, languages and the
            ' postcode lists. Each is its own member.
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantGeoDefault_Option = Me.Authority_Main_MainSettings_ConstantGeoDefault_Option
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantGeoDefault_Option_FederalState = Me.Authority_Main_MainSettings_ConstantGeoDefault_Option_FederalState
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantGeoDefault_Option_Bank = Me.Authority_Main_MainSettings_ConstantGeoDefault_Option_Bank
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantGeoDefault_Option_State = Me.Authority_Main_MainSettings_ConstantGeoDefault_Option_State
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantGeoDefault_Option_Currency = Me.Authority_Main_MainSettings_ConstantGeoDefault_Option_Currency
            ' PostCodeCity, PostCodeStreet, PostCodeCounties and PostCodeGovernmentDistrict are
            ' four separate postcode rights. A copy can allow one level without the others,
            ' exactly when the source does.
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantGeoDefault_Option_PostCodeCity = Me.Authority_Main_MainSettings_ConstantGeoDefault_Option_PostCodeCity
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantGeoDefault_Option_Language = Me.Authority_Main_MainSettings_ConstantGeoDefault_Option_Language
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantGeoDefault_Option_PostCodeStreet = Me.Authority_Main_MainSettings_ConstantGeoDefault_Option_PostCodeStreet
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantGeoDefault_Option_PostCodeCounties = Me.Authority_Main_MainSettings_ConstantGeoDefault_Option_PostCodeCounties
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantGeoDefault_Option_PostCodeGovernmentDistrict = Me.Authority_Main_MainSettings_ConstantGeoDefault_Option_PostCodeGovernmentDistrict

            ' The template constants follow the same parent, abstract and Option layout.
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantTemplates = Me.Authority_Main_MainSettings_ConstantTemplates
            ' Like the geo default abstract, the templates abstract is assigned without Clone. No
            ' member is called on the source value, so Nothing passes through to the copy
            ' unchanged.
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantTemplates_Abstract = Me.Authority_Main_MainSettings_ConstantTemplates_Abstract

            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantTemplates_Option = Me.Authority_Main_MainSettings_ConstantTemplates_Option
            ' The Mail, Event, Reminder and Memo templates are separate rights. They are unrelated
            ' to the customer Event and Reminder rights copied in the Other group.
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantTemplates_Option_Mail = Me.Authority_Main_MainSettings_ConstantTemplates_Option_Mail
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantTemplates_Option_Event = Me.Authority_Main_MainSettings_ConstantTemplates_Option_Event
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantTemplates_Option_Reminder = Me.Authority_Main_MainSettings_ConstantTemplates_Option_Reminder
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantTemplates_Option_Memo = Me.Authority_Main_MainSettings_ConstantTemplates_Option_Memo

            ' The CTI abstract is cloned. Its option flags cover the VoIP connection, the
            ' account and phone configuration, sound files, holidays, groups and redirection.
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantCti = Me.Authority_Main_MainSettings_ConstantCti
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantCti_Abstract = Me.Authority_Main_MainSettings_ConstantCti_Abstract.Clone

            ' The CTI Option value and the tabs below are plain assignments. Only the abstract on
            ' the line above calls Clone.
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantCti_Option = Me.Authority_Main_MainSettings_ConstantCti_Option
            ' VoIP_Connection, VoIP_Account and VoIP_PhoneConfig are three separate rights for the
            ' telephony configuration.
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantCti_Option_VoIP_Connection = Me.Authority_Main_MainSettings_ConstantCti_Option_VoIP_Connection
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantCti_Option_VoIP_Account = Me.Authority_Main_MainSettings_ConstantCti_Option_VoIP_Account
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantCti_Option_VoIP_PhoneConfig = Me.Authority_Main_MainSettings_ConstantCti_Option_VoIP_PhoneConfig
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantCti_Option_SoundFile = Me.Authority_Main_MainSettings_ConstantCti_Option_SoundFile
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantCti_Option_Holiday = Me.Authority_Main_MainSettings_ConstantCti_Option_Holiday
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantCti_Option_Group = Me.Authority_Main_MainSettings_ConstantCti_Option_Group
            newclsWorkflowUserAuthority.Authority_Main_MainSettings_ConstantCti_Option_Redirection = Me.Authority_Main_MainSettings_ConstantCti_Option_Redirection

            ' The system rights are flat flags. Processing, changes and delete are three
            ' separate rights and are copied independently.
            newclsWorkflowUserAuthority.Authority_Main_System = Me.Authority_Main_System
            ' Control, Interface and DataAdministration are separate system rights, each copied
            ' from its own member.
            newclsWorkflowUserAuthority.Authority_Main_System_Control = Me.Authority_Main_System_Control
            newclsWorkflowUserAuthority.Authority_Main_System_RunningProcessing = Me.Authority_Main_System_RunningProcessing
            newclsWorkflowUserAuthority.Authority_Main_System_RunningChanges = Me.Authority_Main_System_RunningChanges
            newclsWorkflowUserAuthority.Authority_Main_System_RunningDelete = Me.Authority_Main_System_RunningDelete
            newclsWorkflowUserAuthority.Authority_Main_System_Interface = Me.Authority_Main_System_Interface
            newclsWorkflowUserAuthority.Authority_Main_System_DataAdministration = Me.Authority_Main_System_DataAdministration
            ' Authority_Main_System_MORE is unrelated to the distributor MORE rights and is copied
            ' on its own.
            newclsWorkflowUserAuthority.Authority_Main_System_MORE = Me.Authority_Main_System_MORE

            ' Each calendar kind pairs its flag with its own cloned abstract, so meeting,
            ' holiday request, holiday confirmation and illness entry each get a separate
            ' object in the copy.
            newclsWorkflowUserAuthority.Authority_Main_Calendar = Me.Authority_Main_Calendar
            ' The calendar meeting right is separate from the Report_Meeting right, and its
            ' abstract is cloned on the next line.
            newclsWorkflowUserAuthority.Authority_Main_Calendar_Meeting = Me.Authority_Main_Calendar_Meeting
            newclsWorkflowUserAuthority.Authority_Main_Calendar_Meeting_Abstract = Me.Authority_Main_Calendar_Meeting_Abstract.Clone

            ' Requesting and confirming holidays are two independent rights. A copy may hold
            ' one without the other exactly when the source does.
            newclsWorkflowUserAuthority.Authority_Main_Calendar_HolidayRequest = Me.Authority_Main_Calendar_HolidayRequest
            newclsWorkflowUserAuthority.Authority_Main_Calendar_HolidayRequest_Abstract = Me.Authority_Main_Calendar_HolidayRequest_Abstract.Clone
            newclsWorkflowUserAuthority.Authority_Main_Calendar_HolidayConfirm = Me.Authority_Main_Calendar_HolidayConfirm
            ' The confirmation abstract is a member separate from the request abstract, so cloning
            ' one has no effect on the other.
            newclsWorkflowUserAuthority.Authority_Main_Calendar_HolidayConfirm_Abstract = Me.Authority_Main_Calendar_HolidayConfirm_Abstract.Clone

            ' The illness entry right and its cloned abstract close the calendar block. If Me
            ' holds Nothing in that abstract, the call fails after every other calendar line has
            ' already run.
            newclsWorkflowUserAuthority.Authority_Main_Calendar_IllEntry = Me.Authority_Main_Calendar_IllEntry
            newclsWorkflowUserAuthority.Authority_Main_Calendar_IllEntry_Abstract = Me.Authority_Main_Calendar_IllEntry_Abstract.Clone

            ' KanBan is a single flag with no sub rights.
            newclsWorkflowUserAuthority.Authority_Main_KanBan = Me.Authority_Main_KanBan

            'Exportformate
            newclsWorkflowUserAuthority.Authority_Main_Export = Me.Authority_Main_Export
            ' Each output format has its own flag below the Export parent flag. A new format
            ' needs its flag added here too, or copies start with the constructor default for
            ' it.
            newclsWorkflowUserAuthority.Authority_Main_Export_Preview = Me.Authority_Main_Export_Preview
            ' The preview right is copied alongside the file formats but is its own member.
            newclsWorkflowUserAuthority.Authority_Main_Export_PDF = Me.Authority_Main_Export_PDF
            ' XHTML, MultiMimeHTML, HTML and HTMLMobile are four separate HTML-style formats. A
            ' copy can allow one without the others when the source does.
            newclsWorkflowUserAuthority.Authority_Main_Export_XHTML = Me.Authority_Main_Export_XHTML
            newclsWorkflowUserAuthority.Authority_Main_Export_MultiMimeHTML = Me.Authority_Main_Export_MultiMimeHTML
            newclsWorkflowUserAuthority.Authority_Main_Export_XLS = Me.Authority_Main_Export_XLS
            newclsWorkflowUserAuthority.Authority_Main_Export_DOC = Me.Authority_Main_Export_DOC
            newclsWorkflowUserAuthority.Authority_Main_Export_RTF = Me.Authority_Main_Export_RTF
            newclsWorkflowUserAuthority.Authority_Main_Export_XPS = Me.Authority_Main_Export_XPS
            ' MultiTIFF and TIFF are separate rights. Allowing one in the source says nothing
            ' about the other.
            newclsWorkflowUserAuthority.Authority_Main_Export_MultiTIFF = Me.Authority_Main_Export_MultiTIFF
            newclsWorkflowUserAuthority.Authority_Main_Export_TIFF = Me.Authority_Main_Export_TIFF
            ' PNG, JPEG, BMP and EMF are each their own image export right.
            newclsWorkflowUserAuthority.Authority_Main_Export_PNG = Me.Authority_Main_Export_PNG
            newclsWorkflowUserAuthority.Authority_Main_Export_JPEG = Me.Authority_Main_Export_JPEG
            newclsWorkflowUserAuthority.Authority_Main_Export_BMP = Me.Authority_Main_Export_BMP
            newclsWorkflowUserAuthority.Authority_Main_Export_EMF = Me.Authority_Main_Export_EMF
            ' Dat, TTY, TXT and XML are the last formats copied. Each is read from its own member
            ' of Me.
            newclsWorkflowUserAuthority.Authority_Main_Export_Dat = Me.Authority_Main_Export_Dat
            newclsWorkflowUserAuthority.Authority_Main_Export_HTML = Me.Authority_Main_Export_HTML
            newclsWorkflowUserAuthority.Authority_Main_Export_HTMLMobile = Me.Authority_Main_Export_HTMLMobile
            newclsWorkflowUserAuthority.Authority_Main_Export_TTY = Me.Authority_Main_Export_TTY
            newclsWorkflowUserAuthority.Authority_Main_Export_TXT = Me.Authority_Main_Export_TXT
            ' XML is the last assignment before the return. No line after it writes to the copy,
            ' so the object returned holds exactly the values set above plus constructor defaults
            ' for anything else.
            newclsWorkflowUserAuthority.Authority_Main_Export_XML = Me.Authority_Main_Export_XML

            ' The copy is returned without any further checks and reaches the caller typed as
            ' Object.
            Return newclsWorkflowUserAuthority

        End Function

#End Region

#End Region

    End Class

End Class
