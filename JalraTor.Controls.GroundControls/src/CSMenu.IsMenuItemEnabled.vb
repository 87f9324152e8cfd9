Imports JalraTor.Language
Imports JalraTor.Shared
Imports JalraTor.Shared.SharedStructure.CSStructure
Imports SharedFunctions = JalraTor.Shared.SharedFunctions

Partial Public Class CSMenu
    Inherits ToolStripMenuItem

#Region "Public Shared Function"

#Region "Check IsEnabled"

    ''' <summary>
    ''' Prüft ob Menüeintrag zur Verfügung steht
    ''' </summary>
    ''' <param name="MenuType">Typ des Menüs</param>
    ''' <param name="MenuSettings">Einstellungen für das Menü</param>
    ''' <returns>True wenn Menüeintrag zur Verfügung steht ansonsten false</returns>
    ''' <remarks>False wenn kaum Berechtigung</remarks>
    Public Shared Function IsMenuItemEnabled(MenuType As MenuItemType_Enum, MenuSettings As clsMenuSettings) As Boolean

        ' Decides one menu entry from the current user's workflow flags. The result starts as
        ' True and is only lowered by a Case that assigns a flag expression. So every Case
        ' with an empty body returns True as long as settings and authority exist. The same
        ' holds for any MenuItemType_Enum value that matches no Case at all. A newly added
        ' enum value with no Case here is enabled for every user who has settings. Give it an
        ' explicit assignment if it must depend on a permission.
        Dim MenuEnabled As Boolean = True

        ' Missing settings or a missing authority object disable every entry. This includes
        ' the many empty Case branches that would otherwise come back True. OrElse stops after
        ' the first test, so UserWorkflowAuthority is never read from a MenuSettings that is
        ' Nothing. This return must stay ahead of the With block. Otherwise the first
        ' leading-dot flag access would throw a NullReferenceException.
        If MenuSettings Is Nothing OrElse MenuSettings.UserWorkflowAuthority Is Nothing Then Return False

        ' The With expression is evaluated once. Every leading-dot flag below reads from this
        ' same authority object.
        With MenuSettings.UserWorkflowAuthority

            ' Select Case in Visual Basic runs only the first Case whose list contains the
            ' value, and it never falls through into the next Case. An empty Case is not a
            ' shared label for the Case after it. It matches, does nothing, and leaves
            ' MenuEnabled at True. To let several values share one rule, list them
            ' comma-separated in a single Case, as the commercial agency and newsletter Cases
            ' do. The order of Cases does not change the result while each value appears once.
            ' If a value appeared twice, only the earlier Case would count.
            Select Case MenuType
                ' Unknown needs the explicit Return False. An empty Case would leave the True
                ' default in place.
                Case MenuItemType_Enum.Unknown
                    ' Return leaves the function from inside both the With block and the Select
                    ' Case, so the final Return MenuEnabled is never reached for Unknown. No flag
                    ' is read on this path, so the result is False even for a user whose every
                    ' authority flag is True. Unknown with MenuSettings Nothing is also False, but
                    ' that case ends at the settings check before this line is reached.
                    Return False

                ' A group header reads only its group flag. Sub-entries combine the group flag
                ' with their own flag. Clearing the group flag therefore disables every
                ' sub-entry that has an assignment, whatever that sub-entry's own flag says.
                Case MenuItemType_Enum.MasterData : MenuEnabled = .Authority_Main_MasterData
                ' And evaluates both operands and yields True only when both flags are True.
                ' Example: MasterData True and MasterData_Customer False gives False.
                ' MasterData False and MasterData_Customer True also gives False.
                Case MenuItemType_Enum.MasterData_Customer : MenuEnabled = .Authority_Main_MasterData And .Authority_Main_MasterData_Customer
                ' Distributor follows the same two-flag rule as Customer. Trace: MasterData True
                ' and MasterData_Distributor True give True. If either one is False, the result is
                ' False. The assignment replaces the True default outright, so the default plays
                ' no part once this Case matches.
                Case MenuItemType_Enum.MasterData_Distributor : MenuEnabled = .Authority_Main_MasterData And .Authority_Main_MasterData_Distributor
                ' Agent, Association and User below repeat the rule, each with its own second
                ' flag. Within this function each of those second flags is read in one Case only.
                ' Revoking one of them affects a single entry, while revoking
                ' Authority_Main_MasterData switches all of them off together.
                Case MenuItemType_Enum.MasterData_Agent : MenuEnabled = .Authority_Main_MasterData And .Authority_Main_MasterData_Agent
                Case MenuItemType_Enum.MasterData_Association : MenuEnabled = .Authority_Main_MasterData And .Authority_Main_MasterData_Association
                ' The User entry is enabled only when both flags are True. With
                ' Authority_Main_MasterData False the entry is False whatever
                ' Authority_Main_MasterData_User holds. So a permission change to the sub-flag
                ' alone shows no effect here while the group flag is off.
                Case MenuItemType_Enum.MasterData_User : MenuEnabled = .Authority_Main_MasterData And .Authority_Main_MasterData_User
                ' Producer reads its own flag. It is not combined with the Distributor or Agent
                ' flags anywhere in this function, so each of these three entries is granted
                ' separately.
                Case MenuItemType_Enum.MasterData_Producer : MenuEnabled = .Authority_Main_MasterData And .Authority_Main_MasterData_Producer
                ' Authority_Main_MasterData_Article is read here and again by ArticleInput just
                ' below, so this one flag controls two menu entries. Trace: MasterData True and
                ' Article False turn off both Article and ArticleInput. MasterData True and
                ' Article True turn both on.
                Case MenuItemType_Enum.MasterData_Article : MenuEnabled = .Authority_Main_MasterData And .Authority_Main_MasterData_Article
                ' Article input has no flag of its own and reads the Article flag. Granting or
                ' revoking article master data switches article input along with it.
                Case MenuItemType_Enum.MasterData_ArticleInput : MenuEnabled = .Authority_Main_MasterData And .Authority_Main_MasterData_Article
                ' Search is the parent of Search_Main and Search_Article, yet neither child below
                ' includes Authority_Main_MasterData_Search. Each child combines only the group
                ' flag with its own flag, so a child's result does not follow this entry's result.
                Case MenuItemType_Enum.MasterData_Search : MenuEnabled = .Authority_Main_MasterData And .Authority_Main_MasterData_Search
                ' Trace: MasterData True, Search False and Search_Main True gives True here,
                ' because only two flags are combined. The same user gets False for the Search
                ' entry itself.
                Case MenuItemType_Enum.MasterData_Search_Main : MenuEnabled = .Authority_Main_MasterData And .Authority_Main_MasterData_Search_Main
                ' Search_Article reads its own flag next to the group flag. It does not read
                ' Authority_Main_MasterData_Article, so article master data rights and article
                ' search rights are granted separately.
                Case MenuItemType_Enum.MasterData_Search_Article : MenuEnabled = .Authority_Main_MasterData And .Authority_Main_MasterData_Search_Article
                ' Shop, like Search, is combined only with the group flag. Its two children below
                ' read MasterData plus their own flag and leave out
                ' Authority_Main_MasterData_Shop. Their results therefore do not depend on the
                ' Shop entry's result.
                Case MenuItemType_Enum.MasterData_Shop : MenuEnabled = .Authority_Main_MasterData And .Authority_Main_MasterData_Shop
                ' Trace: MasterData True, Shop False and Shop_CustomerLogin True gives True for
                ' this entry. The same user gets False for the Shop entry above.
                Case MenuItemType_Enum.MasterData_Shop_CustomerLogin : MenuEnabled = .Authority_Main_MasterData And .Authority_Main_MasterData_Shop_CustomerLogin
                ' ShoppingCart has its own flag beside CustomerLogin. The two shop children can be
                ' granted independently of each other and of Shop.
                Case MenuItemType_Enum.MasterData_Shop_ShoppingCart : MenuEnabled = .Authority_Main_MasterData And .Authority_Main_MasterData_Shop_ShoppingCart
                ' The six values from CTI through DocumentExtern_Booking each have an empty
                ' Case. They do not share the Billing condition on the following Case. They
                ' are enabled whenever settings exist, even with Authority_Main_MasterData
                ' False.
                Case MenuItemType_Enum.MasterData_CTI
                ' CallList and CallList_Archive are matched independently. Giving CallList an
                ' assignment would not affect CallList_Archive, which would need its own
                ' assignment, or to be listed with CallList in one Case, to share the rule.
                Case MenuItemType_Enum.MasterData_CallList
                Case MenuItemType_Enum.MasterData_CallList_Archive
                ' MakeCall returns True without reading any telephony flag. The ConstantCti flags
                ' are read only by the BaseSetting_Constant_Cti Cases further down.
                Case MenuItemType_Enum.MasterData_MakeCall
                ' DocumentExtern is enabled here while its Billing and commercial agency entries
                ' can be disabled. Trace: settings present and MasterData False gives True for
                ' DocumentExtern and False for Billing.
                Case MenuItemType_Enum.MasterData_DocumentExtern
                ' Booking reads no DocumentExtern or Customer_Other flag. Its True result depends
                ' only on the settings check at the top of the function.
                Case MenuItemType_Enum.MasterData_DocumentExtern_Booking
                ' Billing reads a flag from the Customer_Other set rather than a
                ' DocumentExtern flag of its own.
                Case MenuItemType_Enum.MasterData_DocumentExtern_Billing : MenuEnabled = .Authority_Main_MasterData And .Authority_Main_MasterData_Customer_Other_DocumentBilling
                ' The three commercial agency variants share one flag. They cannot be granted
                ' separately unless this Case is split.
                Case MenuItemType_Enum.MasterData_DocumentExtern_CommercialAgency,
                     MenuItemType_Enum.MasterData_DocumentExtern_CommercialAgencyWithoutArticle,
                     MenuItemType_Enum.MasterData_DocumentExtern_CommercialAgencyWithoutArticle_BatchProcessing : MenuEnabled = .Authority_Main_MasterData And .Authority_Main_MasterData_Customer_Other_DocumentCommercialAgency
                ' Empty Case: enabled regardless of the master data flags.
                Case MenuItemType_Enum.MasterData_EventExtern
                ' Object goes back to the usual two-flag master data rule. Trace: MasterData True
                ' and Object False gives False. The empty EventExtern Case above has no bearing on
                ' this line.
                Case MenuItemType_Enum.MasterData_Object : MenuEnabled = .Authority_Main_MasterData And .Authority_Main_MasterData_Object

                ' Report entries with an assignment all include Authority_Main_Report, so
                ' clearing it disables each of them.
                Case MenuItemType_Enum.Report : MenuEnabled = .Authority_Main_Report
                ' Empty Case: Report_Main stays enabled even when Authority_Main_Report is
                ' False.
                Case MenuItemType_Enum.Report_Main
                ' The enum name LabelMain pairs with the flag Authority_Main_Report_Label_Main,
                ' which has an extra underscore. Underscores are significant in identifiers even
                ' though case is not, so a text search for one spelling will not find the other.
                Case MenuItemType_Enum.Report_LabelMain : MenuEnabled = .Authority_Main_Report And .Authority_Main_Report_Label_Main
                ' Report_Constant reads Authority_Main_Report_Constant. That is a different member
                ' from Authority_Main_MainSettings_Constant, which BaseSetting_Constant reads, so
                ' granting one does not grant the other.
                Case MenuItemType_Enum.Report_Constant : MenuEnabled = .Authority_Main_Report And .Authority_Main_Report_Constant
                ' As with LabelMain, the flag name Report_Label_Constant carries an underscore
                ' that the enum name LabelConstant lacks.
                Case MenuItemType_Enum.Report_LabelConstant : MenuEnabled = .Authority_Main_Report And .Authority_Main_Report_Label_Constant
                ' The enum value Report_Action is paired with the flag
                ' Authority_Main_Report_ActionEvent. Look up the flag by the longer name.
                Case MenuItemType_Enum.Report_Action : MenuEnabled = .Authority_Main_Report And .Authority_Main_Report_ActionEvent
                ' Report_DocumentReport and Report_Document on the next line read two different
                ' flags. A user can hold one without the other. Trace: Report True, DocumentReport
                ' True, Document False enables only this entry.
                Case MenuItemType_Enum.Report_DocumentReport : MenuEnabled = .Authority_Main_Report And .Authority_Main_Report_DocumentReport
                Case MenuItemType_Enum.Report_Document : MenuEnabled = .Authority_Main_Report And .Authority_Main_Report_Document
                ' Unlike LabelMain and LabelConstant, this flag name has no underscore after
                ' Label. It matches the enum name Report_LabelDocument.
                Case MenuItemType_Enum.Report_LabelDocument : MenuEnabled = .Authority_Main_Report And .Authority_Main_Report_LabelDocument
                ' Both cash register entries depend on the report group flag alone. No
                ' separate cash register flag is checked here.
                Case MenuItemType_Enum.Report_CashRegisterReport : MenuEnabled = .Authority_Main_Report
                Case MenuItemType_Enum.Report_CashRegister : MenuEnabled = .Authority_Main_Report
                ' The dunning letter report needs two flags. System_Control_Dunning and
                ' Mail_Protocol_Dunning further down have empty Cases, so turning this flag off
                ' leaves those two entries enabled.
                Case MenuItemType_Enum.Report_DunningLetter : MenuEnabled = .Authority_Main_Report And .Authority_Main_Report_DunningLetter
                ' ProvisionReport reads its own report flag. The provision constant types under
                ' BaseSetting_Constant_MainTypes read different flags, so report access and
                ' constant maintenance are granted apart.
                Case MenuItemType_Enum.Report_ProvisionReport : MenuEnabled = .Authority_Main_Report And .Authority_Main_Report_ProvisionReport
                Case MenuItemType_Enum.Report_MainAgreement : MenuEnabled = .Authority_Main_Report And .Authority_Main_Report_MainAgreement
                ' Meeting and ArticleBooking below follow the same two-flag report rule. Trace:
                ' Report True and Meeting False gives False for Meeting only.
                Case MenuItemType_Enum.Report_Meeting : MenuEnabled = .Authority_Main_Report And .Authority_Main_Report_Meeting
                Case MenuItemType_Enum.Report_ArticleBooking : MenuEnabled = .Authority_Main_Report And .Authority_Main_Report_ArticleBooking

                ' Text processing has a single group flag.
                Case MenuItemType_Enum.TextProcessing : MenuEnabled = .Authority_Main_Textprocessing
                ' Empty Case: TextProcessing_Main is not tied to
                ' Authority_Main_Textprocessing.
                Case MenuItemType_Enum.TextProcessing_Main

                ' Every BaseSetting entry with an assignment includes
                ' Authority_Main_MainSettings. Clearing it disables the whole settings tree
                ' except the empty Cases.
                Case MenuItemType_Enum.BaseSetting : MenuEnabled = .Authority_Main_MainSettings
                ' Licence combines MainSettings with its licence flag. Its child StatisticMap
                ' further down has an empty Case, so the child stays enabled where this entry
                ' returns False.
                Case MenuItemType_Enum.BaseSetting_Licence : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_Licence
                ' Workflow settings need MainSettings and Authority_Main_MainSettings_Workflow. A
                ' user without the workflow flag still gets every entry whose Case reads no flag,
                ' because those entries never look at it.
                Case MenuItemType_Enum.BaseSetting_Workflow : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_Workflow
                ' BaseSetting_Constant reads Authority_Main_MainSettings_Constant, but none of the
                ' constant sub-groups below includes that flag. Trace: MainSettings True, Constant
                ' False and ConstantTypes True gives False here but True for
                ' BaseSetting_Constant_MainTypes.
                Case MenuItemType_Enum.BaseSetting_Constant : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_Constant
                ' Empty Case: the statistic map is enabled regardless of both the licence flag
                ' and the main settings flag.
                Case MenuItemType_Enum.BaseSetting_Licence_StatisticMap
                ' Intermediate level of the constant types chain. The option entries below
                ' need this flag as well as their own.
                Case MenuItemType_Enum.BaseSetting_Constant_MainTypes : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_Constant_ConstantTypes
                ' Three-level chain. Example: MainSettings True, ConstantTypes True,
                ' Option_Salutation False gives False. All three True gives True. Clearing
                ' ConstantTypes disables every constant types option at once.
                Case MenuItemType_Enum.BaseSetting_Constant_MainTypes_Salutation : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_Constant_ConstantTypes And .Authority_Main_MainSettings_Constant_ConstantTypes_Option_Salutation
                ' Trace for the event type option: MainSettings True, ConstantTypes True and
                ' Option_EventType True gives True. Setting any one of the three to False gives
                ' False.
                Case MenuItemType_Enum.BaseSetting_Constant_MainTypes_EventType : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_Constant_ConstantTypes And .Authority_Main_MainSettings_Constant_ConstantTypes_Option_EventType
                Case MenuItemType_Enum.BaseSetting_Constant_MainTypes_CommunicationType : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_Constant_ConstantTypes And .Authority_Main_MainSettings_Constant_ConstantTypes_Option_CommunicationType
                Case MenuItemType_Enum.BaseSetting_Constant_MainTypes_ContactPersonType : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_Constant_ConstantTypes And .Authority_Main_MainSettings_Constant_ConstantTypes_Option_ContactPersonType
                ' ProductType and QuantityUnit below each read their own Option flag. Holding one
                ' option flag grants nothing for a sibling option.
                Case MenuItemType_Enum.BaseSetting_Constant_MainTypes_ProductType : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_Constant_ConstantTypes And .Authority_Main_MainSettings_Constant_ConstantTypes_Option_ProductType
                Case MenuItemType_Enum.BaseSetting_Constant_MainTypes_QuantityUnit : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_Constant_ConstantTypes And .Authority_Main_MainSettings_Constant_ConstantTypes_Option_QuantityUnit
                ' The MainType option entry here is separate from System_RunningChanges_MainType,
                ' which has an empty Case and reads no flag at all.
                Case MenuItemType_Enum.BaseSetting_Constant_MainTypes_MainType : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_Constant_ConstantTypes And .Authority_Main_MainSettings_Constant_ConstantTypes_Option_MainType
                ' The enum name writes MainTypeArticle_Allowance with an underscore, while the
                ' flag writes MainTypeArticleAllowance without one. Both still refer to the same
                ' entry here.
                Case MenuItemType_Enum.BaseSetting_Constant_MainTypes_MainTypeArticle_Allowance : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_Constant_ConstantTypes And .Authority_Main_MainSettings_Constant_ConstantTypes_Option_MainTypeArticleAllowance
                ' The two provision entries read separate flags,
                ' Option_MainTypeArticleProvision_Agency and _Agent, so each can be granted alone.
                ' Both still require MainSettings and ConstantTypes to be True.
                Case MenuItemType_Enum.BaseSetting_Constant_MainTypes_MainTypeArticle_Provision_Agency : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_Constant_ConstantTypes And .Authority_Main_MainSettings_Constant_ConstantTypes_Option_MainTypeArticleProvision_Agency
                Case MenuItemType_Enum.BaseSetting_Constant_MainTypes_MainTypeArticle_Provision_Agent : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_Constant_ConstantTypes And .Authority_Main_MainSettings_Constant_ConstantTypes_Option_MainTypeArticleProvision_Agent

                ' Same three-level pattern for organisation types. The intermediate flag here
                ' is ConstantOrganisationTypes, named without the extra underscore used in
                ' Constant_ConstantTypes.
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantOrganisationTypes
                ' Trace: MainSettings True, ConstantOrganisationTypes True and Option_DocumentNote
                ' False gives False. With ConstantOrganisationTypes False every option in this
                ' group is False, whatever the option flags hold.
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_DocumentNote : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantOrganisationTypes And .Authority_Main_MainSettings_ConstantOrganisationTypes_Option_DocumentNote
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_DocumentText : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantOrganisationTypes And .Authority_Main_MainSettings_ConstantOrganisationTypes_Option_DocumentText
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_Comment : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantOrganisationTypes And .Authority_Main_MainSettings_ConstantOrganisationTypes_Option_Comment
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_CostCentre : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantOrganisationTypes And .Authority_Main_MainSettings_ConstantOrganisationTypes_Option_CostCentre
                ' CostCentre, Container and DeliveryCondition each have an own Option flag. None
                ' of them is chained to another option in the group.
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_Container : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantOrganisationTypes And .Authority_Main_MainSettings_ConstantOrganisationTypes_Option_Container
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_DeliveryCondition : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantOrganisationTypes And .Authority_Main_MainSettings_ConstantOrganisationTypes_Option_DeliveryCondition
                ' This SalesTax constant entry needs three flags.
                ' System_DataAdministration_SalesTax and System_RunningChanges_CalculateSalesTax
                ' further down have empty Cases and do not read any of them.
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_SalesTax : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantOrganisationTypes And .Authority_Main_MainSettings_ConstantOrganisationTypes_Option_SalesTax
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_Project : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantOrganisationTypes And .Authority_Main_MainSettings_ConstantOrganisationTypes_Option_Project
                ' Saison reads Option_Saison under ConstantOrganisationTypes. No other Case in
                ' this function reads that flag.
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_Saison : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantOrganisationTypes And .Authority_Main_MainSettings_ConstantOrganisationTypes_Option_Saison
                ' The SalesType entry reads the Option_SalesCharacter flag. No flag named
                ' after SalesType is read here.
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_SalesType : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantOrganisationTypes And .Authority_Main_MainSettings_ConstantOrganisationTypes_Option_SalesCharacter
                ' HelpForSale here needs the OrganisationTypes chain.
                ' System_RunningChanges_CustomerHelpForSale_MORE reads no flag and stays enabled
                ' where this entry is off.
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_HelpForSale : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantOrganisationTypes And .Authority_Main_MainSettings_ConstantOrganisationTypes_Option_HelpForSale
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_Dispatch : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantOrganisationTypes And .Authority_Main_MainSettings_ConstantOrganisationTypes_Option_Dispatch
                ' MaterialGroup and PaymentPractice below read their own Option flags.
                ' System_RunningChanges_PaymentPractice is a separate value with an empty Case.
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_MaterialGroup : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantOrganisationTypes And .Authority_Main_MainSettings_ConstantOrganisationTypes_Option_MaterialGroup
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_PaymentPractice : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantOrganisationTypes And .Authority_Main_MainSettings_ConstantOrganisationTypes_Option_PaymentPractice
                ' This constant entry reads Option_CustomsTariffNumber through the
                ' OrganisationTypes chain. System_Interface_CustomsTariffNumber has an empty Case
                ' and is not affected by these flags.
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_CustomsTariffNumber : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantOrganisationTypes And .Authority_Main_MainSettings_ConstantOrganisationTypes_Option_CustomsTariffNumber
                ' The FASAccount constant entry needs three flags, while the System_Interface_FAS
                ' entries further down read none.
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_FASAccount : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantOrganisationTypes And .Authority_Main_MainSettings_ConstantOrganisationTypes_Option_FASAccount
                ' BonusBoilerplate is distinct from OrganisationGeneral_BoilerPlate. That entry
                ' reads its own Option_BoilerPlate flag through the OrganisationGeneral chain
                ' instead.
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_BonusBoilerplate : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantOrganisationTypes And .Authority_Main_MainSettings_ConstantOrganisationTypes_Option_BonusBoilerplate

                ' Same three-level pattern for the general organisation constants, with
                ' ConstantOrganisationGeneral as the middle level.
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantOrganisationGeneral
                ' Trace: MainSettings True, ConstantOrganisationGeneral True and Option_Department
                ' True gives True. System_RunningChanges_Department, by contrast, returns True
                ' with no flag read.
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Department : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantOrganisationGeneral And .Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_Department
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Trade : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantOrganisationGeneral And .Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_Trade
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Function : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantOrganisationGeneral And .Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_Function
                ' This Option_Group flag under ConstantOrganisationGeneral is a different member
                ' from Option_Group under ConstantCti. Setting one leaves the other Group entry
                ' unchanged.
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Group : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantOrganisationGeneral And .Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_Group
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Stock : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantOrganisationGeneral And .Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_Stock
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Selection : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantOrganisationGeneral And .Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_Selection
                ' HolidayGroup reads its own OrganisationGeneral option. It is not linked to
                ' Authority_Main_MainSettings_ConstantCti_Option_Holiday, which the Cti Holiday
                ' entry reads.
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_HolidayGroup : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantOrganisationGeneral And .Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_HolidayGroup
                ' System_BoilerPlate further down reads no flag, so it stays enabled even when
                ' this constant boilerplate entry is off.
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_BoilerPlate : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantOrganisationGeneral And .Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_BoilerPlate
                ' Tour here needs three flags. System_RunningChanges_Tour has an empty Case, so
                ' the running change for tours is enabled regardless of them.
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Tour : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantOrganisationGeneral And .Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_Tour
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_PrintBackGroundImage : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantOrganisationGeneral And .Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_PrintBackGroundImage
                ' VariantType and Variant read separate flags. Variant is not chained under
                ' VariantType, so a user may hold Variant without VariantType.
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_VariantType : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantOrganisationGeneral And .Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_VariantType
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Variant : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantOrganisationGeneral And .Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_Variant
                ' The newsletter black and white lists read the MainSettings chain, not
                ' Authority_Main_Newsletter. Holding only the newsletter flag does not enable
                ' these two lists.
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_NewsletterBlackList : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantOrganisationGeneral And .Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_NewsletterBlackList
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_NewsletterWhiteList : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantOrganisationGeneral And .Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_NewsletterWhiteList
                ' TicketType and the following production and status entries follow the same
                ' three-flag rule with separate Option flags.
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_TicketType : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantOrganisationGeneral And .Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_TicketType
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_MeansOfProduction : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantOrganisationGeneral And .Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_MeansOfProduction
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_WorkSteps : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantOrganisationGeneral And .Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_WorkSteps
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Status : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantOrganisationGeneral And .Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_Status
                ' The two KanBan entries read separate flags. Board can be granted without
                ' Process, and the other way round.
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_KanBanBoard : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantOrganisationGeneral And .Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_KanBanBoard
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_KanBanProcess : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantOrganisationGeneral And .Authority_Main_MainSettings_ConstantOrganisationGeneral_Option_KanBanProcess

                ' Same three-level pattern for the legal organisation constants, with
                ' ConstantOrganisationLegitimate as the middle level.
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantOrganisationLegitimate
                ' Trace: MainSettings True, ConstantOrganisationLegitimate True and
                ' Option_StandardBusinessConditions True gives True. If
                ' ConstantOrganisationLegitimate is False, all legal entries in this group return
                ' False.
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_StandardBusinessConditions : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantOrganisationLegitimate And .Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_StandardBusinessConditions
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_PrivacyInfo : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantOrganisationLegitimate And .Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_PrivacyInfo
                ' Visual Basic identifiers are case-insensitive, so the lower-case spelling in
                ' Option_Corporationform does not change which member is read.
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_CorporationForm : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantOrganisationLegitimate And .Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_Corporationform
                ' Imprint, ContactInfo and SupportInfo below each read their own Option flag under
                ' the legal middle level.
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_Imprint : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantOrganisationLegitimate And .Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_Imprint
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_ContactInfo : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantOrganisationLegitimate And .Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_ContactInfo
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_SupportInfo : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantOrganisationLegitimate And .Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_SupportInfo
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_RightOfWithdrawal : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantOrganisationLegitimate And .Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_RightOfWithdrawal
                ' DispatchInfo here reads a Legitimate option. OrganisationTypes_Dispatch reads
                ' Option_Dispatch under ConstantOrganisationTypes, and the two flags are
                ' independent.
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_DispatchInfo : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantOrganisationLegitimate And .Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_DispatchInfo
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_Text : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantOrganisationLegitimate And .Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_Text
                ' Image and the template entry below follow the same three-flag rule. No Case in
                ' this function chains one legal option under another.
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_Image : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantOrganisationLegitimate And .Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_Image
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_ShopStartTemplate : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantOrganisationLegitimate And .Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_ShopStartTemplate
                ' The three shop category entries at the end of this group each read their own
                ' Option flag. The System_Interface category entries further down have empty Cases
                ' and read none of these flags.
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_GoogleShopCategory : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantOrganisationLegitimate And .Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_GoogleShopCategory
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_LadenzeileCategory : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantOrganisationLegitimate And .Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_LadenzeileCategory
                Case MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_EbayCategory : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantOrganisationLegitimate And .Authority_Main_MainSettings_ConstantOrganisationLegitimate_Option_EbayCategory

                ' Same three-level pattern for geographic defaults, with ConstantGeoDefault as
                ' the middle level.
                Case MenuItemType_Enum.BaseSetting_Constant_GeoDefault : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantGeoDefault
                ' State and FederalState read separate flags. FederalState is not chained under
                ' State. System_DataAdministration_SetFederalState has an empty Case and ignores
                ' both.
                Case MenuItemType_Enum.BaseSetting_Constant_GeoDefault_State : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantGeoDefault And .Authority_Main_MainSettings_ConstantGeoDefault_Option_State
                Case MenuItemType_Enum.BaseSetting_Constant_GeoDefault_FederalState : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantGeoDefault And .Authority_Main_MainSettings_ConstantGeoDefault_Option_FederalState
                Case MenuItemType_Enum.BaseSetting_Constant_GeoDefault_Language : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantGeoDefault And .Authority_Main_MainSettings_ConstantGeoDefault_Option_Language
                Case MenuItemType_Enum.BaseSetting_Constant_GeoDefault_Currency : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantGeoDefault And .Authority_Main_MainSettings_ConstantGeoDefault_Option_Currency
                ' The four postcode entries each read their own Option flag and are not chained to
                ' one another. Only ConstantGeoDefault and MainSettings are shared among them.
                Case MenuItemType_Enum.BaseSetting_Constant_GeoDefault_PostCodeCounties : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantGeoDefault And .Authority_Main_MainSettings_ConstantGeoDefault_Option_PostCodeCounties
                Case MenuItemType_Enum.BaseSetting_Constant_GeoDefault_PostCodeGovernmentDistrict : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantGeoDefault And .Authority_Main_MainSettings_ConstantGeoDefault_Option_PostCodeGovernmentDistrict
                ' The postcode city entry needs three flags. System_Interface_PostCodeCity and
                ' System_RunningDelete_Postcode_City read none, so they stay enabled when this
                ' entry is off.
                Case MenuItemType_Enum.BaseSetting_Constant_GeoDefault_PostCodeCity : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantGeoDefault And .Authority_Main_MainSettings_ConstantGeoDefault_Option_PostCodeCity
                Case MenuItemType_Enum.BaseSetting_Constant_GeoDefault_PostCodeStreet : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantGeoDefault And .Authority_Main_MainSettings_ConstantGeoDefault_Option_PostCodeStreet
                ' The Bank constant entry is separate from System_Interface_Bank, which has an
                ' empty Case and returns True whenever settings exist.
                Case MenuItemType_Enum.BaseSetting_Constant_GeoDefault_Bank : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantGeoDefault And .Authority_Main_MainSettings_ConstantGeoDefault_Option_Bank

                ' Same three-level pattern for templates, with ConstantTemplates as the middle
                ' level.
                Case MenuItemType_Enum.BaseSetting_Constant_Templates : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantTemplates
                ' Trace: MainSettings True, ConstantTemplates True and Option_Mail False gives
                ' False for Mail, while Event and Memo still follow their own Option flags.
                Case MenuItemType_Enum.BaseSetting_Constant_Templates_Mail : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantTemplates And .Authority_Main_MainSettings_ConstantTemplates_Option_Mail
                Case MenuItemType_Enum.BaseSetting_Constant_Templates_Event : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantTemplates And .Authority_Main_MainSettings_ConstantTemplates_Option_Event
                ' Memo ends the templates group. The three template options are independent of one
                ' another below the shared ConstantTemplates flag.
                Case MenuItemType_Enum.BaseSetting_Constant_Templates_Memo : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantTemplates And .Authority_Main_MainSettings_ConstantTemplates_Option_Memo

                ' Same three-level pattern for telephony settings, with ConstantCti as the
                ' middle level.
                Case MenuItemType_Enum.BaseSetting_Constant_Cti : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantCti
                ' The enum spells VoIp and the flag spells VoIP. Identifier case does not
                ' matter in Visual Basic.
                Case MenuItemType_Enum.BaseSetting_Constant_Cti_VoIp_Connection : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantCti And .Authority_Main_MainSettings_ConstantCti_Option_VoIP_Connection
                ' The account entry reads Option_VoIP_Account alone under ConstantCti. It does not
                ' require the Connection flag above.
                Case MenuItemType_Enum.BaseSetting_Constant_Cti_VoIp_Account : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantCti And .Authority_Main_MainSettings_ConstantCti_Option_VoIP_Account
                ' Trace: MainSettings True, ConstantCti True and Option_SoundFile False gives
                ' False for this entry only.
                Case MenuItemType_Enum.BaseSetting_Constant_Cti_Soundfile : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantCti And .Authority_Main_MainSettings_ConstantCti_Option_SoundFile
                Case MenuItemType_Enum.BaseSetting_Constant_Cti_Holiday : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantCti And .Authority_Main_MainSettings_ConstantCti_Option_Holiday
                Case MenuItemType_Enum.BaseSetting_Constant_Cti_Group : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantCti And .Authority_Main_MainSettings_ConstantCti_Option_Group
                ' Redirection is the last Cti option. Every Cti option requires ConstantCti, so
                ' clearing it disables all six Cti entries that have an assignment.
                Case MenuItemType_Enum.BaseSetting_Constant_Cti_Redirection : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_ConstantCti And .Authority_Main_MainSettings_ConstantCti_Option_Redirection
                ' Empty Case: ConstantSave is enabled even when Authority_Main_MainSettings is
                ' False.
                Case MenuItemType_Enum.BaseSetting_ConstantSave

                ' Assortment sits apart from the other constant types entries but uses the
                ' same three-level chain. Its position in the Select Case has no effect on the
                ' result.
                Case MenuItemType_Enum.BaseSetting_Constant_MainTypes_Assortment : MenuEnabled = .Authority_Main_MainSettings And .Authority_Main_MainSettings_Constant_ConstantTypes And .Authority_Main_MainSettings_Constant_ConstantTypes_Option_Assortment

                ' The system group flag is read only for the System entry itself.
                Case MenuItemType_Enum.System : MenuEnabled = .Authority_Main_System
                ' System_Control reads only its own flag and does not combine it with
                ' Authority_Main_System. It can be enabled while the System entry is disabled.
                Case MenuItemType_Enum.System_Control : MenuEnabled = .Authority_Main_System_Control
                ' Billing through Invoicing have empty Cases. They are enabled whenever
                ' settings exist and do not depend on Authority_Main_System_Control.
                Case MenuItemType_Enum.System_Control_Billing
                ' The incoming payment entries and their SEPA and import children are all empty,
                ' so each returns True on its own. No child reads a parent's result.
                Case MenuItemType_Enum.System_Control_IncomingPayments
                Case MenuItemType_Enum.System_Control_IncomingPayments_SEPA
                Case MenuItemType_Enum.System_Control_IncomingPayments_Reserve_SEPA
                Case MenuItemType_Enum.System_Control_IncomingPayments_SEPA_Edit
                ' The two bank import entries here and the accounting import below return True
                ' without any flag. Restricting one needs an assignment in its own Case.
                Case MenuItemType_Enum.System_Control_IncomingPayments_Import_sFirm
                Case MenuItemType_Enum.System_Control_IncomingPayments_Import_ProfiCash
                Case MenuItemType_Enum.System_Control_IncomingPayments_Import_DATEV
                ' Management and Dunning below read no flag. They stay enabled even when
                ' Authority_Main_System_Control is False, as the System_Control entry itself then
                ' is.
                Case MenuItemType_Enum.System_Control_Management
                Case MenuItemType_Enum.System_Control_Dunning
                ' Invoicing returns True here. Mail_Protocol_Invoicing further down also reads no
                ' flag, so both invoicing entries stay enabled for any user with settings.
                Case MenuItemType_Enum.System_Control_Invoicing

                ' Reads only Authority_Main_System_RunningProcessing, not
                ' Authority_Main_System.
                Case MenuItemType_Enum.System_RunningProcessing : MenuEnabled = .Authority_Main_System_RunningProcessing
                ' Empty Cases: these processing entries do not depend on the running
                ' processing flag.
                Case MenuItemType_Enum.System_RunningProcessing_AgencyMarkBillAsPayed
                ' Documents and OrderArrears below return True for any user with settings. They do
                ' not depend on the RunningProcessing flag assigned above.
                Case MenuItemType_Enum.System_RunningProcessing_Documents
                Case MenuItemType_Enum.System_RunningProcessing_OrderArrears
                ' ArticleInventory and its Input and ProcessAdvanceInventory children are each
                ' empty. They return True whether or not Authority_Main_System_RunningProcessing
                ' is set.
                Case MenuItemType_Enum.System_RunningProcessing_ArticleInventory
                Case MenuItemType_Enum.System_RunningProcessing_ArticleInventory_Input
                Case MenuItemType_Enum.System_RunningProcessing_ArticleInventory_ProcessAdvanceInventory
                ' This IncomingPayments value under RunningProcessing is different from
                ' System_Control_IncomingPayments. Each has its own empty Case.
                Case MenuItemType_Enum.System_RunningProcessing_IncomingPayments
                Case MenuItemType_Enum.System_RunningProcessing_EventEntry

                ' Reads only Authority_Main_System_RunningChanges, not Authority_Main_System.
                Case MenuItemType_Enum.System_RunningChanges : MenuEnabled = .Authority_Main_System_RunningChanges
                ' Empty Cases: none of the running change entries down to OnlineAccess reads a
                ' flag. The running changes flag governs only the parent entry.
                Case MenuItemType_Enum.System_RunningChanges_Marking
                ' ArticleInternetInfo here is separate from
                ' System_RunningDelete_ArticleInternetInfo. Both are empty, so the change and
                ' delete entries for it are enabled together.
                Case MenuItemType_Enum.System_RunningChanges_ArticleInternetInfo
                Case MenuItemType_Enum.System_RunningChanges_Article_AllowedForCashDiscount
                Case MenuItemType_Enum.System_RunningChanges_Article_AllowedForReduction
                Case MenuItemType_Enum.System_RunningChanges_Article_AllowedForAddition
                Case MenuItemType_Enum.System_RunningChanges_Article_HandlingOfGoodsFactor
                ' The article price change entry returns True without any flag. It is independent
                ' of the report and constant flags that govern other price-related entries.
                Case MenuItemType_Enum.System_RunningChanges_Article_Price
                Case MenuItemType_Enum.System_RunningChanges_Article_SalesTax
                Case MenuItemType_Enum.System_RunningChanges_Article_ReorderLevel
                Case MenuItemType_Enum.System_RunningChanges_Article_PreferentialOrderSize
                Case MenuItemType_Enum.System_RunningChanges_MainMatchCode
                ' This MainType running change is separate from
                ' BaseSetting_Constant_MainTypes_MainType, which needs three flags. This one needs
                ' none.
                Case MenuItemType_Enum.System_RunningChanges_MainType
                Case MenuItemType_Enum.System_RunningChanges_Group
                Case MenuItemType_Enum.System_RunningChanges_Trade
                Case MenuItemType_Enum.System_RunningChanges_Tour
                ' Category and ToDun below read no flag. Their enum names match no flag read in
                ' this function.
                Case MenuItemType_Enum.System_RunningChanges_Category
                Case MenuItemType_Enum.System_RunningChanges_ToDun
                Case MenuItemType_Enum.System_RunningChanges_CalculateSalesTax
                ' Selection, Function and Department here are running changes with empty Cases.
                ' The same names under OrganisationGeneral read flags in their own Cases.
                Case MenuItemType_Enum.System_RunningChanges_Selection
                Case MenuItemType_Enum.System_RunningChanges_Function
                Case MenuItemType_Enum.System_RunningChanges_Department
                Case MenuItemType_Enum.System_RunningChanges_EventType
                Case MenuItemType_Enum.System_RunningChanges_PaymentPractice
                ' The customer link entries for distributors, agents and associations, with their
                ' Standard and Category variants, are nine separate empty Cases. Each returns True
                ' on its own.
                Case MenuItemType_Enum.System_RunningChanges_CustomerDistributor
                Case MenuItemType_Enum.System_RunningChanges_CustomerDistributor_Standard
                Case MenuItemType_Enum.System_RunningChanges_CustomerDistributor_Category
                Case MenuItemType_Enum.System_RunningChanges_CustomerAgent
                Case MenuItemType_Enum.System_RunningChanges_CustomerAgent_Standard
                Case MenuItemType_Enum.System_RunningChanges_CustomerAgent_Category
                Case MenuItemType_Enum.System_RunningChanges_CustomerAssociation
                Case MenuItemType_Enum.System_RunningChanges_CustomerAssociation_Standard
                Case MenuItemType_Enum.System_RunningChanges_CustomerAssociation_Category
                ' The two MORE entries here read no flag. System_MORE further down reads
                ' Authority_Main_System_MORE, and that flag does not reach these entries.
                Case MenuItemType_Enum.System_RunningChanges_CustomerDistributor_MORE
                Case MenuItemType_Enum.System_RunningChanges_CustomerHelpForSale_MORE
                ' System_RunningChanges_Newsletter is a different value from
                ' Newsletter_RunningChanges_NewsletterDistribution. Only the latter reads
                ' Authority_Main_Newsletter.
                Case MenuItemType_Enum.System_RunningChanges_Newsletter
                Case MenuItemType_Enum.System_RunningChanges_RecordNumber
                Case MenuItemType_Enum.System_RunningChanges_BriefCaseFolder
                ' OnlineAccess is the last running change entry. With settings present it returns
                ' True even when Authority_Main_System_RunningChanges is False.
                Case MenuItemType_Enum.System_RunningChanges_OnlineAccess


                ' Reads only Authority_Main_System_RunningDelete, not Authority_Main_System.
                Case MenuItemType_Enum.System_RunningDelete : MenuEnabled = .Authority_Main_System_RunningDelete
                ' Empty Cases: the individual delete entries do not depend on the running
                ' delete flag.
                Case MenuItemType_Enum.System_RunningDelete_ArticleInternetInfo
                ' Reminder, Document and Event deletion return True for any user with settings.
                ' They read no flag that the System entry or RunningDelete entry reads.
                Case MenuItemType_Enum.System_RunningDelete_Reminder
                Case MenuItemType_Enum.System_RunningDelete_Document
                Case MenuItemType_Enum.System_RunningDelete_Event
                ' The Main delete entry is enabled independently of Authority_Main_MasterData. No
                ' master data flag is read for any RunningDelete value.
                Case MenuItemType_Enum.System_RunningDelete_Main
                ' The postcode delete entries here and System_Interface_PostCode_City_Delete and
                ' _Street_Delete further down are four separate values, all with empty Cases.
                Case MenuItemType_Enum.System_RunningDelete_Postcode_City
                Case MenuItemType_Enum.System_RunningDelete_Postcode_Street
                Case MenuItemType_Enum.System_RunningDelete_Article_BasePrice
                Case MenuItemType_Enum.System_RunningDelete_Article_SalesPrice
                ' RunningDelete_MORE reads no flag. It is not tied to Authority_Main_System_MORE,
                ' which only System_MORE reads.
                Case MenuItemType_Enum.System_RunningDelete_MORE

                ' Reads only Authority_Main_System_Interface, not Authority_Main_System.
                Case MenuItemType_Enum.System_Interface : MenuEnabled = .Authority_Main_System_Interface
                ' Empty Cases: the standard interface entries do not depend on the interface
                ' flag.
                Case MenuItemType_Enum.System_Interface_Office
                ' Office and the first address import entries return True without reading
                ' Authority_Main_System_Interface. Only the System_Interface parent entry reads
                ' that flag.
                Case MenuItemType_Enum.System_Interface_MainAddress
                Case MenuItemType_Enum.System_Interface_MainAddress2
                Case MenuItemType_Enum.System_Interface_MainAddress3
                ' The article import entries from export and the numbered article imports are
                ' separate values spread through this list. Their order has no effect on the
                ' result.
                Case MenuItemType_Enum.System_Interface_MainArticleFromExport
                Case MenuItemType_Enum.System_Interface_CustomsTariffNumber
                Case MenuItemType_Enum.System_Interface_GoogleShopCategory
                Case MenuItemType_Enum.System_Interface_ShopRowCategory
                Case MenuItemType_Enum.System_Interface_Bank
                Case MenuItemType_Enum.System_Interface_PostCodeCity
                Case MenuItemType_Enum.System_Interface_PostCodeStreet
                Case MenuItemType_Enum.System_Interface_OutlookContactImport
                ' The numbered MainAddress values from 2 to 6 do not sit together in the list.
                ' Each has its own Case, and the position of each Case does not change what it
                ' returns.
                Case MenuItemType_Enum.System_Interface_MainAddress4
                Case MenuItemType_Enum.System_Interface_ArticleImageExport
                Case MenuItemType_Enum.System_Interface_EbayCategory
                Case MenuItemType_Enum.System_Interface_EbayOrder
                Case MenuItemType_Enum.System_Interface_ArticleImport1
                Case MenuItemType_Enum.System_Interface_PostCode
                ' The two postcode delete interface entries return True without any flag. They do
                ' not depend on the GeoDefault postcode options.
                Case MenuItemType_Enum.System_Interface_PostCode_City_Delete
                Case MenuItemType_Enum.System_Interface_PostCode_Street_Delete
                ' TradeShow and its Export and Import children are three empty Cases. None reads
                ' the result of another.
                Case MenuItemType_Enum.System_Interface_TradeShow
                Case MenuItemType_Enum.System_Interface_TradeShow_Export
                Case MenuItemType_Enum.System_Interface_TradeShow_Import
                Case MenuItemType_Enum.System_Interface_MagentoShop
                Case MenuItemType_Enum.System_Interface_ArticleImport2
                Case MenuItemType_Enum.System_Interface_MainAddress5
                Case MenuItemType_Enum.System_Interface_ArticleImport3
                Case MenuItemType_Enum.System_Interface_MainAddress6
                Case MenuItemType_Enum.System_Interface_ArticleImport4
                ' The last standard interface entry returns True whenever settings exist. This
                ' holds for every Case in the standard interface list.
                Case MenuItemType_Enum.System_Interface_ArticleImport_Datanorm

                ' Empty Cases: the Individual, Ladenzeile and GoogleShopping entries do not
                ' read Authority_Main_System_Interface or any other flag.
                Case MenuItemType_Enum.System_Interface_Individual
                ' The two category interface entries here and on the next line read no flag,
                ' unlike the matching BaseSetting_Constant_OrganisationLegitimate category
                ' entries.
                Case MenuItemType_Enum.System_Interface_Ladenzeile
                Case MenuItemType_Enum.System_Interface_GoogleShopping

                ' Every Individual interface entry from here on has an empty Case. Each
                ' returns True whenever settings and authority exist. Whether a given
                ' installation shows any of them is not decided by this function.
                Case MenuItemType_Enum.System_Interface_Individual_0000001_CS_Main
                ' Each Individual group consists of a Main value and its sub-entries. The
                ' sub-entries do not read the Main value's result. Each is matched and returns
                ' True on its own.
                Case MenuItemType_Enum.System_Interface_Individual_0000001_CS_Galabau
                Case MenuItemType_Enum.System_Interface_Individual_0000001_CS_Excel
                Case MenuItemType_Enum.System_Interface_Individual_0000001_CS_Galabau_Bayern
                Case MenuItemType_Enum.System_Interface_Individual_0000001_CS_Galabau_l4f
                Case MenuItemType_Enum.System_Interface_Individual_0000368_Obtatia_Main
                ' A sub-entry directly after its Main value shares nothing with it. An assignment
                ' added to one would not apply to the other.
                Case MenuItemType_Enum.System_Interface_Individual_0000368_Obtatia
                Case MenuItemType_Enum.System_Interface_Individual_0000376_Ralleria_Main
                Case MenuItemType_Enum.System_Interface_Individual_0000376_Ralleria_Document_Order
                Case MenuItemType_Enum.System_Interface_Individual_0000376_Ralleria_Document_Bill
                Case MenuItemType_Enum.System_Interface_Individual_0001952_Cysatix_Main
                ' The import entries of this group are separate empty Cases. Limiting one of them
                ' needs an assignment in that one Case.
                Case MenuItemType_Enum.System_Interface_Individual_0001952_Cysatix_Document_Import
                Case MenuItemType_Enum.System_Interface_Individual_0001952_Cysatix_ArticlePrice_ImportFromExport
                Case MenuItemType_Enum.System_Interface_Individual_0001952_Cysatix_Import_PriceList
                Case MenuItemType_Enum.System_Interface_Individual_0001952_Cysatix_Customer_Import
                Case MenuItemType_Enum.System_Interface_Individual_0001952_Cysatix_ProvisionCare
                Case MenuItemType_Enum.System_Interface_Individual_0001952_Cysatix_Distributor_Import
                Case MenuItemType_Enum.System_Interface_Individual_0001952_Cysatix_Article_Import
                Case MenuItemType_Enum.System_Interface_Individual_0001952_Cysatix_Stock_Import

                ' This group's Main value and its export and import entries all read no flag.
                Case MenuItemType_Enum.System_Interface_Individual_talraTec_Main
                Case MenuItemType_Enum.System_Interface_Individual_talraTec_Document
                Case MenuItemType_Enum.System_Interface_Individual_talraTec_HelpForSaleImageExport
                Case MenuItemType_Enum.System_Interface_Individual_talraTec_TourPlanExport
                Case MenuItemType_Enum.System_Interface_Individual_talraTec_TourPlanImport

                ' This group's Main value, document import and customer export each return True
                ' for any user with settings.
                Case MenuItemType_Enum.System_Interface_Individual_0003392_BelroLix_Main
                Case MenuItemType_Enum.System_Interface_Individual_0003392_BelroLix_Document_Import
                Case MenuItemType_Enum.System_Interface_Individual_0003392_BelroLix_Customer_Export

                Case MenuItemType_Enum.System_Interface_Individual_0001145_Melrizo_Main
                Case MenuItemType_Enum.System_Interface_Individual_0001145_Melrizo_WM
                Case MenuItemType_Enum.System_Interface_Individual_0001145_Melrizo_Boso

                ' Two Individual groups follow without a blank line between them. The spacing
                ' between Cases has no effect on matching.
                Case MenuItemType_Enum.System_Interface_Individual_0081805_Velbemex_Main
                Case MenuItemType_Enum.System_Interface_Individual_0081805_Velbemex_Customer
                Case MenuItemType_Enum.System_Interface_Individual_0081805_Velbemex_Article
                Case MenuItemType_Enum.System_Interface_Individual_0090089_Caldevia_Main
                Case MenuItemType_Enum.System_Interface_Individual_0090089_Caldevia_Keso_Document
                Case MenuItemType_Enum.System_Interface_Individual_0090089_Caldevia_EiElectronics_Document
                Case MenuItemType_Enum.System_Interface_Individual_0090089_Caldevia_ArticleImport

                ' The document entries in this group are separate values and return True
                ' independently.
                Case MenuItemType_Enum.System_Interface_Individual_0090694_Taldetro_Main
                Case MenuItemType_Enum.System_Interface_Individual_0090694_Taldetro_Customer
                Case MenuItemType_Enum.System_Interface_Individual_0090694_Taldetro_Document_Bruckner
                Case MenuItemType_Enum.System_Interface_Individual_0090694_Taldetro_Document_Nann

                Case MenuItemType_Enum.System_Interface_Individual_0003792_Alnevan_Main
                Case MenuItemType_Enum.System_Interface_Individual_0003792_Alnevan_ArticleImport
                Case MenuItemType_Enum.System_Interface_Individual_0003792_Alnevan_ArticleExportGambio

                Case MenuItemType_Enum.System_Interface_Individual_0004092_Lorrevik_Main
                Case MenuItemType_Enum.System_Interface_Individual_0004092_Lorrevik_Order
                Case MenuItemType_Enum.System_Interface_Individual_0004092_Lorrevik_Bill

                Case MenuItemType_Enum.System_Interface_Individual_0004391_DORRAFEN_Main
                Case MenuItemType_Enum.System_Interface_Individual_0004391_DORRAFEN_Document_Bill_Amazon
                Case MenuItemType_Enum.System_Interface_Individual_0004391_DORRAFEN_Document_Bill_Bremer

                ' This group's document and import entries are five empty Cases. Each returns True
                ' once the settings check passes.
                Case MenuItemType_Enum.System_Interface_Individual_0000012_Welnedor_Main
                Case MenuItemType_Enum.System_Interface_Individual_0000012_Welnedor_BAZ
                Case MenuItemType_Enum.System_Interface_Individual_0000012_Welnedor_GGB_DocumentOrder
                Case MenuItemType_Enum.System_Interface_Individual_0000012_Welnedor_GGB_DocumentOffering
                Case MenuItemType_Enum.System_Interface_Individual_0000012_Welnedor_GGB_CustomerImport

                ' This group's nine entries include several import and price entries. None reads
                ' an article or price flag.
                Case MenuItemType_Enum.System_Interface_Individual_0003095_Vogel_Main
                Case MenuItemType_Enum.System_Interface_Individual_0003095_Vogel_ArticleImportFromExport
                Case MenuItemType_Enum.System_Interface_Individual_0003095_Vogel_ArticleImportFromExport2
                Case MenuItemType_Enum.System_Interface_Individual_0003095_Vogel_ArticleImportYatego
                Case MenuItemType_Enum.System_Interface_Individual_0003095_Vogel_FordArticlePriceImport
                Case MenuItemType_Enum.System_Interface_Individual_0003095_Vogel_FordArticlePriceImport_Extern
                Case MenuItemType_Enum.System_Interface_Individual_0003095_Vogel_ArticleImport
                Case MenuItemType_Enum.System_Interface_Individual_0003095_Vogel_MapcoArticleStockAdjustment
                Case MenuItemType_Enum.System_Interface_Individual_0003095_Vogel_ExistingArticleDistribution

                ' The customer and document entries here read no flag from the MasterData or
                ' Report groups.
                Case MenuItemType_Enum.System_Interface_Individual_0000701_Quanebex_Main
                Case MenuItemType_Enum.System_Interface_Individual_0000701_Quanebex_Customer
                Case MenuItemType_Enum.System_Interface_Individual_0000701_Quanebex_Document
                Case MenuItemType_Enum.System_Interface_Individual_0000701_Quanebex_Document_Keso

                ' The next few groups each have only a Main value and one or two entries, all
                ' empty.
                Case MenuItemType_Enum.System_Interface_Individual_0003458_Cydatix_Main
                Case MenuItemType_Enum.System_Interface_Individual_0003458_Cydatix_Article

                Case MenuItemType_Enum.System_Interface_Individual_0000051_Fenvatec_Main
                Case MenuItemType_Enum.System_Interface_Individual_0000051_Fenvatec

                Case MenuItemType_Enum.System_Interface_Individual_0095783_Peltetec_Main
                Case MenuItemType_Enum.System_Interface_Individual_0095783_Peltetec_CustomerImport

                Case MenuItemType_Enum.System_Interface_Individual_0095815_Nordwest_Main
                Case MenuItemType_Enum.System_Interface_Individual_0095815_Nordwest_ArticleCustomerList

                ' This group's entries continue further down after two other groups. Select Case
                ' matches by value, so splitting them changes nothing.
                Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_Main
                Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_StatisticExport
                Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_StatisticBillExport
                Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_StatisticAgreementSegmentExport
                Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_StatisticAgreementAgentExport
                Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_HistoryExport
                Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_StatisticAgreementSegmentExport_NoSegment
                Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_StatisticAgreementSegmentExport_NoDate
                Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_StatisticAgreementSegmentExport_NoSegmentNoDate
                Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_ProvisionExport
                ' A different group's Main value starts here without a blank line. It is matched
                ' separately from the entries above it.
                Case MenuItemType_Enum.System_Interface_Individual_0010723_Stein_Main
                Case MenuItemType_Enum.System_Interface_Individual_0010723_Stein_DocumentImport

                ' This group's import entries return True for any user with settings, like every
                ' Individual value.
                Case MenuItemType_Enum.System_Interface_Individual_0096067_Bribenor_Main
                Case MenuItemType_Enum.System_Interface_Individual_0096067_Bribenor_CustomerImport
                Case MenuItemType_Enum.System_Interface_Individual_0096067_Bribenor_DocumentImport

                ' The group from the earlier run continues here. These entries are separate
                ' values, and none depends on the earlier ones.
                Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_ObjectExport
                Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_OverduePayments
                Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_CommissionStop
                Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_YearPlanExport
                Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_YearPlanExportMasterList
                Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_MasterList
                Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_CommissionCalculation
                Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_CommissionCalculationDataClean
                Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_UserAgent_Export
                Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_ArticleInserted_Export
                Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_DocumentEndCalculateExport
                ' The two OPOS entries are separate values. Each returns True on its own.
                Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_OPOS
                Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_OPOS_Overview
                Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_CustomerWithOpenAgreements
                Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_Pilot
                ' The edit variants, including the ReadOnly and TeamLeader ones, are separate
                ' values with empty Cases. Nothing in this function tells them apart, so all
                ' return True.
                Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_PilotEdit
                Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_PilotEditTeamLeader
                Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_Credits
                Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_PilotEditProvisionMaintenance
                Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_PilotEditReadOnly
                Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_PilotEditTeamLeaderReadOnly
                ' The four overview export variants each return True. Choosing between them is not
                ' done here.
                Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_OverviewObjectExport
                Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_OverviewObjectExportWithOutAgents
                Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_OverviewObjectExportExtended
                Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_OverviewObjectExportOverall
                Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_SegmentAgentCustomerExport
                Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_MasterListAtLastQuitDate
                Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_MasterListStorno
                Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_BillCredits
                ' The export and import entries here are separate values. Neither reads a flag.
                Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_SalesControl_ObjectEditor_Export
                Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_SalesControl_ObjectEditor_Import
                Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_LatePayment_Export
                Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_SegmentPayout
                Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_ServerLog
                Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_EventImport
                Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_BackofficeUserImport
                Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_ExportExcel_AgreementOnClosedObject
                Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_ExportExcel_ExistingCustomers
                ' This is the last entry of this group. Like every Individual entry, it returns
                ' True when settings and authority exist.
                Case MenuItemType_Enum.System_Interface_Individual_00XXXXX_TorreRen_ExportExcel_ObjectsInDistrictsByGroups

                ' The remaining Individual groups follow the same pattern: a Main value and a few
                ' entries, all with empty Cases.
                Case MenuItemType_Enum.System_Interface_Individual_0000382_Dalrevia_Main
                Case MenuItemType_Enum.System_Interface_Individual_0000382_Dalrevia_Document_Import_Gwinner

                Case MenuItemType_Enum.System_Interface_Individual_0096589_Pelvalor_Main
                Case MenuItemType_Enum.System_Interface_Individual_0096589_Pelvalor_DocumentImport
                ' This is the last Individual entry. With settings present it returns True even
                ' when Authority_Main_System_Interface is False.
                Case MenuItemType_Enum.System_Interface_Individual_0096589_Pelvalor_EventImport

                ' Reads only Authority_Main_System_DataAdministration, not
                ' Authority_Main_System.
                Case MenuItemType_Enum.System_DataAdministration : MenuEnabled = .Authority_Main_System_DataAdministration
                ' Empty Cases: none of the data administration tools down to the last numbered
                ' entry reads a flag. The data administration flag governs only the parent
                ' entry.
                Case MenuItemType_Enum.System_DataAdministration_SalesTax
                ' The net and gross calculator and the tools below return True for any user with
                ' settings. Only the DataAdministration parent reads a flag.
                Case MenuItemType_Enum.System_DataAdministration_NetGrossCalculator
                Case MenuItemType_Enum.System_DataAdministration_DeleteDoubleWorkflowEntrys
                Case MenuItemType_Enum.System_DataAdministration_SetArticlePictureAsStandard
                Case MenuItemType_Enum.System_DataAdministration_ScaleArticlePicture
                Case MenuItemType_Enum.System_DataAdministration_SetStockAsStandard
                ' The stock and cost allocation tools here read no flag. The GeoDefault and
                ' OrganisationGeneral stock options do not reach them.
                Case MenuItemType_Enum.System_DataAdministration_StockCalculationTrigger
                Case MenuItemType_Enum.System_DataAdministration_SetCostAllocation
                Case MenuItemType_Enum.System_DataAdministration_SetIbanBic
                Case MenuItemType_Enum.System_DataAdministration_ddr
                Case MenuItemType_Enum.System_DataAdministration_SetArticleGrossPreisFromNetPrice
                Case MenuItemType_Enum.System_DataAdministration_SetArticleNetPreisFromGrossPrice
                Case MenuItemType_Enum.System_DataAdministration_SetMailAddressToShopLogin
                Case MenuItemType_Enum.System_DataAdministration_SetCategoryPriceFrom1To0
                Case MenuItemType_Enum.System_DataAdministration_SetDocumentNotePriceFromAllToNone
                Case MenuItemType_Enum.System_DataAdministration_DeleteDocumentWithoutConnectToCustomer
                Case MenuItemType_Enum.System_DataAdministration_SetIncomingPaymentTrigger
                Case MenuItemType_Enum.System_DataAdministration_ExportCity
                ' The sixteen numbered ExportStreet values each have their own empty Case. Any of
                ' them returns True, and an unlisted value would also return True through the
                ' default.
                Case MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_01
                Case MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_02
                Case MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_03
                Case MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_04
                Case MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_05
                Case MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_06
                Case MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_07
                Case MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_08
                Case MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_09
                Case MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_10
                Case MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_11
                Case MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_12
                Case MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_13
                Case MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_14
                Case MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_15
                Case MenuItemType_Enum.System_DataAdministration_ExportStreet_FederalState_16
                ' The entries from here to the end of the data administration list are empty
                ' Cases. Each returns True once settings exist.
                Case MenuItemType_Enum.System_DataAdministration_TakeOverDocumentProcedure
                Case MenuItemType_Enum.System_DataAdministration_Msc
                Case MenuItemType_Enum.System_DataAdministration_Rso
                Case MenuItemType_Enum.System_DataAdministration_DorlazaEvrevoLocationSettings
                Case MenuItemType_Enum.System_DataAdministration_DorlazaSycnLocationLicenseSettings
                Case MenuItemType_Enum.System_DataAdministration_SetEventSearchText
                Case MenuItemType_Enum.System_DataAdministration_SetStockNullToStock
                Case MenuItemType_Enum.System_DataAdministration_0091029_SetAgreementNumber
                Case MenuItemType_Enum.System_DataAdministration_0091029_SetAgentInAgreement
                ' The address and bank connection tools below are separate values. Each returns
                ' True without reading a master data or settings flag.
                Case MenuItemType_Enum.System_DataAdministration_CustomerSub_SetFirstEntryToStandard
                Case MenuItemType_Enum.System_DataAdministration_SetFederalState
                Case MenuItemType_Enum.System_DataAdministration_SetReportDocumentCopy
                Case MenuItemType_Enum.System_DataAdministration_SetAddressDataToMain
                Case MenuItemType_Enum.System_DataAdministration_SetAddressDataToMain_Customer
                Case MenuItemType_Enum.System_DataAdministration_SetAddressDataToMain_Distributor
                Case MenuItemType_Enum.System_DataAdministration_SetAddressBill_DistributionToPost
                Case MenuItemType_Enum.System_DataAdministration_SetArticleStock
                Case MenuItemType_Enum.System_DataAdministration_ChangeStorageToBillPosWithoutDelivery
                Case MenuItemType_Enum.System_DataAdministration_SetBankConnectionAsStandard
                Case MenuItemType_Enum.System_DataAdministration_SetBankConnectionState
                Case MenuItemType_Enum.System_DataAdministration_tbu
                Case MenuItemType_Enum.System_DataAdministration_SetArticleDeliveryTimeFromStockInfoToInternetInfo
                Case MenuItemType_Enum.System_DataAdministration_0001952
                Case MenuItemType_Enum.System_DataAdministration_IconScale
                ' This is the last data administration entry. Its result does not depend on
                ' Authority_Main_System_DataAdministration.
                Case MenuItemType_Enum.System_DataAdministration_0006442

                ' Empty Cases: deleting the temp path and boilerplate are enabled whenever
                ' settings exist.
                Case MenuItemType_Enum.System_DeleteTempPath
                ' Trace: settings present with Authority_Main_System False still gives True for
                ' System_BoilerPlate, because this Case reads no flag.
                Case MenuItemType_Enum.System_BoilerPlate

                ' Empty Cases: the single user licence backup, restore, shrink and update
                ' entries read no permission flag.
                Case MenuItemType_Enum.System_SingleUserLicenseBackup
                ' Restore, Shrink and Update are separate values from Backup. All four return True
                ' for any user with settings.
                Case MenuItemType_Enum.System_SingleUserLicenseRestore
                Case MenuItemType_Enum.System_SingleUserLicenseShrink
                Case MenuItemType_Enum.System_SingleUserLicenseUpdate

                ' Reads only Authority_Main_System_MORE, not Authority_Main_System.
                Case MenuItemType_Enum.System_MORE : MenuEnabled = .Authority_Main_System_MORE

                ' Empty Cases: the FAS and EDIFACT interface entries do not depend on the
                ' interface flag.
                Case MenuItemType_Enum.System_Interface_FAS
                ' The FAS import and export entries are five empty Cases. They do not read the
                ' FASAccount constant flag or the interface flag.
                Case MenuItemType_Enum.System_Interface_FAS_Import_Account
                Case MenuItemType_Enum.System_Interface_FAS_Export_Debitor
                Case MenuItemType_Enum.System_Interface_FAS_Export_Booking
                Case MenuItemType_Enum.System_Interface_FAS_Import_DebitorAdjustment
                ' EDIFACT and its import entry return True whenever settings exist.
                Case MenuItemType_Enum.System_Interface_EDIFACT
                Case MenuItemType_Enum.System_Interface_EDIFACT_Import
                ' Empty Case: remote licence backup reads no permission flag.
                Case MenuItemType_Enum.System_RemoteLicenseBackup
                ' Empty Cases: all design entries are enabled whenever settings exist.
                Case MenuItemType_Enum.System_Design
                ' The design entries return True for any user with settings. Nothing here chooses
                ' between the design variants.
                Case MenuItemType_Enum.System_Design_0091029A
                Case MenuItemType_Enum.System_Design_Standard
                Case MenuItemType_Enum.System_Design_Black

                ' Empty Cases: additional applications read no permission flag.
                Case MenuItemType_Enum.AdditionalApplication
                ' AdditionalApplication_CashRegister reads no flag, while Report_CashRegister
                ' reads Authority_Main_Report.
                Case MenuItemType_Enum.AdditionalApplication_CashRegister

                ' Empty Cases: help entries are enabled for every user with settings.
                Case MenuItemType_Enum.Help
                ' Info, Versioninfo and Support return True for every user with settings.
                ' MenuEnabled is a fresh local on each call, so no earlier result carries over
                ' into these.
                Case MenuItemType_Enum.Help_Info
                Case MenuItemType_Enum.Help_Versioninfo
                Case MenuItemType_Enum.Help_Support

                ' All four newsletter values share Authority_Main_Newsletter.
                ' NewsletterDistribution does not read Authority_Main_System_RunningChanges,
                ' despite RunningChanges in its name.
                Case MenuItemType_Enum.Newsletter,
                     MenuItemType_Enum.Newsletter_Main,
                     MenuItemType_Enum.Newsletter_Protocol,
                     MenuItemType_Enum.Newsletter_RunningChanges_NewsletterDistribution : MenuEnabled = .Authority_Main_Newsletter

                ' Empty Cases: the mail protocol entries read no permission flag.
                Case MenuItemType_Enum.Mail_Protocol
                ' Invoicing and Dunning protocols read no flag. They stay enabled while the
                ' Report_DunningLetter entry may be off.
                Case MenuItemType_Enum.Mail_Protocol_Invoicing
                Case MenuItemType_Enum.Mail_Protocol_Dunning
                ' Empty Case: End also returns True when settings exist.
                Case MenuItemType_Enum.End

            End Select
        End With

        ' At this point MenuEnabled is either the True default or the result of the one Case
        ' that matched. Only the missing settings check and Unknown return False without
        ' reaching this line.
        Return MenuEnabled

    End Function


#End Region


#End Region

End Class
