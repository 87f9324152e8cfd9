' Holds the caption and tooltip strings for the radio buttons and check boxes of the workflow
' settings screens. Each one is an auto-implemented Overridable property, so a derived class can
' supply its own text per property. Category and Description from System.ComponentModel control
' how a PropertyGrid groups each entry and what help text it shows for it. The String properties
' come in pairs: a name ending in _1Normal holds the caption and the matching name ending in
' _3ToolTipNormal holds its tooltip. The properties typed as Text also carry
' DesignerSerializationVisibility.Content, so the designer serializes the object's contents rather
' than a reference to it.
Imports System.ComponentModel
Imports CSDatabase
Imports CSDatabase.DatabaseAccess

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

    ''' <summary>
    ''' Caption for the radio buttons of the "cost allocation 10, calculate amount" area. The
    ''' property is grouped under "Workflow_Program", not under
    ''' "WorkflowProgramBillingCostAllocation" like the per-allocation check boxes near the end of
    ''' this class, so a PropertyGrid shows it in a different section. As an auto-implemented
    ''' String, it stays Nothing until something assigns it, so callers must handle a missing
    ''' caption.
    ''' </summary>
    <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - Umlage 10 Betrag berechnen' an.")>
    Public Overridable Property RadioButton_WorkflowProgramBillingCostAllocationSum10_1Normal As String

    ''' <summary>
    ''' Tooltip counterpart of the caption above. The shared stem
    ''' WorkflowProgramBillingCostAllocationSum10 and the _3ToolTipNormal suffix tie the two
    ''' together, so renaming one without the other splits the pair. It has no
    ''' DesignerSerializationVisibility attribute, so the designer falls back to the default Visible
    ''' setting and serializes the string value directly.
    ''' </summary>
    <Category("Workflow_Program"), Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - Umlage 10 Betrag berechnen' an.")>
    Public Overridable Property RadioButton_WorkflowProgramBillingCostAllocationSum10_3ToolTipNormal As String

    ''' <summary>
    ''' Caption for the "commercial (net)" option of the cash register sales-type radio group. It
    ''' forms one radio group with the Consumer property below, which is the gross option, so both
    ''' captions must be filled for the group to read correctly. Its category string,
    ''' "Workflow_Program", must match the other entries in that group character for character, or a
    ''' PropertyGrid lists it separately.
    ''' </summary>
    <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Programm-Workflow - Kasse - Verkaufsart - gewerblich (Netto)' an.")>
    Public Overridable Property RadioButton_WorkflowProgram_Billing_Cash_SalesIdentifier_Trader_1Normal As String

    ''' <summary>
    ''' Tooltip for the commercial (net) sales-type option. It pairs with the caption above through
    ''' the common stem SalesIdentifier_Trader and the _3ToolTipNormal suffix. Like every String
    ''' property here it defaults to Nothing, so a tooltip left unset stays Nothing until it is
    ''' assigned.
    ''' </summary>
    <Category("Workflow_Program"), Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Programm-Workflow - Kasse - Verkaufsart - gewerblich (Netto)' an.")>
    Public Overridable Property RadioButton_WorkflowProgram_Billing_Cash_SalesIdentifier_Trader_3ToolTipNormal As String

    ''' <summary>
    ''' Caption for the "private (gross)" option of the same cash register sales-type group as the
    ''' Trader pair. Together the two Consumer and Trader properties make up the net/gross choice;
    ''' changing the wording of one usually means checking that the other still reads as its
    ''' alternative.
    ''' </summary>
    <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Programm-Workflow - Kasse - Verkaufsart - privat (Brutto)' an.")>
    Public Overridable Property RadioButton_WorkflowProgram_Billing_Cash_SalesIdentifier_Consumer_1Normal As String

    ''' <summary>
    ''' Tooltip for the private (gross) sales-type option, paired with the caption above. Its
    ''' Description text matches the caption's except for the word ToolTip, which is how the two
    ''' entries can be told apart in the PropertyGrid's description pane.
    ''' </summary>
    <Category("Workflow_Program"), Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Programm-Workflow - Kasse - Verkaufsart - privat (Brutto)' an.")>
    Public Overridable Property RadioButton_WorkflowProgram_Billing_Cash_SalesIdentifier_Consumer_3ToolTipNormal As String

    ''' <summary>
    ''' Text für Faktura-Voreinstellung - Mahnung - Mahnbasis - Belegdatum 
    ''' </summary>
    <Category("Workflow_Program"),
     Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - Faktura-Voreinstellung - Mahnung - Mahnbasis - Belegdatum' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_DefaultBillingInlay_DunningBasis_DocumentDate As Text

    ''' <summary>
    ''' Text für Faktura-Voreinstellung - Mahnung - Mahnbasis - Erstellungsdatum 
    ''' </summary>
    <Category("Workflow_Program"),
     Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - Faktura-Voreinstellung - Mahnung - Mahnbasis - Erstellungsdatum' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_DefaultBillingInlay_DunningBasis_CreationDate As Text

    ''' <summary>
    ''' Text für die RadioButton der 'Workflow - Voreinstellung - Mail - Anzeigename Empfänger - Matchcode' 
    ''' </summary>
    <Category("Workflow"),
     Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow - Voreinstellung - Mail - Anzeigename Empfänger - Matchcode' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Mail_DisplayNameRecipient_Matchcode As Text

    ''' <summary>
    ''' Text für die RadioButton der 'Workflow - Voreinstellung - Mail - Anzeigename Empfänger - Firmenbezeichnung 1 (Nachname)' 
    ''' </summary>
    <Category("Workflow"),
     Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow - Voreinstellung - Mail - Anzeigename Empfänger - Firmenbezeichnung 1 (Nachname)' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Mail_DisplayNameRecipient_Customer1 As Text

    ''' <summary>
    ''' Text für die RadioButton der 'Workflow - Voreinstellung - Mail - Anzeigename Empfänger - Firmenbezeichnung 2' 
    ''' </summary>
    <Category("Workflow"),
     Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow - Voreinstellung - Mail - Anzeigename Empfänger - Firmenbezeichnung 2' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Mail_DisplayNameRecipient_Customer2 As Text

    ''' <summary>
    ''' Text für die RadioButton der 'Workflow - Voreinstellung - Mail - Anzeigename Empfänger -  Firmenbezeichnung 3' 
    ''' </summary>
    <Category("Workflow"),
     Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow - Voreinstellung - Mail - Anzeigename Empfänger -  Firmenbezeichnung 3' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Mail_DisplayNameRecipient_Customer3 As Text

    ''' <summary>
    ''' Text für die RadioButton der 'Workflow - Voreinstellung - Mail - Rubrik Empfänger -  Ansprechpartner (Standard)' 
    ''' </summary>
    <Category("Workflow"),
     Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow - Voreinstellung - Mail - Rubrik Empfänger -  Ansprechpartner (Standard)' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_AutoMail_Receiver_ContactPerson_Standard As Text

    ''' <summary>
    ''' Text für die RadioButton der 'Workflow - Voreinstellung - PDF-Benennung'
    ''' </summary>
    <Category("Workflow"),
     Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow - Voreinstellung - PDF-Benennung - Belegnummer)' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_DisplayNameType_DocumentKeyShow As Text

    ''' <summary>
    ''' Text für die RadioButton der 'Workflow - Voreinstellung - PDF-Benennung'
    ''' </summary>
    <Category("Workflow"),
     Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow - Voreinstellung - PDF-Benennung - Freie Belegnummer)' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_DisplayNameType_DocumentNumberFree As Text

    ''' <summary>
    ''' Text für die RadioButton der 'Workflow - Voreinstellung - Einstellung für das Löschen von Belegkopien (PDF, XML, EDI)'
    ''' </summary>
    <Category("Workflow"),
     Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow - Voreinstellung - Einstellung für das Löschen von Belegkopien (PDF, XML, EDI) - bei Belegänderung nie)' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_DeleteDocumentCopy_AfterEditNever As Text

    ''' <summary>
    ''' Text für die RadioButton der 'Workflow - Voreinstellung - Einstellung für das Löschen von Belegkopien (PDF, XML, EDI)'
    ''' </summary>
    <Category("Workflow"),
     Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow - Voreinstellung - Einstellung für das Löschen von Belegkopien (PDF, XML, EDI) - bei Belegänderung immer)' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_DeleteDocumentCopy_AfterEditAlways As Text

    ''' <summary>
    ''' Text für die RadioButton der 'Workflow - Voreinstellung - Einstellung für das Löschen von Belegkopien (PDF, XML, EDI)'
    ''' </summary>
    <Category("Workflow"),
     Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow - Voreinstellung - Einstellung für das Löschen von Belegkopien (PDF, XML, EDI) - bei Belegänderung nach Abfrage)' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_DeleteDocumentCopy_AfterEditAfterQuery As Text

    ''' <summary>
    ''' Text für die RadioButton der 'Workflow - Fakturation-Voreinstellung - Dateitransfer - Keine Übernahme)'
    ''' </summary>
    <Category("Workflow"),
     Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow - Fakturation-Voreinstellung - Dateitransfer - Keine Übernahme)' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_Document_FileTransfer_None As Text

    ''' <summary>
    ''' Text für die RadioButton der 'Workflow - Fakturation-Voreinstellung - Dateitransfer - Kopien erzeugen)'
    ''' </summary>
    <Category("Workflow"),
     Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow - Fakturation-Voreinstellung - Dateitransfer - Kopien erzeugen)' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_Document_FileTransfer_Copy As Text

    ''' <summary>
    ''' Text für die RadioButton der 'Workflow - Fakturation-Voreinstellung - Dateitransfer - Verschieben in übernommenen Beleg)'
    ''' </summary>
    <Category("Workflow"),
     Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow - Fakturation-Voreinstellung - Dateitransfer - Verschieben in übernommenen Beleg)' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_Document_FileTransfer_Move As Text

    ''' <summary>
    ''' Text für die RadioButton der 'Workflow - Voreinstellung - Vorgangsnummer' 
    ''' </summary>
    <Category("Workflow"),
     Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow - Voreinstellung - Vorgangsnummer - Übernahme - Aus Vorgangsnummer)' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_Document_ProcessNumberLink_ProcessNumber As Text

    ''' <summary>
    ''' Text für die RadioButton der 'Workflow - Voreinstellung - Vorgangsnummer' 
    ''' </summary>
    <Category("Workflow"),
     Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow - Voreinstellung - Vorgangsnummer - Übernahme - Aus Beleg-Nummer)' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_Document_ProcessNumberLink_DocumentNumber As Text

    ''' <summary>
    ''' Text für die RadioButton der 'Workflow - Voreinstellung - Vorgangsnummer' 
    ''' </summary>
    <Category("Workflow"),
     Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow - Voreinstellung - Vorgangsnummer - Übernahme - keine Vorgangsnummer voreinstellen)' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_Document_ProcessNumberLink_None As Text

    ''' <summary>
    ''' Text für die RadioButton der 'Workflow - Programm - Telefonie - Art der Telefonie'
    ''' </summary>
    <Category("Workflow"),
     Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow - Programm - Telefonie - Art der Telefonie - keine)' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_Telephony_TelephonyType_None As Text

    ''' <summary>
    ''' Text für die RadioButton der 'Workflow - Programm - Telefonie - Art der Telefonie'
    ''' </summary>
    <Category("Workflow"),
     Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow - Programm - Telefonie - Art der Telefonie - VoIP)' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_Telephony_TelephonyType_VoIP As Text

    ''' <summary>
    ''' Text für die RadioButton der 'Workflow - Programm - Telefonie - Art der Telefonie'
    ''' </summary>
    <Category("Workflow"),
     Description("Hier geben Sie die Beschriftung der RadioButton für 'Workflow - Programm - Telefonie - Art der Telefonie - TAPI)' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_Telephony_TelephonyType_TAPI As Text

    ''' <summary>
    ''' Text für die Checkbox 'Workflow - Handelsvertretung - Voreinstellung - Rabattberechnung - Rabattberechnung vor Mengenberechnung' 
    ''' </summary>
    <Category("Workflow_Program"),
     Description("Hier geben Sie die Beschriftung der Checkbox für 'Workflow - Handelsvertretung-Voreinstellung - Rabattberechnung - Rabattberechnung vor Mengenberechnung' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Workflow_Program_DefaultCommercialAgencyInlay_AllowanceCalculationBeforeLot As Text

    ''' <summary>
    ''' Text für die Checkbox 'Workflow - Fakturation - Voreinstellung - Rabattberechnung - Rabattberechnung vor Mengenberechnung' 
    ''' </summary>
    <Category("Workflow_Program"),
     Description("Hier geben Sie die Beschriftung der Checkbox für 'Workflow - Fakturation-Voreinstellung - Rabattberechnung - Rabattberechnung vor Mengenberechnung' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Workflow_Program_DefaultBillingInlay_AllowanceCalculationBeforeLot As Text

    ''' <summary>
    ''' Text für die Checkbox 'Workflow - Fakturation/Handelsvertretung - Voreinstellung - Verlinkungsoption - Verlinkung auch bei Belegen gleicher Hierarchie (Auftrag -> Auftrag o.a.) übernehmen' 
    ''' </summary>
    <Category("Workflow_Program"),
     Description("Hier geben Sie die Beschriftung der Checkbox für 'Workflow - Fakturation/Handelsvertretung - Voreinstellung - Verlinkungsoption - Verlinkung auch bei Belegen gleicher Hierarchie (Auftrag -> Auftrag o.a.) übernehmen' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Workflow_Program_DefaultInlay_LinkInfo_SameDocument_Type As Text

    ''' <summary>
    ''' Caption for the check box that combines cost allocation 1 with a delivery condition.
    ''' Allocations 1 to 5 follow the same pattern. The number just before the underscore selects
    ''' the allocation, for example DeliveryCondition3, and the trailing _1Normal or _3ToolTipNormal
    ''' selects caption or tooltip. All ten of these properties share the
    ''' "WorkflowProgramBillingCostAllocation" category, so they appear in one group, apart from the
    ''' Umlage 10 entries under "Workflow_Program".
    ''' </summary>
    <Category("WorkflowProgramBillingCostAllocation"), Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 1 in Kombination mit Lieferbedingung' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationDeliveryCondition1_1Normal As String
    ''' <summary>
    ''' Tooltip for the allocation 1 delivery-condition check box. It is read together with the
    ''' caption directly above it, and it has no blank line between them, unlike the separate pairs
    ''' that follow. It stays Nothing until assigned, like the other String properties.
    ''' </summary>
    <Category("WorkflowProgramBillingCostAllocation"), Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 1 in Kombination mit Lieferbedingung' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationDeliveryCondition1_3ToolTipNormal As String

    ''' <summary>
    ''' Caption for the allocation 2 delivery-condition check box. Only the allocation number
    ''' differs from the allocation 1 entry, so adding a sixth allocation means copying both the
    ''' caption and the tooltip property and adjusting the number and both Description texts.
    ''' </summary>
    <Category("WorkflowProgramBillingCostAllocation"), Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 2 in Kombination mit Lieferbedingung' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationDeliveryCondition2_1Normal As String
    ''' <summary>
    ''' Tooltip for the allocation 2 delivery-condition check box, paired with the caption above.
    ''' Its Description names allocation 2 explicitly, and that text is what the PropertyGrid shows,
    ''' so it has to stay in step with the number in the property name.
    ''' </summary>
    <Category("WorkflowProgramBillingCostAllocation"), Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 2 in Kombination mit Lieferbedingung' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationDeliveryCondition2_3ToolTipNormal As String

    ''' <summary>
    ''' Caption for the allocation 3 delivery-condition check box. It sits in the same category and
    ''' follows the same naming scheme as allocations 1, 2, 4 and 5.
    ''' </summary>
    <Category("WorkflowProgramBillingCostAllocation"), Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 3 in Kombination mit Lieferbedingung' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationDeliveryCondition3_1Normal As String
    ''' <summary>
    ''' Tooltip for the allocation 3 delivery-condition check box, paired through the stem
    ''' CombinationDeliveryCondition3 with the caption above.
    ''' </summary>
    <Category("WorkflowProgramBillingCostAllocation"), Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 3 in Kombination mit Lieferbedingung' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationDeliveryCondition3_3ToolTipNormal As String

    ''' <summary>
    ''' Caption for the allocation 4 delivery-condition check box. Being Overridable, a derived
    ''' language class can replace this single caption without touching its tooltip.
    ''' </summary>
    <Category("WorkflowProgramBillingCostAllocation"), Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 4 in Kombination mit Lieferbedingung' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationDeliveryCondition4_1Normal As String
    ''' <summary>
    ''' Tooltip for the allocation 4 delivery-condition check box. Its Description repeats the
    ''' caption's wording plus "ToolTip", which is how the two can be told apart in the grid.
    ''' </summary>
    <Category("WorkflowProgramBillingCostAllocation"), Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 4 in Kombination mit Lieferbedingung' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationDeliveryCondition4_3ToolTipNormal As String

    ''' <summary>
    ''' Caption for the allocation 5 delivery-condition check box, the last numbered allocation
    ''' declared here with a delivery-condition combination.
    ''' </summary>
    <Category("WorkflowProgramBillingCostAllocation"), Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 5 in Kombination mit Lieferbedingung' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationDeliveryCondition5_1Normal As String
    ''' <summary>
    ''' Tooltip for the allocation 5 delivery-condition check box, closing the run of
    ''' caption/tooltip pairs for allocations 1 to 5.
    ''' </summary>
    <Category("WorkflowProgramBillingCostAllocation"), Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 5 in Kombination mit Lieferbedingung' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationDeliveryCondition5_3ToolTipNormal As String

End Class
