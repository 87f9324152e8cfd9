' Declares localizable caption and tooltip texts for workflow settings screens: cash document
' defaults, commercial-agency and billing defaults, document copies and file transfer.
' System.ComponentModel is imported so that each property can carry a Category, which a
' PropertyGrid uses to group it, and a Description, which it shows as help text when the property
' is selected. Plain captions are String pairs: the _1Normal suffix holds the label text and
' _3ToolTipNormal holds its tooltip. Richer captions use the Text type with Content serialization.
' Every property is Overridable, so a derived class can supply values for one language. None of
' them has an Implements clause, so they are reached through LanguageOptions, not through
' iLanguage_KanBan.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Workflow"
    '64. Phone System - VoIP - ErrorInformation
    <Category("Workflow"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Phone-Server - VoIP - Fehler-Ansage - Telefonnummer unvollständig' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_PhoneServer_VoIP_ErrorInformation_NotComplete As Text
#End Region
#Region "Workflow_Program"
    '01. DefaultGeneralSalesTax
#Region "General"
    '01. Label
    <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Workflow Programm - Voreinstellung Allgemein - Standard MwSt.-Satz' ein.")>
    Public Overridable Property Label_WorkflowProgramDefaultGeneralSalesTax_1Normal As String
    ''' <summary>
    ''' Tooltip for the default general sales tax rate label. It is linked to
    ''' Label_WorkflowProgramDefaultGeneralSalesTax_1Normal only by the shared name stem. Renaming
    ''' one half without the other breaks any code that finds the pair by that stem. As an
    ''' auto-property it stays Nothing until something assigns it.
    ''' </summary>
    <Category("Workflow_Program"), Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Workflow Programm - Voreinstellung Allgemein - Standard MwSt.-Satz' ein.")>
    Public Overridable Property Label_WorkflowProgramDefaultGeneralSalesTax_3ToolTipNormal As String
#End Region
    '02. BillingCash
#Region "Cash"
    '01. Label
    <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Art Kasse' ein.")>
    Public Overridable Property Label_WorkflowProgram_Billing_Cash_1Normal As String
    ''' <summary>
    ''' Tooltip partner of the caption for the cash document type. String properties use the default
    ''' designer visibility, so the designer writes the string value itself rather than members of
    ''' an object.
    ''' </summary>
    <Category("Workflow_Program"), Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Art Kasse' ein.")>
    Public Overridable Property Label_WorkflowProgram_Billing_Cash_3ToolTipNormal As String
#End Region
#Region "CashRetoure"
    '00. Headline
    <Category("PostCode_City"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Voreinstellung Kasse - Beleg Kasse-Retoure' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_WorkflowProgram_Billing_CashRetoure As Text
#End Region
    '03. Billing Cash Code
#Region "Code"
    '01. Label
    <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Kürzel Fakturation' ein.")>
    Public Overridable Property Label_WorkflowProgram_Billing_Cash_Code_1Normal As String
    ''' <summary>
    ''' Tooltip for the billing document abbreviation label. #Region names such as "Code" only fold
    ''' the editor view and add nothing to the compiled class. The property's identity is its name
    ''' alone.
    ''' </summary>
    <Category("Workflow_Program"), Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Kürzel Fakturation' ein.")>
    Public Overridable Property Label_WorkflowProgram_Billing_Cash_Code_3ToolTipNormal As String
#End Region
#Region "BillingCashNumberingStart"
    '01. Label
    <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Nummerierung bei Programmstart' ein.")>
    Public Overridable Property Label_WorkflowProgram_Billing_Cash_NumberingStart_1Normal As String
    ''' <summary>
    ''' Tooltip for the label of the document numbering applied at program start. It is paired with
    ''' the caption above through the identical NumberingStart stem.
    ''' </summary>
    <Category("Workflow_Program"), Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Nummerierung bei Programmstart' ein.")>
    Public Overridable Property Label_WorkflowProgram_Billing_Cash_NumberingStart_3ToolTipNormal As String
#End Region
#Region "BillingCashNumberingFollowingYear"
    '01. Label
    <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Nummerierung bei Jahreswechsel' ein.")>
    Public Overridable Property Label_WorkflowProgram_Billing_Cash_NumberingFollowingYear_1Normal As String
    ''' <summary>
    ''' Tooltip for the label of the document numbering applied at the change of year. It is kept in
    ''' the same two-part layout as the program-start numbering pair, so both settings read alike in
    ''' the property grid.
    ''' </summary>
    <Category("Workflow_Program"), Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Nummerierung bei Jahreswechsel' ein.")>
    Public Overridable Property Label_WorkflowProgram_Billing_Cash_NumberingFollowingYear_3ToolTipNormal As String
#End Region
#Region "SalesIdentifier"
    '01. Label
    <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Verkaufsart (Gewerblich (Netto) oder privat (Brutto)' ein.")>
    Public Overridable Property Label_WorkflowProgram_Billing_Cash_SalesIdentifier_1Normal As String
    ''' <summary>
    ''' Tooltip partner of the sales-type caption, which chooses between commercial sales at net
    ''' prices and private sales at gross prices. Only the property name ties it to its caption.
    ''' </summary>
    <Category("Workflow_Program"), Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Nummerierung bei Jahreswechsel' ein.")>
    Public Overridable Property Label_WorkflowProgram_Billing_Cash_SalesIdentifier_3ToolTipNormal As String
#End Region
#Region "Customer"
    '01. Label
    <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Kasse Standard Barverkauf-Kunde' ein.")>
    Public Overridable Property Label_WorkflowProgram_Billing_Cash_Customer_1Normal As String
    ''' <summary>
    ''' Tooltip for the label of the default customer used for cash sales on a cash document. The
    ''' Category value "Workflow_Program" places it in the same PropertyGrid group as the other cash
    ''' defaults.
    ''' </summary>
    <Category("Workflow_Program"), Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Kasse Standard Barverkauf-Kunde' ein.")>
    Public Overridable Property Label_WorkflowProgram_Billing_Cash_Customer_3ToolTipNormal As String
#End Region
#Region "PaymentPractice"
    '01. Label
    <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Kasse Standard Zahlung-Art' ein.")>
    Public Overridable Property Label_WorkflowProgram_Billing_Cash_PaymentPractice_1Normal As String
    ''' <summary>
    ''' Tooltip for the label of the default payment type on a cash document. It follows the same
    ''' _3ToolTipNormal convention, so lookups by suffix treat it like its neighbours.
    ''' </summary>
    <Category("Workflow_Program"), Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Kasse Standard Zahlung-Art' ein.")>
    Public Overridable Property Label_WorkflowProgram_Billing_Cash_PaymentPractice_3ToolTipNormal As String
#End Region
#Region "DeliveryCondition"
    '01. Label
    <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Kasse Standard Liefer-Art' ein.")>
    Public Overridable Property Label_WorkflowProgram_Billing_Cash_DeliveryCondition_1Normal As String
    ''' <summary>
    ''' Tooltip for the label of the default delivery condition on a cash document. Its caption
    ''' partner is the DeliveryCondition_1Normal property directly above.
    ''' </summary>
    <Category("Workflow_Program"), Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Kasse Standard Liefer-Art' ein.")>
    Public Overridable Property Label_WorkflowProgram_Billing_Cash_DeliveryCondition_3ToolTipNormal As String
#End Region
#Region "Dispatch"
    '01. Label
    <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Kasse Standard Versand-Art' ein.")>
    Public Overridable Property Label_WorkflowProgram_Billing_Cash_Dispatch_1Normal As String
    ''' <summary>
    ''' Tooltip for the label of the default dispatch type on a cash document. Both halves of the
    ''' pair are independent auto-properties with no shared backing field.
    ''' </summary>
    <Category("Workflow_Program"), Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Kasse Standard Versand-Art' ein.")>
    Public Overridable Property Label_WorkflowProgram_Billing_Cash_Dispatch_3ToolTipNormal As String
#End Region
#Region "DocumentNote"
    '01. Label
    <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Kasse Standard Beleg-Merkmal' ein.")>
    Public Overridable Property Label_WorkflowProgram_Billing_Cash_DocumentNote_1Normal As String
    ''' <summary>
    ''' Tooltip for the label of the default document feature on a cash document. Overriding only
    ''' one half of the pair in a derived class leaves the other half at whatever the base class
    ''' holds.
    ''' </summary>
    <Category("Workflow_Program"), Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Kasse Standard Beleg-Merkmal' ein.")>
    Public Overridable Property Label_WorkflowProgram_Billing_Cash_DocumentNote_3ToolTipNormal As String
#End Region
#Region "DisplayTextRetirement"
    '01. Label
    <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Kasse - Display-Text im Ruhestand' ein.")>
    Public Overridable Property Label_WorkflowProgram_Billing_Cash_DisplayTextRetirement_1Normal As String
    ''' <summary>
    ''' Tooltip for the label of the customer display text shown while the cash register is idle.
    ''' Its caption partner carries the same DisplayTextRetirement stem.
    ''' </summary>
    <Category("Workflow_Program"), Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Kasse - Display-Text im Ruhestand' ein.")>
    Public Overridable Property Label_WorkflowProgram_Billing_Cash_DisplayTextRetirement_3ToolTipNormal As String
#End Region
#Region "DisplayTextEnd"
    '01. Label
    <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Kasse - Display-Text nach Abschluss' ein.")>
    Public Overridable Property Label_WorkflowProgram_Billing_Cash_DisplayTextEnd_1Normal As String
    ''' <summary>
    ''' Tooltip for the label of the display text shown after a sale is completed. It closes the run
    ''' of String pairs; the properties that follow use the Text type instead.
    ''' </summary>
    <Category("Workflow_Program"), Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Kasse - Display-Text nach Abschluss' ein.")>
    Public Overridable Property Label_WorkflowProgram_Billing_Cash_DisplayTextEnd_3ToolTipNormal As String
#End Region
#Region "DoubleControl"
#Region "Headline"
    '00. Headline
    <Category("Workflow_Program"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Handelsvertretung-Voreinstellung - Doppel-Kontrolle - Headline' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultCommercialAgencyInlay_DoubleControlHeadline As Text
#End Region
#Region "ProcessNumber"
    ''' <summary>
    ''' Caption for the process number within the double-control group.
    ''' DesignerSerializationVisibility.Content makes the designer emit code that sets members of
    ''' the existing Text object rather than assigning a new one. The property therefore has to hold
    ''' an instance before that generated code runs.
    ''' </summary>
    <Category("Workflow_Program"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Handelsvertretung-Voreinstellung - Doppel-Kontrolle - Vorgangs-Nummer' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultCommercialAgencyInlay_DoubleControlProcessNumber As Text
#End Region
#Region "DocumentNumberCustomer"
    ''' <summary>
    ''' Caption for the customer's own document number, checked as the second value of the
    ''' double-control pair. It shares the Content serialization rule of the caption above.
    ''' </summary>
    <Category("Workflow_Program"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Handelsvertretung-Voreinstellung - Doppel-Kontrolle - Beleg-Nummer des Kunden' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultCommercialAgencyInlay_DoubleControlDocumentNumberCustomer As Text
#End Region
#End Region
#Region "DocumentNumber No. ProcessNumber"
#Region "Headline"
    '00. Headline
    <Category("Workflow_Program"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Handelsvertretung-Voreinstellung - Voreinstellung der Vogangsnummer bei Neueingabe - Headline' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultCommercialAgencyInlay_DocumentNumberToProcessNumber As Text
#End Region
#Region "New"
    ''' <summary>
    ''' Caption for the option that presets a new entry's process number to the current document
    ''' number. It is one of two alternatives under the preceding headline.
    ''' </summary>
    <Category("Workflow_Program"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Handelsvertretung-Voreinstellung - Voreinstellung der Vogangsnummer bei Neueingabe = akt. Beleg-Nr.' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultCommercialAgencyInlay_DocumentNumber_NewToProcessNumber_New As Text
#End Region
#Region "Link"
    ''' <summary>
    ''' Caption for the second alternative: when a document is taken over, the process number
    ''' becomes the number of the taken-over document.
    ''' </summary>
    <Category("Workflow_Program"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Handelsvertretung-Voreinstellung - Voreinstellung der Vogangsnummer bei Neueingabe = Beleg-Nr. des Übernommenen Beleg bei Übernahme' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultCommercialAgencyInlay_DocumentNumber_LinkToProcessNumber_Link As Text
#End Region
#End Region
#Region "Rabattberechnung"
#Region "Allowance Calculation before Lot"
    ''' <summary>
    ''' Caption for discount calculation before quantity calculation in the commercial-agency
    ''' defaults. Two regions carry the title "Rabattberechnung", which compiles fine because region
    ''' titles need not be unique. Only the property names must differ.
    ''' </summary>
    <Category("Workflow_Program"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Handelsvertretung-Voreinstellung - Rabattberechnung - Rabattberechnung vor Mengenberechnung' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultCommercialAgencyInlay_AllowanceCalculationBeforeLot As Text
#End Region
#End Region
#Region "Rabattberechnung"
#Region "Allowance Calculation before Lot"
    ''' <summary>
    ''' Billing counterpart of the caption above. It has a separate property so that each defaults
    ''' screen can word its own label independently.
    ''' </summary>
    <Category("Workflow_Program"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Fakturation-Voreinstellung - Rabattberechnung - Rabattberechnung vor Mengenberechnung' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultBillingInlay_AllowanceCalculationBeforeLot As Text
#End Region
#End Region
#Region "Document Display Name Type"
    ''' <summary>
    ''' Caption for the setting that chooses the display name of PDF document copies in the billing
    ''' defaults.
    ''' </summary>
    <Category("Workflow_Program"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Fakturation-Voreinstellung - PDF-Name (Kopie)' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DocumentDisplayNameType As Text
#End Region
#Region "DeleteDocumentCopy"
    ''' <summary>
    ''' Caption for the setting that controls how stored document copies in PDF, XML and EDI formats
    ''' are deleted.
    ''' </summary>
    <Category("Workflow_Program"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Fakturation-Voreinstellung - Einstellung für das Löschen von Belegkopien (PDF, XML, EDI)' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DeleteDocumentCopy As Text
#End Region
#Region "Document - FileTransfer"
#Region "Headline"
    '00. Sub-Headline
    <Category("Workflow_Program"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Fakturation-Voreinstellung - Dateitransfer - Überschrift' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Document_FileTransfer_Headline As Text
#End Region
#Region "FileTransfer"
    ''' <summary>
    ''' Caption for the file-transfer options, placed beneath the file-transfer sub-headline
    ''' declared just before it.
    ''' </summary>
    <Category("Workflow_Program"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Fakturation-Voreinstellung - Dateitransfer - Optionen' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Document_FileTransfer As Text
#End Region
#End Region


#Region "DefaultCommercialAgencyInlay_TakeOverOiD"
#Region "Headline"
    '00. Headline
    <Category("Workflow_Program"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Handelsvertretung-Voreinstellung - Beleg-Übernahme - Headline' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultCommercialAgencyInlay_TakeOverOiDHeadline As Text
#End Region
#Region "OnlyAviable"
    ''' <summary>
    ''' Caption for the document takeover option that copies only deliverable order items into a
    ''' delivery note. It belongs under the takeover headline above.
    ''' </summary>
    <Category("Workflow_Program"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Handelsvertretung-Voreinstellung - Beleg-Übernahme - Nur lieferbare Auftragspositionen in Lieferschein übernehmen' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultCommercialAgencyInlay_TakeOverOiDOnlyAviable As Text
#End Region
#End Region
#Region "DefaultCommercialAgencyInlay_SaveOnlyWithLot"
#Region "WithLot"
    ''' <summary>
    ''' Caption for the setting that stops document items with quantity 0 from being saved.
    ''' </summary>
    <Category("Workflow_Program"),
     Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Handelsvertretung-Voreinstellung - Beleg-Position Speicherung - Positionen mit Menge 0 nicht speichern bei' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_DefaultCommercialAgencyInlay_SaveOnlyWithLot As Text
#End Region
#End Region
#End Region

End Class
