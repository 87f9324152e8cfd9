' Exposes menu captions as overridable properties of type Menu, all under one property-grid
' category, so that a language can be edited in a designer or PropertyGrid. Each property carries
' the same three attributes. Category places it under "Global_Menu", and Description supplies the
' German help text naming the menu path it labels. DesignerSerializationVisibility.Content makes
' the designer serializer write out the members of the Menu value rather than the property itself.
' The nested regions mirror the main menu's tree, so a new caption belongs in the region of its
' parent menu. No property here has its own Implements clause, so none of them is bound to a
' member of iLanguage_KanBan.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Global Menus"

#Region "Hauptmenü (Dateien, Bearbeiten, Berichte, Fenster, Hilfe)"

#Region "Bericht"

    ''' <summary>
    ''' The Description path runs through 'Drucken' while the region and property names say Report,
    ''' so match a caption to its menu entry by the Description text, not by the name. Being
    ''' Overridable, the property can be replaced in a derived language class, for example to
    ''' compute a caption, without editing this part.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Drucken - Kassenabschlag' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Report_CashRegisterReport As Menu

    ''' <summary>
    ''' Every property here must keep the identical Category string "Global_Menu". A different
    ''' spelling would make a categorized property grid show it in a separate group.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Drucken - Kassenbon' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Report_CashRegister As Menu

#End Region

#Region "Textverarbeitung (Serienbrief)"

    ''' <summary>
    ''' Top-level caption for the word-processing menu. Its one child, the hand-over of master data
    ''' to the serial-letter function, follows as mnu_TextProcessing_Main. The suffix _Main names
    ''' the first child entry of a top-level menu, here and again in mnu_Newsletter_Main.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Textverarbeitung' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_TextProcessing As Menu

    ''' <summary>
    ''' Renaming this or any other property here changes the name under which the designer
    ''' serializer writes its content. Stored designer output or code that sets the old name would
    ''' then no longer bind. Keep names stable and change only the Description when a label's
    ''' meaning shifts.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Textverarbeitung - Übergabe von Stamm-Daten an Serienfunktion' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_TextProcessing_Main As Menu

#End Region

#Region "Newsletter"

    ''' <summary>
    ''' Parent caption of the newsletter group. It is followed by three child captions: hand-over,
    ''' protocol and the running-changes distribution for communication data.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Newsletter' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Newsletter As Menu

    ''' <summary>
    ''' Hand-over entry of the newsletter menu, the counterpart of mnu_TextProcessing_Main under its
    ''' own top-level menu.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Newsletter - Übergabe' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Newsletter_Main As Menu

    ''' <summary>
    ''' Protocol entry, a direct child of the newsletter menu like the hand-over entry above it.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Newsletter - Protokoll' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Newsletter_Protocol As Menu

    ''' <summary>
    ''' Deepest path in the newsletter group, at four levels: 'Hauptmenü - Newsletter - Änderungen
    ''' (Fortlaufend) - Newsletterversand bei KommunikationsDaten'. The property name compresses the
    ''' last two levels to RunningChanges_NewsletterDistribution.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Newsletter - Änderungen (Fortlaufend) - Newsletterversand bei KommunikationsDaten' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Newsletter_RunningChanges_NewsletterDistribution As Menu

#End Region

#Region "Einstellungen"

#Region "Einstellungen"

    ''' <summary>
    ''' The settings tree starts here, and the name prefix grows by one segment per menu level.
    ''' Worked example: mnu_BaseSetting (Einstellungen) → mnu_BaseSetting_Constant (Konstanten) →
    ''' mnu_BaseSetting_Constant_MainTypes (Stammsatz-Arten) →
    ''' mnu_BaseSetting_Constant_MainTypes_Salutation (Anrede). The four name segments after mnu_
    ''' match the four levels after 'Hauptmenü' in the Description.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting As Menu

    ''' <summary>
    ''' Licence data caption, a direct child of Einstellungen.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Lizenzdaten' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Licence As Menu

    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Lizenzdaten' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Licence_StatisticMap As Menu

    ''' <summary>
    ''' Workflow caption, also directly under Einstellungen and one level above the constants tree.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Workflow' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Workflow As Menu

    ''' <summary>
    ''' Parent of two subtrees, MainTypes (Stammsatz-Arten) and OrganisationTypes
    ''' (Organisations-Arten). Each subtree has its own parent caption followed by its leaf
    ''' captions.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant As Menu

    ''' <summary>
    ''' Parent caption of the Stammsatz-Arten subtree. Every leaf from Salutation through Assortment
    ''' extends this name by at least one segment.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Stammsatz-Arten' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_MainTypes As Menu

    ''' <summary>
    ''' Salutation leaf, labelled 'Anrede' in the Description path.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Stammsatz-Arten - Anrede' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_MainTypes_Salutation As Menu

    ''' <summary>
    ''' Event-type leaf ('Ereignis-Art').
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Stammsatz-Arten - Ereignis-Art' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_MainTypes_EventType As Menu

    ''' <summary>
    ''' Communication-type leaf ('Kommunikations-Art').
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Stammsatz-Arten - Kommunikations-Art' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_MainTypes_CommunicationType As Menu

    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Stammsatz-Arten - Partner-Art' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_MainTypes_ContactPersonType As Menu

    ''' <summary>
    ''' Product-type leaf ('Waren-Art').
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Stammsatz-Arten - Waren-Art' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_MainTypes_ProductType As Menu

    ''' <summary>
    ''' Quantity-unit leaf ('Mengeneinheit').
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Stammsatz-Arten - Mengeneinheit' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_MainTypes_QuantityUnit As Menu

    ''' <summary>
    ''' This leaf names its own subtree ('Stammsatz-Art' under 'Stammsatz-Arten'). The leaf
    ''' mnu_BaseSetting_Constant_MainTypes_MainType and its parent
    ''' mnu_BaseSetting_Constant_MainTypes differ only by the trailing _MainType, so take care not
    ''' to swap them.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Stammsatz-Arten - Stammsatz-Art' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_MainTypes_MainType As Menu

    ''' <summary>
    ''' First of three MainTypeArticle leaves that share a prefix. They end in Allowance (Rabatt),
    ''' Provision_Agency (Provision Agentur) and Provision_Agent (Provision Vertreter). The last two
    ''' carry Provision_ as an extra name segment, although the Description shows all three as
    ''' siblings at one level.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Stammsatz-Arten - Artikel-Art Rabatt' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_MainTypes_MainTypeArticle_Allowance As Menu

    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Stammsatz-Arten - Artikel-Art Provision Agentur' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_MainTypes_MainTypeArticle_Provision_Agency As Menu

    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Stammsatz-Arten - Artikel-Art Provision Vertreter' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_MainTypes_MainTypeArticle_Provision_Agent As Menu

    ''' <summary>
    ''' Focus-Boni leaf of the Stammsatz-Arten subtree.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Stammsatz-Arten - Focus-Boni' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_MainTypes_FocusBoni As Menu

    ''' <summary>
    ''' Partner leaf. PartnerMailTemplate and PartnerPackage follow it as siblings in the
    ''' Description path, not as its children, even though their names begin with Partner.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Stammsatz-Arten - Partner' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_MainTypes_Partner As Menu

    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Stammsatz-Arten - Partner Mailvorlagen' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_MainTypes_PartnerMailTemplate As Menu

    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Stammsatz-Arten - Partner Pakete' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_MainTypes_PartnerPackage As Menu

    ''' <summary>
    ''' Assortment ('Sortiment') is the last leaf of the Stammsatz-Arten subtree. New leaves of that
    ''' subtree go before the OrganisationTypes parent below.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Stammsatz-Arten - Sortiment' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_MainTypes_Assortment As Menu

    ''' <summary>
    ''' Parent caption of the Organisations-Arten subtree. Its leaves run from DocumentNote through
    ''' Dispatch and each adds exactly one segment to this name.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisations-Arten' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_OrganisationTypes As Menu

    ''' <summary>
    ''' Document-note leaf ('Beleg-Merkmal').
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisations-Arten - Beleg-Merkmal' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_OrganisationTypes_DocumentNote As Menu

    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisations-Arten - 'Gutschrift-Grund' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_OrganisationTypes_CreditReason As Menu

    ''' <summary>
    ''' Document-text leaf ('Beleg-Text'), a sibling of the document-note leaf rather than a child
    ''' of it.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisations-Arten - Beleg-Text' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_OrganisationTypes_DocumentText As Menu

    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisations-Arten - Kommentar' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_OrganisationTypes_Comment As Menu

    ''' <summary>
    ''' Cost-centre leaf ('Kostenstelle').
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisations-Arten - Kostenstelle' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_OrganisationTypes_CostCentre As Menu

    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisations-Arten - Container' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_OrganisationTypes_Container As Menu

    ''' <summary>
    ''' The property name says DeliveryCondition while the Description path says 'Liefer-Art'. As
    ''' elsewhere, the Description is the text shown as help in the property grid.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisations-Arten - Liefer-Art' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_OrganisationTypes_DeliveryCondition As Menu

    ''' <summary>
    ''' Caption for the VAT-rate menu ('MwSt.-Satz').
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisations-Arten - MwSt.-Satz' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_OrganisationTypes_SalesTax As Menu

    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisations-Arten - Projekt' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_OrganisationTypes_Project As Menu

    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisations-Arten - Saison' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_OrganisationTypes_Saison As Menu

    ''' <summary>
    ''' Sales-type leaf ('Verkaufs-Art'), followed by the sales-help leaf ('Verkaufshilfe').
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisations-Arten - Verkaufs-Art' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_OrganisationTypes_SalesType As Menu

    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisations-Arten - Verkaufshilfe' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_OrganisationTypes_HelpForSale As Menu

    ''' <summary>
    ''' Last caption of the Organisations-Arten subtree, which ends the settings tree here. Adding a
    ''' sibling after it, before the #End Region lines, keeps the region nesting aligned with the
    ''' menu levels.
    ''' </summary>
    <Category("Global_Menu"),
    Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Einstellungen - Konstanten - Organisations-Arten - Versand-Art' an."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_BaseSetting_Constant_OrganisationTypes_Dispatch As Menu

#End Region

#End Region

#End Region

#End Region

End Class
