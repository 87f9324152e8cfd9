' Declares, as part of the partial LanguageOptions class, the translatable captions and messages
' for three screens: the main object's additional-info form, the reminder report's search filter
' and the main-agreement report. Each entry is an auto-implemented Overridable property with
' Category, Description and DesignerSerializationVisibility attributes, so a PropertyGrid groups
' them by screen and shows German help text, and a derived class can replace single captions.
' Label, textbox and checkbox captions are of type Text, while list-view column headers and
' message templates are plain strings. There is no logic, shared state or call order; values are
' only stored and read.
Imports CSDB
Imports CSDB.clsGlobal

Partial Public Class LanguageOptions
	Implements iLanguage_KanBan


#Region " Language_Main_Object_AdditionalInfo "

	'### Properties
	<System.ComponentModel.Category("Main_Object_AdditionalInfo")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Objekt-Zusatz - Sonstige Info 1' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Main_Object_AdditionalInfo_OtherInfo1() As Text
	''' <summary>
	''' Second of the three free-info label captions; the three differ only in their number suffix,
	''' so renaming one means keeping the numbering consistent with its textbox and column
	''' counterparts.
	''' </summary>
	<System.ComponentModel.Category("Main_Object_AdditionalInfo")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Objekt-Zusatz - Sonstige Info 2' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Main_Object_AdditionalInfo_OtherInfo2() As Text

	''' <summary>
	''' Third free-info label caption; it pairs with txt_Main_Object_AdditionalInfo_OtherInfo3 and
	''' lsv_clm_Main_Object_AdditionalInfo_OtherInfo3 by the shared suffix.
	''' </summary>
	<System.ComponentModel.Category("Main_Object_AdditionalInfo")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Objekt-Zusatz - Sonstige Info 3' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Main_Object_AdditionalInfo_OtherInfo3() As Text

	''' <summary>
	''' Caption for the favorite flag, the only label in this group that is not one of the numbered
	''' free-info fields.
	''' </summary>
	<System.ComponentModel.Category("Main_Object_AdditionalInfo")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Objekt-Zusatz - Als Favorit setzen' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Main_Object_AdditionalInfo_Favorite() As Text

	''' <summary>
	''' Textbox captions start here and use the txt_ prefix; like the labels they are Text objects,
	''' so Content serialization writes the object's members rather than a replacement instance.
	''' </summary>
	<System.ComponentModel.Category("Main_Object_AdditionalInfo")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Objekt-Zusatz - Objekt-Art' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Object_AdditionalInfo_ObjectType() As Text
	''' <summary>
	''' Caption for the object number textbox; the duplicate-number message further down belongs to
	''' the same field.
	''' </summary>
	<System.ComponentModel.Category("Main_Object_AdditionalInfo")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Objekt-Zusatz - Objekt-Nummer' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Object_AdditionalInfo_Number() As Text


	''' <summary>
	''' Caption for the sales-plan textbox, described in the attribute text as the Umsatzplan field.
	''' </summary>
	<System.ComponentModel.Category("Main_Object_AdditionalInfo")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Objekt-Zusatz - Umsatzplan' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Object_AdditionalInfo_SalesVolume() As Text

	''' <summary>
	''' First of three date captions (start, expected end, end) that also reappear as list-view
	''' columns below.
	''' </summary>
	<System.ComponentModel.Category("Main_Object_AdditionalInfo")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Objekt-Zusatz - Start-Datum' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Object_AdditionalInfo_StartDate() As Text
	''' <summary>
	''' Expected end date caption; its column counterpart is named ExpectedEndDate, not
	''' ExpectedDateOfEnd, so the two names cannot be matched by simple string replacement.
	''' </summary>
	<System.ComponentModel.Category("Main_Object_AdditionalInfo")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Objekt-Zusatz - voraussichtliches End-Datum' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Object_AdditionalInfo_ExpectedDateOfEnd() As Text
	''' <summary>
	''' Actual end date caption, kept separate from the expected end date so both dates can be
	''' labelled independently.
	''' </summary>
	<System.ComponentModel.Category("Main_Object_AdditionalInfo")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Objekt-Zusatz - End-Datum' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Object_AdditionalInfo_EndDate() As Text

	''' <summary>
	''' The general object duration is split into three captions, days, hours and minutes, one per
	''' input box.
	''' </summary>
	<System.ComponentModel.Category("Main_Object_AdditionalInfo")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Objekt-Zusatz - Allgemeine Objektdauer - Tage' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Object_AdditionalInfo_Period_Day() As Text
	''' <summary>
	''' Hours part of the duration caption set, between the day and minute captions.
	''' </summary>
	<System.ComponentModel.Category("Main_Object_AdditionalInfo")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Objekt-Zusatz - Allgemeine Objektdauer - Stunden' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Object_AdditionalInfo_Period_Hour() As Text
	''' <summary>
	''' Minutes part of the duration caption set, the last of the three.
	''' </summary>
	<System.ComponentModel.Category("Main_Object_AdditionalInfo")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Objekt-Zusatz - Allgemeine Objektdauer - Minuten' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Object_AdditionalInfo_Period_Minute() As Text

	''' <summary>
	''' Textbox caption for free info 1; the Category attribute keeps it in the same PropertyGrid
	''' group as the matching label above.
	''' </summary>
	<System.ComponentModel.Category("Main_Object_AdditionalInfo")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Objekt-Zusatz - Sonstige Info 1' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Object_AdditionalInfo_OtherInfo1() As Text

	''' <summary>
	''' Textbox caption for free info 2.
	''' </summary>
	<System.ComponentModel.Category("Main_Object_AdditionalInfo")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Objekt-Zusatz - Sonstige Info 2' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Object_AdditionalInfo_OtherInfo2() As Text

	''' <summary>
	''' Textbox caption for free info 3, the last textbox caption of this group.
	''' </summary>
	<System.ComponentModel.Category("Main_Object_AdditionalInfo")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Objekt-Zusatz - Sonstige Info 3' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Object_AdditionalInfo_OtherInfo3() As Text

	''' <summary>
	''' List-view column headers start here and are plain String values, unlike the Text-typed label
	''' and textbox captions, so each holds only the header text.
	''' </summary>
	<System.ComponentModel.Category("Main_Object_AdditionalInfo")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Objekt-Zusatz - Objekt-Typ' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Object_AdditionalInfo_ObjectType() As String
	''' <summary>
	''' Column header for the object number; the matching textbox property is named Number, not
	''' ObjectNumber.
	''' </summary>
	<System.ComponentModel.Category("Main_Object_AdditionalInfo")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Objekt-Zusatz - Objekt-Nummer' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Object_AdditionalInfo_ObjectNumber() As String

	''' <summary>
	''' Column header for free info 1; the three free-info columns follow the same numbering as
	''' their labels and textboxes.
	''' </summary>
	<System.ComponentModel.Category("Main_Object_AdditionalInfo")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Objekt-Zusatz - Sonstige Info 1' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Object_AdditionalInfo_OtherInfo1() As String
	''' <summary>
	''' Column header for free info 2.
	''' </summary>
	<System.ComponentModel.Category("Main_Object_AdditionalInfo")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Objekt-Zusatz - Sonstige Info 2' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Object_AdditionalInfo_OtherInfo2() As String
	''' <summary>
	''' Column header for free info 3.
	''' </summary>
	<System.ComponentModel.Category("Main_Object_AdditionalInfo")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Objekt-Zusatz - Sonstige Info 3' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Object_AdditionalInfo_OtherInfo3() As String

	''' <summary>
	''' Column header for the start date.
	''' </summary>
	<System.ComponentModel.Category("Main_Object_AdditionalInfo")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Objekt-Zusatz - Start-Datum' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Object_AdditionalInfo_StartDate() As String

	''' <summary>
	''' Column header for the actual end date; it is listed before the expected end date column, the
	''' reverse of the textbox order above.
	''' </summary>
	<System.ComponentModel.Category("Main_Object_AdditionalInfo")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Objekt-Zusatz - End-Datum' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Object_AdditionalInfo_EndDate() As String
	''' <summary>
	''' Column header for the expected end date.
	''' </summary>
	<System.ComponentModel.Category("Main_Object_AdditionalInfo")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Objekt-Zusatz - voraussichtliches End-Datum' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Object_AdditionalInfo_ExpectedEndDate() As String

	''' <summary>
	''' Column header for the finished flag, which has no label or textbox caption in this group.
	''' </summary>
	<System.ComponentModel.Category("Main_Object_AdditionalInfo")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Objekt-Zusatz - Beendet' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Object_AdditionalInfo_End() As String

	''' <summary>
	''' Message texts start here; the stored string is a template, and its description tells
	''' translators that #return# marks a line break, so that token must stay literal in every
	''' translation.
	''' </summary>
	<System.ComponentModel.Category("Main_Object_AdditionalInfo")>
	<System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Haupt - Objekt-Zusatz - Löschen' ein." & vbNewLine &
"Platzhalter #return# - für Umbruch")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property msg_Main_Object_AdditionalInfo_Delete() As String
	''' <summary>
	''' Message shown for an already deleted record; per its description the template may contain
	''' #return#, #Zeit# for the deletion date and time and #Benutzer# for the deleting user, and
	''' these tokens must survive translation unchanged.
	''' </summary>
	<System.ComponentModel.Category("Main_Object_AdditionalInfo")>
	<System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Haupt - Objekt-Zusatz - Bereits Gelöscht' ein." & vbNewLine &
"Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property msg_Main_Object_AdditionalInfo_Killed() As String
	''' <summary>
	''' Message for an object number that already exists; its description lists only the #return#
	''' line-break token.
	''' </summary>
	<System.ComponentModel.Category("Main_Object_AdditionalInfo")>
	<System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Objekt-Nummer - Bereits Vorhanden' ein." & vbNewLine &
"Platzhalter #return# - für Umbruch")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property msg_Main_Object_AdditionalInfo_DoubleRecord_ObjectNumber() As String
#End Region


#Region " Language_Report_Reminder "

	'### Properties
	<System.ComponentModel.Category("Report_Reminder")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Wiedervorlage - Überschrift' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Report_Reminder_SearchFilter_Headline() As Text

	''' <summary>
	''' Label captions for the reminder report's search filter all share the Report_Reminder
	''' category, so they form their own group in the PropertyGrid.
	''' </summary>
	<System.ComponentModel.Category("Report_Reminder")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Wiedervorlage - -Datum' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Report_Reminder_SearchFilter_Date() As Text
	''' <summary>
	''' Label caption for the title filter; the textbox caption
	''' txt_Report_Reminder_SearchFilter_Title belongs to the same filter.
	''' </summary>
	<System.ComponentModel.Category("Report_Reminder")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Wiedervorlage - Titel' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Report_Reminder_SearchFilter_Title() As Text
	''' <summary>
	''' Label caption for the edited-state filter, which the two chk_ captions below fill with yes
	''' and no options.
	''' </summary>
	<System.ComponentModel.Category("Report_Reminder")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Wiedervorlage - Bearbeitet' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Report_Reminder_SearchFilter_Editing() As Text

	''' <summary>
	''' The date filter has separate from and to textbox captions, giving a date range.
	''' </summary>
	<System.ComponentModel.Category("Report_Reminder")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Wiedervorlage - Datum von' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Report_Reminder_SearchFilter_DateFrom() As Text
	''' <summary>
	''' Upper bound of the date range caption, paired with the DateFrom caption above.
	''' </summary>
	<System.ComponentModel.Category("Report_Reminder")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Wiedervorlage - Datum bis' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Report_Reminder_SearchFilter_DateTo() As Text
	''' <summary>
	''' Textbox caption for the title search input.
	''' </summary>
	<System.ComponentModel.Category("Report_Reminder")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Wiedervorlage - Titel' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Report_Reminder_SearchFilter_Title() As Text

	''' <summary>
	''' Checkbox caption for switching the date query on; Content serialization applies to this Text
	''' object like the other captions.
	''' </summary>
	<System.ComponentModel.Category("Report_Reminder")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Report - Suchauswahl - Wiedervorlage - Datum Abfrage' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property chk_Report_Reminder_SearchFilter_Date() As Text
	''' <summary>
	''' Checkbox caption for including records marked as edited; it is one of two checkboxes, the
	''' other covering records not yet edited.
	''' </summary>
	<System.ComponentModel.Category("Report_Reminder")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Report - Suchauswahl - Wiedervorlage - Bearbeitet Abfrage ja' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property chk_Report_Reminder_SearchFilter_Editing_Done() As Text
	''' <summary>
	''' Checkbox caption for records not yet edited; together with the Done checkbox it covers both
	''' edited states.
	''' </summary>
	<System.ComponentModel.Category("Report_Reminder")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Report - Suchauswahl - Wiedervorlage - Bearbeitet Abfrage nein' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property chk_Report_Reminder_SearchFilter_Editing_NotDone() As Text
#End Region


#Region " Language_Report_MainAgreement "

	'### Properties
	<System.ComponentModel.Category("Report_MainAgreement")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Vertrags-Listen - Überschrift' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Report_MainAgreement_Headline() As Text
	''' <summary>
	''' Register label caption for the contract-list report; its description text matches the
	''' headline label's, so the property name is what distinguishes the two.
	''' </summary>
	<System.ComponentModel.Category("Report_MainAgreement")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Vertrags-Listen - Überschrift' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Report_MainAgreement_Register() As Text
	''' <summary>
	''' Headline caption of the contract-data search filter, separate from the report headline
	''' above.
	''' </summary>
	<System.ComponentModel.Category("Report_MainAgreement")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - VertragsDaten - Überschrift' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Report_MainAgreement_Filter_Headline() As Text

	''' <summary>
	''' Caption for the option that negates the filter selection.
	''' </summary>
	<System.ComponentModel.Category("Report_MainAgreement")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - VertragsDaten - Auswahl Negieren' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Report_MainAgreement_Filter_SelectionNegatived() As Text
	''' <summary>
	''' Caption for the start-date filter label, the last caption in the Report_MainAgreement
	''' category.
	''' </summary>
	<System.ComponentModel.Category("Report_MainAgreement")>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - VertragsDaten - Start-Datum' ein.")>
	<System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Report_MainAgreement_Filter_StartDate() As Text
#End Region


End Class
