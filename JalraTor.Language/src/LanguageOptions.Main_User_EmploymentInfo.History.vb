' Declares one part of the partial LanguageOptions class: auto-implemented, overridable properties
' that hold the display strings for an employee employment-info screen and for a history view.
' Properties typed Text carry DesignerSerializationVisibility.Content, so a designer serializer
' writes out the members of each Text object rather than a reference to it. The String-typed
' properties hold their caption directly. Category and Description attributes only steer how a
' PropertyGrid groups and explains each entry, and they change no runtime behaviour. No property
' has backing logic, so each starts as Nothing until a caller or an overriding subclass supplies a
' value, and nothing here requires any order of assignment.
Imports System.ComponentModel

Partial Public Class LanguageOptions
	Implements iLanguage_KanBan

#Region "Properties"

#Region "Register"

#Region "Main"

#Region "User"

#Region "EmploymentInfo"

#Region "Properties"

#Region "Labels"

	''' <summary>
	''' Each attribute line ends in a line-continuation underscore, so the three attributes bind to
	''' the property on the next line. The German Description is shown in a PropertyGrid when this
	''' entry is selected, and the Category string decides which group it is listed under.
	''' </summary>
	<Category("Main_User_EmploymentInfo")> <Description("Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter - Beschäftigungsinfo - Resturlaub (Tage) vor ersten Zeitraum als Übertrag' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
	Public Overridable Property lbl_Main_User_EmploymentInfo_RemainingHoliday As Text

	''' <summary>
	''' The RemainingHoliday and AdditionalHoliday pair recurs in three forms in this file: a Text
	''' caption, a Text entry field and a String list column. Changing the wording or Category of
	''' one does not change the other two.
	''' </summary>
	<Category("Main_User_EmploymentInfo")> <Description("Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter - Beschäftigungsinfo - Zusätzlicher Beschäftigungsinfo (ggf. Überstunden o.a.)' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
	Public Overridable Property lbl_Main_User_EmploymentInfo_AdditionalHoliday As Text

	''' <summary>
	''' The seven weekday captions, Monday to Sunday, are separate properties rather than an array.
	''' Code that fills or reads them per weekday has to name each one, and a loop over a day index
	''' would need its own mapping to these members.
	''' </summary>
	<Category("Main_User_EmploymentInfo")> <Description("Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter - Beschäftigungsinfo - Auswahl Arbeitstag - Montag' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
	Public Overridable Property lbl_Main_User_EmploymentInfo_Workday_Monday As Text

	<Category("Main_User_EmploymentInfo")> <Description("Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter - Beschäftigungsinfo - Auswahl Arbeitstag - Dienstag' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
	Public Overridable Property lbl_Main_User_EmploymentInfo_Workday_Tuesday As Text

	<Category("Main_User_EmploymentInfo")> <Description("Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter - Beschäftigungsinfo - Auswahl Arbeitstag - Mittwoch' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
	Public Overridable Property lbl_Main_User_EmploymentInfo_Workday_Wednesday As Text

	<Category("Main_User_EmploymentInfo")> <Description("Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter - Beschäftigungsinfo - Auswahl Arbeitstag - Donnerstag' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
	Public Overridable Property lbl_Main_User_EmploymentInfo_Workday_Thursday As Text

	<Category("Main_User_EmploymentInfo")> <Description("Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter - Beschäftigungsinfo - Auswahl Arbeitstag - Freitag' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
	Public Overridable Property lbl_Main_User_EmploymentInfo_Workday_Friday As Text

	<Category("Main_User_EmploymentInfo")> <Description("Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter - Beschäftigungsinfo - Auswahl Arbeitstag - Samstag' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
	Public Overridable Property lbl_Main_User_EmploymentInfo_Workday_Saturday As Text

	<Category("Main_User_EmploymentInfo")> <Description("Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter - Beschäftigungsinfo - Auswahl Arbeitstag - Sonntag' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
	Public Overridable Property lbl_Main_User_EmploymentInfo_Workday_Sunday As Text

	''' <summary>
	''' One caption covers the from/to pair, whereas the entry fields further down split it into
	''' WorkingTimeFrom and WorkingTimeTo, so a single label can stand beside two inputs.
	''' </summary>
	<Category("Main_User_EmploymentInfo")> <Description("Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter - Beschäftigungsinfo - Arbeitszeit von / bis' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
	Public Overridable Property lbl_Main_User_EmploymentInfo_WorkingTimeFromTo As Text

	''' <summary>
	''' The description fixes the unit as minutes, matching the BreakTime entry field below. A
	''' translation should keep the two consistent.
	''' </summary>
	<Category("Main_User_EmploymentInfo")> <Description("Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter - Beschäftigungsinfo - Pausenzeit in Minuten' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
	Public Overridable Property lbl_Main_User_EmploymentInfo_BreakTime As Text

	<Category("Main_User_EmploymentInfo")> <Description("Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter - Beschäftigungsinfo - Überstunden berechnen' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
	Public Overridable Property lbl_Main_User_EmploymentInfo_CalculateOvertime As Text

	''' <summary>
	''' Pairs with txt_Main_User_EmploymentInfo_CalculateOvertimeFromMinutes. The threshold value
	''' belongs to that field, and this caption performs no calculation of its own.
	''' </summary>
	<Category("Main_User_EmploymentInfo")> <Description("Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter - Beschäftigungsinfo - Überstunden berechnen ab x Minuten' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
	Public Overridable Property lbl_Main_User_EmploymentInfo_CalculateOvertimeFromMinutes As Text

	<Category("Main_User_EmploymentInfo")> <Description("Hier geben Sie die Beschriftung des Labels für 'Mitarbeiter - Beschäftigungsinfo - Fehlzeiten berechnen' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
	Public Overridable Property lbl_Main_User_EmploymentInfo_CalculateAbsenteeism As Text

#End Region

#Region "TextBoxes"

	''' <summary>
	''' Entry-field captions use the same Text type and Content serialization as the labels above,
	''' so a designer treats both groups alike. Only the Description wording and the surrounding
	''' Region differ.
	''' </summary>
	<Category("Main_User_EmploymentInfo")> <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mitarbeiter - Beschäftigungsinfo - Beschäftigungsinfo (Tage)' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
	Public Overridable Property txt_Main_User_EmploymentInfo_Holidays As Text

	<Category("Main_User_EmploymentInfo")> <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mitarbeiter - Beschäftigungsinfo - Zeitraum des Beschäftigungsinfos - von' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
	Public Overridable Property txt_Main_User_EmploymentInfo_Period_From As Text

	<Category("Main_User_EmploymentInfo")> <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mitarbeiter - Beschäftigungsinfo - Zeitraum des Beschäftigungsinfos - bis' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
	Public Overridable Property txt_Main_User_EmploymentInfo_Period_Till As Text

	<Category("Main_User_EmploymentInfo")> <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mitarbeiter - Beschäftigungsinfo - Bemerkung' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
	Public Overridable Property txt_Main_User_EmploymentInfo_Info As Text
	<Category("Main_User_EmploymentInfo")> <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mitarbeiter - Beschäftigungsinfo - Resturlaub (Tage) vor ersten Zeitraum als Übertrag' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
	Public Overridable Property txt_Main_User_EmploymentInfo_RemainingHoliday As Text

	<Category("Main_User_EmploymentInfo")> <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mitarbeiter - Beschäftigungsinfo - Zusätzlicher Beschäftigungsinfo (ggf. Überstunden o.a.)' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
	Public Overridable Property txt_Main_User_EmploymentInfo_AdditionalHoliday As Text

	<Category("Main_User_EmploymentInfo")> <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mitarbeiter - Beschäftigungsinfo - Arbeitszeit von' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
	Public Overridable Property txt_Main_User_EmploymentInfo_WorkingTimeFrom As Text

	<Category("Main_User_EmploymentInfo")> <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mitarbeiter - Beschäftigungsinfo - Arbeitszeit bis' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
	Public Overridable Property txt_Main_User_EmploymentInfo_WorkingTimeTo As Text

	<Category("Main_User_EmploymentInfo")> <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mitarbeiter - Beschäftigungsinfo - Pausenzeit in Minuten' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
	Public Overridable Property txt_Main_User_EmploymentInfo_BreakTime As Text

	<Category("Main_User_EmploymentInfo")> <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Mitarbeiter - Beschäftigungsinfo - Überstunden berechnen ab x Minuten' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
	Public Overridable Property txt_Main_User_EmploymentInfo_CalculateOvertimeFromMinutes As Text

#End Region

#Region "Defines"

	''' <summary>
	''' Both parts of this Description are constants, because ControlChars.NewLine is a Const, which
	''' is why the concatenation is allowed inside an attribute argument. The #return# marker named
	''' there stays in the stored string unchanged, since this auto-property does no replacement.
	''' </summary>
	<Category("Main_User_EmploymentInfo")> <Description("Hier geben Sie eine Information zu der Eintragung der Urlaubansprüche ein." + ControlChars.NewLine + "Platzhalter #return# - für Umbruch")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
	Public Overridable Property def_Main_User_EmploymentInfo_Info As String

	''' <summary>
	''' From here on the captions are plain String values, not Text. Each property holds the column
	''' header directly, so testing the property itself for Nothing is enough to detect an unset
	''' header.
	''' </summary>
	<Category("Main_User_EmploymentInfo")> <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Mitarbeiter - Beschäftigungsinfo - Urlaub in Tagen' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
	Public Overridable Property lsv_clm_Main_User_EmploymentInfo_Holidays As String

	<Category("Main_User_EmploymentInfo")> <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Mitarbeiter - Beschäftigungsinfo - Zeitraum von' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
	Public Overridable Property lsv_clm_Main_User_EmploymentInfo_Period_From As String

	<Category("Main_User_EmploymentInfo")> <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Mitarbeiter - Beschäftigungsinfo - Zeitraum bis' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
	Public Overridable Property lsv_clm_Main_User_EmploymentInfo_Period_Till As String

	<Category("Main_User_EmploymentInfo")> <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Mitarbeiter - Beschäftigungsinfo - Bemerkung' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
	Public Overridable Property lsv_clm_Main_User_EmploymentInfo_Info As String

	<Category("Main_User_EmploymentInfo")> <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Mitarbeiter - Beschäftigungsinfo - Resturlaub (Tage) vor ersten Zeitraum als Übertrag' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
	Public Overridable Property lsv_clm_Main_User_EmploymentInfo_RemainingHoliday As String

	<Category("Main_User_EmploymentInfo")> <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Mitarbeiter - Beschäftigungsinfo - Zusätzlicher Beschäftigungsinfo (ggf. Überstunden o.a.)' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
	Public Overridable Property lsv_clm_Main_User_EmploymentInfo_AdditionalHoliday As String

#End Region

#Region "Message"

	''' <summary>
	''' Like def_Main_User_EmploymentInfo_Info, the message properties are documented as accepting
	''' #return# for line breaks. Turning the marker into real line breaks has to happen wherever
	''' the string is displayed, because the property stores it verbatim.
	''' </summary>
	<Category("Main_User_EmploymentInfo")> <Description("Hier geben Sie die Nachricht für 'Mitarbeiter-Urlaubanspruch - Löschen' ein." + ControlChars.NewLine + "Platzhalter #return# - für Umbruch")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
	Public Overridable Property msg_Main_User_EmploymentInfo_Delete As String

	''' <summary>
	''' According to its description, this message covers the case where a period being entered
	''' matches an existing one. The duplicate check itself is not made by this property.
	''' </summary>
	<Category("Main_User_EmploymentInfo")> <Description("Hier geben Sie die Nachricht für 'Mitarbeiter - Beschäftigungsinfo - Zeitraum des Beschäftigungsinfos existiert bereits' ein." + ControlChars.NewLine + "Platzhalter #return# - für Umbruch")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
	Public Overridable Property msg_Main_User_EmploymentInfo_PeriodExist As String

#End Region

#End Region

#End Region

#End Region

#End Region

#End Region

#End Region

#Region "History"

#Region "Label"

	''' <summary>
	''' These two captions are filed under Category Event rather than History, although they share
	''' the lbl_History_ prefix. A PropertyGrid therefore lists them in a different group from the
	''' other history captions, and changing the Category string moves them.
	''' </summary>
	<Category("Event")> <Description("Hier geben Sie die Beschriftung des Labels für 'Historie - Überschrift' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
	Public Overridable Property lbl_History_Headline As Text

	<Category("Event")> <Description("Hier geben Sie die Beschriftung des Labels für 'Historie - Suche - Betreff (Titel)' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
	Public Overridable Property lbl_History_Search_Match As Text

#End Region

#End Region

#Region "Register"

#Region "Controlling"

#Region "History"

#Region "Text"

	''' <summary>
	''' The Category switches to History from here. The surrounding #Region names, including the
	''' nested Register and Controlling blocks, only fold code in the editor, and grouping comes
	''' solely from the Category attribute.
	''' </summary>
	<Category("History")> <Description("Hier geben Sie die Beschriftung des Labels für 'Historie - Datum/Uhrzeit' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
	Public Overridable Property lbl_History_DateTime As Text
	<Category("History")> <Description("Hier geben Sie die Beschriftung des Labels für 'Historie - Bearbeiter' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
	Public Overridable Property lbl_History_Editor As Text
	<Category("History")> <Description("Hier geben Sie die Beschriftung des Labels für 'Historie - Priorität' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
	Public Overridable Property lbl_History_Priority As Text
	<Category("History")> <Description("Hier geben Sie die Beschriftung des Labels für 'Historie - Ereignis-Art' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
	Public Overridable Property lbl_History_EventType As Text
	<Category("History")> <Description("Hier geben Sie die Beschriftung des Labels für 'Historie - Titel' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
	Public Overridable Property lbl_History_Title As Text
	<Category("History")> <Description("Hier geben Sie die Beschriftung des Labels für 'Historie - Text' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
	Public Overridable Property lbl_History_Text As Text
	''' <summary>
	''' A new history label added after this one should copy the same three attributes. Without a
	''' Category it falls under the default Misc group in a PropertyGrid, and without Content it may
	''' be serialized differently from its siblings.
	''' </summary>
	<Category("History")> <Description("Hier geben Sie die Beschriftung des Labels für 'Historie - erledigt' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
	Public Overridable Property lbl_History_Done As Text

#End Region

#End Region

#End Region

#Region "TextBoxes"

	''' <summary>
	''' The date and time entry captions are separate properties, so a screen showing one combined
	''' field would still need both. They sit in the History category with the labels above.
	''' </summary>
	<Category("History")> <Description("Hier geben Sie die Beschriftung der Textbox für 'Historie - Datum' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
	Public Overridable Property txt_History_Date As Text
	''' <summary>
	''' Like every property in this file it starts as Nothing, so a caller that reads it before any
	''' language data is assigned must allow for a null Text.
	''' </summary>
	<Category("History")> <Description("Hier geben Sie die Beschriftung der Textbox für 'Historie - Uhrzeit' ein.")> <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
	Public Overridable Property txt_History_Time As Text

#End Region

#End Region

End Class
