' Decides how CSMenu items behave by their menu type: whether an item can be opened, how its
' clsMenuItem description is built, and which main display key it leads to. _GetMenuStruct drives
' the flow: it fetches the sub-menus once through GetMenuStruct, passes whether any exist to
' CanOpen, takes the enabled flag from IsMenuItemEnabled, and packs all of this with the group
' index into a new clsMenuItem. GetMainDisplayKeyByMenuType is a separate lookup that turns a menu
' type into a display key, giving each family of constant settings one shared key. All three
' functions are Shared and keep no state between calls, so no call order is needed.
Imports JalraTor.Shared.SharedStructure.CSStructure
Imports JalraTor.Shared.SharedStructure.Workflow


Partial Public Class CSMenu
    Inherits ToolStripMenuItem

#Region "public Functions"

    ''' <summary>
    ''' Returns True only for items without sub-items, so a leaf entry opens while a parent with,
    ''' say, two children does not. MenuType is accepted but does not change the result.
    ''' </summary>
    Public Shared Function CanOpen(MenuType As CSMenu.MenuItemType_Enum, HasSubItems As Boolean) As Boolean
        ' Starting from False means any item that has sub-items is reported as not openable unless
        ' the next line sets True.
        CanOpen = False
        If HasSubItems = False Then CanOpen = True
        ' The only branch is an empty Case Else, so every menu type leaves the value set above
        ' unchanged.
        Select Case MenuType
            Case Else
        End Select
    End Function
    ''' <summary>
    ''' Builds the clsMenuItem for one menu type. GroupIndex is passed through unchanged and is -1
    ''' when the caller gives none.
    ''' </summary>
    Public Shared Function _GetMenuStruct(ByVal MenuType As MenuItemType_Enum,
                                          ByVal MenuSettings As CSMenu.clsMenuSettings,
                                          Optional ByVal GroupIndex As Integer = -1) As clsMenuItem
        ' The sub-menus are fetched once and the same result is used both to decide openability
        ' and as the item's children, so GetMenuStruct runs only once per call.
        Dim GetSubMenus = GetMenuStruct(MenuType, MenuSettings)
        ' AndAlso short-circuits, so a Nothing result counts as "no sub-items" and Any is never
        ' called on it. Both Nothing and an empty collection therefore make CanOpen return True.
        ' The constructor takes the arguments in this order: type, openable flag, sub-menus, group
        ' index, enabled flag.
        Return New clsMenuItem(MenuType,
                               CanOpen(MenuType, Not IsNothing(GetSubMenus) AndAlso GetSubMenus.Any()),
                               GetSubMenus,
                               GroupIndex,
                               IsMenuItemEnabled(MenuType,
                                                 MenuSettings))
    End Function
    ''' <summary>
    ''' Translates a menu type into the main display key it shows. Single master-data entries map
    ''' one to one, while whole groups of constant settings collapse to one key each.
    ''' </summary>
    Public Shared Function GetMainDisplayKeyByMenuType(ByVal MenuType As MenuItemType_Enum) As enumMainDisplayKey
        ' Setting an enum to Nothing gives its zero value, and that value is what any menu type
        ' not listed below returns.
        GetMainDisplayKeyByMenuType = Nothing
        Select Case MenuType
            ' Each master-data entry has its own key with a matching name, for example
            ' MasterData_Customer gives Customer.
            Case Is = MenuItemType_Enum.MasterData_Customer
                GetMainDisplayKeyByMenuType = enumMainDisplayKey.Customer
            Case Is = MenuItemType_Enum.MasterData_Agent
                GetMainDisplayKeyByMenuType = enumMainDisplayKey.Agent
            Case Is = MenuItemType_Enum.MasterData_Distributor
                GetMainDisplayKeyByMenuType = enumMainDisplayKey.Distributor
            Case Is = MenuItemType_Enum.MasterData_Association
                GetMainDisplayKeyByMenuType = enumMainDisplayKey.Association
            Case Is = MenuItemType_Enum.MasterData_User
                GetMainDisplayKeyByMenuType = enumMainDisplayKey.User
            Case Is = MenuItemType_Enum.MasterData_Producer
                GetMainDisplayKeyByMenuType = enumMainDisplayKey.Producer
            Case Is = MenuItemType_Enum.MasterData_Object
                GetMainDisplayKeyByMenuType = enumMainDisplayKey.Object
            ' Licence sits under BaseSetting in the menu but still gets its own key, unlike the
            ' constant groups below.
            Case Is = MenuItemType_Enum.BaseSetting_Licence
                GetMainDisplayKeyByMenuType = enumMainDisplayKey.Licence

            Case Is = MenuItemType_Enum.MasterData_Article
                GetMainDisplayKeyByMenuType = enumMainDisplayKey.Article

            Case Is = MenuItemType_Enum.BaseSetting_Workflow
                GetMainDisplayKeyByMenuType = enumMainDisplayKey.Workflow

            ' The parent MainTypes entry and each of its leaves share one key. Salutation and
            ' QuantityUnit, for example, both return ConstantTypes. A new leaf of this group has
            ' to be added to this list, or it falls through to Case Else.
            Case Is = MenuItemType_Enum.BaseSetting_Constant_MainTypes_Assortment,
                 MenuItemType_Enum.BaseSetting_Constant_MainTypes,
                 MenuItemType_Enum.BaseSetting_Constant_MainTypes_Salutation,
                 MenuItemType_Enum.BaseSetting_Constant_MainTypes_EventType,
                 MenuItemType_Enum.BaseSetting_Constant_MainTypes_CommunicationType,
                 MenuItemType_Enum.BaseSetting_Constant_MainTypes_ContactPersonType,
                 MenuItemType_Enum.BaseSetting_Constant_MainTypes_ProductType,
                 MenuItemType_Enum.BaseSetting_Constant_MainTypes_QuantityUnit,
                 MenuItemType_Enum.BaseSetting_Constant_MainTypes_MainType,
                 MenuItemType_Enum.BaseSetting_Constant_MainTypes_MainTypeArticle_Allowance,
                 MenuItemType_Enum.BaseSetting_Constant_MainTypes_MainTypeArticle_Provision_Agency,
                 MenuItemType_Enum.BaseSetting_Constant_MainTypes_MainTypeArticle_Provision_Agent
                 GetMainDisplayKeyByMenuType = enumMainDisplayKey.ConstantTypes
            ' Same grouping for organisation types: the parent entry and every listed leaf, from
            ' DocumentNote to BonusBoilerplate, return ConstantOrganisationTypes.
            Case Is = MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes,
                 MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_DocumentNote,
                 MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_DocumentText,
                 MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_Comment,
                 MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_CostCentre,
                 MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_Container,
                 MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_DeliveryCondition,
                 MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_SalesTax,
                 MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_Project,
                 MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_Saison,
                 MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_SalesType,
                 MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_HelpForSale,
                 MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_Dispatch,
                 MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_MaterialGroup,
                 MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_PaymentPractice,
                 MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_CustomsTariffNumber,
                 MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_FASAccount,
                 MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_BonusBoilerplate
                 GetMainDisplayKeyByMenuType = enumMainDisplayKey.ConstantOrganisationTypes
            ' The general organisation group, including the newsletter black and white lists,
            ' ticket types and work steps, all return ConstantOrganisationGeneral.
            Case Is = MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral,
                 MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Department,
                 MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Trade,
                 MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Function,
                 MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Group,
                 MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Stock,
                 MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Selection,
                 MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_HolidayGroup,
                 MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_PrintBackGroundImage,
                 MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_BoilerPlate,
                 MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Tour,
                 MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_VariantType,
                 MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Variant,
                 MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_NewsletterBlackList,
                 MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_NewsletterWhiteList,
                 MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_TicketType,
                 MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_MeansOfProduction,
                 MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_WorkSteps
                GetMainDisplayKeyByMenuType = enumMainDisplayKey.ConstantOrganisationGeneral
            ' Legal and shop texts, together with the marketplace category entries, all share the
            ' ConstantOrganisationLegitimate key.
            Case Is = MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate,
                 MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_StandardBusinessConditions,
                 MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_PrivacyInfo,
                 MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_CorporationForm,
                 MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_Imprint,
                 MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_ContactInfo,
                 MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_SupportInfo,
                 MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_RightOfWithdrawal,
                 MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_DispatchInfo,
                 MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_Text,
                 MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_Image,
                 MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_ShopStartTemplate,
                 MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_GoogleShopCategory,
                 MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_LadenzeileCategory,
                 MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_EbayCategory
                GetMainDisplayKeyByMenuType = enumMainDisplayKey.ConstantOrganisationLegitimate
            ' Geographic defaults, such as states, languages, currencies, post-code tables and
            ' banks, all return ConstantGeoDefault.
            Case Is = MenuItemType_Enum.BaseSetting_Constant_GeoDefault,
                 MenuItemType_Enum.BaseSetting_Constant_GeoDefault_State,
                 MenuItemType_Enum.BaseSetting_Constant_GeoDefault_FederalState,
                 MenuItemType_Enum.BaseSetting_Constant_GeoDefault_Language,
                 MenuItemType_Enum.BaseSetting_Constant_GeoDefault_Currency,
                 MenuItemType_Enum.BaseSetting_Constant_GeoDefault_PostCodeCity,
                 MenuItemType_Enum.BaseSetting_Constant_GeoDefault_PostCodeStreet,
                 MenuItemType_Enum.BaseSetting_Constant_GeoDefault_Bank,
                 MenuItemType_Enum.BaseSetting_Constant_GeoDefault_PostCodeCounties,
                 MenuItemType_Enum.BaseSetting_Constant_GeoDefault_PostCodeGovernmentDistrict
                GetMainDisplayKeyByMenuType = enumMainDisplayKey.ConstantGeoDefault
            ' The parent templates entry and its mail, event and memo leaves all share
            ' ConstantTemplates.
            Case Is = MenuItemType_Enum.BaseSetting_Constant_Templates,
                 MenuItemType_Enum.BaseSetting_Constant_Templates_Mail,
                 MenuItemType_Enum.BaseSetting_Constant_Templates_Event,
                 MenuItemType_Enum.BaseSetting_Constant_Templates_Memo
                GetMainDisplayKeyByMenuType = enumMainDisplayKey.ConstantTemplates

            ' The CTI parent entry and its sound-file, holiday, group and redirection leaves all
            ' return ConstantCti.
            Case Is = MenuItemType_Enum.BaseSetting_Constant_Cti,
                 MenuItemType_Enum.BaseSetting_Constant_Cti_Soundfile,
                 MenuItemType_Enum.BaseSetting_Constant_Cti_Holiday,
                 MenuItemType_Enum.BaseSetting_Constant_Cti_Group,
                 MenuItemType_Enum.BaseSetting_Constant_Cti_Redirection
                GetMainDisplayKeyByMenuType = enumMainDisplayKey.ConstantCti

            ' The cash register is the only additional application listed here, and it has its own
            ' key.
            Case Is = MenuItemType_Enum.AdditionalApplication_CashRegister
                GetMainDisplayKeyByMenuType = enumMainDisplayKey.CashRegister
            ' For an unlisted type, execution stops in the debugger only when one is attached.
            ' Otherwise the function quietly returns the default value set at the top, with no
            ' exception.
            Case Else
                If Debugger.IsAttached Then Debugger.Break()
        End Select
    End Function
#End Region

#Region "private Functions"

#End Region


End Class
