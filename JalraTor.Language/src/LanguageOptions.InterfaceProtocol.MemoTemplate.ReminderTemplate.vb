' Declares the caption and message properties of LanguageOptions for three screens: reminder
' templates, memo templates and the interface protocol view. Each property is an overridable
' auto-property with no initial value, so it reads Nothing until another part of the class, a
' derived class or a deserializer assigns it. Category groups the entries in a property grid,
' Description supplies the help text editors see there, and
' DesignerSerializationVisibility.Content asks designer serialization to write out the contents of
' the value instead of a reference. None of these properties carries an Implements clause, so in
' Visual Basic none of them fulfils an iLanguage_KanBan member on its own.
Imports System.ComponentModel

Partial Public Class LanguageOptions
	Implements iLanguage_KanBan

#Region "MS 11"

#Region "Textdictionary"
#Region "Mahnwesen - Vorlage"
	''' <summary> txt_ReminderTemplate_Matchcode txt_ReminderTemplate_EventType txt_ReminderTemplate_Title txt_ReminderTemplate_Text lsv_ReminderTemplate lsv_clm_ReminderTemplate_Matchcode lsv_clm_ReminderTemplate_Type lsv_clm_ReminderTemplate_Title mnu_ReminderTemplate_TemplateNo mnu_ReminderTemplate_TemplateYes msg_ReminderTemplate_Delete msg_ReminderTemplate_Killed msg_ReminderTemplate_DoubleRecord </summary>
	<Category("ReminderTemplate")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Wiedervorlage-Vorlage - Matchcode' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_ReminderTemplate_Matchcode As Text

	''' <summary>
	''' Caption for the event-type text field; it shares the ReminderTemplate category with the
	''' matchcode field, so both appear in the same group of the grid.
	''' </summary>
	<Category("ReminderTemplate")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Wiedervorlage-Vorlage - Matchcode' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_ReminderTemplate_EventType As Text

	''' <summary>
	''' Uses the full DesignerSerializationVisibilityAttribute name; Visual Basic resolves it to the
	''' same attribute as the short form used on the neighbouring properties.
	''' </summary>
	<Category("ReminderTemplate")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Wiedervorlage-Vorlage - Subject' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_ReminderTemplate_Title As Text

	''' <summary>
	''' Caption for the free-text field of a reminder template, held as a Text value like the other
	''' field captions.
	''' </summary>
	<Category("ReminderTemplate")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Wiedervorlage-Vorlage - Text' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_ReminderTemplate_Text As Text


	''' <summary>
	''' Caption for the whole reminder template list view; it is typed Text, whereas the column
	''' headers that follow are plain String.
	''' </summary>
	<Category("ReminderTemplate")>
	<Description("Hier geben Sie die Beschriftung des List-View für 'Wiedervorlage-Vorlage - Auflistung' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_ReminderTemplate As Text

	''' <summary>
	''' Column headers are stored as plain String without the Text wrapper, so each holds just one
	''' string.
	''' </summary>
	<Category("ReminderTemplate")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Wiedervorlage-Vorlage - Matchcode' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_ReminderTemplate_Matchcode As String

	''' <summary>
	''' Header for the type column of the reminder template list.
	''' </summary>
	<Category("ReminderTemplate")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Wiedervorlage-Vorlage - Type' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_ReminderTemplate_Type As String

	''' <summary>
	''' Header for the title column; this file defines reminder template headers for matchcode, type
	''' and title only, so the template text has an edit-field caption but no column header here.
	''' </summary>
	<Category("ReminderTemplate")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Wiedervorlage-Vorlage - Titel' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_ReminderTemplate_Title As String

	''' <summary>
	''' Menu caption for choosing no reminder template; it pairs with
	''' mnu_ReminderTemplate_TemplateYes below.
	''' </summary>
	<Category("ReminderTemplate")>
	<Description("Hier geben Sie die Beschriftung eines Menü für 'Wiedervorlage-Vorlage - Wiedervorlagevorlage keine' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property mnu_ReminderTemplate_TemplateNo As Text

	''' <summary>
	''' Menu caption for picking a reminder template from a selection.
	''' </summary>
	<Category("ReminderTemplate")>
	<Description("Hier geben Sie die Beschriftung eines Menü für 'Wiedervorlage-Vorlage - Wiedervorlagevorlage Auswahl' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property mnu_ReminderTemplate_TemplateYes As Text

	''' <summary>
	''' Confirmation text shown before a reminder template is deleted; the #return# placeholder
	''' stays in the stored string unresolved, because this auto-property does no substitution.
	''' </summary>
	<Category("ReminderTemplate")>
	<Description("Hier geben Sie die Nachricht für 'Wiedervorlage-Vorlage - Löschen' ein." & vbNewLine &
				 "Platzhalter #return# - für Umbruch")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property msg_ReminderTemplate_Delete As String

	''' <summary>
	''' Message for a reminder template that is already deleted; the stored string keeps #return#,
	''' #Zeit# and #Benutzer# as literal tokens, so any code that shows it has to replace them to
	''' present the line break, deletion time and deleting user.
	''' </summary>
	<Category("ReminderTemplate")>
	<Description("Hier geben Sie die Nachricht für 'Wiedervorlage-Vorlage - Bereits Gelöscht' ein." & vbNewLine &
				 "Platzhalter #return# - für Umbruch, " &
				 "#Zeit# - für Löschdatum und Zeit, " &
				 "#Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property msg_ReminderTemplate_Killed As String

	''' <summary>
	''' Message for a reminder template that already exists, carrying only the #return# placeholder.
	''' </summary>
	<Category("ReminderTemplate")>
	<Description("Hier geben Sie die Nachricht für 'Wiedervorlage-Vorlage - Bereits Vorhanden' ein." & vbNewLine &
				 "Platzhalter #return# - für Umbruch")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property msg_ReminderTemplate_DoubleRecord As String

#End Region

#Region "Memo - Vorlage"

	''' <summary>
	''' Button caption typed TextType, unlike the Text-typed labels and fields; the only other
	''' TextType members in this file are the interface protocol buttons.
	''' </summary>
	<Category("MemoTemplate")>
	<Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Memo-Vorlagen' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overridable Property btn_MemoTemplate As TextType

	''' <summary>
	''' Heading label of the memo template screen.
	''' </summary>
	<Category("MemoTemplate")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Memo-Vorlagen - Überschrift' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_MemoTemplate_Headline As Text

	''' <summary>
	''' Heading above the memo template register list.
	''' </summary>
	<Category("MemoTemplate")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Memo-Vorlagen - Überschrift der Auflistung' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_MemoTemplate_Headline_Register As Text

	''' <summary>
	''' Heading label for the search section of the memo template screen.
	''' </summary>
	<Category("MemoTemplate")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Memo-Vorlage - Überschrift der Auflistung' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_MemoTemplate_Headline_Search As Text

	''' <summary>
	''' Heading label for the selection section of the memo template screen.
	''' </summary>
	<Category("MemoTemplate")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Memo-Vorlage - Überschrift der Auflistung' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_MemoTemplate_Headline_Selection As Text

	''' <summary>
	''' Label caption for the matchcode; txt_MemoTemplate_Matchcode is a separate property for the
	''' text-field caption, so the two can differ.
	''' </summary>
	<Category("MemoTemplate")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Memo-Vorlage - Matchcode' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_MemoTemplate_Matchcode As Text

	''' <summary>
	''' Label caption for the memo text, paired with txt_MemoTemplate_Text.
	''' </summary>
	<Category("MemoTemplate")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Memo-Vorlage - Text' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_MemoTemplate_Text As Text

	''' <summary>
	''' Text-field caption for the memo template matchcode.
	''' </summary>
	<Category("MemoTemplate")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Memo-Vorlage - Matchcode' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_MemoTemplate_Matchcode As Text

	''' <summary>
	''' Text-field caption for the memo template body.
	''' </summary>
	<Category("MemoTemplate")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Memo-Vorlage - Text' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_MemoTemplate_Text As Text

	''' <summary>
	''' Caption for the memo template list view.
	''' </summary>
	<Category("MemoTemplate")>
	<Description("Hier geben Sie die Beschriftung des List-View für 'Memo-Vorlage - Auflistung' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_MemoTemplate As Text

	''' <summary>
	''' Header for the matchcode column; it is the only memo template column header in this file.
	''' </summary>
	<Category("MemoTemplate")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Memo-Vorlage - Matchcode' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_MemoTemplate_Matchcode As String

	''' <summary>
	''' Grouped under Main_Document rather than MemoTemplate, so a property grid lists it beside the
	''' document entries instead of with the other memo template captions.
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung eines Menü für 'Memo-Vorlage - Memo-Vorlage keine' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property mnu_MemoTemplate_TemplateNo As Text

	''' <summary>
	''' Shares the Main_Document grouping with the menu entry above, so both memo menu captions
	''' appear together in the grid.
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung eines Menü für 'Memo-Vorlage - Memo-Vorlage Auswahl' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property mnu_MemoTemplate_TemplateYes As Text

	''' <summary>
	''' Delete confirmation for a memo template, with #return# left in the string for the displaying
	''' code to turn into a line break.
	''' </summary>
	<Category("MemoTemplate")>
	<Description("Hier geben Sie die Nachricht für 'Memo-Vorlage - Löschen' ein." & vbNewLine &
				 "Platzhalter #return# - für Umbruch")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property msg_MemoTemplate_Delete As String

	''' <summary>
	''' Already-deleted message for memo templates, mirroring msg_ReminderTemplate_Killed with the
	''' same three placeholders.
	''' </summary>
	<Category("MemoTemplate")>
	<Description("Hier geben Sie die Nachricht für 'Memo-Vorlage - Bereits Gelöscht' ein." & vbNewLine &
				 "Platzhalter #return# - für Umbruch, " &
				 "#Zeit# - für Löschdatum und Zeit, " &
				 "#Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property msg_MemoTemplate_Killed As String

	''' <summary>
	''' Duplicate-record message for memo templates, carrying only #return#.
	''' </summary>
	<Category("MemoTemplate")>
	<Description("Hier geben Sie die Nachricht für 'Memo-Vorlage - Bereits Vorhanden' ein." & vbNewLine &
				 "Platzhalter #return# - für Umbruch")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property msg_MemoTemplate_DoubleRecord As String

#End Region

#Region "InterfaceProtocol"
	''' <summary> btn_InterfaceProtocol_Refresh btn_InterfaceProtocol_Start btn_InterfaceProtocol_Delete lbl_InterfaceProtocol_Headline lbl_InterfaceProtocol_Selection_DateRange_DocumentDate lbl_InterfaceProtocol_Selection_DateRange_EditedDate lbl_InterfaceProtocol_Selection_DateRangeStart lbl_InterfaceProtocol_Selection_DateRangeEnd lbl_InterfaceProtocol_Info lbl_InterfaceProtocol_RecordCount lbl_InterfaceProtocol_RecordCountSelected lsv_clm_InterfaceProtocol_DistributorID lsv_clm_InterfaceProtocol_Distributor lsv_clm_InterfaceProtocol_DocumentNote  lsv_clm_InterfaceProtocol_DocumentDate lsv_clm_InterfaceProtocol_DistributorCustomerNumber   lsv_clm_InterfaceProtocol_DocumentNumber</summary>
	<Category("InterfaceProtocol")>
	<Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Protokoll-Schnittstelle aktualisieren' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overridable Property btn_InterfaceProtocol_Refresh As TextType

	''' <summary>
	''' Button caption for starting the selected operation, typed TextType like the refresh button.
	''' </summary>
	<Category("InterfaceProtocol")>
	<Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Protokoll-Schnittstelle - ausgewählten Vorgang starten' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overridable Property btn_InterfaceProtocol_Start As TextType

	''' <summary>
	''' Button caption for deleting the selected records, the third TextType button of this screen.
	''' </summary>
	<Category("InterfaceProtocol")>
	<Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Protokoll-Schnittstelle - Ausgewählte Datensätze löschen' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overridable Property btn_InterfaceProtocol_Delete As TextType

	''' <summary>
	''' Heading label of the interface protocol screen.
	''' </summary>
	<Category("InterfaceProtocol")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Protokoll-Schnittstelle - Überschrift' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_InterfaceProtocol_Headline As Text

	''' <summary>
	''' Filter label that picks the document date as the basis of the date range.
	''' </summary>
	<Category("InterfaceProtocol")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Protokoll-Schnittstelle - Filter - Zeitraum - Belegdatum' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_InterfaceProtocol_Selection_DateRange_DocumentDate As Text

	''' <summary>
	''' Filter label that picks the edited date as the basis of the date range, the alternative to
	''' the document date label above.
	''' </summary>
	<Category("InterfaceProtocol")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Protokoll-Schnittstelle - Filter - Zeitraum - Eingestellt' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_InterfaceProtocol_Selection_DateRange_EditedDate As Text

	''' <summary>
	''' Label for the start of the date filter range.
	''' </summary>
	<Category("InterfaceProtocol")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Protokoll-Schnittstelle - Filter - Zeitraum Von' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_InterfaceProtocol_Selection_DateRangeStart As Text

	''' <summary>
	''' Label for the end of the date filter range.
	''' </summary>
	<Category("InterfaceProtocol")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Protokoll-Schnittstelle - Filter - Zeitraum Bis' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_InterfaceProtocol_Selection_DateRangeEnd As Text

	''' <summary>
	''' Info label caption of the interface protocol screen.
	''' </summary>
	<Category("InterfaceProtocol")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Protokoll-Schnittstelle - Info' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_InterfaceProtocol_Info As Text

	''' <summary>
	''' Label for the count of records currently shown.
	''' </summary>
	<Category("InterfaceProtocol")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Protokoll-Schnittstelle - Anzahl der angezeigten Datensätze' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_InterfaceProtocol_RecordCount As Text

	''' <summary>
	''' Label for the count of selected records, next to the shown-record count.
	''' </summary>
	<Category("InterfaceProtocol")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Protokoll-Schnittstelle - Anzahl der selektierten Datensätze' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_InterfaceProtocol_RecordCountSelected As Text

	''' <summary>
	''' Header for the distributor ID column; this and the following column headers use the long
	''' attribute name, which behaves the same as the short form.
	''' </summary>
	<Category("InterfaceProtocol")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Protokoll-Schnittstelle - Lieferant-ID' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_InterfaceProtocol_DistributorID As String

	''' <summary>
	''' Header for the distributor name column.
	''' </summary>
	<Category("InterfaceProtocol")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Protokoll-Schnittstelle - Lieferant' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_InterfaceProtocol_Distributor As String

	''' <summary>
	''' Header for the document note column.
	''' </summary>
	<Category("InterfaceProtocol")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Protokoll-Schnittstelle - Merkmal' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_InterfaceProtocol_DocumentNote As String

	''' <summary>
	''' Header for the document date column, matching the date the document date filter refers to.
	''' </summary>
	<Category("InterfaceProtocol")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Protokoll-Schnittstelle - Beleg-Datum' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_InterfaceProtocol_DocumentDate As String

	''' <summary>
	''' Header for the column holding the customer number the distributor uses.
	''' </summary>
	<Category("InterfaceProtocol")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Protokoll-Schnittstelle - Kundennummer des Lieferanten' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_InterfaceProtocol_DistributorCustomerNumber As String

	''' <summary>
	''' Header for the document number column, the last interface protocol column header declared
	''' here.
	''' </summary>
	<Category("InterfaceProtocol")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Protokoll-Schnittstelle - Beleg-Nummer' ein.")>
	<DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_InterfaceProtocol_DocumentNumber As String

#End Region

#End Region

#End Region

End Class
