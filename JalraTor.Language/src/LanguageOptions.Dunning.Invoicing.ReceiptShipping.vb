Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan


#Region "Languages"

#Region "Help-Workflow-Program...."

#Region "Voreinstellung"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung - Autmatischer Rechnungsversand - Belegvorlage' ein.
    ''' </summary>
    <Category("Invoicing"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung - Autmatischer Rechnungsversand - Belegvorlage' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Workflow_Program_DefaultInvoicingInlay_Report As Text
        Get
            ' Returns Nothing until a value is assigned, because the backing field has no
            ' initializer. Callers that read a caption before the language data is loaded must
            ' handle Nothing.
            Return _txt_Workflow_Program_DefaultInvoicingInlay_Report
        End Get
        Set(value As Text)
            ' The value is stored as given, with no check for Nothing and no change event.
            ' Anything that read the caption earlier is not told about the update.
            _txt_Workflow_Program_DefaultInvoicingInlay_Report = value
        End Set
    End Property
    ''' <summary>
    ''' The field and property are paired only by name. Renaming one means renaming the other by
    ''' hand.
    ''' </summary>
    Private _txt_Workflow_Program_DefaultInvoicingInlay_Report As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung - Autmatischer Rechnungsversand - Kopie-Vorlage' ein.
    ''' </summary>
    <Category("Invoicing"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung - Autmatischer Rechnungsversand - Kopie-Vorlage' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Workflow_Program_DefaultInvoicingInlay_CopyTemplate As Text
        Get
            ' The property grid shows the Description attribute, not this summary. The two texts
            ' are duplicated and must be kept in step by hand.
            Return _txt_Workflow_Program_DefaultInvoicingInlay_CopyTemplate
        End Get
        Set(value As Text)
            _txt_Workflow_Program_DefaultInvoicingInlay_CopyTemplate = value
        End Set
    End Property
    Private _txt_Workflow_Program_DefaultInvoicingInlay_CopyTemplate As Text


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung - Autmatischer Rechnungsversand - Mailvorlage in Tagen' ein.
    ''' </summary>
    <Category("Invoicing"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung - Autmatischer Rechnungsversand - Mailvorlage in Tagen' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Workflow_Program_DefaultInvoicingInlay_MailTemplate As Text
        Get
            ' Only the caption is held here. The template and the day value it labels live
            ' elsewhere.
            Return _txt_Workflow_Program_DefaultInvoicingInlay_MailTemplate
        End Get
        Set(value As Text)
            _txt_Workflow_Program_DefaultInvoicingInlay_MailTemplate = value
        End Set
    End Property
    Private _txt_Workflow_Program_DefaultInvoicingInlay_MailTemplate As Text

#End Region

#Region "Rechnungsversand - Prozess"
    ''' <summary>Hier geben Sie die Beschriftung des Textfeldes für 'Rechnungsversand - Prozess - Verzögerung des Vorgangs in Tagen ab Erstellungsdatum Rechnung' ein.</summary>
    <Category("Invoicing"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Rechnungsversand - Prozess - Verzögerung des Vorgangs in Tagen ab Erstellungsdatum Rechnung' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Invoicing_DelayDay As Text
        Get
            ' The delay in days is not held in this class. Only the label text for that field is.
            Return _txt_Invoicing_DelayDay
        End Get
        Set(value As Text)
            _txt_Invoicing_DelayDay = value
        End Set
    End Property
    Private _txt_Invoicing_DelayDay As Text

    ''' <summary>Hier geben Sie die Beschriftung des Textfeldes für 'Rechnungsversand - Prozess - Ausgabe-Auswahl - Zeitraum - Datum von' ein.</summary>
    <Category("Invoicing"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Rechnungsversand - Prozess - Ausgabe-Auswahl - Zeitraum - Datum von' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Invoicing_ReportSelection_PeriodFrom As Text
        Get
            ' The from and to captions are independent. Nothing here checks that both are set.
            Return _txt_Invoicing_ReportSelection_PeriodFrom
        End Get
        Set(value As Text)
            _txt_Invoicing_ReportSelection_PeriodFrom = value
        End Set
    End Property
    Private _txt_Invoicing_ReportSelection_PeriodFrom As Text

    ''' <summary>Hier geben Sie die Beschriftung des Textfeldes für 'Rechnungsversand - Prozess - Ausgabe-Auswahl - Zeitraum - Datum bis' ein.</summary>
    <Category("Invoicing"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Rechnungsversand - Prozess - Ausgabe-Auswahl - Zeitraum - Datum bis' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Invoicing_ReportSelection_PeriodTo As Text
        Get
            Return _txt_Invoicing_ReportSelection_PeriodTo
        End Get
        Set(value As Text)
            _txt_Invoicing_ReportSelection_PeriodTo = value
        End Set
    End Property
    Private _txt_Invoicing_ReportSelection_PeriodTo As Text


#End Region

#Region "Belegversand - Automatik - Versand mit"
    ''' <summary>Hier geben Sie die Beschriftung des Textfeldes für 'Belegversand - Automatik - Versand mit... - Beleg-Vorlage für PDF' ein.</summary>
    <Category("ReceiptShipping"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Belegversand - Automatik - Versand mit... - Beleg-Vorlage für PDF' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_ReceiptShipping_Shipment_PdfTemplate As Text
        Get
            Return _txt_ReceiptShipping_Shipment_PdfTemplate
        End Get
        Set(value As Text)
            _txt_ReceiptShipping_Shipment_PdfTemplate = value
        End Set
    End Property
    Private _txt_ReceiptShipping_Shipment_PdfTemplate As Text
#End Region

#Region "Belegversand - Automatik - Art"
    ''' <summary>Hier geben Sie die Beschriftung des Textfeldes für 'Belegversand - Automatik - Art - Nach fester Uhrzeit' ein.</summary>
    <Category("ReceiptShipping"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Belegversand - Automatik - Art - Nach fester Uhrzeit' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_ReceiptShipping_Type_AfterAFixedTime As Text
        Get
            ' This caption and rad_ReceiptShipping_Type_AfterAFixedTime have separate fields, so
            ' editing one leaves the other unchanged.
            Return _txt_ReceiptShipping_Type_AfterAFixedTime
        End Get
        Set(value As Text)
            _txt_ReceiptShipping_Type_AfterAFixedTime = value
        End Set
    End Property
    Private _txt_ReceiptShipping_Type_AfterAFixedTime As Text

    ''' <summary>Hier geben Sie die Beschriftung des Textfeldes für 'Belegversand - Automatik - Art - alle x Minuten' ein.</summary>
    <Category("ReceiptShipping"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Belegversand - Automatik - Art - alle x Minuten' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_ReceiptShipping_Type_Periodically As Text
        Get
            ' This is separate from rad_ReceiptShipping_Type_Periodically. Each keeps its own
            ' value, even when both should read the same.
            Return _txt_ReceiptShipping_Type_Periodically
        End Get
        Set(value As Text)
            _txt_ReceiptShipping_Type_Periodically = value
        End Set
    End Property
    Private _txt_ReceiptShipping_Type_Periodically As Text

#End Region

#End Region

#Region "RDL-SFC"

#Region "Help-Invoicing-Program-Processing"
    ''' <summary>Hier geben Sie die Beschriftung der RadioButton für 'Rechnungsversand - Prozess - Ausgabe-Auswahl - alle Datensätze unabhängig nach Druckdatum' ein.</summary>
    <Category("Invoicing"), Description("Hier geben Sie die Beschriftung der RadioButton für 'Rechnungsversand - Prozess - Ausgabe-Auswahl - alle Datensätze unabhängig nach Druckdatum' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property rad_Invoicing_ReportSelection_InprintDateAll As Text
        Get
            ' The three print-date radio captions each have their own field. Nothing here enforces
            ' that they differ or that all three are set.
            Return _rad_Invoicing_ReportSelection_InprintDateAll
        End Get
        Set(value As Text)
            _rad_Invoicing_ReportSelection_InprintDateAll = value
        End Set
    End Property
    Private _rad_Invoicing_ReportSelection_InprintDateAll As Text

    ''' <summary>Hier geben Sie die Beschriftung der RadioButton für 'Rechnungsversand - Prozess - Ausgabe-Auswahl - alle Datensätze mit Druckdatum' ein.</summary>
    <Category("Invoicing"), Description("Hier geben Sie die Beschriftung der RadioButton für 'Rechnungsversand - Prozess - Ausgabe-Auswahl - alle Datensätze mit Druckdatum' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property rad_Invoicing_ReportSelection_WithInprintDate As Text
        Get
            Return _rad_Invoicing_ReportSelection_WithInprintDate
        End Get
        Set(value As Text)
            _rad_Invoicing_ReportSelection_WithInprintDate = value
        End Set
    End Property
    Private _rad_Invoicing_ReportSelection_WithInprintDate As Text

    ''' <summary>Hier geben Sie die Beschriftung der RadioButton für 'Rechnungsversand - Prozess - Ausgabe-Auswahl - alle Datensätze ohne Druckdatum' ein.</summary>
    <Category("Invoicing"), Description("Hier geben Sie die Beschriftung der RadioButton für 'Rechnungsversand - Prozess - Ausgabe-Auswahl - alle Datensätze ohne Druckdatum' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property rad_Invoicing_ReportSelection_WithoutInprintDate As Text
        Get
            Return _rad_Invoicing_ReportSelection_WithoutInprintDate
        End Get
        Set(value As Text)
            _rad_Invoicing_ReportSelection_WithoutInprintDate = value
        End Set
    End Property
    Private _rad_Invoicing_ReportSelection_WithoutInprintDate As Text

    ''' <summary>Hier geben Sie die Beschriftung der Checkbox für 'Rechnungsversand - Prozess - Ausgabe-Auswahl - nach Zeitraum' ein.</summary>
    <Category("Invoicing"), Description("Hier geben Sie die Beschriftung der Checkbox für 'Rechnungsversand - Prozess - Ausgabe-Auswahl - nach Zeitraum' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property chk_Invoicing_ReportSelection_Period As Text
        Get
            ' This checkbox caption is independent of the PeriodFrom and PeriodTo captions, and
            ' none of them is validated against the others.
            Return _chk_Invoicing_ReportSelection_Period
        End Get
        Set(value As Text)
            _chk_Invoicing_ReportSelection_Period = value
        End Set
    End Property
    Private _chk_Invoicing_ReportSelection_Period As Text

#End Region

#End Region

#Region "ReceiptShipping-Automatic"
#Region "RadioButton"
    ''' <summary>Hier geben Sie die Beschriftung der RadioButton für 'Belegversand - Automatik - Art - keine' ein.</summary>
    <Category("ReceiptShipping"), Description("Hier geben Sie die Beschriftung der RadioButton für 'Belegversand - Automatik - Art - keine' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property rad_ReceiptShipping_Type_None As Text
        Get
            ' The four shipping-type radio captions are separate values. The class does not tie
            ' them to an option list or an order.
            Return _rad_ReceiptShipping_Type_None
        End Get
        Set(value As Text)
            _rad_ReceiptShipping_Type_None = value
        End Set
    End Property
    Private _rad_ReceiptShipping_Type_None As Text

    ''' <summary>Hier geben Sie die Beschriftung der RadioButton für 'Belegversand - Automatik - Art - Nach Freigabe' ein.</summary>
    <Category("ReceiptShipping"), Description("Hier geben Sie die Beschriftung der RadioButton für 'Belegversand - Automatik - Art - Nach Freigabe' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property rad_ReceiptShipping_Type_AfterRelease As Text
        Get
            Return _rad_ReceiptShipping_Type_AfterRelease
        End Get
        Set(value As Text)
            _rad_ReceiptShipping_Type_AfterRelease = value
        End Set
    End Property
    Private _rad_ReceiptShipping_Type_AfterRelease As Text

    ''' <summary>Hier geben Sie die Beschriftung der RadioButton für 'Belegversand - Automatik - Art - Nach fester Uhrzeit' ein.</summary>
    <Category("ReceiptShipping"), Description("Hier geben Sie die Beschriftung der RadioButton für 'Belegversand - Automatik - Art - Nach fester Uhrzeit' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property rad_ReceiptShipping_Type_AfterAFixedTime As Text
        Get
            Return _rad_ReceiptShipping_Type_AfterAFixedTime
        End Get
        Set(value As Text)
            _rad_ReceiptShipping_Type_AfterAFixedTime = value
        End Set
    End Property
    Private _rad_ReceiptShipping_Type_AfterAFixedTime As Text

    ''' <summary>Hier geben Sie die Beschriftung der RadioButton für 'Belegversand - Automatik - Art - Periodisch' ein.</summary>
    <Category("ReceiptShipping"), Description("Hier geben Sie die Beschriftung der RadioButton für 'Belegversand - Automatik - Art - Periodisch' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property rad_ReceiptShipping_Type_Periodically As Text
        Get
            Return _rad_ReceiptShipping_Type_Periodically
        End Get
        Set(value As Text)
            _rad_ReceiptShipping_Type_Periodically = value
        End Set
    End Property
    Private _rad_ReceiptShipping_Type_Periodically As Text
#End Region
#End Region


    ''' <summary>
    ''' Hier geben Sie die Bezeichnung für 'Rechnungsversand - Prozess - Fehlende Informationen im Bereich der Mail-Einstellung' ein.
    ''' </summary>
    <Category("Invoicing"), Description("Hier geben Sie die Bezeichnung für 'Rechnungsversand - Prozess - Fehlende Informationen im Bereich der Mail-Einstellung' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property def_Invoicing_Info_FailedMailInfo As String
        Get
            ' String-typed properties also start as Nothing, not as an empty string, because the
            ' field has no initializer.
            Return _def_Invoicing_Info_FailedMailInfo
        End Get
        Set(value As String)
            ' The value is stored as given, with no trimming or check for Nothing or an empty
            ' string.
            _def_Invoicing_Info_FailedMailInfo = value
        End Set
    End Property
    Private _def_Invoicing_Info_FailedMailInfo As String

    ''' <summary>
    ''' Hier geben Sie die Bezeichnung für 'Gutschriftversand - Prozess - Fehlende Informationen im Bereich der Mail-Einstellung' ein.
    ''' </summary>
    <Category("Invoicing"), Description("Hier geben Sie die Bezeichnung für 'Gutschriftversand - Prozess - Fehlende Informationen im Bereich der Mail-Einstellung' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property def_Credit_Info_FailedMailInfo As String
        Get
            Return _def_Credit_Info_FailedMailInfo
        End Get
        Set(value As String)
            ' This is kept apart from def_Invoicing_Info_FailedMailInfo, so a credit text can
            ' differ from the invoice text.
            _def_Credit_Info_FailedMailInfo = value
        End Set
    End Property
    Private _def_Credit_Info_FailedMailInfo As String

#Region "Invoicing"
    ''' <summary>
    ''' Hier geben Sie die Info für 'Rechnungsversand - Prozess - Abgebrochen' ein.
    ''' </summary>
    <Category("Article"), Description("Hier geben Sie die Info für 'Rechnungsversand - Prozess - Abgebrochen' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property msg_Invoicing_Cancel As String
        Get
            Return _msg_Invoicing_Cancel
        End Get
        Set(value As String)
            _msg_Invoicing_Cancel = value
        End Set
    End Property
    Private _msg_Invoicing_Cancel As String

    ''' <summary>
    ''' Hier geben Sie die Frage für 'Rechnungsversand - Prozess - Prozesse noch nicht abgeschlossen' ein.
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <Category("Invoicing"), Description("Hier geben Sie die Frage für 'Rechnungsversand - Prozess - Prozesse noch nicht abgeschlossen' ein." & vbCrLf & "Platzhalter #return# - für Umbruch"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property msg_Invoicing_ProcessNotRady As String
        Get
            ' The #return# placeholder is returned exactly as stored. Replacing it with a line
            ' break is left to whoever displays the message.
            Return _msg_Invoicing_ProcessNotRady
        End Get
        Set(value As String)
            ' The setter does not translate #return# or real line breaks, so either form survives
            ' a round trip through this property.
            _msg_Invoicing_ProcessNotRady = value
        End Set
    End Property
    Private _msg_Invoicing_ProcessNotRady As String

#End Region

#Region "FAS_Import_DebitorAdjustment"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'FIBU - Import - Debitoren-Abgleich - Überschrift' ein.
    ''' </summary>
    <Category("FAS_Import_DebitorAdjustment"), Description("Hier geben Sie die Beschriftung des Labels für 'FIBU - Import - Debitoren-Abgleich - Überschrift' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_FAS_Import_DebitorAdjustment_Headline As Text
        Get
            Return _lbl_FAS_Import_DebitorAdjustment_Headline
        End Get
        Set(value As Text)
            _lbl_FAS_Import_DebitorAdjustment_Headline = value
        End Set
    End Property
    Private _lbl_FAS_Import_DebitorAdjustment_Headline As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'FIBU - Import - Debitoren-Abgleich - Debitor-Nummer' ein.
    ''' </summary>
    <Category("FAS_Import_DebitorAdjustment"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'FIBU - Import - Debitoren-Abgleich - Debitor-Nummer' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lsv_clm_FAS_Import_DebitorAdjustment_DebitorNumber As String
        Get
            ' Column header captions are plain String, unlike the Text-typed labels in this
            ' region.
            Return _lsv_clm_FAS_Import_DebitorAdjustment_DebitorNumber
        End Get
        Set(value As String)
            _lsv_clm_FAS_Import_DebitorAdjustment_DebitorNumber = value
        End Set
    End Property
    Private _lsv_clm_FAS_Import_DebitorAdjustment_DebitorNumber As String


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'FIBU - Import - Debitoren-Abgleich - Kunden-Matchcode' ein.
    ''' </summary>
    <Category("FAS_Import_DebitorAdjustment"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'FIBU - Import - Debitoren-Abgleich - Kunden-Matchcode' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lsv_clm_FAS_Import_DebitorAdjustment_CustomerMatchcode As String
        Get
            Return _lsv_clm_FAS_Import_DebitorAdjustment_CustomerMatchcode
        End Get
        Set(value As String)
            _lsv_clm_FAS_Import_DebitorAdjustment_CustomerMatchcode = value
        End Set
    End Property
    Private _lsv_clm_FAS_Import_DebitorAdjustment_CustomerMatchcode As String


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'FIBU - Import - Debitoren-Abgleich - Zugeordneter Kunde' ein.
    ''' </summary>
    <Category("FAS_Import_DebitorAdjustment"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'FIBU - Import - Debitoren-Abgleich - Zugeordneter Kunde' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lsv_clm_FAS_Import_DebitorAdjustment_CustomerAssigned As String
        Get
            Return _lsv_clm_FAS_Import_DebitorAdjustment_CustomerAssigned
        End Get
        Set(value As String)
            _lsv_clm_FAS_Import_DebitorAdjustment_CustomerAssigned = value
        End Set
    End Property
    Private _lsv_clm_FAS_Import_DebitorAdjustment_CustomerAssigned As String


    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Formular 'FIBU - Import - Debitoren-Abgleich' ein.
    ''' </summary>
    <Category("FAS_Import_DebitorAdjustment"), Description("Hier geben Sie die Beschriftung für das Formular 'FIBU - Import - Debitoren-Abgleich' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property frm_FAS_Import_DebitorAdjustment As String
        Get
            ' The form caption is a plain String, like the column headers above.
            Return _frm_FAS_Import_DebitorAdjustment
        End Get
        Set(value As String)
            _frm_FAS_Import_DebitorAdjustment = value
        End Set
    End Property
    Private _frm_FAS_Import_DebitorAdjustment As String

#End Region

#Region "Dunning"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Mahnlauf - Überschrift' ein.
    ''' </summary>
    <Category("Dunning"), Description("Hier geben Sie die Beschriftung des Labels für 'Mahnlauf - Überschrift' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Dunning_Headline As Text
        Get
            ' The dunning labels share one grid category, "Dunning", so in the grid they are
            ' ordered by name rather than by region.
            Return _lbl_Dunning_Headline
        End Get
        Set(value As Text)
            _lbl_Dunning_Headline = value
        End Set
    End Property
    Private _lbl_Dunning_Headline As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Mahnlauf - Prozess - Info' ein.
    ''' </summary>
    <Category("Dunning"), Description("Hier geben Sie die Beschriftung des Labels für 'Mahnlauf - Prozess - Info' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Dunning_Info As Text
        Get
            Return _lbl_Dunning_Info
        End Get
        Set(value As Text)
            _lbl_Dunning_Info = value
        End Set
    End Property
    Private _lbl_Dunning_Info As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Mahnlauf - Prozess - Letzte Ausführung' ein.
    ''' </summary>
    <Category("Dunning"), Description("Hier geben Sie die Beschriftung des Labels für 'Mahnlauf - Prozess - Letzte Ausführung' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Dunning_LastExecute As Text
        Get
            Return _lbl_Dunning_LastExecute
        End Get
        Set(value As Text)
            _lbl_Dunning_LastExecute = value
        End Set
    End Property
    Private _lbl_Dunning_LastExecute As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Mahnlauf - Versandart der Mahnungen' ein.
    ''' </summary>
    <Category("Dunning"), Description("Hier geben Sie die Beschriftung des Labels für 'Mahnlauf - Versandart der Mahnungen' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Dunning_DeliveryType As Text
        Get
            Return _lbl_Dunning_DeliveryType
        End Get
        Set(value As Text)
            _lbl_Dunning_DeliveryType = value
        End Set
    End Property
    Private _lbl_Dunning_DeliveryType As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Mahnlauf - Versand-Zeitraum' ein.
    ''' </summary>
    <Category("Dunning"), Description("Hier geben Sie die Beschriftung des Labels für 'Mahnlauf - Versand-Zeitraum' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Dunning_DeliveryTime As Text
        Get
            Return _lbl_Dunning_DeliveryTime
        End Get
        Set(value As Text)
            _lbl_Dunning_DeliveryTime = value
        End Set
    End Property
    Private _lbl_Dunning_DeliveryTime As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Mahnlauf - Weitere Auswahl' ein.
    ''' </summary>
    <Category("Dunning"), Description("Hier geben Sie die Beschriftung des Labels für 'Mahnlauf - Weitere Auswahl' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Dunning_MoreSelection As Text
        Get
            Return _lbl_Dunning_MoreSelection
        End Get
        Set(value As Text)
            _lbl_Dunning_MoreSelection = value
        End Set
    End Property
    Private _lbl_Dunning_MoreSelection As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Mahnlauf - Sortierung' ein.
    ''' </summary>
    <Category("Dunning"), Description("Hier geben Sie die Beschriftung des Labels für 'Mahnlauf - Sortierung' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Dunning_Sort As Text
        Get
            Return _lbl_Dunning_Sort
        End Get
        Set(value As Text)
            _lbl_Dunning_Sort = value
        End Set
    End Property
    Private _lbl_Dunning_Sort As Text

#Region "Dunning 1"
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Mahnlauf - Prozess - 1. Mahnung - Überschrift Prozess 1. Mahnlauf' ein.
    ''' </summary>
    <Category("Dunning"), Description("Hier geben Sie die Beschriftung des Labels für 'Mahnlauf - Prozess - 1. Mahnung - Überschrift Prozess 1. Mahnlauf' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Dunning_Dunning1_Headline As Text
        Get
            ' Each dunning stage has its own headline property. Adding a stage means adding
            ' properties here, since there is no indexed list.
            Return _lbl_Dunning_Dunning1_Headline
        End Get
        Set(value As Text)
            _lbl_Dunning_Dunning1_Headline = value
        End Set
    End Property
    Private _lbl_Dunning_Dunning1_Headline As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Mahnlauf - Prozess - 1. Mahnung - Frist Überschreitung (Tage)' ein.
    ''' </summary>
    <Category("Dunning"), Description("Hier geben Sie die Beschriftung des Labels für 'Mahnlauf - Prozess - 1. Mahnung - Frist Überschreitung (Tage)' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Dunning_Dunning1_TermExceededDays As Text
        Get
            Return _lbl_Dunning_Dunning1_TermExceededDays
        End Get
        Set(value As Text)
            _lbl_Dunning_Dunning1_TermExceededDays = value
        End Set
    End Property
    Private _lbl_Dunning_Dunning1_TermExceededDays As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Mahnlauf - Prozess - 1. Mahnung - Mahngebühr' ein.
    ''' </summary>
    <Category("Dunning"), Description("Hier geben Sie die Beschriftung des Labels für 'Mahnlauf - Prozess - 1. Mahnung - Mahngebühr' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Dunning_Dunning1_DunningCharge As Text
        Get
            Return _lbl_Dunning_Dunning1_DunningCharge
        End Get
        Set(value As Text)
            _lbl_Dunning_Dunning1_DunningCharge = value
        End Set
    End Property
    Private _lbl_Dunning_Dunning1_DunningCharge As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Mahnlauf - Prozess - 1. Mahnung - Offene Posten >=' ein.
    ''' </summary>
    <Category("Dunning"), Description("Hier geben Sie die Beschriftung des Labels für 'Mahnlauf - Prozess - 1. Mahnung - Offene Posten >=' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Dunning_Dunning1_VoucherAccountingGreaterLike As Text
        Get
            ' The ">=" belongs to the label text only. No comparison is made in this class.
            Return _lbl_Dunning_Dunning1_VoucherAccountingGreaterLike
        End Get
        Set(value As Text)
            _lbl_Dunning_Dunning1_VoucherAccountingGreaterLike = value
        End Set
    End Property
    Private _lbl_Dunning_Dunning1_VoucherAccountingGreaterLike As Text
#End Region

#Region "Dunning 2"
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Mahnlauf - Prozess - 2. Mahnung - Überschrift Prozess 2. Mahnlauf' ein.
    ''' </summary>
    <Category("Dunning"), Description("Hier geben Sie die Beschriftung des Labels für 'Mahnlauf - Prozess - 2. Mahnung - Überschrift Prozess 2. Mahnlauf' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Dunning_Dunning2_Headline As Text
        Get
            Return _lbl_Dunning_Dunning2_Headline
        End Get
        Set(value As Text)
            _lbl_Dunning_Dunning2_Headline = value
        End Set
    End Property
    Private _lbl_Dunning_Dunning2_Headline As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Mahnlauf - Prozess - 2. Mahnung - Frist Überschreitung (Tage)' ein.
    ''' </summary>
    <Category("Dunning"), Description("Hier geben Sie die Beschriftung des Labels für 'Mahnlauf - Prozess - 2. Mahnung - Frist Überschreitung (Tage)' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Dunning_Dunning2_TermExceededDays As Text
        Get
            Return _lbl_Dunning_Dunning2_TermExceededDays
        End Get
        Set(value As Text)
            _lbl_Dunning_Dunning2_TermExceededDays = value
        End Set
    End Property
    Private _lbl_Dunning_Dunning2_TermExceededDays As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Mahnlauf - Prozess - 2. Mahnung - Mahngebühr' ein.
    ''' </summary>
    <Category("Dunning"), Description("Hier geben Sie die Beschriftung des Labels für 'Mahnlauf - Prozess - 2. Mahnung - Mahngebühr' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Dunning_Dunning2_DunningCharge As Text
        Get
            Return _lbl_Dunning_Dunning2_DunningCharge
        End Get
        Set(value As Text)
            _lbl_Dunning_Dunning2_DunningCharge = value
        End Set
    End Property
    Private _lbl_Dunning_Dunning2_DunningCharge As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Mahnlauf - Prozess - 2. Mahnung - Offene Posten >=' ein.
    ''' </summary>
    <Category("Dunning"), Description("Hier geben Sie die Beschriftung des Labels für 'Mahnlauf - Prozess - 2. Mahnung - Offene Posten >=' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Dunning_Dunning2_VoucherAccountingGreaterLike As Text
        Get
            Return _lbl_Dunning_Dunning2_VoucherAccountingGreaterLike
        End Get
        Set(value As Text)
            _lbl_Dunning_Dunning2_VoucherAccountingGreaterLike = value
        End Set
    End Property
    Private _lbl_Dunning_Dunning2_VoucherAccountingGreaterLike As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Mahnlauf - Prozess - 2. Mahnung - Frist (Tage) zwischen Mahnung 1 und Mahnung 2' ein.
    ''' </summary>
    <Category("Dunning"), Description("Hier geben Sie die Beschriftung des Labels für 'Mahnlauf - Prozess - 2. Mahnung - Frist (Tage) zwischen Mahnung 1 und Mahnung 2' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Dunning_Dunning2_TermExceededDays1to2 As Text
        Get
            ' This is a separate label from lbl_Dunning_Dunning2_TermExceededDays. The two
            ' captions are edited and stored independently.
            Return _lbl_Dunning_Dunning2_TermExceededDays1to2
        End Get
        Set(value As Text)
            _lbl_Dunning_Dunning2_TermExceededDays1to2 = value
        End Set
    End Property
    Private _lbl_Dunning_Dunning2_TermExceededDays1to2 As Text
#End Region

#Region "Dunning 3"
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Mahnlauf - Prozess - 3. Mahnung - Überschrift Prozess 3. Mahnlauf' ein.
    ''' </summary>
    <Category("Dunning"), Description("Hier geben Sie die Beschriftung des Labels für 'Mahnlauf - Prozess - 3. Mahnung - Überschrift Prozess 3. Mahnlauf' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Dunning_Dunning3_Headline As Text
        Get
            Return _lbl_Dunning_Dunning3_Headline
        End Get
        Set(value As Text)
            _lbl_Dunning_Dunning3_Headline = value
        End Set
    End Property
    Private _lbl_Dunning_Dunning3_Headline As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Mahnlauf - Prozess - 3. Mahnung - Frist Überschreitung (Tage)' ein.
    ''' </summary>
    <Category("Dunning"), Description("Hier geben Sie die Beschriftung des Labels für 'Mahnlauf - Prozess - 3. Mahnung - Frist Überschreitung (Tage)' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Dunning_Dunning3_TermExceededDays As Text
        Get
            ' Stage 3 uses its own field. Values entered for stages 1 and 2 are not copied here.
            Return _lbl_Dunning_Dunning3_TermExceededDays
        End Get
        Set(value As Text)
            _lbl_Dunning_Dunning3_TermExceededDays = value
        End Set
    End Property
    Private _lbl_Dunning_Dunning3_TermExceededDays As Text
#End Region


#End Region

#End Region

End Class
