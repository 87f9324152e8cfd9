' Declares the caption and message properties that the partial LanguageOptions class holds for
' three screens: the voucher date filters of a report search, a dialog that deletes reminders in a
' running pass, and the quantity unit screens. Each member is an Overridable auto-implemented
' property with no logic of its own, so values are stored and read directly and a derived class
' can override any one of them. The Category attribute groups the properties by screen in a
' PropertyGrid, and Description supplies the German help text shown there.
' DesignerSerializationVisibility.Content tells the designer serializer to write out the contents
' of each value rather than a reference to it. The prefixes lbl, txt, chk, rad, btn and msg match
' the kind of control or message named in each description, and none of the properties in this
' part carries an Implements clause for iLanguage_KanBan.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Report"

#Region "Report_Event"

#Region "Constants"

    ''' <summary>
    ''' Every property in the Report region uses the Report_Event category, so in a PropertyGrid
    ''' these voucher filter captions appear together under that one heading even though the region
    ''' is named Constants.
    ''' </summary>
    <Category("Report_Event"), _
    Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Gutschein - Gültigkeitsdauer' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Report_Constant_Bonus_SearchFilter_ValidPeriod As Text

    ''' <summary>
    ''' The four ValidFrom and ValidTo properties form two From/To pairs. One pair bounds the start
    ''' date of the voucher validity and the other bounds its end date, so translating one range
    ''' means filling both its From and To captions.
    ''' </summary>
    <Category("Report_Event"), _
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Gutschein - Gültigkeit Start-Datum von' ein."), _
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Report_Constant_Bonus_SearchFilter_ValidFromDate_From As Text

    <Category("Report_Event"), _
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Gutschein - Gültigkeit Start-Datum bis' ein."), _
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Report_Constant_Bonus_SearchFilter_ValidFromDate_To As Text

    <Category("Report_Event"), _
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Gutschein - Gültigkeit End-Datum von' ein."), _
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Report_Constant_Bonus_SearchFilter_ValidToDate_From As Text

    <Category("Report_Event"), _
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Gutschein - Gültigkeit End-Datum bis' ein."), _
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Report_Constant_Bonus_SearchFilter_ValidToDate_To As Text

    ''' <summary>
    ''' Released and deactivated dates follow the same From/To pattern as the validity dates, with
    ''' one caption for each bound of the range.
    ''' </summary>
    <Category("Report_Event"), _
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Gutschein - Datum der Freischaltung von' ein."), _
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Report_Constant_Bonus_SearchFilter_ReleasedDate_From As Text

    <Category("Report_Event"), _
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Gutschein - Datum der Freischaltung bis' ein."), _
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Report_Constant_Bonus_SearchFilter_ReleasedDate_To As Text

    <Category("Report_Event"), _
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Gutschein - Datum der Deaktivierung von' ein."), _
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Report_Constant_Bonus_SearchFilter_DeactivatedDate_From As Text

    <Category("Report_Event"), _
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Gutschein - Datum der Deaktivierung bis' ein."), _
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Report_Constant_Bonus_SearchFilter_DeactivatedDate_To As Text

    ''' <summary>
    ''' This text field caption for the validity period is a separate property from the label
    ''' caption declared first in this region, so the label and the input field can carry different
    ''' wording.
    ''' </summary>
    <Category("Report_Event"), _
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Gutschein - Gültigkeitszeitraum' ein."), _
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Report_Constant_Bonus_SearchFilter_ValidPeriod As Text

    ''' <summary>
    ''' Each chk property labels the checkbox for one of the date queries above. The order here runs
    ''' valid-from, valid-to, released, deactivated and then validity period, which matches the
    ''' order of the txt groups.
    ''' </summary>
    <Category("Report_Event"), _
   Description("Hier geben Sie die Beschriftung der Checkbox für 'Report - Suchauswahl - Gutschein - Gültigkeit Start-Datum Abfrage' ein."), _
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property chk_Report_Constant_Bonus_SearchFilter_ValidFromDate As Text

    <Category("Report_Event"), _
   Description("Hier geben Sie die Beschriftung der Checkbox für 'Report - Suchauswahl - Gutschein - Gültigkeit End-Datum Abfrage' ein."), _
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property chk_Report_Constant_Bonus_SearchFilter_ValidToDate As Text

    <Category("Report_Event"), _
   Description("Hier geben Sie die Beschriftung der Checkbox für 'Report - Suchauswahl - Gutschein - Freigeschaltet-Datum Abfrage' ein."), _
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property chk_Report_Constant_Bonus_SearchFilter_ReleasedDate As Text

    <Category("Report_Event"), _
  Description("Hier geben Sie die Beschriftung der Checkbox für 'Report - Suchauswahl - Gutschein - Deaktiviert-Datum Abfrage' ein."), _
  DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property chk_Report_Constant_Bonus_SearchFilter_DeactivatedDate As Text

    ''' <summary>
    ''' The validity period gets a label, a text field and a checkbox caption, one for each control
    ''' named in the descriptions.
    ''' </summary>
    <Category("Report_Event"), _
   Description("Hier geben Sie die Beschriftung der Checkbox für 'Report - Suchauswahl - Gutschein - Gültigkeitsdauer Abfrage' ein."), _
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property chk_Report_Constant_Bonus_SearchFilter_ValidPeriod As Text

#End Region

#End Region

#End Region

#Region "Done"

#Region "RunningDelete_Reminder"

    ''' <summary>
    ''' The button caption uses the TextType type, as btn_QuantityUnit does. The label, text field
    ''' and radio captions in these regions use Text instead.
    ''' </summary>
    <Category("RunningDelete_Reminder"), _
    Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Löschung fortlaufend - Löschung der Wiedervorlagen - Start' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property btn_RunningDelete_Reminder_Start As TextType

    <Category("RunningDelete_Reminder"), _
    Description("Hier geben Sie die Beschriftung des Labels für 'Löschung fortlaufend - Löschung der Wiedervorlagen - Überschrift' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_RunningDelete_Reminder_Headline As Text

    <Category("RunningDelete_Reminder"), _
    Description("Hier geben Sie die Beschriftung des Labels für 'Löschung fortlaufend - Löschung der Wiedervorlagen - Info' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_RunningDelete_Reminder_Info As Text

    ''' <summary>
    ''' This label heads the date range whose two bounds are captioned by the DateFrom and DateTo
    ''' text field properties below.
    ''' </summary>
    <Category("RunningDelete_Reminder"), _
    Description("Hier geben Sie die Beschriftung des Labels für 'Löschung fortlaufend - Löschung der Wiedervorlagen - Wiedervorlagen im Zeitraum' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_RunningDelete_Reminder_Between As Text

    ''' <summary>
    ''' The State label introduces the status choice that the three radio captions further down
    ''' spell out.
    ''' </summary>
    <Category("RunningDelete_Reminder"), _
    Description("Hier geben Sie die Beschriftung des Labels für 'Löschung fortlaufend - Löschung der Wiedervorlagen - Wiedervorlag-Status' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_RunningDelete_Reminder_State As Text

    <Category("RunningDelete_Reminder"), _
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Löschung fortlaufend - Löschung der Wiedervorlagen - Wiedervorlagen von' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_RunningDelete_Reminder_DateFrom As Text

    <Category("RunningDelete_Reminder"), _
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Löschung fortlaufend - Löschung der Wiedervorlagen - Wiedervorlagen bis' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_RunningDelete_Reminder_DateTo As Text

    ''' <summary>
    ''' The three radio captions name the status choices for which reminders a run deletes: all of
    ''' them, only the done ones, or only the not-done ones.
    ''' </summary>
    <Category("RunningDelete_Reminder"), _
    Description("Hier geben Sie die Beschriftung eines RadioButton für 'Löschung fortlaufend - Löschung der Wiedervorlagen - Löschung aller Wiedervorlagen' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property rad_RunningDelete_Reminder_All As Text

    <Category("RunningDelete_Reminder"), _
    Description("Hier geben Sie die Beschriftung eines RadioButton für 'Löschung fortlaufend - Löschung der Wiedervorlagen - Löschung aller erledigten Wiedervorlagen' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property rad_RunningDelete_Reminder_Done As Text

    <Category("RunningDelete_Reminder"), _
    Description("Hier geben Sie die Beschriftung eines RadioButton für 'Löschung fortlaufend - Löschung der Wiedervorlagen - Löschung aller unerledigten Wiedervorlagen' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property rad_RunningDelete_Reminder_NotDone As Text

    ''' <summary>
    ''' The msg properties are plain String values, not Text. According to its description, this
    ''' message may contain #return# for a line break and #ds# for the number of records to be
    ''' deleted, so a translation should keep both tokens unchanged.
    ''' </summary>
    <Category("RunningDelete_Reminder"), _
    Description("Hier geben Sie die Nachricht für 'Löschung fortlaufend - Löschung der Wiedervorlagen - Löschungen fortlaufend starten' ein." & vbCrLf & "Platzhalter #return# - für Umbruch | #ds# für Anzahl der zu löschenden Datensätze"), _
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
     Public Overridable Property msg_RunningDelete_Reminder_Start As String

    ''' <summary>
    ''' This message uses the same two placeholders as the start message. Here #ds# is described as
    ''' the number of records, shown when the user is asked to carry out the deletion.
    ''' </summary>
    <Category("RunningDelete_Reminder"), _
   Description("Hier geben Sie die Nachricht für 'Löschung fortlaufend - Löschung der Wiedervorlagen - Abfrage - Löschung vollziehen' ein." & vbCrLf & "Platzhalter #return# - für Umbruch | #ds# für Anzahl der Datensätze"), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
     Public Overridable Property msg_RunningDelete_Reminder_Execute As String

    ''' <summary>
    ''' Only the #return# placeholder is listed for this question and for the two messages after it,
    ''' so no record count is described for them.
    ''' </summary>
    <Category("RunningDelete_Reminder"), _
   Description("Hier geben Sie die Abfrage für 'Löschung fortlaufend - Löschung der Wiedervorlagen - Löschungen fortlaufend - Löschungen speichern' ein." & vbCrLf & "Platzhalter #return# - für Umbruch"), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
     Public Overridable Property msg_RunningDelete_Reminder_QuestionEnd As String

    ''' <summary>
    ''' Rollback and End are the two closing messages. The description of the first covers the
    ''' cancelled run and the second covers the completed one.
    ''' </summary>
    <Category("RunningDelete_Reminder"), _
    Description("Hier geben Sie die Nachricht für 'Löschung fortlaufend - Löschung der Wiedervorlagen - Löschungen fortlaufend - abgebrochen' ein." & vbCrLf & "Platzhalter #return# - für Umbruch"), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property msg_RunningDelete_Reminder_Rollback As String

    <Category("RunningDelete_Reminder"), _
    Description("Hier geben Sie die Nachricht für 'Löschung fortlaufend - Löschung der Wiedervorlagen - Löschungen fortlaufend - abgeschlossen' ein." & vbCrLf & "Platzhalter #return# - für Umbruch"), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property msg_RunningDelete_Reminder_End As String

#End Region

#Region "QuantityUnit"

    ''' <summary>
    ''' The quantity unit captions start here. Like the reminder start button, this button caption
    ''' is a TextType.
    ''' </summary>
    <Category("QuantityUnit"), _
    Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Mengeneinheit' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property btn_QuantityUnit As TextType

    <Category("QuantityUnit"), _
    Description("Hier geben Sie die Beschriftung des Labels für 'Mengeneinheit - Überschrift' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_QuantityUnit_Headline As Text

    ''' <summary>
    ''' Register, Search and Selection headlines share one description text, so in a PropertyGrid
    ''' only the property name tells them apart.
    ''' </summary>
    <Category("QuantityUnit"), _
    Description("Hier geben Sie die Beschriftung des Labels für 'Mengeneinheit - Überschrift der Auflistung' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_QuantityUnit_Headline_Register As Text

    <Category("QuantityUnit"), _
    Description("Hier geben Sie die Beschriftung des Labels für 'Mengeneinheit - Überschrift der Auflistung' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_QuantityUnit_Headline_Search As Text

    <Category("QuantityUnit"), _
    Description("Hier geben Sie die Beschriftung des Labels für 'Mengeneinheit - Überschrift der Auflistung' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_QuantityUnit_Headline_Selection As Text

    ''' <summary>
    ''' Separate headlines exist for the list of EDI identifiers and the list of X-invoice codes,
    ''' matching the EDIIdentifier and XBillCode labels further down.
    ''' </summary>
    <Category("QuantityUnit"), _
    Description("Hier geben Sie die Beschriftung des Labels für 'Mengeneinheit - Überschrift der Auflistung der EDI-Kennungen für Mengeneinheiten' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_QuantityUnit_Headline_EDIIdentifier_Search As Text

    <Category("QuantityUnit"), _
    Description("Hier geben Sie die Beschriftung des Labels für 'Mengeneinheit - Überschrift der Auflistung der X-Rechnung Code für Mengeneinheiten' ein."), _
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_QuantityUnit_Headline_XBillCode_Search As Text

    <Category("QuantityUnit"), _
    Description("Hier geben Sie die Beschriftung des Labels für 'Mengeneinheit - Matchcode' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_QuantityUnit_Matchcode As Text

    ''' <summary>
    ''' DescriptionShort captions the short code of a unit. Both a label version and a text field
    ''' version of it exist, and the text field version is declared last.
    ''' </summary>
    <Category("QuantityUnit"), _
    Description("Hier geben Sie die Beschriftung des Labels für 'Mengeneinheit - Kürzel' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_QuantityUnit_DescriptionShort As Text

    <Category("QuantityUnit"), _
    Description("Hier geben Sie die Beschriftung des Labels für 'Mengeneinheit - EDI-Kürzel' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_QuantityUnit_EDIIdentifier As Text

    <Category("QuantityUnit"), _
    Description("Hier geben Sie die Beschriftung des Labels für 'Mengeneinheit - X-Rechnung Code' ein."), _
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_QuantityUnit_XBillCode As Text

    ''' <summary>
    ''' The two txt captions pair with the Matchcode and DescriptionShort labels above, giving one
    ''' caption for each input field next to its label.
    ''' </summary>
    <Category("QuantityUnit"), _
    Description("Hier geben Sie die Beschriftung des Labels für 'Mengeneinheit - Matchcode' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_QuantityUnit_Matchcode As Text

    <Category("QuantityUnit"), _
    Description("Hier geben Sie die Beschriftung des TextfeldesTextfeldes für 'Mengeneinheit - Kürzel' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_QuantityUnit_DescriptionShort As Text
#End Region

#End Region

End Class
