' Declares localizable captions for workflow settings screens on the partial LanguageOptions
' class, one auto-implemented Overridable property of type Text per label or text field. The
' Category attribute sorts each property into the Workflow_Program, Workflow_User or Workflow
' group of a property grid, and the Description attribute supplies the German help line shown for
' it there. DesignerSerializationVisibility.Content on every property makes the designer serialize
' the members of the Text object rather than replacing the reference. No logic runs here, so every
' property stays Nothing until something assigns it.
Imports System.ComponentModel



Partial Public Class LanguageOptions
  Implements iLanguage_KanBan

#Region "Workflow..."
''' <summary>
''' Starts the commercial agency trio of "do not save positions with quantity 0" captions, one each
''' for delivery note, bill and credit. A separate billing-defaults trio of the same shape follows
''' further down, and the two trios share no storage, so a caption set on one is not seen by the
''' other.
''' </summary>
<Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Handelsvertretung-Voreinstellung - Beleg-Position Speicherung - Positionen mit Menge 0 nicht speichern bei Lieferschein' ein.")>
<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
Public Overridable Property lbl_Workflow_Program_DefaultCommercialAgencyInlay_SaveOnlyWithLot_Delivery As Text

''' <summary>
''' Bill caption of the commercial agency trio; only the suffix tells it apart from the Delivery and
''' Credit entries beside it.
''' </summary>
<Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Handelsvertretung-Voreinstellung - Beleg-Position Speicherung - Positionen mit Menge 0 nicht speichern bei Rechnung' ein.")>
<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
Public Overridable Property lbl_Workflow_Program_DefaultCommercialAgencyInlay_SaveOnlyWithLot_Bill As Text

''' <summary>
''' Credit caption closing the commercial agency trio; like the other two it is Nothing until
''' assigned, so each of the three needs its own value.
''' </summary>
<Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Handelsvertretung-Voreinstellung - Beleg-Position Speicherung - Positionen mit Menge 0 nicht speichern bei Gutschrift' ein.")>
<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
Public Overridable Property lbl_Workflow_Program_DefaultCommercialAgencyInlay_SaveOnlyWithLot_Credit As Text

'Faktura
<Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Faktura-Voreinstellung - Doppel-Kontrolle - Headline' ein.")>
<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
Public Overridable Property lbl_Workflow_Program_DefaultBillingInlay_DoubleControlHeadline As Text

''' <summary>
''' Overridable lets a subclass for another language supply its own getter and setter; because the
''' property is auto-implemented, an override that does not call MyBase keeps its value apart from
''' the base backing field.
''' </summary>
<Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Faktura-Voreinstellung - Doppel-Kontrolle - Vorgangs-Nummer' ein.")>
<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
Public Overridable Property lbl_Workflow_Program_DefaultBillingInlay_DoubleControlProcessNumber As Text

''' <summary>
''' Second entry under the double-control headline, covering the customer's document number next to
''' the process number caption.
''' </summary>
<Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Faktura-Voreinstellung - Doppel-Kontrolle - Beleg-Nummer des Kunden' ein.")>
<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
Public Overridable Property lbl_Workflow_Program_DefaultBillingInlay_DoubleControlDocumentNumberCustomer As Text

''' <summary>
''' Headline for presetting the process number on new entry; the property after it carries the
''' choice text that sits under this heading.
''' </summary>
<Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Faktura-Voreinstellung - Voreinstellung der Vogangsnummer bei Neueingabe - Headline' ein.")>
<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
Public Overridable Property lbl_Workflow_Program_DefaultBillingInlay_DocumentNumberToProcessNumber As Text

''' <summary>
''' Caption for the option that takes the current document number as the new process number, read
''' together with the headline property just before it.
''' </summary>
<Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Faktura-Voreinstellung - Voreinstellung der Vogangsnummer bei Neueingabe = akt. Beleg-Nr.' ein.")>
<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
Public Overridable Property lbl_Workflow_Program_DefaultBillingInlay_DocumentNumber_NewToProcessNumber_New As Text

''' <summary>
''' Its description drops the billing prefix, so this headline for process number presetting on
''' document takeover is shared wording rather than one tied to the billing defaults alone.
''' </summary>
<Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Voreinstellung - Voreinstellung der Vogangsnummer bei Beleg-Übernahme - Headline' ein.")>
<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
Public Overridable Property lbl_Workflow_Program_DefaultInlay_ProcessNumberLink_Headline As Text

''' <summary>
''' Headline of the document takeover section; the property after it holds the single option caption
''' shown under it.
''' </summary>
<Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Faktura-Voreinstellung - Beleg-Übernahme - Headline' ein.")>
<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
Public Overridable Property lbl_Workflow_Program_DefaultBillingInlay_TakeOverOiDHeadline As Text

''' <summary>
''' Option caption for taking over only deliverable order positions into a delivery note.
''' </summary>
<Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Faktura-Voreinstellung - Beleg-Übernahme - Nur lieferbare Auftragspositionen in Lieferschein übernehmen' ein.")>
<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
Public Overridable Property lbl_Workflow_Program_DefaultBillingInlay_TakeOverOiDOnlyAviable As Text

''' <summary>
''' Its description ends with "bei", so this caption is the lead-in that the following Delivery,
''' Bill and Credit captions complete; changing its wording can change how the three read.
''' </summary>
<Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Faktura-Voreinstellung - Beleg-Position Speicherung - Positionen mit Menge 0 nicht speichern bei' ein.")>
<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
Public Overridable Property lbl_Workflow_Program_DefaultBillingInlay_SaveOnlyWithLot As Text

''' <summary>
''' Delivery caption of the billing trio, the counterpart of the commercial agency Delivery property
''' declared near the top.
''' </summary>
<Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Faktura-Voreinstellung - Beleg-Position Speicherung - Positionen mit Menge 0 nicht speichern bei Lieferschein' ein.")>
<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
Public Overridable Property lbl_Workflow_Program_DefaultBillingInlay_SaveOnlyWithLot_Delivery As Text

''' <summary>
''' Bill caption of the billing trio; kept as its own property so one language can word it
''' differently from the agency version.
''' </summary>
<Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Faktura-Voreinstellung - Beleg-Position Speicherung - Positionen mit Menge 0 nicht speichern bei Rechnung' ein.")>
<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
Public Overridable Property lbl_Workflow_Program_DefaultBillingInlay_SaveOnlyWithLot_Bill As Text

''' <summary>
''' Credit caption closing the billing trio of zero-quantity captions.
''' </summary>
<Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Faktura-Voreinstellung - Beleg-Position Speicherung - Positionen mit Menge 0 nicht speichern bei Gutschrift' ein.")>
<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
Public Overridable Property lbl_Workflow_Program_DefaultBillingInlay_SaveOnlyWithLot_Credit As Text

''' <summary>
''' Headline of the order proposal section, paired with the caption that follows it.
''' </summary>
<Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Faktura-Voreinstellung - Bestell-Vorschlag - Headline' ein.")>
<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
Public Overridable Property lbl_Workflow_Program_DefaultBillingInlay_OrderProposalHeadline As Text

''' <summary>
''' Caption introducing how the order proposal is to be created.
''' </summary>
<Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Faktura-Voreinstellung - Bestell-Vorschlag - Erstellen wie folgt' ein.")>
<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
Public Overridable Property lbl_Workflow_Program_DefaultBillingInlay_OrderProposal As Text

'Mahnwesen
<Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Faktura-Voreinstellung - Mahnbasis - Belegdatum oder Erstellungsdatum' en' ein.")>
<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
Public Overridable Property lbl_Workflow_Program_DefaultBillingInlay_DunningBasis As Text

''' <summary>
''' Heading for dunning costs; the properties numbered 1 to 3 after it hold the captions for the
''' first, second and third reminder, matching the numbers in their descriptions.
''' </summary>
<Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Faktura-Voreinstellung - Mahnkosten' ein.")>
<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
Public Overridable Property lbl_Workflow_Program_DefaultBillingInlay_DunningCost As Text

''' <summary>
''' First reminder cost caption; the numeric suffix is the only link to its reminder level.
''' </summary>
<Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Faktura-Voreinstellung - Mahnkosten - 1. Mahnung' ein.")>
<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
Public Overridable Property lbl_Workflow_Program_DefaultBillingInlay_DunningCost1 As Text

''' <summary>
''' Second reminder cost caption.
''' </summary>
<Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Faktura-Voreinstellung - Mahnkosten - 2. Mahnung' ein.")>
<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
Public Overridable Property lbl_Workflow_Program_DefaultBillingInlay_DunningCost2 As Text

''' <summary>
''' Third reminder cost caption, ending the dunning group.
''' </summary>
<Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Faktura-Voreinstellung - Mahnkosten - 3. Mahnung' ein.")>
<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
Public Overridable Property lbl_Workflow_Program_DefaultBillingInlay_DunningCost3 As Text

''' <summary>
''' Category changes to Workflow_User here, so this property and the mail properties after it appear
''' in a different grid group even where their names contain Workflow_Program.
''' </summary>
<Category("Workflow_User"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Report - Standard-Liste - KEINE Mail-Druckvorlage' ein.")>
<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
Public Overridable Property lblWorkflow_ReportSelection_Report_None As Text

'Mailversand
<Category("Workflow_User"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Automatischer Mailversand - VertragsDaten - Überschrift' ein.")>
<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
Public Overridable Property lbl_Workflow_Program_AutoMail_MainAgreement_Headline As Text

''' <summary>
''' Caption for the receiver of automatic contract mails, grouped under the contract data headline
''' declared just before it.
''' </summary>
<Category("Workflow_User"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Automatischer Mailversand - VertragsDaten - Empfänger' ein.")>
<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
Public Overridable Property lbl_Workflow_Program_AutoMail_MainAgreement_Receiver As Text

''' <summary>
''' Headline for the incoming contract part of the automatic contract mail settings.
''' </summary>
<Category("Workflow_User"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Automatischer Mailversand - VertragsDaten - Vertragseingang - Überschrift' ein.")>
<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
Public Overridable Property lbl_Workflow_Program_AutoMail_MainAgreement_IncomingAgreement_Headline As Text

''' <summary>
''' Headline for the contract confirmation part, the second of the two contract mail sub-sections.
''' </summary>
<Category("Workflow_User"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Automatischer Mailversand - VertragsDaten - Vertragsbestätigung - Überschrift' ein.")>
<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
Public Overridable Property lbl_Workflow_Program_AutoMail_MainAgreement_AgreementConfirmation_Headline As Text

''' <summary>
''' Caption for turning automatic mail sending on; the template and report template captions that
''' follow belong to the same settings block.
''' </summary>
<Category("Workflow_User"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Automatischer Mailversand' ein.")>
<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
Public Overridable Property lbl_Workflow_Program_AutoMail_Send As Text

''' <summary>
''' Caption for choosing the mail template used by automatic sending.
''' </summary>
<Category("Workflow_User"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Automatischer Mailversand - Mailvorlage' ein.")>
<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
Public Overridable Property lbl_Workflow_Program_AutoMail_MailTemplate As Text

''' <summary>
''' Caption for choosing the report template whose output is attached to the automatic mail.
''' </summary>
<Category("Workflow_User"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Automatischer Mailversand - Reportvorlage für den Anhang' ein.")>
<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
Public Overridable Property lbl_Workflow_Program_AutoMail_MailReportTemplate As Text


''' <summary>
''' Category is plain Workflow here, a third grid group apart from Workflow_Program and
''' Workflow_User.
''' </summary>
<Category("Workflow"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Mail - Status - aktiv' ein.")>
<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
Public Overridable Property lbl_Workflow_Status_Mail_IsSend As Text

''' <summary>
''' Counterpart caption to IsSend for the other mail status; both are separate properties, so each
''' needs its own assigned value.
''' </summary>
<Category("Workflow"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Mail - Status - aktiv' ein.")>
<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
Public Overridable Property lbl_Workflow_Status_Mail_IsNotSend As Text

''' <summary>
''' Caption for link options; its description names both billing and commercial agency defaults, so
''' one caption serves both.
''' </summary>
<Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Fakturation/Handelsvertretung -Voreinstellung - Verlinkungsoption' ein.")>
<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
Public Overridable Property lbl_Workflow_Program_DefaultInlay_LinkOptions As Text

''' <summary>
''' The txt_ prefix and "Textfeld" in the description mark a text field caption rather than a label,
''' though the attributes are identical to the lbl_ properties.
''' </summary>
<Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Kasse - Standard-Beleg (BON) für Kasse' ein.")>
<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
Public Overridable Property txt_Workflow_Program_Cash_ReportSelectionDocument As Text

''' <summary>
''' Text field caption for the cash register's default report, the partner of the default receipt
''' document caption before it.
''' </summary>
<Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Kasse - Standard-Liste (Abschlag) für Kasse' ein.")>
<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
Public Overridable Property txt_Workflow_Program_Cash_ReportSelectionReport As Text

''' <summary>
''' Holds the caption text for the currency decimal places field, not the digit count itself, since
''' the property type is Text.
''' </summary>
<Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Anzeige Währung (Nachkommastellen)' ein.")>
<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
Public Overridable Property txt_Workflow_Program_NumDigitsAfterDecimalForCurrency As Text

''' <summary>
''' Caption for the decimal places used when showing provisions; like the currency one it holds no
''' numeric setting.
''' </summary>
<Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Anzeige Provision (Nachkommastellen)' ein.")>
<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
Public Overridable Property txt_Workflow_Program_NumDigitsAfterDecimalForProvisions As Text

''' <summary>
''' Caption for the decimal places used when showing allowances.
''' </summary>
<Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Anzeige Rabatt (Nachkommastellen)' ein.")>
<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
Public Overridable Property txt_Workflow_Program_NumDigitsAfterDecimalForAllowance As Text

''' <summary>
''' Caption for the decimal places used when showing additions, the last of the four decimal places
''' captions.
''' </summary>
<Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Anzeige Zuschlag (Nachkommastellen)' ein.")>
<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
Public Overridable Property txt_Workflow_Program_NumDigitsAfterDecimalForAddition As Text
#End Region

End Class
