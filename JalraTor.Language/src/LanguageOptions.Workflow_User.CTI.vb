' Holds the editable captions, tooltip texts and one message text for the employee workflow
' settings screens and the telephony window, one property per control text, in a part of the
' partial LanguageOptions class, which implements iLanguage_KanBan. Most entries are String
' properties whose getter returns a matching field with a _Private suffix and whose setter stores
' into it unchanged, with no defaults, trimming or validation. The telephony buttons and the two
' telephony checkboxes use auto-implemented properties of type TextType or Text, and the CTI
' headline, list view and label texts are auto-implemented Strings. Category and Description
' attributes let a property grid group the entries and show a German help hint for each, and every
' member is Overridable, so a derived language set can replace single texts.
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Cti - Workflow User"

  ''' <summary>
  ''' Tooltip text for the checkbox that records an event automatically on an outbound phone call.
  ''' The Description string is the help a property grid shows for this entry, and the Category
  ''' string sets the group it is listed under.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_User")> _
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Ereignis automatisch hinterlegen bei Telefonat (Outbound)' an.")>
  Public Overridable Property CheckBox_WorkflowUserAutoEventPhoneOutbound_3ToolTipNormal As String
    Get
      ' The getter applies no fallback, so whatever the backing field holds, Nothing or an empty
      ' string included, reaches the caller as it is.
      Return CheckBox_WorkflowUserAutoEventPhoneOutbound_3ToolTipNormal_Private
    End Get
    Set(value As String)
      ' The setter raises no change notification, so a control that already shows the old text
      ' keeps it until something reads this property again.
      CheckBox_WorkflowUserAutoEventPhoneOutbound_3ToolTipNormal_Private = value
    End Set
  End Property

#Region "FAX"
  ''' <summary>
  ''' Fax texts come in caption and tooltip pairs, as the Descriptions show: _1Normal is the visible
  ''' checkbox text and _3ToolTipNormal is its tooltip. One pair is for recording an event for a fax
  ''' automatically, and one is for storing the original fax with that event.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_User")> _
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Ereignis automatisch hinterlegen bei Telefax' an.")> _
  Public Overridable Property CheckBox_WorkflowUserAutoEventFax_1Normal As String
    Get
      ' The field is read on every call and nothing is cached, so a value written to the backing
      ' field shows up on the next read.
      Return CheckBox_WorkflowUserAutoEventFax_1Normal_Private
    End Get
    Set(value As String)
      ' Nothing is accepted and stored like any other value; no check tells an empty caption apart
      ' from a missing one.
      CheckBox_WorkflowUserAutoEventFax_1Normal_Private = value
    End Set
  End Property

  <System.ComponentModel.Category("Workflow_User")> _
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Ereignis automatisch hinterlegen bei Telefax' an.")>
  Public Overridable Property CheckBox_WorkflowUserAutoEventFax_3ToolTipNormal As String
    Get
      Return CheckBox_WorkflowUserAutoEventFax_3ToolTipNormal_Private
    End Get
    Set(value As String)
      CheckBox_WorkflowUserAutoEventFax_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' The original-fax pair follows the same naming scheme, so code that looks texts up by a name
  ''' pattern finds caption and tooltip through the same prefix.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_User")> _
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Original Fax bei Ereignis hinterlegen' an.")> _
  Public Overridable Property CheckBox_WorkflowUserAutoEventFaxOriginalSave_1Normal As String
    Get
      Return CheckBox_WorkflowUserAutoEventFaxOriginalSave_1Normal_Private
    End Get
    Set(value As String)
      CheckBox_WorkflowUserAutoEventFaxOriginalSave_1Normal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Tooltip half of the original-fax pair; changing one half of a pair does not touch the other.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_User")> _
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Original Fax bei Ereignis hinterlegen' an.")>
  Public Overridable Property CheckBox_WorkflowUserAutoEventFaxOriginalSave_3ToolTipNormal As String
    Get
      Return CheckBox_WorkflowUserAutoEventFaxOriginalSave_3ToolTipNormal_Private
    End Get
    Set(value As String)
      CheckBox_WorkflowUserAutoEventFaxOriginalSave_3ToolTipNormal_Private = value
    End Set
  End Property
#End Region

#Region "E-MAIL"
  ''' <summary>
  ''' E-mail has three caption and tooltip pairs instead of two: automatic event recording, storing
  ''' the original mail, and saving its attachments along with that original.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_User")> _
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Ereignis automatisch hinterlegen bei E-Mail' an.")> _
  Public Overridable Property CheckBox_WorkflowUserAutoEventEMail_1Normal As String
    Get
      Return CheckBox_WorkflowUserAutoEventEMail_1Normal_Private
    End Get
    Set(value As String)
      CheckBox_WorkflowUserAutoEventEMail_1Normal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Tooltip for the automatic e-mail event checkbox; it is stored in its own field, separate from
  ''' the caption above.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_User")> _
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Ereignis automatisch hinterlegen bei E-Mail' an.")>
  Public Overridable Property CheckBox_WorkflowUserAutoEventEMail_3ToolTipNormal As String
    Get
      Return CheckBox_WorkflowUserAutoEventEMail_3ToolTipNormal_Private
    End Get
    Set(value As String)
      CheckBox_WorkflowUserAutoEventEMail_3ToolTipNormal_Private = value
    End Set
  End Property

  <System.ComponentModel.Category("Workflow_User")> _
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Original E-Mail bei Ereignis hinterlegen' an.")> _
  Public Overridable Property CheckBox_WorkflowUserAutoEventEMailOriginalSave_1Normal As String
    Get
      Return CheckBox_WorkflowUserAutoEventEMailOriginalSave_1Normal_Private
    End Get
    Set(value As String)
      CheckBox_WorkflowUserAutoEventEMailOriginalSave_1Normal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Tooltip for the original e-mail checkbox, paired with the _1Normal entry just above by its
  ''' shared prefix.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_User")> _
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Original E-Mail bei Ereignis hinterlegen' an.")>
  Public Overridable Property CheckBox_WorkflowUserAutoEventEMailOriginalSave_3ToolTipNormal As String
    Get
      Return CheckBox_WorkflowUserAutoEventEMailOriginalSave_3ToolTipNormal_Private
    End Get
    Set(value As String)
      CheckBox_WorkflowUserAutoEventEMailOriginalSave_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' The attachment option is described as saving attachments together with the original e-mail, so
  ''' this caption goes with the original-save checkbox before it.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_User")> _
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Anhänge beim Original E-Mail mitspeichern' an.")> _
  Public Overridable Property CheckBox_WorkflowUserAutoEventEMailAttachmentSave_1Normal As String
    Get
      Return CheckBox_WorkflowUserAutoEventEMailAttachmentSave_1Normal_Private
    End Get
    Set(value As String)
      CheckBox_WorkflowUserAutoEventEMailAttachmentSave_1Normal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Tooltip half of the attachment pair; renaming either property breaks the shared prefix that
  ''' links the pair.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_User")> _
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Anhänge beim Original E-Mail mitspeichern' an.")>
  Public Overridable Property CheckBox_WorkflowUserAutoEventEMailAttachmentSave_3ToolTipNormal As String
    Get
      Return CheckBox_WorkflowUserAutoEventEMailAttachmentSave_3ToolTipNormal_Private
    End Get
    Set(value As String)
      CheckBox_WorkflowUserAutoEventEMailAttachmentSave_3ToolTipNormal_Private = value
    End Set
  End Property
#End Region

#Region "Brief"
  ''' <summary>
  ''' Letter texts repeat the fax layout with two pairs, automatic event and original letter, and
  ''' have no attachment entry.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_User")> _
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Ereignis automatisch hinterlegen bei Brief' an.")> _
  Public Overridable Property CheckBox_WorkflowUserAutoEventLetter_1Normal As String
    Get
      Return CheckBox_WorkflowUserAutoEventLetter_1Normal_Private
    End Get
    Set(value As String)
      CheckBox_WorkflowUserAutoEventLetter_1Normal_Private = value
    End Set
  End Property

  <System.ComponentModel.Category("Workflow_User")> _
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Ereignis automatisch hinterlegen bei Brief' an.")>
  Public Overridable Property CheckBox_WorkflowUserAutoEventLetter_3ToolTipNormal As String
    Get
      Return CheckBox_WorkflowUserAutoEventLetter_3ToolTipNormal_Private
    End Get
    Set(value As String)
      CheckBox_WorkflowUserAutoEventLetter_3ToolTipNormal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Caption for storing the original letter with the event, matching the fax and e-mail
  ''' original-save entries.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_User")> _
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Original Brief bei Ereignis hinterlegen' an.")> _
  Public Overridable Property CheckBox_WorkflowUserAutoEventLetterOriginalSave_1Normal As String
    Get
      Return CheckBox_WorkflowUserAutoEventLetterOriginalSave_1Normal_Private
    End Get
    Set(value As String)
      CheckBox_WorkflowUserAutoEventLetterOriginalSave_1Normal_Private = value
    End Set
  End Property

  <System.ComponentModel.Category("Workflow_User")> _
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Original Brief bei Ereignis hinterlegen' an.")>
  Public Overridable Property CheckBox_WorkflowUserAutoEventLetterOriginalSave_3ToolTipNormal As String
    Get
      ' Like the other pass-through getters, this one returns the backing field directly, so an
      ' override in a derived class can return a different text without touching the field.
      Return CheckBox_WorkflowUserAutoEventLetterOriginalSave_3ToolTipNormal_Private
    End Get
    Set(value As String)
      CheckBox_WorkflowUserAutoEventLetterOriginalSave_3ToolTipNormal_Private = value
    End Set
  End Property

#End Region


#Region "Telephony"
  ''' <summary>
  ''' Unlike the String entries, this is an auto-implemented property of type Text.
  ''' DesignerSerializationVisibility.Content tells the designer serializer to write the members of
  ''' the Text object instead of the reference, so the object's own properties are what get
  ''' persisted.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_User")> _
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Konstanten - Benutzer - Telefonie - Nutzer' ein.")> _
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
  Public Overridable Property chk_Workflow_User_Telephony_User As Text

  ''' <summary>
  ''' Admin counterpart of the telephony user checkbox caption, with the same Text type and
  ''' serialization rule.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_User")> _
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Konstanten - Benutzer - Telefonie - Admin' ein.")> _
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
  Public Overridable Property chk_Workflow_User_Telephony_Admin As Text
#End Region

  ''' <summary>
  ''' Tab page captions for the employee workflow dialog, each a plain String pass-through like the
  ''' checkbox texts. None of them has a tooltip partner.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_User")> _
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das TabPage 'Mitarbeiter-Workflow Abfragen' an.")> _
  Public Overridable Property TabPage_WorkflowUserQuery_1Normal As String
    Get
      ' Returns the tab caption as stored, so an empty string gives the tab an empty caption
      ' rather than a default.
      Return TabPage_WorkflowUserQuery_1Normal_Private
    End Get
    Set(value As String)
      TabPage_WorkflowUserQuery_1Normal_Private = value
    End Set
  End Property
  <System.ComponentModel.Category("Workflow_User")> _
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das TabPage 'Mitarbeiter-Workflow Verhalten' an.")> _
  Public Overridable Property TabPage_WorkflowUserBehavior_1Normal As String
    Get
      Return TabPage_WorkflowUserBehavior_1Normal_Private
    End Get
    Set(value As String)
      TabPage_WorkflowUserBehavior_1Normal_Private = value
    End Set
  End Property
  <System.ComponentModel.Category("Workflow_User")> _
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das TabPage 'Mitarbeiter-Workflow Automatiken' an.")> _
  Public Overridable Property TabPage_WorkflowUserAutomatic_1Normal As String
    Get
      Return TabPage_WorkflowUserAutomatic_1Normal_Private
    End Get
    Set(value As String)
      TabPage_WorkflowUserAutomatic_1Normal_Private = value
    End Set
  End Property
  <System.ComponentModel.Category("Workflow_User")> _
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das TabPage 'Mitarbeiter-Workflow Report-Auswahl' an.")> _
  Public Overridable Property TabPage_WorkflowUserReportSelection_1Normal As String
    Get
      Return TabPage_WorkflowUserReportSelection_1Normal_Private
    End Get
    Set(value As String)
      TabPage_WorkflowUserReportSelection_1Normal_Private = value
    End Set
  End Property
  ''' <summary>
  ''' A second report-selection tab; its Description says it covers documents (Belege), which is
  ''' what sets it apart from the tab above.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_User")> _
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das TabPage 'Mitarbeiter-Workflow Report-Auswahl - Belege' an.")> _
  Public Overridable Property TabPage_WorkflowUserReportSelection2_1Normal As String
    Get
      Return TabPage_WorkflowUserReportSelection2_1Normal_Private
    End Get
    Set(value As String)
      TabPage_WorkflowUserReportSelection2_1Normal_Private = value
    End Set
  End Property
  <System.ComponentModel.Category("Workflow_User")> _
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das TabPage 'Mitarbeiter-Workflow Handelsvertretung' an.")> _
  Public Overridable Property TabPage_WorkflowUserCommercialAgency_1Normal As String
    Get
      Return TabPage_WorkflowUserCommercialAgency_1Normal_Private
    End Get
    Set(value As String)
      TabPage_WorkflowUserCommercialAgency_1Normal_Private = value
    End Set
  End Property
  ''' <summary>
  ''' Caption for the billing tab; its Description calls it 'Faktura'.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_User")> _
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das TabPage 'Mitarbeiter-Workflow Faktura' an.")> _
  Public Overridable Property TabPage_WorkflowUserBilling_1Normal As String
    Get
      Return TabPage_WorkflowUserBilling_1Normal_Private
    End Get
    Set(value As String)
      TabPage_WorkflowUserBilling_1Normal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Caption for the tab holding the employee telephony settings, the screen that the telephony
  ''' checkbox texts above belong to.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_User")> _
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das TabPage 'Mitarbeiter-Telefonie' an.")> _
  Public Overridable Property TabPage_WorkflowUserCti_1Normal As String
    Get
      Return TabPage_WorkflowUserCti_1Normal_Private
    End Get
    Set(value As String)
      TabPage_WorkflowUserCti_1Normal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Caption for the employee permissions tab.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_User")> _
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das TabPage 'Mitarbeiter-Berechtigungen' an.")> _
  Public Overridable Property TabPage_WorkflowUserAuthority_1Normal As String
    Get
      Return TabPage_WorkflowUserAuthority_1Normal_Private
    End Get
    Set(value As String)
      TabPage_WorkflowUserAuthority_1Normal_Private = value
    End Set
  End Property
  ''' <summary>
  ''' First of seven preset tabs with the same shape, for customer, distributor, producer, agent,
  ''' association, user and article. A new preset tab needs one more property of this form and its
  ''' own _Private field.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_User")> _
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das TabPage 'Userm-Workflow Voreinstellung-Kunde' an.")> _
  Public Overridable Property TabPage_WorkflowUserDefaultCustomer_1Normal As String
    Get
      Return TabPage_WorkflowUserDefaultCustomer_1Normal_Private
    End Get
    Set(value As String)
      TabPage_WorkflowUserDefaultCustomer_1Normal_Private = value
    End Set
  End Property
  <System.ComponentModel.Category("Workflow_User")> _
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das TabPage 'Userm-Workflow Voreinstellung-Lieferant' an.")> _
  Public Overridable Property TabPage_WorkflowUserDefaultDistributor_1Normal As String
    Get
      Return TabPage_WorkflowUserDefaultDistributor_1Normal_Private
    End Get
    Set(value As String)
      TabPage_WorkflowUserDefaultDistributor_1Normal_Private = value
    End Set
  End Property
  <System.ComponentModel.Category("Workflow_User")> _
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das TabPage 'Userm-Workflow Voreinstellung-Hersteller' an.")> _
  Public Overridable Property TabPage_WorkflowUserDefaultProducer_1Normal As String
    Get
      Return TabPage_WorkflowUserDefaultProducer_1Normal_Private
    End Get
    Set(value As String)
      TabPage_WorkflowUserDefaultProducer_1Normal_Private = value
    End Set
  End Property
  ''' <summary>
  ''' The agent preset tab; 'Vertreter' in its Description is the German name shown in the editor
  ''' hint.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_User")> _
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das TabPage 'Userm-Workflow Voreinstellung-Vertreter' an.")> _
  Public Overridable Property TabPage_WorkflowUserDefaultAgent_1Normal As String
    Get
      Return TabPage_WorkflowUserDefaultAgent_1Normal_Private
    End Get
    Set(value As String)
      TabPage_WorkflowUserDefaultAgent_1Normal_Private = value
    End Set
  End Property
  <System.ComponentModel.Category("Workflow_User")> _
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das TabPage 'Userm-Workflow Voreinstellung-Verband' an.")> _
  Public Overridable Property TabPage_WorkflowUserDefaultAssociation_1Normal As String
    Get
      Return TabPage_WorkflowUserDefaultAssociation_1Normal_Private
    End Get
    Set(value As String)
      TabPage_WorkflowUserDefaultAssociation_1Normal_Private = value
    End Set
  End Property
  <System.ComponentModel.Category("Workflow_User")> _
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das TabPage 'Userm-Workflow Voreinstellung-Mitarbeiter' an.")> _
  Public Overridable Property TabPage_WorkflowUserDefaultUser_1Normal As String
    Get
      Return TabPage_WorkflowUserDefaultUser_1Normal_Private
    End Get
    Set(value As String)
      TabPage_WorkflowUserDefaultUser_1Normal_Private = value
    End Set
  End Property
  ''' <summary>
  ''' Last preset tab, for articles; it follows the same pass-through pattern as the six before it.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_User")> _
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das TabPage 'Userm-Workflow Voreinstellung-Artikel' an.")> _
  Public Overridable Property TabPage_WorkflowUserDefaultArticle_1Normal As String
    Get
      Return TabPage_WorkflowUserDefaultArticle_1Normal_Private
    End Get
    Set(value As String)
      TabPage_WorkflowUserDefaultArticle_1Normal_Private = value
    End Set
  End Property

  ''' <summary>
  ''' Text for the message box shown when the workflow settings of another program user are saved.
  ''' The Description says that user has to restart the program before the change takes effect, so
  ''' the text should tell the operator this.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_User")> _
  <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box für das Speichern von User-Workflow eines anderen Programmnutzers (Neustart des entsprechenden Programmnutzers zur Aktivierung erforderlich) ein.")> _
  Public Overridable Property Message_WorkflowUserSaveInfo As String
    Get
      ' The message text is returned whole; any formatting or inserted values are up to the code
      ' that shows the message box.
      Return Message_WorkflowUserSaveInfo_Private
    End Get
    Set(value As String)
      Message_WorkflowUserSaveInfo_Private = value
    End Set
  End Property
#End Region


#Region "Cti"

  ''' <summary>
  ''' Telephony window button captions are auto-implemented TextType properties with Content
  ''' serialization, so a designer stores the members of each TextType and not a reference. Per its
  ''' Description, this button hides the window.
  ''' </summary>
  <System.ComponentModel.Category("Cti")> _
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Fenster Ausblenden' ein.")> _
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
  Public Overridable Property btn_Cti_Close As TextType

  ''' <summary>
  ''' Caption for the dial button that starts an outgoing call.
  ''' </summary>
  <System.ComponentModel.Category("Cti")> _
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Wählen' ein.")> _
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
  Public Overridable Property btn_Cti_Dial As TextType

  ''' <summary>
  ''' Caption for answering an incoming call.
  ''' </summary>
  <System.ComponentModel.Category("Cti")> _
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Gespräch annehmen' ein.")> _
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
  Public Overridable Property btn_Cti_AcceptCall As TextType

  ''' <summary>
  ''' Caption for ending the current call.
  ''' </summary>
  <System.ComponentModel.Category("Cti")> _
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Gespräch trennen' ein.")> _
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
  Public Overridable Property btn_Cti_DropCall As TextType

  ''' <summary>
  ''' Hold and Retrieve form a pair: one caption for putting the active call on hold and one for
  ''' getting it back.
  ''' </summary>
  <System.ComponentModel.Category("Cti")> _
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Gespräch halten' ein.")> _
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
  Public Overridable Property btn_Cti_Hold As TextType

  <System.ComponentModel.Category("Cti")> _
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Gespräch zurückholen' ein.")> _
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
  Public Overridable Property btn_Cti_Retrieve As TextType

  ''' <summary>
  ''' Headline captions and tooltips for the active-call, dial and QoS sections are auto-implemented
  ''' Strings without a serialization attribute, unlike the TextType buttons above, and they use the
  ''' category string 'CTI'.
  ''' </summary>
  <System.ComponentModel.Category("CTI")> _
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Aktives Gespräch' an.")> _
  Public Overridable Property LabelHeadline_PhoneCallInfo_Header_1Normal As String

  <System.ComponentModel.Category("CTI")> _
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Aktives Gespräch' an.")> _
  Public Overridable Property LabelHeadline_PhoneCallInfo_Header_3ToolTipNormal As String

  ''' <summary>
  ''' Caption and tooltip for the dial section headline, which shares the word 'Wählen' with the
  ''' dial button but is stored separately.
  ''' </summary>
  <System.ComponentModel.Category("CTI")> _
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Wählen' an.")> _
  Public Overridable Property LabelHeadline_PhoneDial_Header_1Normal As String

  <System.ComponentModel.Category("CTI")> _
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Wählen' an.")> _
  Public Overridable Property LabelHeadline_PhoneDial_Header_3ToolTipNormal As String

  ''' <summary>
  ''' Headline for the QoS history section; the list view header texts after it name the columns of
  ''' that section.
  ''' </summary>
  <System.ComponentModel.Category("CTI")> _
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'QoS Verlauf' an.")> _
  Public Overridable Property LabelHeadline_QoS_Header_1Normal As String

  <System.ComponentModel.Category("CTI")> _
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'QoS Verlauf' an.")> _
  Public Overridable Property LabelHeadline_QoS_Header_3ToolTipNormal As String

  ''' <summary>
  ''' The QoS list view headers name its columns: group, calls, calls taken, percent taken, calls
  ''' missed, percent missed, service level and AHT. Each property holds only the header text.
  ''' </summary>
  <System.ComponentModel.Category("CTI")> _
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik ACD für 'Bild' an.")> _
  Public Overridable Property ListViewHeadline_QoS_Group_1Normal As String

  <System.ComponentModel.Category("CTI")> _
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik ACD für 'Bild' an.")> _
  Public Overridable Property ListViewHeadline_QoS_Calls_1Normal As String

  <System.ComponentModel.Category("CTI")> _
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik ACD für 'Bild' an.")> _
  Public Overridable Property ListViewHeadline_QoS_CallsTaken_1Normal As String

  ''' <summary>
  ''' Header text only; nothing here computes or formats the percentage shown in this column.
  ''' </summary>
  <System.ComponentModel.Category("CTI")> _
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik ACD für 'Bild' an.")> _
  Public Overridable Property ListViewHeadline_QoS_PercentTaken_1Normal As String

  <System.ComponentModel.Category("CTI")> _
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik ACD für 'Bild' an.")> _
  Public Overridable Property ListViewHeadline_QoS_CallsMissed_1Normal As String

  <System.ComponentModel.Category("CTI")> _
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik ACD für 'Bild' an.")> _
  Public Overridable Property ListViewHeadline_QoS_PercentMissed_1Normal As String

  <System.ComponentModel.Category("CTI")> _
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik ACD für 'Bild' an.")> _
  Public Overridable Property ListViewHeadline_QoS_ServiceLevel_1Normal As String

  ''' <summary>
  ''' Header for the AHT column, the last QoS column declared here.
  ''' </summary>
  <System.ComponentModel.Category("CTI")> _
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift ListView-Feldes in der Rubrik ACD für 'Bild' an.")> _
  Public Overridable Property ListViewHeadline_QoS_AHT_1Normal As String

  ''' <summary>
  ''' Call-info labels for the partner's number, the partner and the call duration. The number and
  ''' partner labels have tooltip texts, and the duration label has only a caption.
  ''' </summary>
  <System.ComponentModel.Category("CTI")> _
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Telefonnr:' an.")> _
  Public Overridable Property Label_PhoneCallInfoPartnerNr_1Normal As String

  <System.ComponentModel.Category("CTI")> _
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Telefonnr' an.")> _
  Public Overridable Property Label_PhoneCallInfoPartnerNr_3ToolTipNormal As String

  ''' <summary>
  ''' Caption for the label that names the other party of the active call, paired with the tooltip
  ''' below.
  ''' </summary>
  <System.ComponentModel.Category("CTI")> _
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Gesprächspartner' an.")> _
  Public Overridable Property Label_PhoneCallInfoPartnerInfo_1Normal As String

  <System.ComponentModel.Category("CTI")> _
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Gesprächspartner' an.")> _
  Public Overridable Property Label_PhoneCallInfoPartnerInfo_3ToolTipNormal As String

  ''' <summary>
  ''' Holds only the duration label's caption, not a format for the duration value.
  ''' </summary>
  <System.ComponentModel.Category("CTI")> _
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Dauer' an.")> _
  Public Overridable Property Label_PhoneCallInfoDuration_1Normal As String

#End Region

End Class
