Imports System.Windows.Forms
Imports JalraTor.Shared.SharedStructure.CSStructure

Partial Public Class CSMenu
    Inherits ToolStripMenuItem

    ''' <summary>
    ''' Maps a base-data menu entry to the button description that opens its maintenance list. It is
    ''' Shared, so it needs no menu instance. It returns Nothing for group headings and for every
    ''' value without a case below, so callers must check for Nothing before reading MainDisplayKey
    ''' or Constant.
    ''' </summary>
    Public Shared Function GetConstButtonTypeByMenuType(ByVal MenuType As CSMenu.MenuItemType_Enum) As clsConstantButtonType
        ' Starts as Nothing so that any path that does not assign it, including Case Else, returns
        ' Nothing rather than a half-filled description.
        Dim result As clsConstantButtonType = Nothing

        ' Every entry branch builds a new clsConstantButtonType, so each call hands out its own
        ' instance and a caller that changes it does not affect the next caller. A new entry added
        ' to MenuItemType_Enum needs its own case here, otherwise it falls into Case Else.
        Select Case MenuType
            ' Select Case runs only the first matching case, so a value listed twice would only
            ' ever get its first mapping. The cases are grouped by menu heading for reading only;
            ' their order has no other effect.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_MainTypes_Salutation
                ' In every branch the display key comes from GetMainDisplayKeyByMenuType with the
                ' same MenuType, so a branch only chooses the list category. For example,
                ' Salutation gets the key for BaseSetting_Constant_MainTypes_Salutation and
                ' Constant ConstantEnumeration.Salutation.
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.Salutation}

            ' Every main-types entry shares one display key, because GetMainDisplayKeyByMenuType
            ' lists these values together in its ConstantTypes case. For EventType the result is
            ' ConstantTypes with ConstantEnumeration.EventType, and only Constant tells the shared
            ' screen which list to show.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_MainTypes_EventType
                ' The With initializer calls GetMainDisplayKeyByMenuType when the object is built.
                ' Moving an entry to another group in that function therefore changes the key
                ' returned here, with no edit in this file.
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.EventType}

            ' For CommunicationType, the display-key lookup lands in the ConstantTypes case, so
            ' the description carries ConstantTypes plus ConstantEnumeration.CommunicationType.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_MainTypes_CommunicationType
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.CommunicationType}

            ' ContactPersonType takes the same ConstantTypes path. Two entries of one group differ
            ' only in Constant, so a screen that ignored Constant would show the same list for
            ' both.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_MainTypes_ContactPersonType
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.ContactPersonType}

            ' ProductType gives ConstantTypes with ConstantEnumeration.ProductType.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_MainTypes_ProductType
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.ProductType}

            ' QuantityUnit gives ConstantTypes with ConstantEnumeration.QuantityUnit.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_MainTypes_QuantityUnit
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.QuantityUnit}

            ' This child entry is separate from the group heading BaseSetting_Constant_MainTypes.
            ' The heading returns Nothing further down, while this entry gets a full description
            ' with ConstantEnumeration.MainType.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_MainTypes_MainType
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.MainType}

            ' The three MainTypeArticle categories are spelled differently: the allowance one has
            ' no underscore, while the two provision ones keep theirs. Each name has to be copied
            ' exactly as declared in ConstantEnumeration.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_MainTypes_MainTypeArticle_Allowance
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.MainTypeArticleAllowance}

            ' Agency and Agent are separate entries with separate categories, both under the
            ' ConstantTypes key. Swapping their Constant values would send each menu entry to the
            ' other's list, and the display key would give no hint.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_MainTypes_MainTypeArticle_Provision_Agency
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.MainTypeArticle_Provision_Agency}

            ' The agent provision entry gives ConstantTypes with
            ' ConstantEnumeration.MainTypeArticle_Provision_Agent.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_MainTypes_MainTypeArticle_Provision_Agent
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.MainTypeArticle_Provision_Agent}

            ' Assortment is the last main-types case here but the first value in the ConstantTypes
            ' list of GetMainDisplayKeyByMenuType. The order differs between the two functions and
            ' has no effect in either.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_MainTypes_Assortment
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.Assortment}

            ' The organisation-types entries start here. GetMainDisplayKeyByMenuType puts all of
            ' them under ConstantOrganisationTypes, so CostCentre yields that key with
            ' ConstantEnumeration.CostCentre.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_CostCentre
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.CostCentre}

            ' DocumentNote and the DocumentText case below are two separate categories under the
            ' same ConstantOrganisationTypes key.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_DocumentNote
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.DocumentNote}

            ' DocumentText gives ConstantOrganisationTypes with ConstantEnumeration.DocumentText.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_DocumentText
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.DocumentText}

            ' Comment gives ConstantOrganisationTypes with ConstantEnumeration.Comment.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_Comment
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.Comment}

            ' Container gives ConstantOrganisationTypes with ConstantEnumeration.Container.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_Container
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.Container}

            ' DeliveryCondition gives ConstantOrganisationTypes with
            ' ConstantEnumeration.DeliveryCondition.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_DeliveryCondition
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.DeliveryCondition}

            ' SalesTax and the SalesType case below have similar names but are distinct enum
            ' values and distinct categories. A case copied from its neighbour must change both
            ' the Case value and Constant.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_SalesTax
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.SalesTax}

            ' Project gives ConstantOrganisationTypes with ConstantEnumeration.Project.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_Project
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.Project}

            ' The menu entry is named Saison while the category is ConstantEnumeration.Saison. This case alone
            ' pairs them, not any match between the names.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_Saison
                ' Traced through the display-key lookup, this entry gives
                ' ConstantOrganisationTypes with ConstantEnumeration.Saison.
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.Saison}

            ' SalesType gives ConstantOrganisationTypes with ConstantEnumeration.SalesType.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_SalesType
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.SalesType}

            ' HelpForSale gives ConstantOrganisationTypes with ConstantEnumeration.HelpForSale.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_HelpForSale
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.HelpForSale}

            ' This Dispatch entry gives ConstantOrganisationTypes with
            ' ConstantEnumeration.Dispatch. The DispatchInfo entry further down belongs to the
            ' legitimate group, so it gets a different display key and a different category.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_Dispatch
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.Dispatch}

            ' MaterialGroup gives ConstantOrganisationTypes with
            ' ConstantEnumeration.MaterialGroup.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_MaterialGroup
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.MaterialGroup}

            ' PaymentPractice gives ConstantOrganisationTypes with
            ' ConstantEnumeration.PaymentPractice.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_PaymentPractice
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.PaymentPractice}

            ' CustomsTariffNumber gives ConstantOrganisationTypes with
            ' ConstantEnumeration.CustomsTariffNumber.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_CustomsTariffNumber
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.CustomsTariffNumber}

            ' FASAccount gives ConstantOrganisationTypes with ConstantEnumeration.FASAccount.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_FASAccount
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.FASAccount}

            ' BonusBoilerplate is its own category, separate from ConstantEnumeration.BoilerPlate
            ' used by the organisation-general entry below. Visual Basic identifiers ignore case,
            ' so the different capitals in "plate" do not separate the two names; the Bonus prefix
            ' does.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes_BonusBoilerplate
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.BonusBoilerplate}

            ' The organisation-general entries start here. Each is listed in the
            ' ConstantOrganisationGeneral case of GetMainDisplayKeyByMenuType, so Department
            ' yields that key with ConstantEnumeration.Department.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Department
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.Department}

            ' Trade gives ConstantOrganisationGeneral with ConstantEnumeration.Trade.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Trade
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.Trade}

            ' Function is a reserved word in Visual Basic, so the member is written as [Function]
            ' in brackets. The brackets only escape the name; the value is the enum member called
            ' Function.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Function
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.[Function]}

            ' This entry maps to ConstantEnumeration.Group, while the CTI group entry further down maps to
            ' ConstantEnumeration.AcdGroup, so the two group entries open different lists.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Group
                ' Besides the different category, the display key also differs: this entry gets
                ' ConstantOrganisationGeneral, while the CTI group entry gets ConstantCti. The two
                ' group entries open different screens as well as different lists.
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.Group}

            ' Stock gives ConstantOrganisationGeneral with ConstantEnumeration.Stock.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Stock
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.Stock}

            ' Selection gives ConstantOrganisationGeneral with ConstantEnumeration.Selection.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Selection
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.Selection}

            ' HolidayGroup maps to ConstantEnumeration.HolidayGroup under
            ' ConstantOrganisationGeneral. The CTI holiday entry maps to
            ' ConstantEnumeration.Holiday under ConstantCti, so the two holiday entries do not
            ' share a list.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_HolidayGroup
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.HolidayGroup}

            ' The category name drops the Print prefix of the menu entry, so searching
            ' ConstantEnumeration for the entry name will not find BackGroundImage.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_PrintBackGroundImage
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.BackGroundImage}

            ' BoilerPlate gives ConstantOrganisationGeneral with ConstantEnumeration.BoilerPlate.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_BoilerPlate
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.BoilerPlate}

            ' Tour gives ConstantOrganisationGeneral with ConstantEnumeration.Tour.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Tour
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.Tour}

            ' VariantType and the Variant case below are separate categories that share the
            ' ConstantOrganisationGeneral key.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_VariantType
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.VariantType}

            ' Variant is a reserved word in Visual Basic, so the member is written as [Variant] in
            ' brackets, just as [Function] is above.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_Variant
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.[Variant]}

            ' The black-list and white-list entries are two separate categories under the same
            ' ConstantOrganisationGeneral key. Only Constant tells them apart on the screen.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_NewsletterBlackList
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.NewsletterBlackList}

            ' NewsletterWhiteList gives ConstantOrganisationGeneral with
            ' ConstantEnumeration.NewsletterWhiteList.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_NewsletterWhiteList
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.NewsletterWhiteList}

            ' TicketType gives ConstantOrganisationGeneral with ConstantEnumeration.TicketType.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_TicketType
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.TicketType}

            ' MeansOfProduction gives ConstantOrganisationGeneral with
            ' ConstantEnumeration.MeansOfProduction.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_MeansOfProduction
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.MeansOfProduction}

            ' WorkSteps is the last organisation-general child handled here. It gives
            ' ConstantOrganisationGeneral with ConstantEnumeration.WorkSteps.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral_WorkSteps
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.WorkSteps}

            ' The legitimate entries start here. GetMainDisplayKeyByMenuType lists each of them
            ' under ConstantOrganisationLegitimate, so StandardBusinessConditions yields that key
            ' with its own category.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_StandardBusinessConditions
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.StandardBusinessConditions}

            ' PrivacyInfo gives ConstantOrganisationLegitimate with
            ' ConstantEnumeration.PrivacyInfo.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_PrivacyInfo
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.PrivacyInfo}

            ' CorporationForm gives ConstantOrganisationLegitimate with
            ' ConstantEnumeration.CorporationForm.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_CorporationForm
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.CorporationForm}

            ' Imprint gives ConstantOrganisationLegitimate with ConstantEnumeration.Imprint.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_Imprint
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.Imprint}

            ' ContactInfo and the SupportInfo case below are separate categories under the same
            ' legitimate key.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_ContactInfo
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.ContactInfo}

            ' SupportInfo gives ConstantOrganisationLegitimate with
            ' ConstantEnumeration.SupportInfo.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_SupportInfo
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.SupportInfo}

            ' RightOfWithdrawal gives ConstantOrganisationLegitimate with
            ' ConstantEnumeration.RightOfWithdrawal.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_RightOfWithdrawal
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.RightOfWithdrawal}

            ' DispatchInfo gives ConstantOrganisationLegitimate with
            ' ConstantEnumeration.DispatchInfo.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_DispatchInfo
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.DispatchInfo}

            ' Text gives ConstantOrganisationLegitimate with ConstantEnumeration.Text.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_Text
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.Text}

            ' Image gives ConstantOrganisationLegitimate with ConstantEnumeration.Image. It is not
            ' the same category as BackGroundImage in the organisation-general group.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_Image
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.Image}

            ' ShopStartTemplate stays in the legitimate group with
            ' ConstantEnumeration.ShopStartTemplate, not in the templates group, so it opens under
            ' ConstantOrganisationLegitimate rather than ConstantTemplates.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_ShopStartTemplate
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.ShopStartTemplate}

            ' This and the next two cases are the category entries at the end of the legitimate
            ' group. Each maps to the category of the same name under
            ' ConstantOrganisationLegitimate.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_GoogleShopCategory
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.GoogleShopCategory}

            ' LadenzeileCategory gives ConstantOrganisationLegitimate with
            ' ConstantEnumeration.LadenzeileCategory.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_LadenzeileCategory
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.LadenzeileCategory}

            ' This is the last legitimate child handled here. It gives
            ' ConstantOrganisationLegitimate with its own category.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate_EbayCategory
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.EbayCategory}

            ' The geo entries start here and share the ConstantGeoDefault key. State and
            ' FederalState below are separate categories.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_GeoDefault_State
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.State}

            ' FederalState gives ConstantGeoDefault with ConstantEnumeration.FederalState.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_GeoDefault_FederalState
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.FederalState}

            ' Language gives ConstantGeoDefault with ConstantEnumeration.Language.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_GeoDefault_Language
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.Language}

            ' Currency gives ConstantGeoDefault with ConstantEnumeration.Currency.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_GeoDefault_Currency
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.Currency}

            ' PostCodeCity and the PostCodeStreet case below are two separate postcode categories
            ' under ConstantGeoDefault.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_GeoDefault_PostCodeCity
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.PostCodeCity}

            ' PostCodeStreet gives ConstantGeoDefault with ConstantEnumeration.PostCodeStreet.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_GeoDefault_PostCodeStreet
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.PostCodeStreet}

            ' The counties and government-district entries map to the PostCode* categories.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_GeoDefault_PostCodeCounties
                ' Traced through the lookup, the counties entry gives ConstantGeoDefault with
                ' ConstantEnumeration.PostCodeCounties.
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.PostCodeCounties}

            ' The government-district entry gives ConstantGeoDefault with
            ' ConstantEnumeration.PostCodeGovernmentDistrict.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_GeoDefault_PostCodeGovernmentDistrict
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.PostCodeGovernmentDistrict}

            ' Bank comes after the postcode cases here but before the counties value in
            ' GetMainDisplayKeyByMenuType. Either way it gets ConstantGeoDefault with
            ' ConstantEnumeration.Bank.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_GeoDefault_Bank
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.Bank}

            ' The templates group starts here. Its entries share the ConstantTemplates key, and
            ' the Mail entry maps to ConstantEnumeration.MailTemplate, whose name is reversed from
            ' the entry name.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_Templates_Mail
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.MailTemplate}

            ' Event and memo templates map to the calendar template categories. Their constant
            ' names differ from the menu entry names, so searching by the entry name will not find
            ' them.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_Templates_Event
                ' Traced through the lookup, the event template entry gives ConstantTemplates with
                ' ConstantEnumeration.EventTemplate.
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.EventTemplate}

            ' The memo template entry gives ConstantTemplates with
            ' ConstantEnumeration.MemoTemplate.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_Templates_Memo
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.MemoTemplate}

            ' The CTI entries start here and share the ConstantCti key. The sound-file entry maps
            ' to ConstantEnumeration.Telephony_AudioFile, a name that has nothing in common with
            ' the entry name.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_Cti_Soundfile
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.Telephony_AudioFile}

            ' The CTI holiday entry gives ConstantCti with ConstantEnumeration.Holiday. It is a
            ' different list from HolidayGroup in the organisation-general group.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_Cti_Holiday
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.Holiday}

            ' The CTI group entry gives ConstantCti with ConstantEnumeration.AcdGroup, not
            ' ConstantEnumeration.Group.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_Cti_Group
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.AcdGroup}

            ' Redirection maps to ConstantEnumeration.AcdRedirection under ConstantCti. It is the
            ' last entry that gets a description; only the heading case and Case Else follow.
            Case CSMenu.MenuItemType_Enum.BaseSetting_Constant_Cti_Redirection
                ' As in every branch above, the two properties are set in one initializer, so the
                ' caller never sees an object with the key set but Constant still at its default.
                result = New clsConstantButtonType With {.MainDisplayKey = CSMenu.GetMainDisplayKeyByMenuType(MenuType), _
                                                             .Constant = ConstantEnumeration.AcdRedirection}

            ' Group headings. Their enum names also contain "BaseSetting_Constant", so without
            ' this case they would fall into Case Else and stop an attached debugger every time a
            ' heading is looked up. A new heading added to the enum belongs in this list.
            Case MenuItemType_Enum.BaseSetting_Constant_MainTypes, _
                MenuItemType_Enum.BaseSetting_Constant_OrganisationTypes, _
                MenuItemType_Enum.BaseSetting_Constant_OrganisationGeneral, _
                MenuItemType_Enum.BaseSetting_Constant_OrganisationLegitimate, _
                MenuItemType_Enum.BaseSetting_Constant_GeoDefault, _
                MenuItemType_Enum.BaseSetting_Constant_Templates, _
                MenuItemType_Enum.BaseSetting_Constant_Cti
                ' Headings open no list and so get no description. The assignment only repeats the
                ' initial value.
                result = Nothing

            ' Catches every value that has no case of its own. Entries from other menu areas pass
            ' through without notice and return Nothing; only base-data entries raise the alarm.
            Case Else
                ' The test is on the enum member name, not its numeric value. A forgotten
                ' base-data entry is only caught if its name contains "BaseSetting_Constant" with
                ' this exact spelling and case, because String.Contains compares ordinally.
                If System.Enum.GetName(MenuType.GetType, MenuType).Contains("BaseSetting_Constant") Then
                    ' Stops only under a debugger, so a forgotten mapping shows up during
                    ' development. In a normal run the function goes on and returns Nothing, and
                    ' the menu entry simply gets no description. The IsAttached guard keeps
                    ' Debugger.Break from asking to launch a debugger when none is attached.
                    If Debugger.IsAttached Then Debugger.Break()
                End If
        End Select

        ' Nothing means either a group heading or an unmapped entry. Callers cannot tell the two
        ' apart from the return value alone.
        Return result
    End Function
End Class
