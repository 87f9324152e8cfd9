Partial Public Class LanguageOptions

#Region "Global - Menu"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisations-Arten - Warengruppe' an.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisations-Arten - Warengruppe' an."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_OrganisationTypes_MaterialGroup As Menu

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisations-Arten - Zahlung-Art' an.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisations-Arten - Zahlung-Art' an."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_OrganisationTypes_PaymentPractice As Menu

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisations-Arten - Zolltarifnummer' an.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisations-Arten - Zolltarifnummer' an."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_OrganisationTypes_CustomsTariffNumber As Menu

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisations-Arten - Fibu-Konten' an.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisations-Arten - Fibu-Konten' an."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_OrganisationTypes_FASAccount As Menu

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisations-Arten - Gutschein-Vorlage' an.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisations-Arten - Gutschein-Vorlage' an."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_OrganisationTypes_BonusBoilerplate As Menu

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Allgemein' an.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Allgemein' an."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_OrganisationGeneral As Menu

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Allgemein - Abteilung' an.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Allgemein - Abteilung' an."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_OrganisationGeneral_Department As Menu

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Allgemein - Branche' an.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Allgemein - Branche' an."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_OrganisationGeneral_Trade As Menu

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Allgemein - Funktion' an.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Allgemein - Funktion' an."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_OrganisationGeneral_Function As Menu

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Allgemein - Gruppe' an.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Allgemein - Gruppe' an."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_OrganisationGeneral_Group As Menu

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Allgemein - Lager' an.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Allgemein - Lager' an."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_OrganisationGeneral_Stock As Menu

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Allgemein - Selektion' an.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Allgemein - Selektion' an."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_OrganisationGeneral_Selection As Menu

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Allgemein - Sondertag-Gruppe' an.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Allgemein - Sondertag-Gruppe' an."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_OrganisationGeneral_HolidayGroup As Menu

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Allgemein - Hintergrundbild' an.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Allgemein - Hintergrundbild' an."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_OrganisationGeneral_PrintBackGroundImage As Menu

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Allgemein - Textbaustein' an.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Allgemein - Textbaustein' an."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_OrganisationGeneral_BoilerPlate As Menu

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Allgemein - Tour' an.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Allgemein - Tour' an."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_OrganisationGeneral_Tour As Menu

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Allgemein - Varianten-Satz' an.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Allgemein - Varianten-Satz' an."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_OrganisationGeneral_VariantType As Menu

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Allgemein - Variante' an.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Allgemein - Variante' an."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_OrganisationGeneral_Variant As Menu

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Allgemein - Newsletter Blacklist' an.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Allgemein - Newsletter Blacklist' an."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_OrganisationGeneral_NewsletterBlackList As Menu

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Allgemein - Newsletter Whitelist' an.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Allgemein - Newsletter Whitelist' an."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_OrganisationGeneral_NewsletterWhiteList As Menu

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Allgemein - Ticket-Art' an.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Allgemein - Ticket-Art' an."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_OrganisationGeneral_TicketType As Menu

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Allgemein - Produktionsmittel' an.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Allgemein - Produktionsmittel' an."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_OrganisationGeneral_MeansOfProduction As Menu

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Allgemein - Arbeitsschritte' an.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Allgemein - Arbeitsschritte' an."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_OrganisationGeneral_WorkSteps As Menu

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Allgemein - KanBan-Board' an.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Allgemein - KanBan-Board' an."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_OrganisationGeneral_KanBanBoard As Menu

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Allgemein - KanBan-Board' an.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Allgemein - KanBan-Board' an."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_OrganisationGeneral_KanBanProcess As Menu

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Allgemein - Status' an.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Allgemein - Status' an."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_OrganisationGeneral_Status As Menu

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Rechtlich' an.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Rechtlich' an."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_OrganisationLegitimate As Menu

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Rechtlich - A.G.B.' an.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Rechtlich - A.G.B.' an."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_OrganisationLegitimate_StandardBusinessConditions As Menu

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Rechtlich - Datenschutz-Info' an.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Rechtlich - Datenschutz-Info' an."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_OrganisationLegitimate_PrivacyInfo As Menu

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Rechtlich - Geschäftsform' an.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Rechtlich - Geschäftsform' an."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_OrganisationLegitimate_CorporationForm As Menu

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Rechtlich - Impressum' an.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Rechtlich - Impressum' an."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_OrganisationLegitimate_Imprint As Menu

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Rechtlich - Kontakt-Info' an.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Rechtlich - Kontakt-Info' an."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_OrganisationLegitimate_ContactInfo As Menu

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Rechtlich - Support-Info' an.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Rechtlich - Support-Info' an."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_OrganisationLegitimate_SupportInfo As Menu

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Rechtlich - Widerrufsrecht' an.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Rechtlich - Widerrufsrecht' an."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_OrganisationLegitimate_RightOfWithdrawal As Menu

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Rechtlich - Versand-Info' an.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Rechtlich - Versand-Info' an."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_OrganisationLegitimate_DispatchInfo As Menu

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Rechtlich - GeschäftsfTexteorm' an.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Rechtlich - GeschäftsfTexteorm' an."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_OrganisationLegitimate_Text As Menu

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Rechtlich - Bilder' an.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Rechtlich - Bilder' an."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_OrganisationLegitimate_Image As Menu

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Rechtlich - Vorlage Shop-Startseite' an.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Rechtlich - Vorlage Shop-Startseite' an."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_OrganisationLegitimate_ShopStartTemplate As Menu

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Rechtlich - Google-Shop Kategorie' an.
    ''' </summary>
    <System.ComponentModel.Category("Global_Menu"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisation-Rechtlich - Google-Shop Kategorie' an."),
    System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_OrganisationLegitimate_GoogleShopCategory As Menu

#End Region

End Class
