' Declares, as one part of the partial LanguageOptions class, a set of Menu-typed properties that
' hold the captions for entries in the main menu. They cover the System branch (data maintenance
' jobs, temp-path cleanup, boilerplate texts, licence backup and design choices), the additional
' applications branch and the Info/Service branch. Every property carries the same three
' attributes: the "Global_Menu" category groups them in a property grid, a German description
' names the menu path the caption labels, and Content serialization visibility makes
' designer-style serializers persist the members of each Menu object rather than the property as a
' single value. The properties are auto-implemented, so getting and setting them is their entire
' behaviour.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan


    ''' <summary>
    ''' Opens the data-maintenance group. Overridable lets a derived language class replace any
    ''' single caption without touching the others. This entry labels the Swiss VAT rate update from
    ''' 7.7% to 8.1%, so the caption should name both rates.
    ''' </summary>
    <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Datenpflege - MwSt.-Satz Pflege von 7,7% auf 8,1% (Schweiz) an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_DataAdministration_SalesTax As Menu


    ''' <summary>
    ''' Labels the bulk gross-to-net conversion of every article price according to user input.
    ''' Unlike the two article price entries further down, the description names no fixed direction.
    ''' </summary>
    <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Datenpflege - Brutto- Netto Umrechnung aller Artikelpreise laut Eingabeinformation' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_DataAdministration_NetGrossCalculator As Menu

    <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Datenpflege' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_DataAdministration_DeleteDoubleWorkflowEntrys As Menu


    ''' <summary>
    ''' This entry hangs directly under System rather than under the data-maintenance submenu, even
    ''' though its name sits among the DataAdministration captions.
    ''' </summary>
    <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Stammdatensatz wiederherstellen' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RestoreDataset As Menu


    ''' <summary>
    ''' Labels the job that maintains event search text for full-text search; only the caption lives
    ''' here, and the job itself is not part of this class.
    ''' </summary>
    <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Pflege Ereignis-Suchtext für Volltextsuche' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_DataAdministration_SetEventSearchText As Menu


    ''' <summary>
    ''' Labels moving stock bookings that point to non-existent warehouses onto a warehouse the user
    ''' selects. The description speaks of "not existing" warehouses, while the name says StockNull.
    ''' </summary>
    <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Pflege von Buchungen nicht vorhandener Lager auf ausgewähtes Lager' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_DataAdministration_SetStockNullToStock As Menu

    ''' <summary>
    ''' Labels filling in missing federal states in addresses by matching against a postal-code
    ''' database.
    ''' </summary>
    <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Pflege Abgleich nicht vorhandener Bundesländer in Adressen mit PLZ-Datenbank' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_DataAdministration_SetFederalState As Menu

    <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Pflege - Beleg-Kopien anlegen' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_DataAdministration_SetReportDocumentCopy As Menu

    ''' <summary>
    ''' Parent caption for adding missing address data according to the workflow setting. The
    ''' Customer and Distributor properties below are its sub-entries, and each one has its own
    ''' caption.
    ''' </summary>
    <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Pflege - Fehlende Adress-Daten hinzufügen nach Einstellung unter Workflow' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_DataAdministration_SetAddressDataToMain As Menu


    ''' <summary>
    ''' Customer sub-entry of the address-data job above. The _Customer suffix on the parent's name
    ''' mirrors the submenu nesting.
    ''' </summary>
    <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü Hauptmenü - System - Pflege - Fehlende Adress-Daten hinzufügen nach Einstellung unter Workflow - Kunden' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_DataAdministration_SetAddressDataToMain_Customer As Menu

    ''' <summary>
    ''' Supplier sub-entry of the same job. It is named Distributor here, while the description
    ''' calls it Lieferanten, meaning suppliers.
    ''' </summary>
    <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü Hauptmenü - System - Pflege - Fehlende Adress-Daten hinzufügen nach Einstellung unter Workflow - Lieferanten' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_DataAdministration_SetAddressDataToMain_Distributor As Menu


    ''' <summary>
    ''' Labels switching the invoice delivery method on billing addresses to postal delivery, but
    ''' only where it is currently set to none.
    ''' </summary>
    <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü Hauptmenü - System - Pflege - Rechnungsversand bei Rechnungsadresse auf 'Postversand' setzen sofern 'Kein' hinterlegt ist' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_DataAdministration_SetAddressBill_DistributionToPost As Menu

    ''' <summary>
    ''' Labels recalculating article stock levels.
    ''' </summary>
    <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Pflege - Nachberechnung der Artikel-Bestände' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_DataAdministration_SetArticleStock As Menu

    ''' <summary>
    ''' Gross-from-net direction. Together with the next property it forms an inverse pair, so the
    ''' two captions must stay distinguishable in the menu.
    ''' </summary>
    <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Pflege - Artikel Vk.-Bruttopreise aus Nettopreise berechnen' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_DataAdministration_SetArticleGrossPreisFromNetPrice As Menu

    ''' <summary>
    ''' Net-from-gross direction, the counterpart of the entry above. The property names spell
    ''' "Preis" as it stands, which must be kept for any code that refers to them by name.
    ''' </summary>
    <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Pflege - Artikel Vk.-Nettopreise aus Bruttopreise berechnen' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_DataAdministration_SetArticleNetPreisFromGrossPrice As Menu

    ''' <summary>
    ''' Labels copying mail addresses into contact-person extra info as shop logins.
    ''' </summary>
    <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Pflege - Mail-Adressen als Shop-Login zu Ansprechpartner-Zusatzinfo transferieren' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_DataAdministration_SetMailAddressToShopLogin As Menu

    ''' <summary>
    ''' Labels copying delivery time from the default-warehouse information into the article's
    ''' internet information.
    ''' </summary>
    <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Pflege - Lieferzeit aus Standardlager-Info zu Artikel-Internet-Info transferieren' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_DataAdministration_SetArticleDeliveryTimeFromStockInfoToInternetInfo As Menu


    ''' <summary>
    ''' Labels rescaling icons stored as constants to at most 64x64 pixels. The size is part of the
    ''' description, so a caption that mentions it should keep it in step.
    ''' </summary>
    <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Pflege - Konstanten - Icons skalieren auf max 64x64 Pixel' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_DataAdministration_IconScale As Menu


    ''' <summary>
    ''' Labels storing customer and supplier info taken from documents, only where none exists yet.
    ''' </summary>
    <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Pflege - Kunden-Lieferantinfo hinterlegen aus Belege (sofern nicht vorhanden)' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_DataAdministration_SetCustomerDistributorInfo_FromDocuments As Menu

    ''' <summary>
    ''' Labels marking an article picture as standard when an article has exactly one picture.
    ''' </summary>
    <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Datenpflege - Setzen der Artikel-Bilder auf Standard sofern nur eines hinterlegt wurde' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_DataAdministration_SetArticlePictureAsStandard As Menu

    ''' <summary>
    ''' Same rule as the picture entry above, applied to material groups: the group is set as
    ''' standard only when exactly one is assigned.
    ''' </summary>
    <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Datenpflege - Setzen der Artikel-Warengruppe auf Standard sofern nur eine hinterlegt wurde' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_DataAdministration_SetArticleMaterialGroupAsStandard As Menu


    <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Datenpflege' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_DataAdministration_ScaleArticlePicture As Menu


    ''' <summary>
    ''' Labels removing data from the temporary path; like the next two entries, it sits directly
    ''' under System.
    ''' </summary>
    <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Daten aus temporären Pfad entfernen' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_DeleteTempPath As Menu


    ''' <summary>
    ''' Labels opening the boilerplate text module.
    ''' </summary>
    <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Textbausteine aufrufen' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_BoilerPlate As Menu


    ''' <summary>
    ''' First of four single-user licence captions (backup, restore, shrink, update). All four share
    ''' the same generic description, so in a property grid they can only be told apart by property
    ''' name.
    ''' </summary>
    <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_SingleUserLicenseBackup As Menu

    <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_SingleUserLicenseRestore As Menu

    <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_SingleUserLicenseShrink As Menu

    <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_SingleUserLicenseUpdate As Menu

    ''' <summary>
    ''' Remote-licence counterpart to the single-user backup caption; its description is generic as
    ''' well.
    ''' </summary>
    <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RemoteLicenseBackup As Menu

    ''' <summary>
    ''' Parent caption of the design submenu, whose entries follow.
    ''' </summary>
    <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Design' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_Design As Menu


    ''' <summary>
    ''' One of the selectable designs, alongside Standard and Black; the property name is used as it
    ''' stands.
    ''' </summary>
    <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Design - Individual DORLAZA' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_Design_0091029A As Menu

    <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Design - Standard' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_Design_Standard As Menu

    <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Design - Schwarz' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_Design_Black As Menu


    ''' <summary>
    ''' Parent caption of the additional applications branch of the main menu.
    ''' </summary>
    <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Zusatzanwendungen' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_AdditionalApplication As Menu


    ''' <summary>
    ''' Cash register entry under additional applications, the only child declared here.
    ''' </summary>
    <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Zusatzanwendungen - Kasse' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_AdditionalApplication_CashRegister As Menu


    ''' <summary>
    ''' Root of the help branch. The property is named Help, but the description calls the branch
    ''' Info/Service, so translators should follow the description when choosing the text.
    ''' </summary>
    <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Info/Service' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Help As Menu


    ''' <summary>
    ''' Labels the about/info entry of the help branch.
    ''' </summary>
    <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Info/Service - Über CS OfficePortale.net' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Help_Info As Menu

    ''' <summary>
    ''' Labels the version history entry.
    ''' </summary>
    <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Info/Service - Versionshistorie' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Help_Versioninfo As Menu

    ''' <summary>
    ''' Labels the support entry, which the description ties to a remote-support tool.
    ''' </summary>
    <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Info/Service - Teamviewer' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Help_Support As Menu

    ''' <summary>
    ''' The online manual and the PDF manual below are separate entries and need distinct captions.
    ''' </summary>
    <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Info/Service - Online-Handbuch' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Help_OnlineManual As Menu

    <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Info/Service - Handbuch (PDF)' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Help_Manual As Menu


    ''' <summary>
    ''' Parent caption of the quick-start guides submenu. The three properties that follow are its
    ''' children and repeat its name as a prefix.
    ''' </summary>
    <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Info/Service - Kurzanleitungen' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Help_QuickStartGuide As Menu

    ''' <summary>
    ''' Quick-start guide for two-factor authentication.
    ''' </summary>
    <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Info/Service - Kurzanleitungen - Kurzanleitung für 'Zwei Faktor Authentifizierung'' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Help_QuickStartGuide_2FA As Menu

    ''' <summary>
    ''' Quick-start guide for setting up the dashboard.
    ''' </summary>
    <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Info/Service - Kurzanleitungen - Kurzanleitung für 'Dashboard-Einrichtung'' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Help_QuickStartGuide_Dashboard As Menu

    ''' <summary>
    ''' Quick-start guide for retrieving database information; it is the last caption declared in
    ''' this part of the class.
    ''' </summary>
    <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - Info/Service - Kurzanleitungen - Kurzanleitung für 'Abrufen von Datenbank-Info'' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Help_QuickStartGuide_DatabaseInfo As Menu

End Class
