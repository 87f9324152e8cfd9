' Holds the caption and tooltip strings for a workflow user settings screen. The screen covers
' default event types and texts, letter and fax templates, the agent and event template, report
' selection, billing and commercial-agency defaults, font scaling, document icons, authority and
' telephony. Two storage styles are mixed. The Label_ String properties pass values straight
' through to a matching _Private field, usually as a _1Normal caption paired with a
' _3ToolTipNormal tooltip. The lbl_ properties are auto-implemented and hold a Text object. All of
' them share Category "Workflow_User", so a PropertyGrid shows them as one group with the German
' Description as help text.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan
#Region "KPI"

#End Region
#Region "KanBan (Workflow)"
#Region "User"
#Region "Properties"
    ''' <summary>
    ''' Category and Description come from System.ComponentModel. A PropertyGrid files this property
    ''' under "Workflow_User" and shows the Description text in its help pane, which calls it the
    ''' tooltip for the 'Brief-Vorlage (Adress)' label. Every property in this file repeats the
    ''' exact category string, so changing it here alone would split the group in the grid.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Brief-Vorlage (Adress)' ein.")>
    Public Overridable Property Label_WorkflowUserAutoEventLetterTemplateAddress_3ToolTipNormal As String
        Get
            ' The getter returns the field exactly as stored, with no fallback text. If nothing
            ' was assigned, the caller gets the field's initial value and must cope with it before
            ' handing it to a tooltip.
            Return Label_WorkflowUserAutoEventLetterTemplateAddress_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' The setter keeps the value as given: no trimming, no null check and no change
            ' notification. Nothing or an empty string is stored as is, and readers only see the
            ' new text the next time they read the property.
            Label_WorkflowUserAutoEventLetterTemplateAddress_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the 'Brief-Vorlage (Ansprechpartner)' label. Its tooltip is the property below,
    ''' and the two use separate fields, so setting one never fills in the other.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Brief-Vorlage (Ansprechpartner)' ein.")>
    Public Overridable Property Label_WorkflowUserAutoEventLetterTemplateContactPerson_1Normal As String
        Get
            Return Label_WorkflowUserAutoEventLetterTemplateContactPerson_1Normal_Private
        End Get
        Set(value As String)
            ' The property is Overridable, so a derived class can replace it. An override must
            ' supply both accessors. If it stops reading and writing this field, values set
            ' through the base class no longer show through the property.
            Label_WorkflowUserAutoEventLetterTemplateContactPerson_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip text for the 'Brief-Vorlage (Ansprechpartner)' label, stored independently of the
    ''' caption above. A blank tooltip here leaves the caption unaffected.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Brief-Vorlage (Ansprechpartner)' ein.")>
    Public Overridable Property Label_WorkflowUserAutoEventLetterTemplateContactPerson_3ToolTipNormal As String
        Get
            Return Label_WorkflowUserAutoEventLetterTemplateContactPerson_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowUserAutoEventLetterTemplateContactPerson_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the 'Brief-Vorlage (Besuchsbericht)' label. It follows the same _1Normal caption
    ''' and _3ToolTipNormal tooltip naming as the neighbouring pairs, so a new template field needs
    ''' both properties and both fields.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Brief-Vorlage (Besuchsbericht)' ein.")>
    Public Overridable Property Label_WorkflowUserAutoEventLetterTemplateEvent_1Normal As String
        Get
            Return Label_WorkflowUserAutoEventLetterTemplateEvent_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowUserAutoEventLetterTemplateEvent_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the 'Besuchsbericht' template label. Like every tooltip here, it is a plain
    ''' String with no fallback to the caption text.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Brief-Vorlage (Besuchsbericht)' ein.")>
    Public Overridable Property Label_WorkflowUserAutoEventLetterTemplateEvent_3ToolTipNormal As String
        Get
            Return Label_WorkflowUserAutoEventLetterTemplateEvent_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowUserAutoEventLetterTemplateEvent_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the default event type used for inbound phone calls. Inbound and outbound each
    ''' have their own caption and tooltip, so editing one direction leaves the other untouched.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Standard Ereignis-Art: Telefon (Inbound)' ein.")>
    Public Overridable Property Label_WorkflowUserEventTypePhoneInbound_1Normal As String
        Get
            Return Label_WorkflowUserEventTypePhoneInbound_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowUserEventTypePhoneInbound_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the inbound phone event-type label, read and written through its own _Private
    ''' field.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Standard Ereignis-Art: Telefon (Inbound)' ein.")>
    Public Overridable Property Label_WorkflowUserEventTypePhoneInbound_3ToolTipNormal As String
        Get
            Return Label_WorkflowUserEventTypePhoneInbound_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowUserEventTypePhoneInbound_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the default event type used for outbound phone calls, the counterpart of the
    ''' inbound pair above.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Standard Ereignis-Art: Telefon (Outbound)' ein.")>
    Public Overridable Property Label_WorkflowUserEventTypePhoneOutbound_1Normal As String
        Get
            Return Label_WorkflowUserEventTypePhoneOutbound_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowUserEventTypePhoneOutbound_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the outbound phone event-type label. An empty value is stored and returned as an
    ''' empty string, not replaced.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Standard Ereignis-Art: Telefon (Outbound)' ein.")>
    Public Overridable Property Label_WorkflowUserEventTypePhoneOutbound_3ToolTipNormal As String
        Get
            Return Label_WorkflowUserEventTypePhoneOutbound_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowUserEventTypePhoneOutbound_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the default event title on inbound calls. The member name spells it 'Titel', and
    ''' every caller must use that exact spelling. Renaming the property is a breaking change for
    ''' all of them.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Standard Ereignis-Titel: Telefon (Inbound)' ein.")>
    Public Overridable Property Label_WorkflowUserEventTitelPhoneInbound_1Normal As String
        Get
            Return Label_WorkflowUserEventTitelPhoneInbound_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowUserEventTitelPhoneInbound_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the inbound event-title label, kept apart from the event-type and event-text
    ''' strings for the same call direction.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Standard Ereignis-Titel: Telefon (Inbound)' ein.")>
    Public Overridable Property Label_WorkflowUserEventTitelPhoneInbound_3ToolTipNormal As String
        Get
            Return Label_WorkflowUserEventTitelPhoneInbound_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowUserEventTitelPhoneInbound_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the default event title on outbound calls, using the same 'Titel' spelling as
    ''' its inbound twin.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Standard Ereignis-Titel: Telefon (Outbound)' ein.")>
    Public Overridable Property Label_WorkflowUserEventTitelPhoneOutbound_1Normal As String
        Get
            Return Label_WorkflowUserEventTitelPhoneOutbound_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowUserEventTitelPhoneOutbound_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the outbound event-title label. Changing it has no effect on the inbound title
    ''' strings.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Standard Ereignis-Titel: Telefon (Outbound)' ein.")>
    Public Overridable Property Label_WorkflowUserEventTitelPhoneOutbound_3ToolTipNormal As String
        Get
            Return Label_WorkflowUserEventTitelPhoneOutbound_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowUserEventTitelPhoneOutbound_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the default event text on inbound calls. For each call direction, type, title
    ''' and text make three separate caption and tooltip pairs.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Standard Ereignis-Text: Telefon (Inbound)' ein.")>
    Public Overridable Property Label_WorkflowUserEventTextPhoneInbound_1Normal As String
        Get
            Return Label_WorkflowUserEventTextPhoneInbound_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowUserEventTextPhoneInbound_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the inbound event-text label. The setter passes the value through unchanged, so
    ''' line breaks or long text are kept exactly as assigned.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Standard Ereignis-Text: Telefon (Inbound)' ein.")>
    Public Overridable Property Label_WorkflowUserEventTextPhoneInbound_3ToolTipNormal As String
        Get
            Return Label_WorkflowUserEventTextPhoneInbound_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowUserEventTextPhoneInbound_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the default event text on outbound calls.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Standard Ereignis-Text: Telefon (Outbound)' ein.")>
    Public Overridable Property Label_WorkflowUserEventTextPhoneOutbound_1Normal As String
        Get
            Return Label_WorkflowUserEventTextPhoneOutbound_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowUserEventTextPhoneOutbound_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the outbound event-text label, closing the phone-related group of pairs.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Standard Ereignis-Text: Telefon (Outbound)' ein.")>
    Public Overridable Property Label_WorkflowUserEventTextPhoneOutbound_3ToolTipNormal As String
        Get
            Return Label_WorkflowUserEventTextPhoneOutbound_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowUserEventTextPhoneOutbound_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the default fax event type. The fax-specific strings follow it: original-fax
    ''' storage and the fax templates.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Standard Ereignis-Art: Telefax' ein.")>
    Public Overridable Property Label_WorkflowUserEventTypeFax_1Normal As String
        Get
            Return Label_WorkflowUserEventTypeFax_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowUserEventTypeFax_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the fax event-type label.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Standard Ereignis-Art: Telefax' ein.")>
    Public Overridable Property Label_WorkflowUserEventTypeFax_3ToolTipNormal As String
        Get
            Return Label_WorkflowUserEventTypeFax_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowUserEventTypeFax_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the option that stores the original fax with the event. It is only label text;
    ''' the option's value itself is not held in this class.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Original Fax beim Ereignis hinterlegen' ein.")>
    Public Overridable Property Label_WorkflowUserAutoEventFaxOriginalSave_1Normal As String
        Get
            Return Label_WorkflowUserAutoEventFaxOriginalSave_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowUserAutoEventFaxOriginalSave_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the original-fax label, held in its own field next to the caption's.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Original Fax beim Ereignis hinterlegen' ein.")>
    Public Overridable Property Label_WorkflowUserAutoEventFaxOriginalSave_3ToolTipNormal As String
        Get
            Return Label_WorkflowUserAutoEventFaxOriginalSave_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowUserAutoEventFaxOriginalSave_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the address fax template picker, the fax counterpart of the letter template
    ''' strings at the top.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Fax-Vorlage (Adress)' ein.")>
    Public Overridable Property Label_WorkflowUserAutoEventFaxTemplateAddress_1Normal As String
        Get
            Return Label_WorkflowUserAutoEventFaxTemplateAddress_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowUserAutoEventFaxTemplateAddress_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the address fax template label.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Fax-Vorlage (Adress)' ein.")>
    Public Overridable Property Label_WorkflowUserAutoEventFaxTemplateAddress_3ToolTipNormal As String
        Get
            Return Label_WorkflowUserAutoEventFaxTemplateAddress_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowUserAutoEventFaxTemplateAddress_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the contact-person fax template picker. Address and contact-person templates
    ''' each get their own pair, so the two pickers can be worded differently.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Fax-Vorlage (Ansprechpartner)' ein.")>
    Public Overridable Property Label_WorkflowUserAutoEventFaxTemplateContactPerson_1Normal As String
        Get
            Return Label_WorkflowUserAutoEventFaxTemplateContactPerson_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowUserAutoEventFaxTemplateContactPerson_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the contact-person fax template label.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Fax-Vorlage (Ansprechpartner)' ein.")>
    Public Overridable Property Label_WorkflowUserAutoEventFaxTemplateContactPerson_3ToolTipNormal As String
        Get
            Return Label_WorkflowUserAutoEventFaxTemplateContactPerson_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowUserAutoEventFaxTemplateContactPerson_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the default e-mail event type, one of the per-channel event types alongside
    ''' phone, fax and letter.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Standard Ereignis-Art: E-Mail' ein.")>
    Public Overridable Property Label_WorkflowUserEventTypeEMail_1Normal As String
        Get
            Return Label_WorkflowUserEventTypeEMail_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowUserEventTypeEMail_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the e-mail event-type label.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Standard Ereignis-Art: E-Mail' ein.")>
    Public Overridable Property Label_WorkflowUserEventTypeEMail_3ToolTipNormal As String
        Get
            Return Label_WorkflowUserEventTypeEMail_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowUserEventTypeEMail_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the default letter event type. It is separate from the letter template captions
    ''' above, which label the template pickers rather than the event type.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Standard Ereignis-Art: Brief' ein.")>
    Public Overridable Property Label_WorkflowUserEventTypeLetter_1Normal As String
        Get
            Return Label_WorkflowUserEventTypeLetter_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowUserEventTypeLetter_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the letter event-type label.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Standard Ereignis-Art: Brief' ein.")>
    Public Overridable Property Label_WorkflowUserEventTypeLetter_3ToolTipNormal As String
        Get
            Return Label_WorkflowUserEventTypeLetter_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowUserEventTypeLetter_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the label of the agent assigned to the user.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Zugehöriger Vertreter' ein.")>
    Public Overridable Property Label_WorkflowUserAgent_1Normal As String
        Get
            Return Label_WorkflowUserAgent_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowUserAgent_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the assigned-agent label. Like the others, it returns Nothing or an empty string
    ''' unchanged if that is what was stored.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Zugehöriger Vertreter' ein.")>
    Public Overridable Property Label_WorkflowUserAgent_3ToolTipNormal As String
        Get
            Return Label_WorkflowUserAgent_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowUserAgent_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the event template label.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Ereignis-Vorlage' ein.")>
    Public Overridable Property Label_WorkflowUserEventTemplate_1Normal As String
        Get
            Return Label_WorkflowUserEventTemplate_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowUserEventTemplate_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the event template label.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Ereignis-Vorlage' ein.")>
    Public Overridable Property Label_WorkflowUserEventTemplate_3ToolTipNormal As String
        Get
            Return Label_WorkflowUserEventTemplate_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowUserEventTemplate_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the label about the user's standard list information. The member name says
    ''' ReportSelection, and the Description is the only place that wording appears.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Information der Standard-Listen bei Benutzer' ein.")>
    Public Overridable Property Label_WorkflowUserReportSelection_1Normal As String
        Get
            Return Label_WorkflowUserReportSelection_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowUserReportSelection_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the report-selection label.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Information der Standard-Listen bei Benutzer' ein.")>
    Public Overridable Property Label_WorkflowUserReportSelection_3ToolTipNormal As String
        Get
            Return Label_WorkflowUserReportSelection_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowUserReportSelection_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' An auto-implemented Text property, so it holds Nothing until something assigns an instance.
    ''' DesignerSerializationVisibility.Content tells a designer serializer to write the members of
    ''' the existing Text object rather than replace the reference. With no instance present, there
    ''' is nothing for it to write.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Benutzer - Standard Eingabe Handelsvertretung' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_CommercialAgency_InputCharacter As Text


    ''' <summary>
    ''' Heading text for the font-scaling settings. The entries that follow give one caption per
    ''' control kind, and each is a separate Text instance.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Benutzer - Skalierung für Schriftgrößen' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ScaleFont As Text
    ''' <summary>
    ''' Font-scaling caption for label fields. Like its siblings, it uses Content serialization, so
    ''' its members are persisted rather than the object reference.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Benutzer - Skalierung für Schriftgrößen - Beschriftungsfelder' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ScaleFont_Label As Text
    ''' <summary>
    ''' Font-scaling caption for text boxes. It is stored on its own, so the label and text-box
    ''' captions can differ.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung des Textfeldess für 'Konstanten - Benutzer - Skalierung für Schriftgrößen - Textboxen' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ScaleFont_Textbox As Text
    ''' <summary>
    ''' Font-scaling caption for buttons.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung des Buttons für 'Konstanten - Benutzer - Skalierung für Schriftgrößen - Button' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ScaleFont_Button As Text
    ''' <summary>
    ''' Font-scaling caption for list views.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung des ListViews für 'Konstanten - Benutzer - Skalierung für Schriftgrößen - Listfeld' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ScaleFont_ListView As Text
    ''' <summary>
    ''' Font-scaling caption for tree views.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung des TreeViews für 'Konstanten - Benutzer - Skalierung für Schriftgrößen - Baumanzeige' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ScaleFont_TreeView As Text
    ''' <summary>
    ''' Font-scaling caption for check boxes. Supporting another control kind means adding one more
    ''' Text property with the same three attributes.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung des checkboxs für 'Konstanten - Benutzer - Skalierung für Schriftgrößen - Checkboxen' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ScaleFont_Checkbox As Text
    ''' <summary>
    ''' Font-scaling caption for radio buttons.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung des RadioButtons für 'Konstanten - Benutzer - Skalierung für Schriftgrößen - Radiobuttonen' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ScaleFont_RadioButton As Text
    ''' <summary>
    ''' Font-scaling caption for menus, the last entry in the scaling group.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung des Menus für 'Konstanten - Benutzer - Skalierung für Schriftgrößen - Menü' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_ScaleFont_Menu As Text


    ''' <summary>
    ''' Caption for the setting that shows icons in document positions. It is a Text object with
    ''' Content serialization, unlike the String caption and tooltip pairs.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Benutzer - Icons in Beleg-Positionen anzeigen' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_DocumentPositionIcon As Text

    ''' <summary>
    ''' Caption for the user's standard input on commercial-agency documents. It is a separate
    ''' String store from the Text-typed lbl_Workflow_User_CommercialAgency_InputCharacter, and
    ''' assigning one never updates the other.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Standard-Eingabe bei Handelsvertreter-Belege des Benutzers' ein.")>
    Public Overridable Property Label_WorkflowUserCommercialAgencyStandardInput_1Normal As String
        Get
            Return Label_WorkflowUserCommercialAgencyStandardInput_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowUserCommercialAgencyStandardInput_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the commercial-agency standard-input label.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Standard-Eingabe bei Handelsvertreter-Belege des Benutzers' ein.")>
    Public Overridable Property Label_WorkflowUserCommercialAgencyStandardInput_3ToolTipNormal As String
        Get
            Return Label_WorkflowUserCommercialAgencyStandardInput_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowUserCommercialAgencyStandardInput_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the standard input of billing documents for the user's customers. The
    ''' supplier-side pair below is stored independently.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Standard-Eingabe der Faktura-Belege bei Kunden des Benutzers' ein.")>
    Public Overridable Property Label_WorkflowUserBillingStandardInputCustomer_1Normal As String
        Get
            Return Label_WorkflowUserBillingStandardInputCustomer_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowUserBillingStandardInputCustomer_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the customer billing standard-input label.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Standard-Eingabe der Faktura-Belege bei Kunden des Benutzers' ein.")>
    Public Overridable Property Label_WorkflowUserBillingStandardInputCustomer_3ToolTipNormal As String
        Get
            Return Label_WorkflowUserBillingStandardInputCustomer_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowUserBillingStandardInputCustomer_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the standard input of billing documents for the user's suppliers. The member
    ''' name uses Distributor for that side.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Standard-Eingabe der Faktura-Belege bei Lieferanten des Benutzers' ein.")>
    Public Overridable Property Label_WorkflowUserBillingStandardInputDistributor_1Normal As String
        Get
            Return Label_WorkflowUserBillingStandardInputDistributor_1Normal_Private
        End Get
        Set(value As String)
            Label_WorkflowUserBillingStandardInputDistributor_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the supplier billing standard-input label.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Standard-Eingabe der Faktura-Belege bei Lieferanten des Benutzers' ein.")>
    Public Overridable Property Label_WorkflowUserBillingStandardInputDistributor_3ToolTipNormal As String
        Get
            Return Label_WorkflowUserBillingStandardInputDistributor_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Label_WorkflowUserBillingStandardInputDistributor_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Text shown when a user has no authority. As an auto-implemented Text property, it stays
    ''' Nothing until an instance is assigned.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Benutzer - Berechtigung - keine Berechtigung' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Authority_None As Text


    ''' <summary>
    ''' Info text for an employee who is an admin and therefore cannot use telephony, per the
    ''' Description. It is kept apart from the telephony-user text below.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Benutzer - Telefonie - Mitarbeiter ist Admin - Keine Telefonie möglich' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Telephony_NotTelephonyInfo As Text
    ''' <summary>
    ''' Text for an employee who is a telephony user. It is the second of the two telephony
    ''' messages, and both are independent Text instances with Content serialization.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Benutzer - Telefonie - Mitarbeiter ist Telefonie-Nutzer' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Telephony_User As Text
#End Region
#End Region ' User
#Region "Group"
#End Region ' Group
#End Region ' KanBan (Workflow)
End Class
