' Declares one slice of the partial LanguageOptions class: overridable auto-properties that hold
' the captions for the cash-register booking screen and for the calendar preset page of the
' workflow program, plus two booking messages. Each property carries three System.ComponentModel
' attributes. A PropertyGrid shows it under its Category heading, with the German Description as
' help text, and the designer serializer writes out the contents of its value rather than the
' object reference. Text-typed properties back text boxes and labels, while plain String
' properties back list-view column headers and messages. No property has a backing field or
' initializer, so each stays Nothing until it is assigned or overridden.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region " CashRegisterBooking "


    ''' <summary>
    ''' Because this property is of type Text rather than String,
    ''' DesignerSerializationVisibility.Content makes the designer emit code that sets the members
    ''' of the Text object held here, rather than code that assigns a new object to the property.
    ''' Callers reading it before anything was assigned get Nothing and must allow for that.
    ''' </summary>
    <Category("CashRegisterBooking"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Kasse - Buchung - Buchungs-Uhrzeit' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_CashRegisterBooking_Time As Text

    ''' <summary>
    ''' Accounts come in pairs: the cash register's own account here and the counter account below.
    ''' Further down, each has two list-view columns, one for the account number and one for its
    ''' text.
    ''' </summary>
    <Category("CashRegisterBooking"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Kasse - Buchung - Konto der Kasse' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_CashRegisterBooking_FASAccountCash As Text

    <Category("CashRegisterBooking"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Kasse - Buchung - Gegenkonto' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_CashRegisterBooking_FASAccountToAccount As Text

    <Category("CashRegisterBooking"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Kasse - Buchung - Buchungs-Text' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_CashRegisterBooking_Text As Text

    ''' <summary>
    ''' Text and Info each have a text box caption here and a matching list-view column caption
    ''' below. When renaming one, keep the pair in step.
    ''' </summary>
    <Category("CashRegisterBooking"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Kasse - Buchung - Buchungs-Information' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_CashRegisterBooking_Info As Text

    ''' <summary>
    ''' The booking amount has two list-view counterparts below, lsv_clm_CashRegisterBooking_Sum and
    ''' lsv_clm_CashRegisterBooking_CashSum. Their descriptions separate the booking amount from the
    ''' cash amount, so the text box caption should not be reused for both columns.
    ''' </summary>
    <Category("CashRegisterBooking"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Kasse - Buchung - Buchungs-Betrag' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_CashRegisterBooking_Sum As Text

    ''' <summary>
    ''' Column captions are plain Strings, not Text objects, so a header holds only its caption.
    ''' Being Overridable, a language-specific subclass can supply its own header by overriding the
    ''' property instead of assigning it.
    ''' </summary>
    <Category("CashRegisterBooking"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Kasse - Buchung - Name der Kasse' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_CashRegisterBooking_CashRegisterName As String

    <Category("CashRegisterBooking"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Kasse - Buchung - Buchungs-Datum' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_CashRegisterBooking_Date As String

    <Category("CashRegisterBooking"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Kasse - Buchung - Buchungs-Betrag' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_CashRegisterBooking_Sum As String

    <Category("CashRegisterBooking"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Kasse - Buchung - Buchungs Bar-Betrag' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_CashRegisterBooking_CashSum As String

    <Category("CashRegisterBooking"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Kasse - Buchung - Buchungs-Text' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_CashRegisterBooking_Text As String

    <Category("CashRegisterBooking"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Kasse - Buchung - Buchungs-Information' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_CashRegisterBooking_Info As String

    ''' <summary>
    ''' The cash register's account is shown as two columns, number and text, while the booking form
    ''' above uses the single caption txt_CashRegisterBooking_FASAccountCash for the same account.
    ''' </summary>
    <Category("CashRegisterBooking"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Kasse - Buchung - Konto der Kasse - Nummer' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_CashRegisterBooking_FASAccountCashNumber As String

    <Category("CashRegisterBooking"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Kasse - Buchung - Konto der Kasse - Text' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_CashRegisterBooking_FASAccountCashText As String

    ''' <summary>
    ''' Mirrors the number/text split of the cash account for the counter account, matching
    ''' txt_CashRegisterBooking_FASAccountToAccount on the form.
    ''' </summary>
    <Category("CashRegisterBooking"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Kasse - Buchung - Gegenkonto - Nummer' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_CashRegisterBooking_FASAccountToAccountNumber As String

    <Category("CashRegisterBooking"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Kasse - Buchung - Gegenkonto - Text' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_CashRegisterBooking_FASAccountToAccountText As String

    ''' <summary>
    ''' Source and FlowOfMoney have column captions only; no text box caption for them is declared
    ''' in this group.
    ''' </summary>
    <Category("CashRegisterBooking"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Kasse - Buchung - Quelle' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_CashRegisterBooking_Source As String

    <Category("CashRegisterBooking"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Kasse - Buchung - Geldbewegung' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_CashRegisterBooking_FlowOfMoney As String

#End Region

#Region " Department "

    ''' <summary>
    ''' Both booking messages appear in a PropertyGrid under the "Department" category, not next to
    ''' the CashRegisterBooking captions, so that is where anyone editing translations finds them.
    ''' The Description is joined with vbNewLine, so its placeholder note shows on a line of its own
    ''' in the help text.
    ''' </summary>
    <Category("Department"), Description("Hier geben Sie die Nachricht für 'Kasse - Buchung - Löschen' ein." & vbNewLine &
                                         "Platzhalter #return# - für Umbruch"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_CashRegisterBooking_Delete As String

    ''' <summary>
    ''' The description names three placeholders: #return# for a line break, #Zeit# for the deletion
    ''' date and time, and #Benutzer# for the user who deleted the record. The property stores the
    ''' raw text with these tokens and does no substitution itself, so a translated value should
    ''' keep the tokens spelled exactly as listed.
    ''' </summary>
    <Category("Department"), Description("Hier geben Sie die Nachricht für 'Kasse - Buchung - Bereits Gelöscht' ein." & vbNewLine &
                                         "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_CashRegisterBooking_Killed As String

#End Region

#Region " Workflow_Program "

    ''' <summary>
    ''' The headline labels below split the calendar presets into sections: non-working weekend
    ''' days, three kinds of public holiday, birthdays, mail on vacation requests, mail on handling
    ''' them, and the standard type.
    ''' </summary>
    <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Kalender - Weekend (Nicht Arbeitstage) - Überschrift' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultCalendarInlay_Weekend_Headline As Text

    ''' <summary>
    ''' Public holidays are split three ways: nationwide here, then those of the user's own federal
    ''' state and those of other federal states, each with its own headline label.
    ''' </summary>
    <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Kalender - Feiertag - Bundeseinheitlich - Überschrift' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultCalendarInlay_Holiday_State_Headline As Text

    <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Kalender - Feiertag - Landesspezifisch (eigenes Bundesland) - Überschrift' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultCalendarInlay_Holiday_Federalstate_Own_Headline As Text

    <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Kalender - Feiertag - Landesspezifisch (fremdes Bundesland) - Überschrift' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultCalendarInlay_Holiday_Federalstate_Other_Headline As Text

    <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Kalender - Geburtstag - Überschrift' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultCalendarInlay_Birthday_Headline As Text

    ''' <summary>
    ''' Mail on a vacation request has three captions: a headline, the option to mail the applicant,
    ''' and further recipients. Mail on handling a request (approved or rejected) adds a fourth, for
    ''' mailing the person who handled it.
    ''' </summary>
    <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Kalender - Urlaub - Mailversand bei Urlaubsantrag - Überschrift' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultCalendarInlay_Holiday_Application_Headline As Text

    <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Kalender - Urlaub - Mailversand bei Urlaubsantrag - an Antragsteller' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultCalendarInlay_Holiday_Application_ToApplication As Text

    ''' <summary>
    ''' The further-recipients entry is described as semicolon separated. Its label caption pairs
    ''' with the text box caption
    ''' txt_Workflow_Program_DefaultCalendarInlay_Holiday_Application_ToMore further down, which
    ''' carries the same description.
    ''' </summary>
    <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Kalender - Urlaub - Mailversand bei Urlaubsantrag - an Weitere (Semikolon getrennt)' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultCalendarInlay_Holiday_Application_ToMore As Text

    <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Kalender - Urlaub - Mailversand bei Urlaubsbearbeitung (genehmigt / abgelehnt) - Überschrift' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultCalendarInlay_Holiday_HandleApplication_Headline As Text

    <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Kalender - Urlaub - Mailversand bei Urlaubsbearbeitung - an Antragsteller' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultCalendarInlay_Holiday_HandleApplication_ToApplication As Text

    ''' <summary>
    ''' ToAdministrator exists only for request handling; the request section above has no
    ''' counterpart.
    ''' </summary>
    <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Kalender - Urlaub - Mailversand bei Urlaubsbearbeitung - an Bearbeiter' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultCalendarInlay_Holiday_HandleApplication_ToAdministrator As Text

    ''' <summary>
    ''' Pairs with the text box caption
    ''' txt_Workflow_Program_DefaultCalendarInlay_Holiday_HandleApplication_ToMore below; both
    ''' describe a semicolon-separated list of further recipients.
    ''' </summary>
    <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Kalender - Urlaub - Mailversand bei Urlaubsbearbeitung - an Weitere (Semikolon getrennt)' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultCalendarInlay_Holiday_HandleApplication_ToMore As Text

    ''' <summary>
    ''' The standard-type section groups special-day options (sick, vacation, plant holidays) and
    ''' the event type meeting, all under this one headline.
    ''' </summary>
    <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Kalender - Standard-Art - Überschrift' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultCalendarInlay_StandardType_Headline As Text

    <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Kalender - Standard-Art - Sondertag-Gruppe - Krank' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultCalendarInlay_HolidayGroup_Sick As Text

    <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Kalender - Standard-Art - Sondertag-Gruppe - Urlaub' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultCalendarInlay_HolidayGroup_Holidays As Text

    <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Kalender - Standard-Art - Sondertag-Gruppe - Krank' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultCalendarInlay_HolidayGroup_PlantHolidays As Text

    ''' <summary>
    ''' Meeting is the only event-type caption declared here, while the special-day group has three.
    ''' </summary>
    <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Kalender - Standard-Art - Ereignis-Art - Termin' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultCalendarInlay_EventType_Meeting As Text

    ''' <summary>
    ''' Text box captions for the two further-recipient fields reuse the wording of the matching
    ''' labels, so a translation changed in one place should be changed in the other.
    ''' </summary>
    <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung - Kalender - Urlaub - Mailversand bei Urlaubsantrag - an Weitere (Semikolon getrennt)' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_DefaultCalendarInlay_Holiday_Application_ToMore As Text

    <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung - Kalender - Urlaub - Mailversand bei Urlaubsbearbeitung - an Weitere (Semikolon getrennt)' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_DefaultCalendarInlay_Holiday_HandleApplication_ToMore As Text

    ''' <summary>
    ''' Sick is the only special-day option that has both a label caption
    ''' (lbl_Workflow_Program_DefaultCalendarInlay_HolidayGroup_Sick) and a text box caption;
    ''' Holidays and PlantHolidays have labels only.
    ''' </summary>
    <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung - Kalender - Standard-Art - Sondertag-Gruppe - Krank' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_DefaultCalendarInlay_HolidayGroup_Sick As Text

#End Region

End Class
