' Declares part of the LanguageOptions class: a set of overridable caption properties, one per
' control, holding the text shown for workflow report-selection controls and for the mail-template
' screen. Each property is auto-implemented, so it has its own hidden backing field, starts as
' Nothing and keeps whatever instance is assigned until it is replaced. The System.ComponentModel
' attributes imported here control how a PropertyGrid or a designer serializer shows and persists
' the properties. No property here has an Implements clause, so in Visual Basic none of them by
' itself fulfils a member of iLanguage_KanBan.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan


    ''' <summary>
    ''' Caption for a text field. Like every property in this file it is Overridable, so a derived
    ''' language class can override it with its own getter and setter, for example to return a fixed
    ''' or computed value instead of the stored one.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung (Überschrift) des Textfeldes für 'Workflow - User - Report - Standard-Liste für Belege (Fakturation) - Vorlage für Etiketten-Druck bei Seriennummern in Position' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_User_ReportSelection_DocumentBilling_PositionLabelAutomaticReport As Text


    ''' <summary>
    ''' Starts the CommercialAgency group. The base name is followed by the _Copy, _Mail and
    ''' _MailTemplate variants and two Position variants. Each suffix marks a variant of the same
    ''' report selection, and each variant is a separate property with its own backing field and
    ''' attributes.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung (Überschrift) des Textfeldes für 'Workflow - User - Report - Standard-Liste für Belege (Handelsvertretung)' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_User_ReportSelection_DocumentCommercialAgency As Text

    ''' <summary>
    ''' With DesignerSerializationVisibility.Content the serializer writes out the public members of
    ''' the Text instance held here, not an assignment of the reference. If the property is still
    ''' Nothing, there is no object whose members could be written.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung (Überschrift) des Textfeldes für 'Workflow - User - Report - Standard-Liste für Belege (Handelsvertretung) - Kopie' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_User_ReportSelection_DocumentCommercialAgency_Copy As Text

    ''' <summary>
    ''' The Category string groups the property in a PropertyGrid. Every property up to
    ''' rad_Workflow_User_ReportSelection_Selection uses Workflow_User, so they appear together
    ''' under one heading.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung (Überschrift) des Textfeldes für 'Workflow - User - Report - Standard-Liste für Belege (Handelsvertretung) - Mail' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_User_ReportSelection_DocumentCommercialAgency_Mail As Text

    ''' <summary>
    ''' The Description string is metadata read through reflection, for example by TypeDescriptor.
    ''' It never affects the stored value, and editing it changes only the help text shown for the
    ''' property.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung (Überschrift) des Textfeldes für 'Workflow - User - Report - Standard-Liste für Belege (Hv.) - Mail-Textvorlage' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_User_ReportSelection_DocumentCommercialAgency_MailTemplate As Text

    ''' <summary>
    ''' PositionSerialAutomaticReport and the next property share the same Description text. In a
    ''' property grid's help pane they can therefore be told apart only by their names, while their
    ''' values are fully independent.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung (Überschrift) des Textfeldes für 'Workflow - User - Report - Standard-Liste für Belege (Hv.) - Vorlage für Etiketten-Druck bei Seriennummern in Position' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_User_ReportSelection_DocumentCommercialAgency_PositionSerialAutomaticReport As Text

    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung (Überschrift) des Textfeldes für 'Workflow - User - Report - Standard-Liste für Belege (Hv.) - Vorlage für Etiketten-Druck bei Seriennummern in Position' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_User_ReportSelection_DocumentCommercialAgency_PositionLabelAutomaticReport As Text

    ''' <summary>
    ''' Starts the Booking group. In this file a Position variant appears for Billing and
    ''' CommercialAgency but not for Booking, so a Booking variant would need a new property
    ''' declared in the same pattern.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung (Überschrift) des Textfeldes für 'Workflow - User - Report - Standard-Liste für Belege (Bestellung)' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_User_ReportSelection_DocumentBooking As Text

    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung (Überschrift) des Textfeldes für 'Workflow - User - Report - Standard-Liste für Belege (Bestellung) - Kopie' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_User_ReportSelection_DocumentBooking_Copy As Text

    ''' <summary>
    ''' The _Mail variants sit beside _MailTemplate as separate captions. Renaming either one
    ''' changes the property name that any reader of this class must use.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung (Überschrift) des Textfeldes für 'Workflow - User - Report - Standard-Liste für Belege (Bestellung) - Mail' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_User_ReportSelection_DocumentBooking_Mail As Text

    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung (Überschrift) des Textfeldes für 'Workflow - User - Report - Standard-Liste für Belege (Hv.) - Mail-Textvorlage' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_User_ReportSelection_DocumentBooking_MailTemplate As Text


    ''' <summary>
    ''' MainAgreement has a base caption plus _Mail and _MailTemplate but no _Copy variant in this
    ''' file.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung (Überschrift) des Textfeldes für 'Workflow - User - Report - Standard-Liste für Vertrags-Listen' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_User_ReportSelection_MainAgreement As Text

    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung (Überschrift) des Textfeldes für 'Workflow - User - Report - Standard-Liste für Vertrags-Listen - Mail' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_User_ReportSelection_MainAgreement_Mail As Text

    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung (Überschrift) des Textfeldes für 'Workflow - User - Report - Standard-Liste für Vertrags-Listen - Mail-Textvorlage' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_User_ReportSelection_MainAgreement_MailTemplate As Text

    ''' <summary>
    ''' Event captions are split by the name part after Event_. Customer has a base caption plus
    ''' _Mail and _MailTemplate, while Distributor, Agent and CP have only _Mail and _MailTemplate.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung (Überschrift) des Textfeldes für 'Workflow - User - Report - Standard-Liste für Ereignis-Listen' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_User_ReportSelection_Event_Customer As Text

    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung (Überschrift) des Textfeldes für 'Workflow - User - Report - Standard-Liste für Ereignis-Listen - Mail' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_User_ReportSelection_Event_Customer_Mail As Text

    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung (Überschrift) des Textfeldes für 'Workflow - User - Report - Standard-Liste für Ereignis-Listen - Mail-Textvorlage' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_User_ReportSelection_Event_Customer_MailTemplate As Text

    ''' <summary>
    ''' The Distributor, Agent and CP entries reuse the Description strings of the Customer entries.
    ''' The grid help text is therefore the same for all four groups, and only the property names
    ''' separate them.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung (Überschrift) des Textfeldes für 'Workflow - User - Report - Standard-Liste für Ereignis-Listen - Mail' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_User_ReportSelection_Event_Distributor_Mail As Text

    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung (Überschrift) des Textfeldes für 'Workflow - User - Report - Standard-Liste für Ereignis-Listen - Mail-Textvorlage' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_User_ReportSelection_Event_Distributor_MailTemplate As Text

    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung (Überschrift) des Textfeldes für 'Workflow - User - Report - Standard-Liste für Ereignis-Listen - Mail' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_User_ReportSelection_Event_Agent_Mail As Text

    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung (Überschrift) des Textfeldes für 'Workflow - User - Report - Standard-Liste für Ereignis-Listen - Mail-Textvorlage' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_User_ReportSelection_Event_Agent_MailTemplate As Text

    ''' <summary>
    ''' CP is kept as it stands in the name. Its two properties follow the same _Mail and
    ''' _MailTemplate pair as Distributor and Agent.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung (Überschrift) des Textfeldes für 'Workflow - User - Report - Standard-Liste für Ereignis-Listen - Mail' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_User_ReportSelection_Event_CP_Mail As Text

    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung (Überschrift) des Textfeldes für 'Workflow - User - Report - Standard-Liste für Ereignis-Listen - Mail-Textvorlage' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_User_ReportSelection_Event_CP_MailTemplate As Text

    ''' <summary>
    ''' The three chk_ properties differ only in their last name part: Order, Delivery and Bill.
    ''' Their Descriptions mark each as a checkbox caption tied to one document type for automatic
    ''' label printing.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung der Checkbox für 'Workflow - User - Report - Belege - Automatisch Etiketten-Druck - Belegart Auftrag' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Workflow_User_ReportSelection_Document_PositionSerialAutomaticDocumentType_Order As Text

    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung der Checkbox für 'Workflow - User - Report - Belege - Automatisch Etiketten-Druck - Belegart Lieferschein' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Workflow_User_ReportSelection_Document_PositionSerialAutomaticDocumentType_Delivery As Text

    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung der Checkbox für 'Workflow - User - Report - Belege - Automatisch Etiketten-Druck - Belegart Rechnung' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Workflow_User_ReportSelection_Document_PositionSerialAutomaticDocumentType_Bill As Text

    ''' <summary>
    ''' The three rad_ captions, Preview, Printer and Selection, are described as options of one
    ''' preset. Nothing in this file stores which of them is chosen, only the caption text of each.
    ''' </summary>
    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - User - Report - Voreinstellung - Vorschau"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_User_ReportSelection_Preview As Text

    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - User - Report - Voreinstellung - Drucker"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_User_ReportSelection_Printer As Text

    <Category("Workflow_User"), Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - User - Report - Voreinstellung - Auswahl"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_User_ReportSelection_Selection As Text


    ''' <summary>
    ''' Unlike its neighbours, this property is typed TextType rather than Text, so code that reads
    ''' or assigns it must use TextType. Content serialization still applies, here to the members of
    ''' the TextType instance.
    ''' </summary>
    <Category("MailTemplate"), Description("Hier geben Sie die Beschriftung für die Schaltfläche 'E-Mail Vorlagen' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_MailTemplate As TextType

    ''' <summary>
    ''' From here on the Category changes to MailTemplate. A PropertyGrid sorted by category lists
    ''' these captions under a separate heading from the Workflow_User ones.
    ''' </summary>
    <Category("MailTemplate"), Description("Hier geben Sie die Beschriftung des Labels für 'E-Mail Vorlagen - Überschrift' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MailTemplate_Headline As Text

    <Category("MailTemplate"), Description("Hier geben Sie die Beschriftung des Labels für 'E-Mail Vorlagen - Überschrift der Auflistung' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MailTemplate_Headline_Register As Text

    ''' <summary>
    ''' Headline_Search and Headline_Selection share one Description, so the property names are the
    ''' only way to tell them apart in the designer.
    ''' </summary>
    <Category("MailTemplate"), Description("Hier geben Sie die Beschriftung des Labels für 'E-Mail Vorlage - Überschrift der Auflistung' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MailTemplate_Headline_Search As Text

    <Category("MailTemplate"), Description("Hier geben Sie die Beschriftung des Labels für 'E-Mail Vorlage - Überschrift der Auflistung' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MailTemplate_Headline_Selection As Text

    ''' <summary>
    ''' The labels from here to the end each caption one field of a mail template, as named in their
    ''' Descriptions: matchcode, subject, text, priority, receipt confirmation, text-only flag, type
    ''' and attachments.
    ''' </summary>
    <Category("MailTemplate"), Description("Hier geben Sie die Beschriftung des Labels für 'E-Mail Vorlage - Matchcode' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MailTemplate_Matchcode As Text

    <Category("MailTemplate"), Description("Hier geben Sie die Beschriftung des Labels für 'E-Mail Vorlage - Betreff' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MailTemplate_Subject As Text

    <Category("MailTemplate"), Description("Hier geben Sie die Beschriftung des Labels für 'E-Mail Vorlage - Text' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MailTemplate_Text As Text

    ''' <summary>
    ''' Priority is kept as a caption only. Whatever priority values a template can take are not
    ''' defined by this property, which holds just the label text.
    ''' </summary>
    <Category("MailTemplate"), Description("Hier geben Sie die Beschriftung des Labels für 'E-Mail Vorlage - Priorität' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MailTemplate_Priority As Text

    <Category("MailTemplate"), Description("Hier geben Sie die Beschriftung des Labels für 'E-Mail Vorlage - Empfangsbestätigung' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MailTemplate_Receipt As Text

    <Category("MailTemplate"), Description("Hier geben Sie die Beschriftung des Labels für 'E-Mail Vorlage - Nur Text' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MailTemplate_OnlyText As Text

    <Category("MailTemplate"), Description("Hier geben Sie die Beschriftung des Labels für 'E-Mail Vorlage - Type' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MailTemplate_Type As Text

    ''' <summary>
    ''' This is the last property of the partial class. A new mail-template label would follow here
    ''' with the same three attributes, so that it groups, describes and serializes like the others.
    ''' </summary>
    <Category("MailTemplate"), Description("Hier geben Sie die Beschriftung des Labels für 'E-Mail Vorlage - Anhänge' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_MailTemplate_Attachment As Text


End Class
