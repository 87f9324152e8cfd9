' Declares the caption entries for two branches of the main menu's System menu: the interfaces
' submenu with its import, export and delete actions, and the data maintenance submenu. Each entry
' is an overridable auto-implemented property of type Menu with the same three
' System.ComponentModel attributes. Category groups it under Global_Menu in a property grid, and
' Description gives the German help text shown for it. DesignerSerializationVisibility.Content
' makes designer serialization write out the Menu object's members rather than replace the object.
' No logic runs here and no property has an initializer, so each entry is Nothing until some code
' assigns it.
Imports System.ComponentModel

Partial Public Class LanguageOptions
  Implements iLanguage_KanBan

#Region "Grunddaten"

#Region "Menüs"

#Region "'Hauptmenü - System - Schnittstellen ...'"

  ''' <summary>
  ''' Once the partial declarations merge, the Implements clause applies to the whole class. In
  ''' Visual Basic, though, an interface member is satisfied only by a member with its own
  ''' Implements clause, and none of these properties has one. Overridable lets a derived options
  ''' class replace the accessors of any entry.
  ''' </summary>
  <Category("Global_Menu"),
   Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - EDIFACT' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_Interface_EDIFACT As Menu

  ''' <summary>
  ''' Parent and child entries, such as this import under the EDIFACT entry, are linked only by the
  ''' underscore-separated name and the path in the description. No code here ties one property to
  ''' another, so reordering them in this file changes no structure.
  ''' </summary>
  <Category("Global_Menu"),
   Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - EDIFACT - Import' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_Interface_EDIFACT_Import As Menu

  ''' <summary>
  ''' This telephony entry and the one after it both use exactly the string Global_Menu as their
  ''' category. A differently spelled category string would make a property grid show the entry in a
  ''' separate group.
  ''' </summary>
  <Category("Global_Menu"),
   Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Telefonie' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_Interface_Phone As Menu

  <Category("Global_Menu"),
   Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Telefonie - Starface' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_Interface_Phone_Starface As Menu

  ''' <summary>
  ''' Category imports for external shopping and marketplace platforms start here and run through
  ''' the next three properties. Each import action has its own property and therefore its own
  ''' caption.
  ''' </summary>
  <Category("Global_Menu"),
   Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Import Google-Shop Kategorien' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_Interface_GoogleShopCategory As Menu

  <Category("Global_Menu"),
   Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Import Ebay-Kategorien' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_Interface_EbayCategory As Menu

  <Category("Global_Menu"),
   Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Import Ebay-Bestellungen' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_Interface_EbayOrder As Menu

  <Category("Global_Menu"),
   Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Import Ladenzeile Kategorien' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_Interface_ShopRowCategory As Menu

  ''' <summary>
  ''' Attribute arguments must be compile-time constants. Editing a Description string here
  ''' therefore takes a rebuild, unlike the Menu value, which can be assigned at run time.
  ''' </summary>
  <Category("Global_Menu"),
   Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Import Kreditinstitute (BLZ/BIC)' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_Interface_Bank As Menu

  ''' <summary>
  ''' The plain postal code import stands alone. The place, street, county and district imports that
  ''' follow each have a matching delete entry.
  ''' </summary>
  <Category("Global_Menu"),
   Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Import Postleitzahlen' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_Interface_PostCode As Menu

  ''' <summary>
  ''' From here on, the postal code entries come in pairs: an import entry, then an entry with the
  ''' same name plus _Delete that removes the imported constants of that kind.
  ''' </summary>
  <Category("Global_Menu"),
   Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Import Postleitzahlen (Orte)' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_Interface_PostCodeCity As Menu

  ''' <summary>
  ''' The _Delete suffix is the only thing in this class that marks a deleting action. The type and
  ''' attributes are identical to those of an import entry.
  ''' </summary>
  <Category("Global_Menu"),
   Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Orte (Konstanten) löschen' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_Interface_PostCodeCity_Delete As Menu

  <Category("Global_Menu"),
   Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Import Postleitzahlen (Straßen)' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_Interface_PostCodeStreet As Menu

  <Category("Global_Menu"),
   Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Straßen (Konstanten) löschen' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_Interface_PostCodeStreet_Delete As Menu

  ''' <summary>
  ''' The county pair repeats the place and street pattern: the import property first, the delete
  ''' property directly after it.
  ''' </summary>
  <Category("Global_Menu"),
   Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Import Landkreise' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_Interface_PostCodeCounties As Menu

  <Category("Global_Menu"),
   Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Landkreise (Konstanten) löschen' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_Interface_PostCodeCounties_Delete As Menu

  ''' <summary>
  ''' Government districts are the last import and delete pair, so the postal code group declares
  ''' nine properties in total.
  ''' </summary>
  <Category("Global_Menu"),
   Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Import Regierungsbezirke' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_Interface_PostCodeGovernmentDistrict As Menu

  <Category("Global_Menu"),
   Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Regierungsbezirke (Konstanten) löschen' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_Interface_PostCodeGovernmentDistrict_Delete As Menu

  ''' <summary>
  ''' This entry refreshes all postal code data in one step, alongside the per-kind imports above.
  ''' </summary>
  <Category("Global_Menu"),
   Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - PLZ-Daten aktualisieren (komplett)' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_Interface_PostCodeComplete As Menu

  <Category("Global_Menu"),
   Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Magento-Shop' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_Interface_MagentoShop As Menu

  ''' <summary>
  ''' The trade fair server parent is followed by its export and import children, in the same
  ''' parent-then-children order used for EDIFACT and telephony.
  ''' </summary>
  <Category("Global_Menu"),
   Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - CS Messe-Server' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_Interface_TradeShow As Menu

  <Category("Global_Menu"),
   Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - CS Messe-Server - Export' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_Interface_TradeShow_Export As Menu

  <Category("Global_Menu"),
   Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - CS Messe-Server - Import' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_Interface_TradeShow_Import As Menu

  ''' <summary>
  ''' This is the parent of the generic export and import group. The nested regions below it,
  ''' holding the customer and contact person entries, only fold the editor view and have no effect
  ''' on the compiled class.
  ''' </summary>
  <Category("Global_Menu"),
   Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Ex- und Import' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_Interface_ExportImport As Menu

#Region "'Hauptmenü - System - Schnittstellen - Ex- und Import - Kunden ...'"

#Region "'Hauptmenü - System - Schnittstellen - Ex- und Import - Kunden'"

  ''' <summary>
  ''' The customer entries follow the trade fair pattern: one parent plus an export child and an
  ''' import child, three properties in all.
  ''' </summary>
  <Category("Global_Menu"),
   Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Ex- und Import - Kunden' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_Interface_ExportImport_Customer As Menu

  <Category("Global_Menu"),
   Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Ex- und Import - Kunden - Export' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_Interface_ExportImport_Customer_Export As Menu

  <Category("Global_Menu"),
   Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Ex- und Import - Kunden - Import' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_Interface_ExportImport_Customer_Import As Menu

#End Region

#Region "'Hauptmenü - System - Schnittstellen - Ex- und Import - Kunden - Ansprechpartner ...'"

  ''' <summary>
  ''' The contact person entries have no parent property of their own. They nest under the customer
  ''' group only through their names.
  ''' </summary>
  <Category("Global_Menu"),
   Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Ex- und Import - Kunden - Export' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_Interface_ExportImport_Customer_ContactPerson_Export As Menu

  <Category("Global_Menu"),
   Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Ex- und Import - Kunden - Import' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_Interface_ExportImport_Customer_ContactPerson_Import As Menu

#End Region

#End Region

  ''' <summary>
  ''' This article interface entry is kept separate from the category import for the same portal
  ''' declared earlier in this branch.
  ''' </summary>
  <Category("Global_Menu"),
   Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Ladenzeileartikel' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_Interface_Ladenzeile As Menu

  ''' <summary>
  ''' This export entry is the counterpart to the shopping category import declared near the top.
  ''' </summary>
  <Category("Global_Menu"),
   Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Schnittstellen - Export an Google-Shopping' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_Interface_GoogleShopping As Menu

  ''' <summary>
  ''' The individual interfaces entry closes the interfaces branch.
  ''' </summary>
  <Category("Global_Menu"),
   Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Individuelle Schnittstellen' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_Interface_Individual As Menu

#End Region

#Region "Hauptmenü - System - ..."

  ''' <summary>
  ''' The data maintenance entry and the one after it sit directly under System rather than under
  ''' the interfaces entry.
  ''' </summary>
  <Category("Global_Menu"),
   Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Datenpflege' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_DataAdministration As Menu

  ''' <summary>
  ''' Captions are separate members, not a keyed collection, so each one is reached by name at
  ''' compile time. A misspelled name fails to build instead of quietly finding nothing.
  ''' </summary>
  <Category("Global_Menu"),
   Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - MORE' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_MORE As Menu

#End Region

#Region "Hauptmenü - System - Datenpflege - ..."

  ''' <summary>
  ''' Two stock entries start the data maintenance children: one sets a stock as standard, the next
  ''' handles a stock trigger.
  ''' </summary>
  <Category("Global_Menu"),
   Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Datenpflege' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_DataAdministration_SetStockAsStandard As Menu

  <Category("Global_Menu"),
   Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Datenpflege' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_DataAdministration_SetStockTrigger As Menu

#Region "'Hauptmenü - System - Datenpflege - Belegübernahmen ...'"

  ''' <summary>
  ''' Recalculating document takeovers is the only entry in its region.
  ''' </summary>
  <Category("Global_Menu"),
   Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Datenpflege - Belegübernahmen nachberechnen' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_DataAdministration_TakeOverDocumentProcedure As Menu

#End Region

  ''' <summary>
  ''' The incoming payment trigger entry parallels the stock trigger entry above.
  ''' </summary>
  <Category("Global_Menu"),
   Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Datenpflege' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_DataAdministration_SetIncomingPaymentTrigger As Menu

  ''' <summary>
  ''' The rule of only one existing entry appears only in the help text. The property itself holds a
  ''' Menu value and checks nothing.
  ''' </summary>
  <Category("Global_Menu"),
   Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Datenpflege - Lieferantinfo, Vertreterinfo und Verbandinfo beim Kunde auf Standard sofern nur ein Eintrag vorhanden' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_DataAdministration_CustomerSub_SetFirstEntryToStandard As Menu

  ''' <summary>
  ''' Cost allocation is the last data maintenance entry before the bank connection group.
  ''' </summary>
  <Category("Global_Menu"),
   Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Datenpflege' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_DataAdministration_SetCostAllocation As Menu

#Region "'Hauptmenü - System - Datenpflege - Bankverbindung ...'"

  ''' <summary>
  ''' The bank connection group has three entries: filling in IBAN and BIC, setting a sole
  ''' connection as standard, and copying the country from address data.
  ''' </summary>
  <Category("Global_Menu"),
   Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Datenpflege - Bankverbindung - IBAN und BIC nachpflegen sofern keine eingetragen wurde' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_DataAdministration_SetIbanBic As Menu

  <Category("Global_Menu"),
   Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Datenpflege - Bankverbindung - Setzen der Bankverbindung auf Standard sofern nur eine hinterlegt wurde' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_DataAdministration_SetBankConnectionAsStandard As Menu

  ''' <summary>
  ''' The condition in this help text, about a missing country, is descriptive only. Nothing in this
  ''' property enforces it.
  ''' </summary>
  <Category("Global_Menu"),
   Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Datenpflege - Bankverbindung - Land aus Adressdaten nachpflegen sofern kein Land in der Bankverbindung angegeben wurde' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_DataAdministration_SetBankConnectionState As Menu

#End Region

#End Region

  ''' <summary>
  ''' Like every entry here, this is a public read-write property, so any code holding the options
  ''' object can replace the caption at run time.
  ''' </summary>
  <Category("Global_Menu"),
   Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Datenpflege - Löschen aller Angebote, Aufträge, Lieferscheine, Rechnungen und Gutschriften, welche keinen Bezug zu einem vorhandenen Kunde haben' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_DataAdministration_DeleteDocumentWithoutConnectToCustomer As Menu

  ''' <summary>
  ''' This AGS entry is the last one in this part of the class. A new menu caption needs another
  ''' property with the same three attributes so that it shows in the same grid category and
  ''' serializes the same way.
  ''' </summary>
  <Category("Global_Menu"),
   Description("Hier geben Sie die Beschriftung für das Menü 'Hauptmenü - System - Datenpflege - AGS (Amtlicher Gemeindeschlüssel) nachpflegen in Adressdaten' an."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_System_DataAdministration_SetAGS As Menu

#End Region

#End Region

End Class
