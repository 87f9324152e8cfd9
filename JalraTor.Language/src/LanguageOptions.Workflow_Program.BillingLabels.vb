' Holds the caption and tooltip strings for a group of workflow program settings fields, as one
' part of the partial LanguageOptions class. Every member is an auto-implemented Overridable
' property with no logic, tagged with the Workflow_Program category so that a PropertyGrid-style
' editor lists them together and shows each German DescriptionAttribute as help text. The String
' properties mostly come in pairs for one field: a _1Normal caption and a _3ToolTipNormal tooltip.
' The lbl_ properties hold Text objects whose contents the designer serializes. Values start as
' Nothing until a caller, the designer or a loader assigns them.
Imports System.ComponentModel
Imports CSLanguage.MultiLanguage.MultiLanguage

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

    ''' <summary>
    ''' The suffix number separates roles: _1Normal holds the visible caption and _3ToolTipNormal
    ''' holds hover text. This one is the tooltip for the surcharge decimal-places field.
    ''' </summary>
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Anzeige Zuschlag (Nachkommastellen)' ein.")>
    Public Overridable Property Label_WorkflowProgramNumDigitsAfterDecimalForAddition_3ToolTipNormal As String

    ''' <summary>
    ''' Caption for the setting that fixes how many decimal places the sales tax display uses. No
    ''' validation runs, so an empty string or Nothing reaches the reader unchanged.
    ''' </summary>
    <CategoryAttribute("Workflow_Program"),
    DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Anzeige MwSt. (Nachkommastellen)' ein.")>
    Public Overridable Property Label_WorkflowProgramNumDigitsAfterDecimalForSalesTax_1Normal As String
    ''' <summary>
    ''' Tooltip partner of the sales tax decimal-places caption above. Keep both names in step if
    ''' the field is renamed, because callers pair them by name.
    ''' </summary>
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Anzeige MwSt. (Nachkommastellen)' ein.")>
    Public Overridable Property Label_WorkflowProgramNumDigitsAfterDecimalForSalesTax_3ToolTipNormal As String

    ''' <summary>
    ''' Caption for the quantity display decimal-places setting. The description's German word Menge
    ''' means quantity, which the property name calls Lot.
    ''' </summary>
    <CategoryAttribute("Workflow_Program"),
    DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Anzeige Menge (Nachkommastellen)' ein.")>
    Public Overridable Property Label_WorkflowProgramNumDigitsAfterDecimalForLot_1Normal As String
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Anzeige Menge (Nachkommastellen)' ein.")>
    Public Overridable Property Label_WorkflowProgramNumDigitsAfterDecimalForLot_3ToolTipNormal As String

    ''' <summary>
    ''' Caption for a general decimal-places attribute field, separate from the surcharge, tax and
    ''' quantity captions above.
    ''' </summary>
    <CategoryAttribute("Workflow_Program"),
    DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Nachkommastellen' ein.")>
    Public Overridable Property Label_WorkflowProgramNumDigitsAttribute_1Normal As String
    ''' <summary>
    ''' Tooltip for the general decimal-places field. Because it is Overridable, a derived language
    ''' class can return fixed text here without storing anything.
    ''' </summary>
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Nachkommastellen' ein.")>
    Public Overridable Property Label_WorkflowProgramNumDigitsAttribute_3ToolTipNormal As String

    ''' <summary>
    ''' Caption for the option that allows prices to be entered as gross amounts.
    ''' </summary>
    <CategoryAttribute("Workflow_Program"),
    DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Brutto-Eingabe erlaubt' ein.")>
    Public Overridable Property Label_WorkflowProgramGrossInputAllowed_1Normal As String
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Brutto-Eingabe erlaubt' ein.")>
    Public Overridable Property Label_WorkflowProgramGrossInputAllowed_3ToolTipNormal As String

    ''' <summary>
    ''' Caption for the option marking an inflation surcharge as eligible for discount. The German
    ''' description uses Teuerungszuschlag, which the property name shortens to Discountable.
    ''' </summary>
    <CategoryAttribute("Workflow_Program"),
    DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Teuerungszuschlag rabattfähig' ein.")>
    Public Overridable Property Label_WorkflowProgramDiscountable_1Normal As String
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Teuerungszuschlag rabattfähig' ein.")>
    Public Overridable Property Label_WorkflowProgramDiscountable_3ToolTipNormal As String

    ''' <summary>
    ''' Extra info caption for the discountable surcharge option. It stands alone, with no
    ''' _3ToolTipNormal partner declared alongside it.
    ''' </summary>
    <CategoryAttribute("Workflow_Program"),
DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Teuerungszuschlag rabattfähig - Info' ein.")>
    Public Overridable Property Label_WorkflowProgramDiscountableInfo_1Normal As String

    ''' <summary>
    ''' Caption for the commission calculation field. Like the info caption above, it has only the
    ''' _1Normal half of the pair.
    ''' </summary>
    <CategoryAttribute("Workflow_Program"),
    DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Provisionsberechnung' ein.")>
    Public Overridable Property Label_WorkflowProgramProvisionCharacter_1Normal As String

    ''' <summary>
    ''' Caption for the agency commission calculation field. The agency variant is kept apart from
    ''' the agent variant that follows.
    ''' </summary>
    <CategoryAttribute("Workflow_Program"),
    DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Agentur-Provisionsberechnung' ein.")>
    Public Overridable Property Label_WorkflowProgramAgencyProvisionCharacter_1Normal As String
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Agentur-Provisionsberechnung' ein.")>
    Public Overridable Property Label_WorkflowProgramAgencyProvisionCharacter_3ToolTipNormal As String

    ''' <summary>
    ''' Caption for the sales representative commission calculation field. In the German description
    ''' this is Vertreter, as opposed to Agentur.
    ''' </summary>
    <CategoryAttribute("Workflow_Program"),
    DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Vertreter-Provisionsberechnung' ein.")>
    Public Overridable Property Label_WorkflowProgramAgentProvisionCharacter_1Normal As String
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Vertreter-Provisionsberechnung' ein.")>
    Public Overridable Property Label_WorkflowProgramAgentProvisionCharacter_3ToolTipNormal As String

    ''' <summary>
    ''' Caption for the gross profit calculation field, German Rohertrag.
    ''' </summary>
    <CategoryAttribute("Workflow_Program"),
    DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Rohertrag-Berechnung' ein.")>
    Public Overridable Property Label_WorkflowProgramGrossprofitCharacter_1Normal As String
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Rohertrag-Berechnung' ein.")>
    Public Overridable Property Label_WorkflowProgramGrossprofitCharacter_3ToolTipNormal As String

    ''' <summary>
    ''' Caption for the abbreviation that prefixes invoicing documents, German Beleg-Kürzel.
    ''' </summary>
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Kürzel Fakturation' ein.")>
    Public Overridable Property Label_WorkflowProgramBillingCode_1Normal As String
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Kürzel Fakturation' ein.")>
    Public Overridable Property Label_WorkflowProgramBillingCode_3ToolTipNormal As String

    ''' <summary>
    ''' Caption for the document numbering rule applied at program start.
    ''' </summary>
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Nummerierung bei Programmstart' ein.")>
    Public Overridable Property Label_WorkflowProgramBillingNumberingStart_1Normal As String
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Nummerierung bei Programmstart' ein.")>
    Public Overridable Property Label_WorkflowProgramBillingNumberingStart_3ToolTipNormal As String

    ''' <summary>
    ''' Caption for the document numbering rule applied at the change of year. It is paired with the
    ''' program start rule above.
    ''' </summary>
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Nummerierung bei Jahreswechsel' ein.")>
    Public Overridable Property Label_WorkflowProgramBillingNumberingFollowingYear_1Normal As String
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Nummerierung bei Jahreswechsel' ein.")>
    Public Overridable Property Label_WorkflowProgramBillingNumberingFollowingYear_3ToolTipNormal As String

    ''' <summary>
    ''' DesignerSerializationVisibility.Content makes the designer serializer write out the
    ''' properties inside the Text object instead of assigning a new reference. Edits made to the
    ''' object's members in the designer are therefore persisted. This label names the request
    ''' document type, German Anfrage, within the number range settings.
    ''' </summary>
    <CategoryAttribute("Workflow_Program"),
DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Nummernkreis - Beleg-Art: Anfrage' ein."),
DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Billing_Request As Text
    ''' <summary>
    ''' Label for the offer document type, German Angebot, in the number range list. It uses the
    ''' same content serialization as the request label.
    ''' </summary>
    <CategoryAttribute("Workflow_Program"),
DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Nummernkreis - Beleg-Art: Angebot' ein."),
DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Billing_Offering As Text
    ''' <summary>
    ''' Label for the order document type, German Auftrag.
    ''' </summary>
    <CategoryAttribute("Workflow_Program"),
DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Nummernkreis - Beleg-Art: Auftrag' ein."),
DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Billing_Order As Text
    ''' <summary>
    ''' Label for the delivery note document type, German Lieferschein.
    ''' </summary>
    <CategoryAttribute("Workflow_Program"),
DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Nummernkreis - Beleg-Art: Lieferschein' ein."),
DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Billing_Delivery As Text
    ''' <summary>
    ''' Label for the invoice document type, German Rechnung.
    ''' </summary>
    <CategoryAttribute("Workflow_Program"),
DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Nummernkreis - Beleg-Art: Rechnung' ein."),
DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Billing_Bill As Text
    ''' <summary>
    ''' Label for the credit note document type, German Gutschrift.
    ''' </summary>
    <CategoryAttribute("Workflow_Program"),
DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Nummernkreis - Beleg-Art: Gutschrift' ein."),
DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Billing_Credit As Text
    ''' <summary>
    ''' Label for the return document type, German Retoure.
    ''' </summary>
    <CategoryAttribute("Workflow_Program"),
DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Nummernkreis - Beleg-Art: Retoure' ein."),
DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Billing_Retoure As Text
    ''' <summary>
    ''' Per its description, this label names the purchase order document type, German Bestellung,
    ''' even though the property is called Booking.
    ''' </summary>
    <CategoryAttribute("Workflow_Program"),
DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Nummernkreis - Beleg-Art: Bestellung' ein."),
DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Billing_Booking As Text

    ''' <summary>
    ''' Caption for the default payment type used when invoicing documents are created.
    ''' </summary>
    <CategoryAttribute("Workflow_Program"),
DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Fakturation Standard Zahlung-Art' ein.")>
    Public Overridable Property Label_WorkflowProgramBillingPaymentPractice_1Normal As String
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Fakturation Standard Zahlung-Art' ein.")>
    Public Overridable Property Label_WorkflowProgramBillingPaymentPractice_3ToolTipNormal As String

    ''' <summary>
    ''' Caption for the default delivery terms on invoicing documents, German Liefer-Art.
    ''' </summary>
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Fakturation Standard Liefer-Art' ein.")>
    Public Overridable Property Label_WorkflowProgramBillingDeliveryCondition_1Normal As String
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Fakturation Standard Liefer-Art' ein.")>
    Public Overridable Property Label_WorkflowProgramBillingDeliveryCondition_3ToolTipNormal As String

    ''' <summary>
    ''' Caption for the default dispatch method on invoicing documents, German Versand-Art.
    ''' </summary>
    <CategoryAttribute("Workflow_Program"),
DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Fakturation Standard Versand-Art' ein.")>
    Public Overridable Property Label_WorkflowProgramBillingDispatch_1Normal As String
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Fakturation Standard Versand-Art' ein.")>
    Public Overridable Property Label_WorkflowProgramBillingDispatch_3ToolTipNormal As String

    ''' <summary>
    ''' Caption for the contact rating used in invoicing documents. Its tooltip partner below
    ''' carries a description that adds the word Standard.
    ''' </summary>
    <CategoryAttribute("Workflow_Program"),
DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Fakturation Kontakt-Wertung' ein.")>
    Public Overridable Property Label_WorkflowProgramBillingContactEvaluation_1Normal As String
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Fakturation Standard Kontakt-Wertung' ein.")>
    Public Overridable Property Label_WorkflowProgramBillingContactEvaluation_3ToolTipNormal As String

    ''' <summary>
    ''' Headline label for the down-payment invoice section, German A-Konto Rechnung. It is a Text
    ''' object serialized by content, like the document type labels.
    ''' </summary>
    <CategoryAttribute("Workflow_Program"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labelfeldes für 'Workflow-Programm - A-Konto Rechnung - Überschrift' ein."),
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Billing_AAccountBill_Headline As Text
    ''' <summary>
    ''' Label for the payment type inside the down-payment invoice section. It is kept separate from
    ''' the general default payment type caption above.
    ''' </summary>
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die Beschriftung des Labelfeldes für 'Workflow-Programm - A-Konto Rechnung - Zahlung-Art' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Billing_AAccountBill_PaymentPractice As Text
    ''' <summary>
    ''' Label for the article selection inside the down-payment invoice section.
    ''' </summary>
    <CategoryAttribute("Workflow_Program"),
  DescriptionAttribute("Hier geben Sie die Beschriftung des Labelfeldes für 'Workflow-Programm - A-Konto Rechnung - Artikel' ein."),
  DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Billing_AAccountBill_Article As Text

    ''' <summary>
    ''' Caption for the contact rating in commercial agency documents, German Handelsvertretung. It
    ''' parallels the invoicing contact rating pair.
    ''' </summary>
    <CategoryAttribute("Workflow_Program"),
    DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Handelsvertretung Kontakt-Wertung' ein.")>
    Public Overridable Property Label_WorkflowProgramCommercialAgencyContactEvaluation_1Normal As String
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Handelsvertretung Standard Kontakt-Wertung' ein.")>
    Public Overridable Property Label_WorkflowProgramCommercialAgencyContactEvaluation_3ToolTipNormal As String

    ''' <summary>
    ''' Caption for the document abbreviation used by commercial agency documents. It is stored
    ''' independently of the invoicing code caption, so the two can hold different text.
    ''' </summary>
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Kürzel Fakturation' ein.")>
    Public Overridable Property Label_WorkflowProgramCommercialAgencyCode_1Normal As String
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Kürzel Fakturation' ein.")>
    Public Overridable Property Label_WorkflowProgramCommercialAgencyCode_3ToolTipNormal As String

    ''' <summary>
    ''' Caption for the commercial agency document numbering rule at program start. Code that sets
    ''' these properties refers to them by name, so renaming one means changing every caller that
    ''' assigns it.
    ''' </summary>
    <CategoryAttribute("Workflow_Program"),
     DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Nummerierung bei Programmstart' ein.")>
    Public Overridable Property Label_WorkflowProgramCommercialAgencyNumberingStart_1Normal As String
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Nummerierung bei Programmstart' ein.")>
    Public Overridable Property Label_WorkflowProgramCommercialAgencyNumberingStart_3ToolTipNormal As String

End Class
