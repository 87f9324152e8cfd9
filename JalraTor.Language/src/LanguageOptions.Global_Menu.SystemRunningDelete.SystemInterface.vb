' Declares, as one part of the partial LanguageOptions class, the Menu-typed properties for the
' System branch of the main menu: running changes, running deletes and the interfaces for import
' and export. Every property is an auto-implemented Overridable property with the same three
' System.ComponentModel attributes. A categorized PropertyGrid therefore lists them all under
' Global_Menu, with the German description text as help. The designer serializer writes out the
' contents of each Menu object instead of a reference to it. The nested regions mirror the menu
' tree level by level, and each description repeats the full menu path so an editor can place the
' entry without seeing the menu.
Imports JalraTor.Language.Extension
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Menüs"

#Region "Menüzweig 'Hauptmenü - System'"

#Region "Menüzweig 'Hauptmenü - System - Fortlaufend'"

#Region "Ebene 3 - Änderungen (Fortlaufend)"

#Region "Menüzweig 'Hauptmenü - System - Fortlaufend - Unter Verband des Kunden ...'"

#Region "Ebene 4"

    ''' <summary>
    ''' All entries use the identical Category string "Global_Menu", and a PropertyGrid groups by
    ''' exact text, so a typo here would create a second, separate group. Content visibility makes
    ''' the designer persist the Menu instance's own values rather than replace the instance.
    ''' Overridable lets a derived class change how this property is read or stored. The
    ''' auto-property declaration itself gives it no initial value.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Kategorie unter Verband des Kunden' an.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningChanges_CustomerAssociation_Category As Menu

    ''' <summary>
    ''' Second level-4 entry under the customer-association branch, a sibling of the Category entry
    ''' above. Its description ends in 'Als Standard definieren', which separates it from that entry
    ''' in the grid help.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Verband des Kunden - Als Standard definieren' an.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningChanges_CustomerAssociation_Standard As Menu

    ''' <summary>
    ''' The "_MORE" suffix is part of the member name and also appears as "(MORE)" in the
    ''' description. Reflection-based tools see the name exactly as written, so renaming it changes
    ''' what they find.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Lieferant des Kunden (MORE)' an.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningChanges_CustomerDistributor_MORE As Menu

    ''' <summary>
    ''' Last of the four level-4 entries in the customer region. Like the distributor entry, it
    ''' carries the MORE suffix in both name and description text.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Verkaufhilfe des Kunden (MORE)' an.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningChanges_CustomerHelpForSale_MORE As Menu

#End Region

    ''' <summary>
    ''' Sits outside the level-4 region, one level higher in the menu tree than the four customer
    ''' entries before it, although it shares their mnu_System_RunningChanges_ prefix.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Newsletterversand bei KommunikationsDaten' an.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningChanges_Newsletter As Menu

#End Region

#Region "Ebene 3 - Löschen fortlaufend"

    ''' <summary>
    ''' These three properties sit in the "Löschen fortlaufend" region, yet their names and
    ''' description paths follow the running-changes pattern. Regions only group source text;
    ''' reflection and the designer see the property names alone.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Datensatz-Nummer' an.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningChanges_RecordNumber As Menu

    ''' <summary>
    ''' The Description argument is a constant attribute value read through reflection. Text changes
    ''' take effect only after a rebuild, and nothing checks that it matches the property name.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Datensatz-Nummer' an.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningChanges_OnlineAccess As Menu

    ''' <summary>
    ''' Its description names a bank-connection check. Like the rest of this group, it is a plain
    ''' settable Menu property with no validation in its accessors.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Bankverbindung prüfen' an.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningChanges_BankConnectionCheck As Menu

    ''' <summary>
    ''' Parent entry for the level-4 delete items that follow. Its description path starts at
    ''' 'System' rather than 'Hauptmenü - System', unlike the entries above.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'System - Löschen fortlaufend' an.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningDelete As Menu

#Region "Ebene 4"

    ''' <summary>
    ''' Children of the running-delete parent are tied to it only by the shared name prefix
    ''' mnu_System_RunningDelete_ and by region placement. No code here links a child Menu to its
    ''' parent Menu.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'System - Löschen fortlaufend - Artikel-Internetinfo' an.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningDelete_ArticleInternetInfo As Menu

    ''' <summary>
    ''' Running-delete entry whose description names 'Wiedervorlagen'. It uses the same three
    ''' attributes as its siblings, so it appears in the same grid category.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'System - Löschen fortlaufend - Wiedervorlagen' an.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningDelete_Reminder As Menu

    ''' <summary>
    ''' Running-delete entry for documents ('Belege'). Adding another delete item means declaring a
    ''' new property with all three attributes, because no collection enumerates these entries.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'System - Löschen fortlaufend - Belege' an.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningDelete_Document As Menu

    ''' <summary>
    ''' Running-delete entry for events ('Ereignisse'); it follows the same declaration pattern as
    ''' its neighbours.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'System - Löschen fortlaufend - Ereignisse' an.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningDelete_Event As Menu

    ''' <summary>
    ''' Running-delete entry for master records ('Stammsätze'). The name uses "Main" for that term,
    ''' so searches by description text will not match the property name.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'System - Löschen fortlaufend - Stammsätze' an.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningDelete_Main As Menu

    ''' <summary>
    ''' First of four entries sharing the Postcode_ infix. Their descriptions mark each as a
    ''' constants table: cities, streets, counties and government districts.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'System - Löschen fortlaufend - Orte (Konstanten)' an.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningDelete_Postcode_City As Menu

    ''' <summary>
    ''' Street-table delete entry in the Postcode_ group. It has the same attributes as the city
    ''' entry, so the grid shows both in Global_Menu.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'System - Löschen fortlaufend - Straßen (Konstanten)' an.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningDelete_Postcode_Street As Menu

    ''' <summary>
    ''' County-table delete entry. The Counties plural in the name is part of the public member and
    ''' must be matched exactly by any code that looks it up by name.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'System - Löschen fortlaufend - Landkreise (Konstanten)' an.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningDelete_Postcode_Counties As Menu

    ''' <summary>
    ''' Government-district delete entry, the last of the Postcode_ group.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'System - Löschen fortlaufend - Regierungsbezirke (Konstanten)' an.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningDelete_Postcode_GovernmentDistrict As Menu

    ''' <summary>
    ''' The first of two article price-scale entries. The pair differs only in the final name
    ''' segment and in the description prefix before 'Preisstaffel'.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'System - Löschen fortlaufend - Artikel - E.K.-Preisstaffel' an.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningDelete_Article_BasePrice As Menu

    ''' <summary>
    ''' Second article price-scale entry, closing the running-delete level-4 region.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'System - Löschen fortlaufend - Artikel - V.K.-Preisstaffel' an.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_RunningDelete_Article_SalesPrice As Menu

#End Region

#End Region

#End Region

#Region "Ebene 2 - Schnittstellen"

    ''' <summary>
    ''' Level-2 parent for all interface entries below. Each child shares the mnu_System_Interface_
    ''' prefix, and the nested regions mark its depth.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen' an.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_Interface As Menu

    ''' <summary>
    ''' Named Office, while its description names data sync with Microsoft Outlook. The grid shows
    ''' the description, and code addresses the member by its name.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Datenabgleich mit Microsoft Outlook' an.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_Interface_Office As Menu

    ''' <summary>
    ''' Level-2 entry for article image export, declared next to the Outlook entry and before the
    ''' level-3 import group.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Artikel-Bilder Export' an.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_Interface_ArticleImageExport As Menu

#Region "Ebene 3"

    ''' <summary>
    ''' Numbered import variants 1 to 4 are separate properties, not an indexed list, so adding a
    ''' variant means a new property with all three attributes. The number sits at the end of the
    ''' name, and in the OnlyChanges entry it comes before that suffix.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Artikel-Import 1' an.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_Interface_ArticleImport1 As Menu

    ''' <summary>
    ''' Variant of import 1 whose description adds '(nur Änderungen)'. It is a separate Menu
    ''' property and holds its own caption.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Artikel-Import 1 (nur Änderungen)' an.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_Interface_ArticleImport1_OnlyChanges As Menu

    ''' <summary>
    ''' Import variant 2; same declaration shape as variant 1.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Artikel-Import 2' an.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_Interface_ArticleImport2 As Menu

    ''' <summary>
    ''' Import variant 3; same declaration shape as the other numbered variants.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Artikel-Import 3' an.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_Interface_ArticleImport3 As Menu

    ''' <summary>
    ''' Import variant 4, the highest numbered article import in this group.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Artikel-Import 4' an.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_Interface_ArticleImport4 As Menu

    ''' <summary>
    ''' Article import whose description names the Datanorm format. It uses an underscore-separated
    ''' suffix instead of a number.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Artikel-Import Datanorm' an.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_Interface_ArticleImport_Datanorm As Menu

#End Region

#Region "Ebene 3"

    ''' <summary>
    ''' Opens the second level-3 region: Outlook contact import followed by the numbered address
    ''' imports.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Kontaktimport aus Microsoft Outlook' an.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_Interface_OutlookContactImport As Menu

    ''' <summary>
    ''' Described as address import 1, but its name has no digit, while imports 2 to 6 carry one.
    ''' Lookups by name must use mnu_System_Interface_MainAddress for the first.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Adress-Import 1' an.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_Interface_MainAddress As Menu

    ''' <summary>
    ''' Address import 2; its numbering starts with a digit here because the first entry has none.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Adress-Import 2' an.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_Interface_MainAddress2 As Menu

    ''' <summary>
    ''' Address import 3.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Adress-Import 3' an.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_Interface_MainAddress3 As Menu

    ''' <summary>
    ''' Address import 4.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Adress-Import 4' an.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_Interface_MainAddress4 As Menu

    ''' <summary>
    ''' Address import 5.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Adress-Import 5' an.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_Interface_MainAddress5 As Menu

    ''' <summary>
    ''' Address import 6, the last numbered address import.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Adress-Import 6' an.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_Interface_MainAddress6 As Menu

    ''' <summary>
    ''' Customs tariff number entry, placed in the same level-3 region as the address imports.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Zolltarifnummern' an.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_Interface_CustomsTariffNumber As Menu

#End Region

#Region "Ebene 3"

    ''' <summary>
    ''' Level-3 parent for GDPDU with one level-4 child, Export, below it.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - GDPDU' an.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_Interface_GDPDU As Menu

#Region "Ebene 4"

    ''' <summary>
    ''' Its description repeats the parent's text exactly, so the grid help does not separate the
    ''' two; only the _Export suffix in the name does.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - GDPDU' an.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_Interface_GDPDU_Export As Menu

#End Region

#End Region

#Region "Ebene 3"

    ''' <summary>
    ''' Level-3 parent for the accounting interface, named FAS. It has four level-4 children: two
    ''' imports followed by two exports.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Finanzbuchhaltung' an.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_Interface_FAS As Menu

#Region "Ebene 4"

    ''' <summary>
    ''' First accounting import, for accounts; its name uses the Import_ infix, which the two export
    ''' entries replace with Export_.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Finanzbuchhaltung - Import FIBU-Konten' an.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_Interface_FAS_Import_Account As Menu

    ''' <summary>
    ''' Accounting import for debtor-number matching ('Debitorennummer-Abgleich').
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Finanzbuchhaltung - Import Debitorennummer-Abgleich' an.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_Interface_FAS_Import_DebitorAdjustment As Menu

    ''' <summary>
    ''' Accounting export of debtors.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Finanzbuchhaltung - Export Debitoren' an.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_Interface_FAS_Export_Debitor As Menu

    ''' <summary>
    ''' Accounting export of booking records, the last child of the FAS parent.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Finanzbuchhaltung - Export Buchungssätze' an.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_Interface_FAS_Export_Booking As Menu

#End Region

#End Region

#Region "Ebene 3"

    ''' <summary>
    ''' Level-3 parent for the federal statistics office interface, with a single export child.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Statistisches Bundesamt' an.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_Interface_FederalOfficeOfStatistics As Menu

#Region "Ebene 4"

    ''' <summary>
    ''' Only child of the statistics parent. It is the last property in this part of the class
    ''' before all the nested regions close.
    ''' </summary>
    <Category("Global_Menu")>
    <Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Statistisches Bundesamt - Export' an.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_System_Interface_FederalOfficeOfStatistics_Export As Menu

#End Region

#End Region

#End Region

#End Region

#End Region

#End Region

End Class
