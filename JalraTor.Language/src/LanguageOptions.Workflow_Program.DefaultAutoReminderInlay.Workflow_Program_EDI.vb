' Declares part of the partial LanguageOptions class: a flat set of Overridable auto-properties
' that hold caption texts for workflow program settings. These cover automatic reminder defaults,
' EDI auto-delivery, KanBan document headings and security. Each caption property is of type Text
' and carries the same three designer attributes, so a property grid groups it under one of three
' category strings and shows its German help text. The one message property is a plain String. No
' property holds logic or has an Implements clause, so none is bound here to a member of
' iLanguage_KanBan, and a derived class can override any of them.
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan


#Region "Label Controls"

    ''' <summary>
    ''' Every Text property in this file uses the same three attributes. The category is the
    ''' literal "Workflow_Program", so the property grid groups by that string. Description is the help
    ''' text the grid shows for the selected property. DesignerSerializationVisibility.Content
    ''' makes the designer write assignments to the members of the existing Text value instead
    ''' of replacing the value as a whole.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Automatische Wiedervorlage - Bearbeiter der Wiedervorlage' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultAutoReminderInlay_Reminder_Administrator As Text

    ''' <summary>
    ''' Label caption for the reminder (event) type. The txt_ property with the same suffix carries
    ''' the same description path, so the two help texts differ only in naming a label or a text
    ''' field.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Automatische Wiedervorlage - Wiedervorlage(Ereignis)-Art' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultAutoReminderInlay_Reminder_EventType As Text

    ''' <summary>
    ''' Label caption for the reminder title. It is paired with
    ''' txt_Workflow_Program_DefaultAutoReminderInlay_Reminder_Title, which shares its description
    ''' path.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Automatische Wiedervorlage - Wiedervorlage-Titel' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultAutoReminderInlay_Reminder_Title As Text

    ''' <summary>
    ''' Label caption for the repeat interval, which the description counts in days (Tage). The
    ''' matching text box caption is the txt_ property ending in RepeatDays.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Automatische Wiedervorlage - Wiederholung (Tage)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultAutoReminderInlay_RepeatDays As Text

    ''' <summary>
    ''' Label caption for the number of repetitions (Anzahl der Wiederholungen), as opposed to
    ''' RepeatDays, which is the spacing between them in days.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Automatische Wiedervorlage - Anzahl der Wiederholungen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultAutoReminderInlay_RepeatCount As Text


#End Region

#Region "TextFeld Controls"

    ''' <summary>
    ''' Text box captions start here, and they keep the Workflow_Program category, so a categorized
    ''' grid puts them in the same group as the label captions above. This one is for contract
    ''' termination (Vertragskündigung), and none of the label properties declared alongside shares
    ''' its description path.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung - Automatische Wiedervorlage - Vertragskündigung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_DefaultAutoReminderInlay_AgreementTermination As Text

    ''' <summary>
    ''' Text box caption for contract conclusion (Vertragsabschluss). Code that sets it, including
    ''' designer-written code, refers to it by the name AgreementGradulation, so a rename breaks
    ''' those references.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung - Automatische Wiedervorlage - Vertragsabschluss' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_DefaultAutoReminderInlay_AgreementGradulation As Text

    ''' <summary>
    ''' Text box caption for the delay, which the description counts in days (Verzögerung (Tage)).
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung - Automatische Wiedervorlage - Verzögerung (Tage)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_DefaultAutoReminderInlay_Delay As Text

    ''' <summary>
    ''' Text box caption for priority. Like every txt_ description here, it asks for the caption
    ''' (Beschriftung) of the text field, not for a value the field holds.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung - Automatische Wiedervorlage - Priorität' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_DefaultAutoReminderInlay_Priority As Text

    ''' <summary>
    ''' Caption for the event type text box. It is a separate property from the txt_ one ending in
    ''' Reminder_EventType, whose description reads Wiedervorlage(Ereignis)-Art, and the two have
    ''' separate captions.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung - Automatische Wiedervorlage - Ereignis-Art' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_DefaultAutoReminderInlay_EventType As Text

    ''' <summary>
    ''' Caption for the event title text box. It is the event-side counterpart of the txt_ property
    ''' ending in Reminder_Title.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung - Automatische Wiedervorlage - Ereignis-Titel' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_DefaultAutoReminderInlay_EventTitle As Text

    ''' <summary>
    ''' From here the text box captions mirror the label captions at the start, one for one.
    ''' Reminder_Administrator, Reminder_EventType, Reminder_Title, RepeatDays and RepeatCount each
    ''' exist with both an lbl_ and a txt_ prefix.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung - Automatische Wiedervorlage - Bearbeiter der Wiedervorlage' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_DefaultAutoReminderInlay_Reminder_Administrator As Text

    ''' <summary>
    ''' Text box caption matching the label ending in Reminder_EventType. Its grid help text differs
    ''' from the label's only in naming a text field instead of a label.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung - Automatische Wiedervorlage - Wiedervorlage(Ereignis)-Art' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_DefaultAutoReminderInlay_Reminder_EventType As Text

    ''' <summary>
    ''' Text box caption for the reminder title, paired with the lbl_ property of the same suffix.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung - Automatische Wiedervorlage - Wiedervorlage-Titel' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_DefaultAutoReminderInlay_Reminder_Title As Text

    ''' <summary>
    ''' Text box caption for the repeat interval, counted in days like its label.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung - Automatische Wiedervorlage - Wiederholung (Tage)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_DefaultAutoReminderInlay_RepeatDays As Text

    ''' <summary>
    ''' Text box caption for the number of repetitions, the last member of the reminder group in the
    ''' Workflow_Program category.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung - Automatische Wiedervorlage - Anzahl der Wiederholungen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_DefaultAutoReminderInlay_RepeatCount As Text


#End Region

#Region "EDI Label Control"

    ''' <summary>
    ''' EDI captions switch to the Workflow_Program_EDI category, so a categorized grid lists them
    ''' apart from the reminder captions. This headline belongs to the order confirmation
    ''' auto-delivery section.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_EDI")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Versandautomatik EDI-Auftrtagsbestätigung - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_EDI_AutoDelivery_Order_Headline As Text

    ''' <summary>
    ''' Headline caption for the delivery note (Lieferscheine) auto-delivery section. It is the
    ''' second of three parallel headlines: Order, Delivery and Bill.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_EDI")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Versandautomatik EDI-Lieferscheine - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_EDI_AutoDelivery_Delivery_Headline As Text

    ''' <summary>
    ''' Headline caption for the invoice (Rechnungen) section, the third of the Order, Delivery and
    ''' Bill headlines.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_EDI")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Versandautomatik EDI-Rechnungen - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_EDI_AutoDelivery_Bill_Headline As Text

    ''' <summary>
    ''' Label caption for the delivery mode choice. The four rad_ properties further down name the
    ''' modes it introduces: none, after release, fixed time and periodic.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_EDI")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Versandautomatik EDI - Versand-Automatik' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_EDI_DeliveryType As Text

    ''' <summary>
    ''' Label caption for the fixed-time (Fixe Uhrzeit) mode. Its text box caption is
    ''' txt_Workflow_Program_EDI_DeliveryType_AfterAFixTime.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_EDI")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Versandautomatik EDI - Versand-Automatik - Fixe Uhrzeit' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_EDI_DeliveryType_AfterAFixTime As Text

    ''' <summary>
    ''' A second fixed-time label, described as an attribute (Attribut) of the fixed-time setting
    ''' and kept separate from the main AfterAFixTime label.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_EDI")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Versandautomatik EDI - Versand-Automatik - Fixe Uhrzeit - Attribut' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_EDI_DeliveryType_AfterAFixTime_Attribute As Text

    ''' <summary>
    ''' Label caption for the periodic mode. The description defines it as every X minutes, so
    ''' AfterTime names an interval, not a clock time.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_EDI")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Versandautomatik EDI - Versand-Automatik - Periodisch - alle X Minuten' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_EDI_DeliveryType_AfterTime As Text

#End Region

#Region "EDI TextBox Control"

    ''' <summary>
    ''' Text box caption for the fixed-time mode. It pairs with the label and radio button captions
    ''' of the same suffix.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_EDI")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Versandautomatik EDI - Versand-Automatik - Fixe Uhrzeit' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_EDI_DeliveryType_AfterAFixTime As Text

    ''' <summary>
    ''' Text box caption for the periodic mode, whose interval the description counts in minutes.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_EDI")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Versandautomatik EDI - Versand-Automatik - Periodisch - slle X Minuten' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_EDI_DeliveryType_AfterTime As Text

#End Region

#Region "EDI RadioButton Control"

    ''' <summary>
    ''' Radio button caption for switching the automatic delivery off (keine). The four rad_
    ''' captions share the DeliveryType prefix with the EDI labels and text boxes above.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_EDI")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow - Programm - Versandautomatik EDI - Versand-Automatik - keine' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_EDI_DeliveryType_None As Text

    ''' <summary>
    ''' Radio button caption for delivery after release (nach Freigabe). This mode has no label or
    ''' text box caption among the EDI properties here.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_EDI")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow - Programm - Versandautomatik EDI - Versand-Automatik - nach Freigabe' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_EDI_DeliveryType_AfterRelease As Text

    ''' <summary>
    ''' Radio button caption for the fixed-time mode, the third of four. Its AfterAFixTime suffix
    ''' matches the label and text box captions for the same mode.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_EDI")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow - Programm - Versandautomatik EDI - Versand-Automatik - Fixe Uhrzeit' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_EDI_DeliveryType_AfterAFixTime As Text

    ''' <summary>
    ''' Radio button caption for the periodic mode. Its AfterTime suffix links it to the
    ''' every-X-minutes label and text box.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_EDI")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow - Programm - Versandautomatik EDI - Versand-Automatik - Periodisch' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_EDI_DeliveryType_AfterTime As Text

#End Region

#Region "EDI MessageBox Message"

    ''' <summary>
    ''' Unlike every other property here, this is a String and lacks
    ''' DesignerSerializationVisibility.Content, so the designer writes it as one whole assignment
    ''' rather than member assignments. Its description calls it the message for changing an
    ''' automatic mode.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_EDI")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für das Ändern einer Automatik an.")>
    Public Overridable Property Message_Workflow_Program_EDI_DeliveryType_Change As String


#End Region

#Region "KanBan Label Controls"

    ''' <summary>
    ''' KanBan captions use the Workflow_Program category, not one of their own, so a categorized
    ''' grid shows them in the same group as the reminder captions. This one heads the commercial
    ''' agency (Handelsvertretung) document section.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - KanBan - Handelsvertretung - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_KanBan_CommercialAgency_Document_Headline As Text

    ''' <summary>
    ''' Headline caption for the billing (Faktura) document section, the second KanBan headline
    ''' beside the commercial agency one.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - KanBan - Faktura - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_KanBan_Billing_Document_Headline As Text

    ''' <summary>
    ''' Document-type (Belegart) captions begin here, one per type: offer, order, delivery note,
    ''' invoice and credit note.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - KanBan - Belegart - Angebot' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_KanBan_Document_Offering As Text

    ''' <summary>
    ''' Caption for the order (Auftrag) document type.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - KanBan - Belegart - Auftrag' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_KanBan_Document_Order As Text

    ''' <summary>
    ''' Caption for the delivery note (Lieferschein) document type.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - KanBan - Belegart - Lieferschein' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_KanBan_Document_Delivery As Text

    ''' <summary>
    ''' Caption for the invoice (Rechnung) document type.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - KanBan - Belegart - Rechnung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_KanBan_Document_Bill As Text

    ''' <summary>
    ''' Caption for the credit note (Gutschrift) document type, the last of the five document types.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - KanBan - Belegart - Gutschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_KanBan_Document_Credit As Text

#End Region

#Region "Savety Label Control"

    ''' <summary>
    ''' The grid shows this category exactly as "Workflow_Program_Savety" is written.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Savety")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Sicherheit - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Savety_Headline As Text

    ''' <summary>
    ''' Caption for the option that allows saving passwords (Passwort Speicherung zulassen). Being
    ''' of type Text, it holds only the label text, not the option's setting.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Savety")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Sicherheit - Passwort Speicherung zulassen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Savety_PasswordSave As Text

    ''' <summary>
    ''' Caption for the info text that goes with the password saving option. It is kept in its own
    ''' property, so it can be set independently of the main label.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program_Savety")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Sicherheit - Passwort Speicherung zulassen - Info' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Savety_PasswordSaveInfo As Text

#End Region

End Class
