Imports System.ComponentModel
Imports JalraTor.Language.LanguageOptions

Partial Public Class LanguageOptions_English
  Inherits LanguageOptions


#Region "System"

#Region "System - Steuerung"

  ''' <summary>
  ''' DesignerSerializationVisibility.Content makes the designer serializer write out the Menu
  ''' object's own public properties instead of a reference to it. The caption data inside the
  ''' Menu is what gets persisted, so this attribute must stay on every Menu property here or its
  ''' settings will not be saved.
  ''' </summary>
  <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Steuerung (Automatiken)' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overrides Property mnu_System_Control As Menu

  ''' <summary>
  ''' Each member is an auto-implemented Overrides property, so the base LanguageOptions must
  ''' declare a property of the same name and type that can be overridden. Renaming or retyping
  ''' one here without changing the base stops it compiling.
  ''' </summary>
  <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Steuerung (Automatiken) - Automatische Rechnungserstellung aus hinterlegten VertragsDaten' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overrides Property mnu_System_Control_Billing As Menu

  ''' <summary>
  ''' Child of mnu_System_Control. The nesting lives only in the description path and in the shared
  ''' name prefix. This declaration carries no other link to its parent, so any code that builds a
  ''' menu tree has to get the parent-child relation from somewhere other than this member.
  ''' </summary>
  <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Steuerung (Automatiken) - Zahlungseingang/SEPA' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overrides Property mnu_System_Control_IncomingPayments As Menu

  ''' <summary>
  ''' The SEPA entries sit one level below IncomingPayments. The name marks that by adding one
  ''' segment per level: mnu_System_Control_IncomingPayments plus "_SEPA" gives this member, and
  ''' adding "_Edit" gives the next one.
  ''' </summary>
  <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Steuerung (Automatiken) - Erstellen von SEPA-Dateien' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overrides Property mnu_System_Control_IncomingPayments_SEPA As Menu

  ''' <summary>
  ''' Its name runs four segments deep after mnu_System (Control, IncomingPayments, SEPA, Edit).
  ''' Like its siblings, it is still a flat member of this class and not nested inside the SEPA
  ''' property.
  ''' </summary>
  <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Steuerung (Automatiken) - Bearbeitung erstellter SEPA-Dateien' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overrides Property mnu_System_Control_IncomingPayments_SEPA_Edit As Menu

  ''' <summary>
  ''' Sibling of the SEPA entry under IncomingPayments. The "_Import_" segment groups the import
  ''' entries by name, and the segment after it tells them apart. Another import source would follow
  ''' the same pattern and need its own overridable member in the base.
  ''' </summary>
  <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Steuerung (Automatiken) - Import von Zahlungseingängen (Sparkasse Programm: sFirm)' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overrides Property mnu_System_Control_IncomingPayments_Import_sFirm As Menu

  ''' <summary>
  ''' Second import entry. Callers that hold a LanguageOptions reference reach this override
  ''' whenever the object is a LanguageOptions_English, because the property is declared Overrides.
  ''' </summary>
  <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Steuerung (Automatiken) - Import von Zahlungseingängen (Volksbank Programm: ProfiCash)' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overrides Property mnu_System_Control_IncomingPayments_Import_ProfiCash As Menu

  ''' <summary>
  ''' Entries are kept in the same order as the menu path given in their descriptions. The parent
  ''' item comes first, followed by its children, and the regions follow the same grouping.
  ''' </summary>
  <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Steuerung (Automatiken) - Verwaltungsablauf' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overrides Property mnu_System_Control_Management As Menu

  ''' <summary>
  ''' Last child of the Control region. A new entry for this submenu belongs before the #End Region
  ''' so the grouping stays consistent. It needs the same three attributes as its neighbours to
  ''' appear in the Global_Menu category and to be persisted.
  ''' </summary>
  <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Steuerung (Automatiken) - Rechnungsversand' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overrides Property mnu_System_Control_Invoicing As Menu

#End Region

#Region "System - Bearbeitungen (Fortlaufend)"

  ''' <summary>
  ''' This entry is the parent item of the ongoing-processing submenu. The four properties after
  ''' it are its children, as the path in each description shows.
  ''' </summary>
  <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Bearbeitungen (Fortlaufend)' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overrides Property mnu_System_RunningProcessing As Menu

  ''' <summary>
  ''' First child of RunningProcessing. The shared name prefix mnu_System_RunningProcessing is the
  ''' only tie to its parent that the declaration itself carries.
  ''' </summary>
  <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Bearbeitungen (Fortlaufend) - HV-Rechnungen verbuchen' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overrides Property mnu_System_RunningProcessing_AgencyMarkBillAsPayed As Menu

  ''' <summary>
  ''' Category is the same literal "Global_Menu" on every property in this file. A designer grid
  ''' groups properties by this exact string, so a misspelt value would put the entry into a
  ''' separate group of its own.
  ''' </summary>
  <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Bearbeitungen (Fortlaufend) - Belegverarbeitung' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overrides Property mnu_System_RunningProcessing_Documents As Menu

  ''' <summary>
  ''' The Description text is what a property grid shows in its help area for the selected property.
  ''' The quoted path inside it is the menu location the caption belongs to.
  ''' </summary>
  <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Bearbeitungen (Fortlaufend) - Auftragsrückstände zuweisen' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overrides Property mnu_System_RunningProcessing_OrderArrears As Menu

  ''' <summary>
  ''' Ends the RunningProcessing children. Adding another child here means adding a matching
  ''' overridable member in the base class as well, because an Overrides property has nothing to
  ''' bind to otherwise.
  ''' </summary>
  <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Bearbeitungen (Fortlaufend) - Artikel-Inventur' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overrides Property mnu_System_RunningProcessing_ArticleInventory As Menu

#End Region

#Region "System - Änderungen (Fortlaufend)"

  ''' <summary>
  ''' This entry is the parent item of the ongoing-changes submenu. Every property up to the end
  ''' of this region is one of its children.
  ''' </summary>
  <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend)' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overrides Property mnu_System_RunningChanges As Menu

  ''' <summary>
  ''' First child of RunningChanges. An auto-implemented property gets its own backing storage in
  ''' this class, so a value stored through this override does not go into any storage the base
  ''' declaration may have.
  ''' </summary>
  <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Markierungen setzen/entfernen' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overrides Property mnu_System_RunningChanges_Marking As Menu

  ''' <summary>
  ''' This is a separate member from mnu_System_RunningDelete_ArticleInternetInfo further down. The
  ''' two differ only in the region segment of the name, and both must stay distinct members of the
  ''' base.
  ''' </summary>
  <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend)' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overrides Property mnu_System_RunningChanges_ArticleInternetInfo As Menu

  ''' <summary>
  ''' The three Article_AllowedFor entries share the "_Article_" segment. That groups them by name
  ''' in the same way their description paths group them under 'Artikel'.
  ''' </summary>
  <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Artikel - Skontofähig' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overrides Property mnu_System_RunningChanges_Article_AllowedForCashDiscount As Menu

  ''' <summary>
  ''' Middle entry of the three Article_AllowedFor properties. Its name differs from its siblings
  ''' only in the word after "AllowedFor".
  ''' </summary>
  <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Artikel - Abschlagfähig' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overrides Property mnu_System_RunningChanges_Article_AllowedForReduction As Menu

  ''' <summary>
  ''' Last of the Article group. The underscore inside "Article_AllowedForAddition" means that
  ''' splitting the name at underscores would produce one more segment than the menu path has
  ''' levels.
  ''' </summary>
  <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Artikel - Zuschlagfähig' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overrides Property mnu_System_RunningChanges_Article_AllowedForAddition As Menu

  ''' <summary>
  ''' From here on the names drop the "_Article_" segment. MainMatchCode and MainType share the
  ''' "Main" prefix instead.
  ''' </summary>
  <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Matchcode' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overrides Property mnu_System_RunningChanges_MainMatchCode As Menu

  ''' <summary>
  ''' Pairs with MainMatchCode through the shared "Main" prefix, while its description path lists it
  ''' as a direct child of the ongoing-changes submenu.
  ''' </summary>
  <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Haupt-Typ' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overrides Property mnu_System_RunningChanges_MainType As Menu

  ''' <summary>
  ''' One of the single-word classification entries (Group, Trade, Function, Department, Tour,
  ''' Category). Each has exactly one level below RunningChanges in its path.
  ''' </summary>
  <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Gruppe' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overrides Property mnu_System_RunningChanges_Group As Menu

  ''' <summary>
  ''' Same pattern as Group: one extra name segment and one extra path level.
  ''' </summary>
  <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Branche' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overrides Property mnu_System_RunningChanges_Trade As Menu

  ''' <summary>
  ''' "Function" is a Visual Basic keyword. Here it is only part of a longer identifier, so no
  ''' bracket escaping is needed, and the base member must use the same full name.
  ''' </summary>
  <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Funktion' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overrides Property mnu_System_RunningChanges_Function As Menu

  ''' <summary>
  ''' Same single-level pattern as the classification entries above it.
  ''' </summary>
  <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Abteilung' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overrides Property mnu_System_RunningChanges_Department As Menu

  ''' <summary>
  ''' Single-level child like its neighbours. Its description path has one segment after the submenu
  ''' name, matching the one extra name segment.
  ''' </summary>
  <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Tour' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overrides Property mnu_System_RunningChanges_Tour As Menu

  ''' <summary>
  ''' The "_Category" at the end of the name has nothing to do with the CategoryAttribute on this
  ''' line. The attribute value is "Global_Menu", as it is everywhere else in the file.
  ''' </summary>
  <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Kategorie' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overrides Property mnu_System_RunningChanges_Category As Menu

  ''' <summary>
  ''' Name segment and description path each add one level under RunningChanges, the same as the
  ''' classification entries above.
  ''' </summary>
  <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Mahnen' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overrides Property mnu_System_RunningChanges_ToDun As Menu

  ''' <summary>
  ''' Follows the same one-segment pattern. The verb-first name, like ToDun above, does not change
  ''' how the property is declared or serialized.
  ''' </summary>
  <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - MwSt. berechnen' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overrides Property mnu_System_RunningChanges_CalculateSalesTax As Menu

  ''' <summary>
  ''' Single-level child of RunningChanges, declared the same way as its neighbours.
  ''' </summary>
  <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Selektion' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overrides Property mnu_System_RunningChanges_Selection As Menu

  ''' <summary>
  ''' Single-level child; its name segment is the two-word "EventType" joined without an underscore.
  ''' </summary>
  <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Ereignis-Art' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overrides Property mnu_System_RunningChanges_EventType As Menu

  ''' <summary>
  ''' Joins "BriefCase" and "Folder" without an underscore, so it stays one name segment, just as
  ''' its description path has one segment.
  ''' </summary>
  <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Aktenkoffer-Verzeichnisse' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overrides Property mnu_System_RunningChanges_BriefCaseFolder As Menu

  ''' <summary>
  ''' First of the customer-related entries. It has a separate "_MORE" counterpart further down, and
  ''' the two must not be merged because each overrides its own base member.
  ''' </summary>
  <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Lieferant des Kunden' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overrides Property mnu_System_RunningChanges_CustomerDistributor As Menu

  ''' <summary>
  ''' Customer entries share the "Customer" word at the start of the last segment rather than a
  ''' separate "_Customer_" segment.
  ''' </summary>
  <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Vertreter des Kunden' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overrides Property mnu_System_RunningChanges_CustomerAgent As Menu

  ''' <summary>
  ''' Last of the plain customer entries. The two "_MORE" entries follow it in the same region.
  ''' </summary>
  <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Verband des Kunden' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overrides Property mnu_System_RunningChanges_CustomerAssociation As Menu

  ''' <summary>
  ''' The "_MORE" suffix keeps this property separate from
  ''' mnu_System_RunningChanges_CustomerDistributor. Both must exist in the base as distinct
  ''' overridable members.
  ''' </summary>
  <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Lieferant des Kunden (MORE)' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overrides Property mnu_System_RunningChanges_CustomerDistributor_MORE As Menu

  ''' <summary>
  ''' Unlike CustomerDistributor_MORE, this entry has no counterpart without the "_MORE" suffix in
  ''' this file.
  ''' </summary>
  <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Verkaufhilfe des Kunden (MORE)' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overrides Property mnu_System_RunningChanges_CustomerHelpForSale_MORE As Menu

  ''' <summary>
  ''' Its description path ends in a longer phrase, but the name still adds a single segment under
  ''' RunningChanges.
  ''' </summary>
  <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Newsletterversand bei KommunikationsDaten' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overrides Property mnu_System_RunningChanges_Newsletter As Menu

  ''' <summary>
  ''' Last child of RunningChanges. New entries for this submenu go above the #End Region so the
  ''' region still covers every child.
  ''' </summary>
  <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Änderungen (Fortlaufend) - Datensatz-Nummer' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overrides Property mnu_System_RunningChanges_RecordNumber As Menu

#End Region

#Region "System - Löschen"

  ''' <summary>
  ''' This entry is the parent item of the running-delete submenu, and the four properties after
  ''' it are its entries. Its description path starts at 'System' rather than at 'Hauptmenü'.
  ''' </summary>
  <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'System - Löschen fortlaufend' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overrides Property mnu_System_RunningDelete As Menu

  ''' <summary>
  ''' Distinct from mnu_System_RunningChanges_ArticleInternetInfo. The "RunningDelete" segment is
  ''' what separates the two members.
  ''' </summary>
  <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'System - Löschen fortlaufend - Artikel-Internetinfo' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overrides Property mnu_System_RunningDelete_ArticleInternetInfo As Menu

  ''' <summary>
  ''' Child of RunningDelete, following the same attribute pattern as every property in the file.
  ''' </summary>
  <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'System - Löschen fortlaufend - Wiedervorlagen' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overrides Property mnu_System_RunningDelete_Reminder As Menu

  ''' <summary>
  ''' Its name uses the singular "Document", while the RunningProcessing entry uses "Documents". The
  ''' two names must be kept exactly as the base declares them.
  ''' </summary>
  <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'System - Löschen fortlaufend - Belege' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overrides Property mnu_System_RunningDelete_Document As Menu

  ''' <summary>
  ''' Reuses the "Main" word seen in MainMatchCode and MainType, here as the whole final segment.
  ''' </summary>
  <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'System - Löschen fortlaufend - Stammsätze' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overrides Property mnu_System_RunningDelete_Main As Menu

  ''' <summary>
  ''' The underscore between "Postcode" and "City" is part of a single entry name. Splitting names
  ''' at underscores to find levels would read this entry as one level deeper than its description
  ''' path shows.
  ''' </summary>
  <Category("Global_Menu"), Description("Hier geben Sie die Beschriftung für das Menü 'System - Löschen fortlaufend - Orte (Konstanten)' an."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overrides Property mnu_System_RunningDelete_Postcode_City As Menu

#End Region

#End Region

End Class
