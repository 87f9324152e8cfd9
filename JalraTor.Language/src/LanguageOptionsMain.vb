' Declares a set of overridable, auto-implemented Text properties on the partial LanguageOptions
' class that hold captions for the invoicing, receipt-shipping and workflow-default screens. Each
' property carries the same three attributes. A property grid uses them to show the property under
' its Category with the German Description as help text. The designer writes out the members of
' the Text object instead of the property reference itself. The properties hold no logic, share no
' state and need no call order, and because they are Overridable a derived class can replace any
' single caption while inheriting the rest.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Invoicing"

    ''' <summary>
    ''' Category is only a grouping key for property grids and Description is only help text, so
    ''' neither changes run-time behaviour. With no initializer, the auto-property starts at the
    ''' default value of Text and keeps it until something assigns a value.
    ''' </summary>
    <Category("Invoicing"),
         Description("Hier geben Sie die Beschriftung des Labels für 'Rechnungsversand - Prozess - Report-Name' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Invoicing_Report_Name() As Text

    ''' <summary>
    ''' Its description names the label for the EDI path, while txt_Invoicing_Report_EDIFolder
    ''' further down holds the text-field caption for the same item. Both sit in the Invoicing
    ''' category, so the grid lists them side by side.
    ''' </summary>
    <Category("Invoicing"),
         Description("Hier geben Sie die Beschriftung des Labels für 'Rechnungsversand - Prozess - EDI-Pfad' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Invoicing_Report_EDIFolder() As Text

    <Category("Invoicing"),
         Description("Hier geben Sie die Beschriftung des Labels für 'Rechnungsversand - Prozess - Beschreibung' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Invoicing_Report_Info() As Text

    ''' <summary>
    ''' Per its description, this caption belongs to the option that marks the process output as
    ''' printed. It is the only property in this region whose name does not follow the Report or
    ''' ProcessName pattern of its neighbours.
    ''' </summary>
    <Category("Invoicing"),
         Description("Hier geben Sie die Beschriftung des Labels für 'Rechnungsversand - Prozess - als gedruckt kennzeichnen' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Invoicing_SetInprintDate() As Text

    <Category("Invoicing"),
         Description("Hier geben Sie die Beschriftung des Labels für 'Rechnungsversand - Prozess - Kopie-Vorlage' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Invoicing_Report_CopyTemplate() As Text

    <Category("Invoicing"),
         Description("Hier geben Sie die Beschriftung des Labels für 'Rechnungsversand - Prozess - Ausgabe-Auswahl' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Invoicing_ReportSelection() As Text

    ''' <summary>
    ''' This property starts four invoice process-name captions, one per channel: post, ePost, mail
    ''' and EDI. The lbl_Credit_ProcessName properties that follow repeat the same four channels for
    ''' credit notes, so a new channel needs a property in both groups.
    ''' </summary>
    <Category("Invoicing"),
         Description("Hier geben Sie die Beschriftung des Labels für 'Rechnungsversand - Prozess - Rechnungen per Postversand' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Invoicing_ProcessName_Post() As Text

    <Category("Invoicing"),
         Description("Hier geben Sie die Beschriftung des Labels für 'Rechnungsversand - Prozess - Rechnungen per ePost' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Invoicing_ProcessName_ePost() As Text

    <Category("Invoicing"),
         Description("Hier geben Sie die Beschriftung des Labels für 'Rechnungsversand - Prozess - Rechnungen per Mail' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Invoicing_ProcessName_Mail() As Text

    <Category("Invoicing"),
         Description("Hier geben Sie die Beschriftung des Labels für 'Rechnungsversand - Prozess - Rechnungen per EDI' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Invoicing_ProcessName_EDI() As Text

    ''' <summary>
    ''' Credit-note counterpart of lbl_Invoicing_ProcessName_Post. The category and the description
    ''' prefix are the same as for the invoice captions, so the grid shows the eight process names
    ''' together and tells them apart only by name.
    ''' </summary>
    <Category("Invoicing"),
         Description("Hier geben Sie die Beschriftung des Labels für 'Rechnungsversand - Prozess - Gutschriften per Postversand' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Credit_ProcessName_Post() As Text

    <Category("Invoicing"),
         Description("Hier geben Sie die Beschriftung des Labels für 'Rechnungsversand - Prozess - Gutschriften per ePost' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Credit_ProcessName_ePost() As Text

    <Category("Invoicing"),
         Description("Hier geben Sie die Beschriftung des Labels für 'Rechnungsversand - Prozess - Gutschriften per Mail' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Credit_ProcessName_Mail() As Text

    <Category("Invoicing"),
         Description("Hier geben Sie die Beschriftung des Labels für 'Rechnungsversand - Prozess - Gutschriften per EDI' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Credit_ProcessName_EDI() As Text

    ''' <summary>
    ''' Four workflow default-setting captions for automatic invoice sending start here. Their
    ''' descriptions begin with Workflow, yet their Category is Invoicing, so the grid groups them
    ''' with the invoicing captions rather than under a separate workflow heading.
    ''' </summary>
    <Category("Invoicing"),
   Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Autmatischer Rechnungsversand - Versand' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultInvoicingInlay_Sending() As Text

    ''' <summary>
    ''' Label partner of txt_Workflow_Program_DefaultInvoicingInlay_StartTime at the end of the
    ''' file, which holds the text-field caption for the same start time.
    ''' </summary>
    <Category("Invoicing"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Autmatischer Rechnungsversand - Startzeit' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultInvoicingInlay_StartTime() As Text

    ''' <summary>
    ''' Although the name ends in Report, the description says this caption is for a
    ''' document-template value given in days. The description of the CopyTemplate property below
    ''' follows the same day-based wording.
    ''' </summary>
    <Category("Invoicing"),
   Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Autmatischer Rechnungsversand - Belegvorlage in Tagen' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultInvoicingInlay_Report() As Text

    <Category("Invoicing"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Voreinstellung - Autmatischer Rechnungsversand - Kopie-Vorlage in Tagen' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultInvoicingInlay_CopyTemplate() As Text

    ''' <summary>
    ''' According to its description, this caption is for a delay counted in days from the invoice
    ''' creation date.
    ''' </summary>
    <Category("Invoicing"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Rechnungsversand - Prozess - Verzögerung des Vorgangs in Tagen ab Erstellungsdatum Rechnung' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Invoicing_DelayDay() As Text

    ''' <summary>
    ''' This is the only property in this file whose Category is Process. A property grid therefore
    ''' lists it under its own heading, apart from every other invoicing caption, even though it
    ''' sits in the Invoicing region.
    ''' </summary>
    <Category("Process"),
      Description("Hier geben Sie die Beschriftung des Labels für 'Prozess - Zeitraum der Belegauswahl' ein."),
      DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Invoicing_ReportSelection_Period() As Text

    ''' <summary>
    ''' Per its description, this caption is for the delivery type used when documents go out by
    ''' mail, which places it beside txt_Invoicing_Process_MailTemplate in meaning.
    ''' </summary>
    <Category("Invoicing"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Rechnungsversand - Prozess - Belege per Mail - Versand-Art' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Invoicing_DeliveryType() As Text

    ''' <summary>
    ''' Its description describes a pre-selection inside the output selection, which makes it a
    ''' companion of lbl_Invoicing_ReportSelection.
    ''' </summary>
    <Category("Invoicing"),
     Description("Hier geben Sie die Beschriftung der Labels für 'Rechnungsversand - Prozess - Ausgabe-Auswahl - Vorabselektion' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Invoicing_AdditionalSelection() As Text

#End Region

#Region "Belegversand"

    ''' <summary>
    ''' #Region names only fold code in the editor. What groups these properties in the grid is the
    ''' ReceiptShipping category, which most members of this region use.
    ''' </summary>
    <Category("ReceiptShipping"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Belegversand - Mails zusammenfassen' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ReceiptShipping_MailsSummarize() As Text

    ''' <summary>
    ''' Yes and No info captions form a pair, one for each state of the mail-summarizing option
    ''' labelled just above.
    ''' </summary>
    <Category("ReceiptShipping"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Belegversand - Mails zusammenfassen - Info - Ja' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ReceiptShipping_MailsSummarize_Info_Yes() As Text

    <Category("ReceiptShipping"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Versand - Mails zusammenfassen - Info - nein' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ReceiptShipping_MailsSummarize_Info_No() As Text

    ''' <summary>
    ''' This caption starts the automatic-shipping type group. It is followed by captions for a
    ''' fixed time, its time attribute, a repeating interval in minutes and an info text for the
    ''' no-automation case.
    ''' </summary>
    <Category("ReceiptShipping"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Belegversand - Automatik - Art' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ReceiptShipping_Type() As Text

    <Category("ReceiptShipping"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Belegversand - Automatik - Art - Nach fester Uhrzeit' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ReceiptShipping_Type_AfterAFixedTime() As Text

    ''' <summary>
    ''' Designer-serialized output and callers refer to these properties by name, so a rename has to
    ''' be carried to every place that reads or stores the property.
    ''' </summary>
    <Category("ReceiptShipping"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Belegversand - Automatik - Art - Uhrzeit - Attrribut' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ReceiptShipping_Type_AfterAFixedTime_Attrribute() As Text

    <Category("ReceiptShipping"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Belegversand - Automatik - Art - alle x Minuten' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ReceiptShipping_Type_Periodically() As Text

    <Category("ReceiptShipping"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Belegversand - Automatik - Art - kein - Info' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ReceiptShipping_Type_None_Info() As Text

    ''' <summary>
    ''' The bill and credit mail headline captions sit in this region but use Category Invoicing.
    ''' The grid therefore shows both under Invoicing and not under ReceiptShipping.
    ''' </summary>
    <Category("Invoicing"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Belegversand - Rechnung - Mail - Überschrift' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Invoicing_Bill_Mail_Headline() As Text

    <Category("Invoicing"),
      Description("Hier geben Sie die Beschriftung des Labels für 'Belegversand - RechnuGutschriftng - Mail - Überschrift' ein."),
      DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Invoicing_Credit_Mail_Headline() As Text

    ''' <summary>
    ''' This headline tops a group of captions for what a shipment is sent with: a PDF template,
    ''' PDF, an X-invoice, ZUGFeRD, EDI and further attachments. Each option has its own property,
    ''' so adding a format means adding a property here.
    ''' </summary>
    <Category("ReceiptShipping"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Belegversand - Automatik - Versand mit... - Überschrift' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ReceiptShipping_Shipment_Headline() As Text

    <Category("ReceiptShipping"),
      Description("Hier geben Sie die Beschriftung des Labels für 'Belegversand - Automatik - Versand mit... - Beleg-Vorlage für PDF' ein."),
      DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ReceiptShipping_Shipment_PdfTemplate() As Text

    <Category("ReceiptShipping"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Belegversand - Automatik - Versand mit... - PDF' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ReceiptShipping_Shipment_Pdf() As Text

    <Category("ReceiptShipping"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Belegversand - Automatik - Versand mit... - X-REchnung' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ReceiptShipping_Shipment_XBill() As Text

    <Category("ReceiptShipping"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Belegversand - Automatik - Versand mit... - ZUGFeRD' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ReceiptShipping_Shipment_ZUGFeRD() As Text

    ''' <summary>
    ''' Its description places it in the automatic shipment options, separate from the EDI process
    ''' name and the EDI path captions in the invoicing region.
    ''' </summary>
    <Category("ReceiptShipping"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Belegversand - Automatik - Versand mit... - EDI' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ReceiptShipping_Shipment_EDI() As Text

    <Category("ReceiptShipping"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Belegversand - Automatik - Versand mit... - Weitere Anhänge' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ReceiptShipping_Shipment_MoreAttachments() As Text

#End Region

#Region "Invoicing (Text)"

    ''' <summary>
    ''' Text-field captions begin here. All six use Category Invoicing, and five of them share their
    ''' name suffix with an lbl_ property above, so label and field for one item can be found by
    ''' that suffix.
    ''' </summary>
    <Category("Invoicing"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Rechnungsversand - Prozess - Report-Name' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Invoicing_Report_Name() As Text

    <Category("Invoicing"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Rechnungsversand - Prozess - Beschreibung' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Invoicing_Report_Info() As Text

    <Category("Invoicing"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Rechnungsversand - Prozess - Kopie-Vorlage' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Invoicing_Report_CopyTemplate() As Text

    <Category("Invoicing"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Rechnungsversand - Prozess - EDI-Pfad' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Invoicing_Report_EDIFolder() As Text

    ''' <summary>
    ''' No lbl_ property in this file shares this suffix, so unlike its neighbours it has no label
    ''' partner here.
    ''' </summary>
    <Category("Invoicing"),
     Description("Hier geben Sie die Beschriftung des Textfeldes für 'Rechnungsversand - Prozess - Belege per Mail - Mail-Vorlage' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Invoicing_Process_MailTemplate() As Text

    ''' <summary>
    ''' Text-field half of the start-time pair whose label caption is
    ''' lbl_Workflow_Program_DefaultInvoicingInlay_StartTime. Its description repeats that label's
    ''' wording apart from the word for text field.
    ''' </summary>
    <Category("Invoicing"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung - Autmatischer Rechnungsversand - Startzeit' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_Program_DefaultInvoicingInlay_StartTime() As Text

#End Region

End Class
