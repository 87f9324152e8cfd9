' Supplies localisable captions for the user workflow screens: a default-option list, the mail
' settings page (client choice, access mode, automatic event filing, SMTP field labels,
' synchronisation, mail import) and a sales-aid block. Each entry is an Overridable property that
' stores and returns a backing field with no validation, defaulting or change notification, so a
' read yields exactly the last value assigned. Category groups the entries in a property grid,
' Description supplies the help text shown for the selected entry, and
' DesignerSerializationVisibility.Content tells the designer serializer to write out each value's
' contents. None of these properties has an Implements clause, so callers reach them through
' LanguageOptions itself, not through iLanguage_KanBan.
Imports System.ComponentModel
Imports JalraTor.Language.LanguageTypeFont

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

    'Workflow
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des List-View für 'Workflow - Programm - Voreinstellung - Standard Option' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lsv_Workflow_User_DefaultMainInlay_StandardOption() As Text
        Get
            ' Reads the backing field directly, with nothing computed or looked up, so a subclass
            ' that needs a different caption for another language has to override the property.
            Return _lsv_Workflow_User_DefaultMainInlay_StandardOption
        End Get
        Set(value As Text)
            ' Assignment is unconditional: Nothing, or the value already held, is stored as given.
            ' No event is raised here, so a control already showing the old caption is not told of
            ' the change.
            _lsv_Workflow_User_DefaultMainInlay_StandardOption = value
        End Set
    End Property

    ''' <summary>
    ''' Typed String, unlike the Text captions around it, so readers get the column heading as a
    ''' bare string value. The Category attribute keeps it in the same Workflow_User group as the
    ''' list caption above, which lets both be edited side by side.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Workflow - Programm - Voreinstellung - Standard Option' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lsv_clm_Workflow_User_DefaultMainInlay_StandardOption() As String
        Get
            ' Returns the stored string unchanged, so an empty string or Nothing reaches the code
            ' that fills the column heading exactly as it was set.
            Return _lsv_clm_Workflow_User_DefaultMainInlay_StandardOption
        End Get
        Set(value As String)
            ' No trimming or empty check is done, so a value of only spaces is kept and shown as
            ' such.
            _lsv_clm_Workflow_User_DefaultMainInlay_StandardOption = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the choice of having no standard option at all. It is a String like the column
    ''' heading and is kept next to the list captions so that all three can be edited together.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung Standard Option - Keine Standard Option auswählen' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lsv_itm_Workflow_User_DefaultMainInlay_NoStandardOption() As String
        Get
            ' Whatever the choice of no standard option should read must be assigned here before
            ' first use. The getter supplies no fallback text of its own.
            Return _lsv_itm_Workflow_User_DefaultMainInlay_NoStandardOption
        End Get
        Set(value As String)
            _lsv_itm_Workflow_User_DefaultMainInlay_NoStandardOption = value
        End Set
    End Property


    'Workflow - User - Mail Einstellungen
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Mail Einstellungen - Browser-Auswahl' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_User_MailAdjustment_ClientSelection_Headline() As Text
        Get
            ' First of the mail settings captions, used as the heading above the client selection
            ' group. Headings and their field labels are separate properties, so renaming one
            ' never changes the other.
            Return _lbl_Workflow_User_MailAdjustment_ClientSelection_Headline
        End Get
        Set(value As Text)
            _lbl_Workflow_User_MailAdjustment_ClientSelection_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Field label inside the client selection group. The three radio captions near the end of this
    ''' class hold the individual choices, so this label is only the group's text.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Mail Einstellungen - Browser-Auswahl - Browser' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_User_MailAdjustment_ClientSelection() As Text
        Get
            Return _lbl_Workflow_User_MailAdjustment_ClientSelection
        End Get
        Set(value As Text)
            _lbl_Workflow_User_MailAdjustment_ClientSelection = value
        End Set
    End Property

    ''' <summary>
    ''' Heading for the access-mode group. The group's label and its two choices follow as three
    ''' separate properties, each of which has to be filled in.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Mail Einstellungen - Outlook - Zugriffsart' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_User_MailAdjustment_OutlookAccess_Headline() As Text
        Get
            Return _lbl_Workflow_User_MailAdjustment_OutlookAccess_Headline
        End Get
        Set(value As Text)
            _lbl_Workflow_User_MailAdjustment_OutlookAccess_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Label beside the access-mode choices. Its Description attribute places it under the mail
    ''' automation branch, although the property name does not say so.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Mail Einstellungen - Mail-Automatik - Outlook - Zugriffsart ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_User_MailAdjustment_OutlookAccess() As Text
        Get
            Return _lbl_Workflow_User_MailAdjustment_OutlookAccess
        End Get
        Set(value As Text)
            _lbl_Workflow_User_MailAdjustment_OutlookAccess = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the permanent access choice. It pairs with
    ''' lbl_Workflow_User_MailAdjustment_OutlookAccessOnDemand, and a translation should keep both
    ''' captions distinct so the two modes can be told apart.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Mail Einstellungen - Mail-Automatik - Outlook Permanent' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_User_MailAdjustment_OutlookAccessPermanent() As Text
        Get
            Return _lbl_Workflow_User_MailAdjustment_OutlookAccessPermanent
        End Get
        Set(value As Text)
            _lbl_Workflow_User_MailAdjustment_OutlookAccessPermanent = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the on-demand access choice, the counterpart of the permanent one above.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Mail Einstellungen - Mail-Automatik - Outlook Bei Bedarf.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_User_MailAdjustment_OutlookAccessOnDemand() As Text
        Get
            Return _lbl_Workflow_User_MailAdjustment_OutlookAccessOnDemand
        End Get
        Set(value As Text)
            _lbl_Workflow_User_MailAdjustment_OutlookAccessOnDemand = value
        End Set
    End Property

    ''' <summary>
    ''' Heading above the settings for filing mail as events. The five captions that follow share
    ''' the SendMailAutoEvent prefix and belong under this heading.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Mail Einstellungen - Mail-Automatik für Ereignis' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_User_MailAdjustment_SendMail_Headline() As Text
        Get
            Return _lbl_Workflow_User_MailAdjustment_SendMail_Headline
        End Get
        Set(value As Text)
            _lbl_Workflow_User_MailAdjustment_SendMail_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the switch that files an event for a mail automatically. The event type, original
    ''' and attachment captions after it describe options that relate to this automatic filing.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Mail Einstellungen - Mail-Automatik  für Ereignis - Ereignis bei E-Mail automatisch hinterlegen' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_User_MailAdjustment_SendMailAutoEvent() As Text
        Get
            Return _lbl_Workflow_User_MailAdjustment_SendMailAutoEvent
        End Get
        Set(value As Text)
            _lbl_Workflow_User_MailAdjustment_SendMailAutoEvent = value
        End Set
    End Property

    ''' <summary>
    ''' Label for choosing which event type an automatically created entry receives. A separate
    ''' caption with the same role for imported mail is
    ''' lbl_Workflow_User_MailAdjustment_MailImport_EventType.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Mail Einstellungen - Mail-Automatik  für Ereignis - Ereignis-Art bei automatischer Anlage' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_User_MailAdjustment_SendMailAutoEventType() As Text
        Get
            Return _lbl_Workflow_User_MailAdjustment_SendMailAutoEventType
        End Get
        Set(value As Text)
            _lbl_Workflow_User_MailAdjustment_SendMailAutoEventType = value
        End Set
    End Property

    ''' <summary>
    ''' Label for keeping the original mail when an event is filed automatically. The mail import
    ''' group has its own caption for the same idea, so the two can be worded differently.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Mail Einstellungen - Mail-Automatik  für Ereignis - Original-Mail speichern' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_User_MailAdjustment_SendMailAutoEventSaveOriginal() As Text
        Get
            Return _lbl_Workflow_User_MailAdjustment_SendMailAutoEventSaveOriginal
        End Get
        Set(value As Text)
            _lbl_Workflow_User_MailAdjustment_SendMailAutoEventSaveOriginal = value
        End Set
    End Property

    ''' <summary>
    ''' Label for keeping the attachment as well. Its name extends the SaveOriginal caption above,
    ''' and the two are set independently.
    ''' </summary>
    <Category("Workflow_User")> _
   <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Mail Einstellungen - Mail-Automatik  für Ereignis - Anhang speichern' ein.")> _
   <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_User_MailAdjustment_SendMailAutoEventSaveOriginalAttachment() As Text
        Get
            Return _lbl_Workflow_User_MailAdjustment_SendMailAutoEventSaveOriginalAttachment
        End Get
        Set(value As Text)
            _lbl_Workflow_User_MailAdjustment_SendMailAutoEventSaveOriginalAttachment = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for storing an answer mail within the automatic event settings. It is held apart
    ''' from the forward caption below so that each can be translated on its own.
    ''' </summary>
    <Category("Workflow_User")> _
   <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Mail Einstellungen - Antwort-Mail speichern' ein.")> _
   <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_User_MailAdjustment_SendMailAutoEventAnswer() As Text
        Get
            Return _lbl_Workflow_User_MailAdjustment_SendMailAutoEventAnswer
        End Get
        Set(value As Text)
            _lbl_Workflow_User_MailAdjustment_SendMailAutoEventAnswer = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the forward case, the counterpart of the answer caption above. The Description
    ''' attribute text is what a property grid shows for this entry, so edits made there show up for
    ''' translators.
    ''' </summary>
    <Category("Workflow_User")> _
      <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Mail Einstellungen - Antwort-Mail speichern' ein.")> _
      <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_User_MailAdjustment_SendMailAutoEventForward() As Text
        Get
            Return _lbl_Workflow_User_MailAdjustment_SendMailAutoEventForward
        End Get
        Set(value As Text)
            _lbl_Workflow_User_MailAdjustment_SendMailAutoEventForward = value
        End Set
    End Property


    ''' <summary>
    ''' Heading above the SMTP fields. The four labels that follow (address, server and port, user
    ''' name, password) sit under it.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Mail Einstellungen - SMTP' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_User_MailAdjustment_SmtpAccess_Headline() As Text
        Get
            Return _lbl_Workflow_User_MailAdjustment_SmtpAccess_Headline
        End Get
        Set(value As Text)
            _lbl_Workflow_User_MailAdjustment_SmtpAccess_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the sender address field in the SMTP group. Only the caption text is stored here,
    ''' never the address itself.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Mail Einstellungen - SMTP - Mailadresse' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_User_MailAdjustment_SmtpAccess_MailAddress() As Text
        Get
            Return _lbl_Workflow_User_MailAdjustment_SmtpAccess_MailAddress
        End Get
        Set(value As Text)
            _lbl_Workflow_User_MailAdjustment_SmtpAccess_MailAddress = value
        End Set
    End Property

    ''' <summary>
    ''' Label covering both the server and the port field, so one caption names two inputs.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Mail Einstellungen - SMTP - Server/Port' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_User_MailAdjustment_SmtpAccess_ServerAndPort() As Text
        Get
            Return _lbl_Workflow_User_MailAdjustment_SmtpAccess_ServerAndPort
        End Get
        Set(value As Text)
            _lbl_Workflow_User_MailAdjustment_SmtpAccess_ServerAndPort = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the SMTP user name field. As with the other SMTP entries, the property holds
    ''' caption text only and no account data.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Mail Einstellungen - SMTP - Benutzername' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_User_MailAdjustment_SmtpAccess_Username() As Text
        Get
            Return _lbl_Workflow_User_MailAdjustment_SmtpAccess_Username
        End Get
        Set(value As Text)
            _lbl_Workflow_User_MailAdjustment_SmtpAccess_Username = value
        End Set
    End Property

    ''' <summary>
    ''' Label text for the password field. The property stores a caption, not a credential, and
    ''' nothing here masks or protects its value.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Mail Einstellungen - SMTP - Passwort' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_User_MailAdjustment_SmtpAccess_Password() As Text
        Get
            Return _lbl_Workflow_User_MailAdjustment_SmtpAccess_Password
        End Get
        Set(value As Text)
            _lbl_Workflow_User_MailAdjustment_SmtpAccess_Password = value
        End Set
    End Property

    ''' <summary>
    ''' Heading above the synchronisation settings. The interval captions and the appointment and
    ''' contact captions that follow belong to it.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Mail Einstellungen - Synchronisation' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_User_MailAdjustment_Sync_Headline() As Text
        Get
            Return _lbl_Workflow_User_MailAdjustment_Sync_Headline
        End Get
        Set(value As Text)
            _lbl_Workflow_User_MailAdjustment_Sync_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the interval value. The unit caption below is a separate property, so a
    ''' translation can change the word order around the number input.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Mail Einstellungen - Synchronisation - Interval' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_User_MailAdjustment_Sync_Interval() As Text
        Get
            Return _lbl_Workflow_User_MailAdjustment_Sync_Interval
        End Get
        Set(value As Text)
            _lbl_Workflow_User_MailAdjustment_Sync_Interval = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the interval's unit. It is kept apart from the interval label so the unit
    ''' wording can change without touching that label.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Mail Einstellungen - Synchronisation - Interval Einheit' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_User_MailAdjustment_Sync_IntervalUnit() As Text
        Get
            Return _lbl_Workflow_User_MailAdjustment_Sync_IntervalUnit
        End Get
        Set(value As Text)
            _lbl_Workflow_User_MailAdjustment_Sync_IntervalUnit = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for including appointments in synchronisation. Its companion below covers
    ''' synchronising them automatically.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Mail Einstellungen - Synchronisation - Termine' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_User_MailAdjustment_Sync_AppointmentCheck() As Text
        Get
            Return _lbl_Workflow_User_MailAdjustment_Sync_AppointmentCheck
        End Get
        Set(value As Text)
            _lbl_Workflow_User_MailAdjustment_Sync_AppointmentCheck = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for synchronising appointments automatically, the second of the appointment pair.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Mail Einstellungen - Synchronisation - Termine automatisch synchronisieren' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_User_MailAdjustment_Sync_AppointmentAutoSync() As Text
        Get
            Return _lbl_Workflow_User_MailAdjustment_Sync_AppointmentAutoSync
        End Get
        Set(value As Text)
            _lbl_Workflow_User_MailAdjustment_Sync_AppointmentAutoSync = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for including contacts in synchronisation. It mirrors the appointment caption, and
    ''' the two contact captions follow the same pattern as the appointment pair.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Mail Einstellungen - Synchronisation - Kontakte' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_User_MailAdjustment_Sync_ContactCheck() As Text
        Get
            Return _lbl_Workflow_User_MailAdjustment_Sync_ContactCheck
        End Get
        Set(value As Text)
            _lbl_Workflow_User_MailAdjustment_Sync_ContactCheck = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for synchronising contacts automatically, the counterpart of the appointment
    ''' auto-sync caption.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Mail Einstellungen - Synchronisation - Kontakte automatisch synchronisieren' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_User_MailAdjustment_Sync_ContactAutoSync() As Text
        Get
            Return _lbl_Workflow_User_MailAdjustment_Sync_ContactAutoSync
        End Get
        Set(value As Text)
            _lbl_Workflow_User_MailAdjustment_Sync_ContactAutoSync = value
        End Set
    End Property

    ''' <summary>
    ''' Heading above the mail import settings. The three captions after it belong to this group.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Mail Einstellungen - Mail-Import' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_User_MailAdjustment_MailImport_Headline() As Text
        Get
            Return _lbl_Workflow_User_MailAdjustment_MailImport_Headline
        End Get
        Set(value As Text)
            _lbl_Workflow_User_MailAdjustment_MailImport_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the event type used for imported mail. It is independent of the event type caption
    ''' used for automatic filing.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Mail Einstellungen - Mail-Import - Ereignis-Art' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_User_MailAdjustment_MailImport_EventType() As Text
        Get
            Return _lbl_Workflow_User_MailAdjustment_MailImport_EventType
        End Get
        Set(value As Text)
            _lbl_Workflow_User_MailAdjustment_MailImport_EventType = value
        End Set
    End Property

    ''' <summary>
    ''' The property name is spelled SaveOrignal, and callers must use that exact spelling. It sits
    ''' next to the attachment caption below and is set independently.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Mail Einstellungen - Mail-Import - Anhang speichern' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_User_MailAdjustment_MailImport_SaveOrignal() As Text
        Get
            Return _lbl_Workflow_User_MailAdjustment_MailImport_SaveOrignal
        End Get
        Set(value As Text)
            _lbl_Workflow_User_MailAdjustment_MailImport_SaveOrignal = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for saving the attachment on import. It is separate from the SaveOrignal caption, so
    ''' one can be changed without the other.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Mail Einstellungen - Mail-Import - Anhang speichern' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_User_MailAdjustment_MailImport_SaveOriginalAttachment() As Text
        Get
            Return _lbl_Workflow_User_MailAdjustment_MailImport_SaveOriginalAttachment
        End Get
        Set(value As Text)
            _lbl_Workflow_User_MailAdjustment_MailImport_SaveOriginalAttachment = value
        End Set
    End Property

    ''' <summary>
    ''' Caption of the tab page that holds the mail settings. Like the list column heading it is
    ''' typed String, not Text, so readers receive plain characters.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung für das Tab-Page Label für 'Workflow - User - Mail Einstellungen' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property tab_Workflow_User_MailAdjustment() As String
        Get
            ' No fallback is provided, so an unset value leaves the tab text as whatever the
            ' reader does with Nothing or an empty string.
            Return _tab_Workflow_User_MailAdjustment
        End Get
        Set(value As String)
            _tab_Workflow_User_MailAdjustment = value
        End Set
    End Property

    ''' <summary>
    ''' First of three radio captions for the client selection, one for each choice. The group's
    ''' heading and label are the ClientSelection properties near the top of this file.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - User - Mail Einstellungen - Browser-Auswahl - Outlook >= 2007 ")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property rad_Workflow_User_MailAdjustment_MailClientSelection_Outlook() As Text
        Get
            Return _rad_Workflow_User_MailAdjustment_MailClientSelection_Outlook
        End Get
        Set(value As Text)
            _rad_Workflow_User_MailAdjustment_MailClientSelection_Outlook = value
        End Set
    End Property

    ''' <summary>
    ''' Radio caption for the SMTP choice. The SMTP field labels above describe the inputs used with
    ''' that choice.
    ''' </summary>
    <Category("Workflow_User")> _
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - User - Mail Einstellungen - Browser-Auswahl - SMTP")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property rad_Workflow_User_MailAdjustment_MailClientSelection_SMTP() As Text
        Get
            Return _rad_Workflow_User_MailAdjustment_MailClientSelection_SMTP
        End Get
        Set(value As Text)
            _rad_Workflow_User_MailAdjustment_MailClientSelection_SMTP = value
        End Set
    End Property


    ''' <summary>
    ''' Radio caption for the remaining "other" choice, completing the set of three.
    ''' </summary>
    <Category("Workflow_User")> _
   <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - User - Mail Einstellungen - Browser-Auswahl - Sonstige")> _
   <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property rad_Workflow_User_MailAdjustment_MailClientSelection_Other() As Text
        Get
            Return _rad_Workflow_User_MailAdjustment_MailClientSelection_Other
        End Get
        Set(value As Text)
            _rad_Workflow_User_MailAdjustment_MailClientSelection_Other = value
        End Set
    End Property

    ''' <summary>
    ''' From here the Category changes to Main_HelpForSale, so a property grid lists these captions
    ''' in a separate group, even though they share this file with the workflow entries.
    ''' </summary>
    <Category("Main_HelpForSale")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Verkaufshilfen - Überschrift' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Main_HelpForSale_Headline() As Text
        Get
            Return _lbl_Main_HelpForSale_Headline
        End Get
        Set(value As Text)
            _lbl_Main_HelpForSale_Headline = value
        End Set
    End Property


    ''' <summary>
    ''' A second heading that sits above the listing itself, apart from the section heading above.
    ''' Both have to be filled in.
    ''' </summary>
    <Category("Main_HelpForSale")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Verkaufshilfen - Überschrift der Auflistung' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Main_HelpForSale_Headline_Register() As Text
        Get
            Return _lbl_Main_HelpForSale_Headline_Register
        End Get
        Set(value As Text)
            _lbl_Main_HelpForSale_Headline_Register = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the supplier of a sales aid. Only the caption lives here, never the supplier data.
    ''' </summary>
    <Category("Main_HelpForSale")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Verkaufshilfen - Lieferant' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Main_HelpForSale_Distributor() As Text
        Get
            Return _lbl_Main_HelpForSale_Distributor
        End Get
        Set(value As Text)
            _lbl_Main_HelpForSale_Distributor = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the sales aid entry itself. The property name repeats the group name, and that
    ''' name stands as written.
    ''' </summary>
    <Category("Main_HelpForSale")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Verkaufshilfen - Verkaufshilfe' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Main_HelpForSale_HelpForSale() As Text
        Get
            Return _lbl_Main_HelpForSale_HelpForSale
        End Get
        Set(value As Text)
            _lbl_Main_HelpForSale_HelpForSale = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the control date field. It holds caption text only and does no date formatting.
    ''' </summary>
    <Category("Main_HelpForSale")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Verkaufshilfen - Kontroll-Datum' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Main_HelpForSale_ControlDate() As Text
        Get
            Return _lbl_Main_HelpForSale_ControlDate
        End Get
        Set(value As Text)
            _lbl_Main_HelpForSale_ControlDate = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the quantity field. Like every property in this class it returns the stored value
    ''' unchanged and validates nothing on assignment.
    ''' </summary>
    <Category("Main_HelpForSale")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Verkaufshilfen - Anzahl' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Main_HelpForSale_Count() As Text
        Get
            Return _lbl_Main_HelpForSale_Count
        End Get
        Set(value As Text)
            _lbl_Main_HelpForSale_Count = value
        End Set
    End Property

End Class
