' Declares the caption and status-message texts for a cash-point area: a current-values control,
' five search-style selection dialogs (customer, FASA, date, article, document) and a
' database-setup dialog. Every member is an Overridable String auto-property with no logic, so
' each value stays Nothing until something assigns it, and a derived language class can override
' any of them. The Category and Description attributes from System.ComponentModel let a designer
' or property grid list all these texts under one "Cashpoint" group and show the German help line
' for the selected entry.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Cashpoint"
    ''' <summary>
    ''' First of nine label captions for 'ctrlCurrentValues'. All nine share the same Description
    ''' text, so in a property grid only the property name tells them apart. Keep the names exact
    ''' when editing, since callers bind to each caption by its name.
    ''' </summary>
    <Category("Cashpoint"), Description("Hier geben Sie die Beschriftung eines Bestand Label-Feldes für 'ctrlCurrentValues' an.")>
    Public Overridable Property Cashpoint_CurrentValues_Caption_CurrentValue_Start As String

    ''' <summary>
    ''' Pairs with the _Start caption above, giving one label text for the starting stock value and
    ''' one for the current value.
    ''' </summary>
    <Category("Cashpoint"), Description("Hier geben Sie die Beschriftung eines Bestand Label-Feldes für 'ctrlCurrentValues' an.")>
    Public Overridable Property Cashpoint_CurrentValues_Caption_CurrentValue_Current As String

    ''' <summary>
    ''' Start of the sum captions. The suffixes Cash, CashExtern, Bonus, MoveOut, MoveIn and Summe
    ''' each name one further total label. The plain _Summe entry stands alone as its own caption
    ''' alongside them.
    ''' </summary>
    <Category("Cashpoint"), Description("Hier geben Sie die Beschriftung eines Bestand Label-Feldes für 'ctrlCurrentValues' an.")>
    Public Overridable Property Cashpoint_CurrentValues_Caption_Summe As String

    <Category("Cashpoint"), Description("Hier geben Sie die Beschriftung eines Bestand Label-Feldes für 'ctrlCurrentValues' an.")>
    Public Overridable Property Cashpoint_CurrentValues_Caption_Summe_Cash As String

    <Category("Cashpoint"), Description("Hier geben Sie die Beschriftung eines Bestand Label-Feldes für 'ctrlCurrentValues' an.")>
    Public Overridable Property Cashpoint_CurrentValues_Caption_Summe_CashExtern As String

    <Category("Cashpoint"), Description("Hier geben Sie die Beschriftung eines Bestand Label-Feldes für 'ctrlCurrentValues' an.")>
    Public Overridable Property Cashpoint_CurrentValues_Caption_Summe_Bonus As String

    <Category("Cashpoint"), Description("Hier geben Sie die Beschriftung eines Bestand Label-Feldes für 'ctrlCurrentValues' an.")>
    Public Overridable Property Cashpoint_CurrentValues_Caption_Summe_MoveOut As String

    ''' <summary>
    ''' MoveIn is the counterpart of MoveOut above. Both are plain strings, so any sign or direction
    ''' shown to the user must come from the text itself.
    ''' </summary>
    <Category("Cashpoint"), Description("Hier geben Sie die Beschriftung eines Bestand Label-Feldes für 'ctrlCurrentValues' an.")>
    Public Overridable Property Cashpoint_CurrentValues_Caption_Summe_MoveIn As String

    <Category("Cashpoint"), Description("Hier geben Sie die Beschriftung eines Bestand Label-Feldes für 'ctrlCurrentValues' an.")>
    Public Overridable Property Cashpoint_CurrentValues_Caption_Summe_Summe As String

    ''' <summary>
    ''' The only button caption for the current-values control. Unlike the selection dialogs below,
    ''' it has an OK button and no cancel entry.
    ''' </summary>
    <Category("Cashpoint"), Description("Hier geben Sie die Beschriftung des Buttons 'OK' für 'ctrlCurrentValues' an.")>
    Public Overridable Property Cashpoint_CurrentValues_OK As String

    '=====================================================================================================

    <Category("Cashpoint"), Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'CustomerSelection' an.")>
    Public Overridable Property Cashpoint_CustomerSelection_Headline As String

    ''' <summary>
    ''' Each selection dialog in this region follows the same eight-entry layout: headline,
    ''' search-term label, cancel button, then five status messages for searching, preparing,
    ''' adding, no search term and result count. A new dialog added here should repeat the full set
    ''' so every status the dialog can show has a text.
    ''' </summary>
    <Category("Cashpoint"), Description("Hier geben Sie die Beschriftung eines Suchbegriff Label-Feldes für 'CustomerSelection' an.")>
    Public Overridable Property Cashpoint_CustomerSelection_SearchTerm As String

    <Category("Cashpoint"), Description("Hier geben Sie die Beschriftung des Buttons 'Abbrechen' für 'CustomerSelection' an.")>
    Public Overridable Property Cashpoint_CustomerSelection_Cancel As String

    ''' <summary>
    ''' The three status texts starting here (searching, preparing, adding) cover separate phases of
    ''' a search, so each needs its own entry rather than one shared message.
    ''' </summary>
    <Category("Cashpoint"), Description("Hier geben Sie die Statusmeldung für 'Suche Daten' für 'CustomerSelection' an.")>
    Public Overridable Property Cashpoint_CustomerSelection_SearchInfoSearching As String

    <Category("Cashpoint"), Description("Hier geben Sie die Statusmeldung für 'Vorbereiten' für 'CustomerSelection' an.")>
    Public Overridable Property Cashpoint_CustomerSelection_SearchInfoPreparing As String

    <Category("Cashpoint"), Description("Hier geben Sie die Statusmeldung für 'Hinzufügen' für 'CustomerSelection' an.")>
    Public Overridable Property Cashpoint_CustomerSelection_SearchInfoAdding As String

    ''' <summary>
    ''' Status text for a search started without a search term. It is a separate entry from the
    ''' result-count message, so an empty search can show its own wording.
    ''' </summary>
    <Category("Cashpoint"), Description("Hier geben Sie die Statusmeldung für 'Kein Suchbegriff' für 'CustomerSelection' an.")>
    Public Overridable Property Cashpoint_CustomerSelection_SearchInfoNoSearchTerm As String

    ''' <summary>
    ''' Holds only the raw text of the hit-count message. Nothing in this class inserts the number
    ''' or formats the string.
    ''' </summary>
    <Category("Cashpoint"), Description("Hier geben Sie die Statusmeldung für 'Treffer' für 'CustomerSelection' an.")>
    Public Overridable Property Cashpoint_CustomerSelection_SearchInfoResultCount As String

    '=====================================================================================================

    <Category("Cashpoint"), Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'FASASelection' an.")>
    Public Overridable Property Cashpoint_FASASelection_Headline As String

    ''' <summary>
    ''' Same eight-entry layout as the customer dialog, under the FASA prefix. The Description
    ''' strings differ only in the dialog name quoted at the end.
    ''' </summary>
    <Category("Cashpoint"), Description("Hier geben Sie die Beschriftung eines Suchbegriff Label-Feldes für 'FASASelection' an.")>
    Public Overridable Property Cashpoint_FASASelection_SearchTerm As String

    <Category("Cashpoint"), Description("Hier geben Sie die Beschriftung des Buttons 'Abbrechen' für 'FASASelection' an.")>
    Public Overridable Property Cashpoint_FASASelection_Cancel As String

    <Category("Cashpoint"), Description("Hier geben Sie die Statusmeldung für 'Suche Daten' für 'FASASelection' an.")>
    Public Overridable Property Cashpoint_FASASelection_SearchInfoSearching As String

    <Category("Cashpoint"), Description("Hier geben Sie die Statusmeldung für 'Vorbereiten' für 'FASASelection' an.")>
    Public Overridable Property Cashpoint_FASASelection_SearchInfoPreparing As String

    <Category("Cashpoint"), Description("Hier geben Sie die Statusmeldung für 'Hinzufügen' für 'FASASelection' an.")>
    Public Overridable Property Cashpoint_FASASelection_SearchInfoAdding As String

    <Category("Cashpoint"), Description("Hier geben Sie die Statusmeldung für 'Kein Suchbegriff' für 'FASASelection' an.")>
    Public Overridable Property Cashpoint_FASASelection_SearchInfoNoSearchTerm As String

    <Category("Cashpoint"), Description("Hier geben Sie die Statusmeldung für 'Treffer' für 'FASASelection' an.")>
    Public Overridable Property Cashpoint_FASASelection_SearchInfoResultCount As String

    '=====================================================================================================

    <Category("Cashpoint"), Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Selection_Date' an.")>
    Public Overridable Property Cashpoint_SelectionDate_Headline As String

    ''' <summary>
    ''' The date selection dialog still keeps a search-term label entry, so its property set lines
    ''' up one-to-one with the other selection dialogs.
    ''' </summary>
    <Category("Cashpoint"), Description("Hier geben Sie die Beschriftung eines Suchbegriff Label-Feldes für 'Selection_Date' an.")>
    Public Overridable Property Cashpoint_SelectionDate_SearchTerm As String

    <Category("Cashpoint"), Description("Hier geben Sie die Beschriftung des Buttons 'Abbrechen' für 'Selection_Date' an.")>
    Public Overridable Property Cashpoint_SelectionDate_Cancel As String

    <Category("Cashpoint"), Description("Hier geben Sie die Statusmeldung für 'Suche Daten' für 'Selection_Date' an.")>
    Public Overridable Property Cashpoint_SelectionDate_SearchInfoSearching As String

    <Category("Cashpoint"), Description("Hier geben Sie die Statusmeldung für 'Vorbereiten' für 'Selection_Date' an.")>
    Public Overridable Property Cashpoint_SelectionDate_SearchInfoPreparing As String

    <Category("Cashpoint"), Description("Hier geben Sie die Statusmeldung für 'Hinzufügen' für 'Selection_Date' an.")>
    Public Overridable Property Cashpoint_SelectionDate_SearchInfoAdding As String

    ''' <summary>
    ''' No-search-term message for the date dialog, matching the same entry in every other selection
    ''' group.
    ''' </summary>
    <Category("Cashpoint"), Description("Hier geben Sie die Statusmeldung für 'Kein Suchbegriff' für 'Selection_Date' an.")>
    Public Overridable Property Cashpoint_SelectionDate_SearchInfoNoSearchTerm As String

    <Category("Cashpoint"), Description("Hier geben Sie die Statusmeldung für 'Treffer' für 'ArticleSelection' an.")>
    Public Overridable Property Cashpoint_SelectionDate_SearchInfoResultCount As String

    '=====================================================================================================

    <Category("Cashpoint"), Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'ArticleSelection' an.")>
    Public Overridable Property Cashpoint_ArticleSelection_Headline As String

    ''' <summary>
    ''' Article selection repeats the eight-entry pattern. Its Description strings quote
    ''' 'ArticleSelection' for each entry.
    ''' </summary>
    <Category("Cashpoint"), Description("Hier geben Sie die Beschriftung eines Suchbegriff Label-Feldes für 'ArticleSelection' an.")>
    Public Overridable Property Cashpoint_ArticleSelection_SearchTerm As String

    <Category("Cashpoint"), Description("Hier geben Sie die Beschriftung des Buttons 'Abbrechen' für 'ArticleSelection' an.")>
    Public Overridable Property Cashpoint_ArticleSelection_Cancel As String

    <Category("Cashpoint"), Description("Hier geben Sie die Statusmeldung für 'Suche Daten' für 'ArticleSelection' an.")>
    Public Overridable Property Cashpoint_ArticleSelection_SearchInfoSearching As String

    <Category("Cashpoint"), Description("Hier geben Sie die Statusmeldung für 'Vorbereiten' für 'ArticleSelection' an.")>
    Public Overridable Property Cashpoint_ArticleSelection_SearchInfoPreparing As String

    <Category("Cashpoint"), Description("Hier geben Sie die Statusmeldung für 'Hinzufügen' für 'ArticleSelection' an.")>
    Public Overridable Property Cashpoint_ArticleSelection_SearchInfoAdding As String

    <Category("Cashpoint"), Description("Hier geben Sie die Statusmeldung für 'Kein Suchbegriff' für 'ArticleSelection' an.")>
    Public Overridable Property Cashpoint_ArticleSelection_SearchInfoNoSearchTerm As String

    <Category("Cashpoint"), Description("Hier geben Sie die Statusmeldung für 'Treffer' für 'ArticleSelection' an.")>
    Public Overridable Property Cashpoint_ArticleSelection_SearchInfoResultCount As String

    '=====================================================================================================

    <Category("Cashpoint"), Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Selection Document' an.")>
    Public Overridable Property Cashpoint_Selection_Document_Headline As String

    ''' <summary>
    ''' The document selection group uses the prefix Cashpoint_Selection_Document_ with an extra
    ''' underscore, unlike the other dialog prefixes. Code that builds or looks up these names by
    ''' pattern must allow for that form.
    ''' </summary>
    <Category("Cashpoint"), Description("Hier geben Sie die Beschriftung eines Suchbegriff Label-Feldes für 'Selection Document' an.")>
    Public Overridable Property Cashpoint_Selection_Document_SearchTerm As String

    <Category("Cashpoint"), Description("Hier geben Sie die Beschriftung des Buttons 'Abbrechen' für 'Selection Document' an.")>
    Public Overridable Property Cashpoint_Selection_Document_Cancel As String

    <Category("Cashpoint"), Description("Hier geben Sie die Statusmeldung für 'Suche Daten' für 'Selection Document' an.")>
    Public Overridable Property Cashpoint_Selection_Document_SearchInfoSearching As String

    <Category("Cashpoint"), Description("Hier geben Sie die Statusmeldung für 'Vorbereiten' für 'Selection Document' an.")>
    Public Overridable Property Cashpoint_Selection_Document_SearchInfoPreparing As String

    <Category("Cashpoint"), Description("Hier geben Sie die Statusmeldung für 'Hinzufügen' für 'Selection Document' an.")>
    Public Overridable Property Cashpoint_Selection_Document_SearchInfoAdding As String

    <Category("Cashpoint"), Description("Hier geben Sie die Statusmeldung für 'Kein Suchbegriff' für 'Selection Document' an.")>
    Public Overridable Property Cashpoint_Selection_Document_SearchInfoNoSearchTerm As String

    ''' <summary>
    ''' Last entry of the document dialog, the result-count status text, handled the same way as in
    ''' the other groups.
    ''' </summary>
    <Category("Cashpoint"), Description("Hier geben Sie die Statusmeldung für 'Treffer' für 'Selection Document' an.")>
    Public Overridable Property Cashpoint_Selection_Document_SearchInfoResultCount As String

    '=====================================================================================================

    <Category("Cashpoint"), Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'DatabaseSetup' an.")>
    Public Overridable Property Cashpoint_DatabaseSetup_Headline As String

    ''' <summary>
    ''' The database-setup dialog breaks the selection pattern. It has OK, Cancel and Test button
    ''' captions plus four label captions, and no search or status entries.
    ''' </summary>
    <Category("Cashpoint"), Description("Hier geben Sie die Beschriftung des Buttons 'OK' für 'DatabaseSetup' an.")>
    Public Overridable Property Cashpoint_DatabaseSetup_OK As String

    <Category("Cashpoint"), Description("Hier geben Sie die Beschriftung des Buttons 'Abbrechen' für 'DatabaseSetup' an.")>
    Public Overridable Property Cashpoint_DatabaseSetup_Cancel As String

    ''' <summary>
    ''' Caption for the button that tests the connection. The connection result label has its own
    ''' entry, ConnectionOK, below.
    ''' </summary>
    <Category("Cashpoint"), Description("Hier geben Sie die Beschriftung des Buttons 'Testen' für 'DatabaseSetup' an.")>
    Public Overridable Property Cashpoint_DatabaseSetup_Test As String

    ''' <summary>
    ''' The Server and Port captions are separate properties, so each field label can be translated
    ''' on its own.
    ''' </summary>
    <Category("Cashpoint"), Description("Hier geben Sie die Beschriftung des Label-Feld 'Server' für 'DatabaseSetup' an.")>
    Public Overridable Property Cashpoint_DatabaseSetup_Server As String

    <Category("Cashpoint"), Description("Hier geben Sie die Beschriftung des Label-Feld 'Port' für 'DatabaseSetup' an.")>
    Public Overridable Property Cashpoint_DatabaseSetup_Port As String

    ''' <summary>
    ''' Label caption for the licence field. Like every entry here it holds display text only, not a
    ''' licence value.
    ''' </summary>
    <Category("Cashpoint"), Description("Hier geben Sie die Beschriftung des Label-Feld 'Lizenz' für 'DatabaseSetup' an.")>
    Public Overridable Property Cashpoint_DatabaseSetup_License As String

    ''' <summary>
    ''' Caption for the label that reports an available connection. Being Overridable like the rest,
    ''' a derived language class can replace it without touching this partial class.
    ''' </summary>
    <Category("Cashpoint"), Description("Hier geben Sie die Beschriftung des Label-Feld 'Verbindung verfügbar' für 'DatabaseSetup' an.")>
    Public Overridable Property Cashpoint_DatabaseSetup_ConnectionOK As String

#End Region
End Class
