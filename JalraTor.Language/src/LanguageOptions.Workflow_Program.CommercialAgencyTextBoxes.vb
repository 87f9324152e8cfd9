' Declares, in one part of the partial LanguageOptions class, the captions for the
' Workflow_Program settings text boxes. The captions cover commercial-agency document codes and
' numbering, the default payment, delivery and dispatch choices, and print background images for
' commercial-agency documents, billing documents and report layouts. They also cover the billing
' cost allocations. Each property is an auto-implemented, overridable Text value with no logic of
' its own; only its attributes shape how a property grid or designer shows and serializes it. The
' Implements clause on this part applies to the whole class, but these properties have no
' Implements clause, so none of them is bound to an interface member.
Imports System.ComponentModel

Partial Public Class LanguageOptions
	Implements iLanguage_KanBan

#Region "Kanban Types"

#Region "Workflow_Program"

	''' <summary>
	''' Every property in this region uses the same Category string, "Workflow_Program", so a
	''' property grid lists them under one heading. A copy with a misspelled string would open a
	''' separate group. Description supplies the German help text shown for the selected row.
	''' Content tells the designer to serialize the members of the referenced Text object rather
	''' than the reference itself.
	''' </summary>
	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Kürzel für Beleg-Art Rechnung (Handelsvertretung)' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_CommercialAgency_BillCode As Text

	''' <summary>
	''' The start number applies when the program starts, and the following-year property next to it
	''' covers the new year. So each document type has three captions: a code, a start number, and a
	''' following-year start number.
	''' </summary>
	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Start-Nummer bei Programmstart für Beleg-Art Rechnung (Handelsvertretung)' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_CommercialAgency_BillNumberingStart As Text

	''' <summary>
	''' No initializer is given here, so the auto-implemented backing field holds Nothing until some
	''' code assigns it. A designer using Content serialization walks the members of the current
	''' value, so that value must exist before serialization.
	''' </summary>
	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Start-Nummer bei Folgejahr für Beleg-Art Rechnung (Handelsvertretung)' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_CommercialAgency_BillNumberingFollowingYear As Text

	''' <summary>
	''' The credit-note block repeats the invoice block in the same order, with Credit in place of
	''' Bill. Code, NumberingStart and NumberingFollowingYear are the shared suffixes, so a change
	''' to one block usually needs the matching change in the other to keep them parallel.
	''' </summary>
	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Kürzel für Beleg-Art Gutschrift (Handelsvertretung)' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_CommercialAgency_CreditCode As Text

	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Start-Nummer bei Programmstart für Beleg-Art Gutschrift (Handelsvertretung)' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_CommercialAgency_CreditNumberingStart As Text

	''' <summary>
	''' This property ends the numbering captions for the commercial agency. No matching code or
	''' numbering captions appear for the billing area in this region.
	''' </summary>
	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Start-Nummer bei Folgejahr für Beleg-Art Gutschrift (Handelsvertretung)' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_CommercialAgency_CreditNumberingFollowingYear As Text

	''' <summary>
	''' These are the default payment, delivery and dispatch selections for the commercial agency.
	''' The descriptions say payment type, delivery type and shipping type, while the names use
	''' PaymentPractice, DeliveryCondition and Dispatch, so search by the property name.
	''' </summary>
	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Standard Zahlung-Art (Handelsvertretung)' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_CommercialAgency_PaymentPractice As Text

	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Standard Liefer-Art (Handelsvertretung)' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_CommercialAgency_DeliveryCondition As Text

	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Standard Versand-Art (Handelsvertretung)' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_CommercialAgency_Dispatch As Text

	''' <summary>
	''' Six print background captions follow for the commercial agency, one each for offer, order,
	''' delivery note, invoice, credit note and follow-on page. Each name ends in Document_ plus
	''' that document kind.
	''' </summary>
	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Druck-Hintergrundbild für Beleg-Angebot (Handelsvertretung)' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_CommercialAgency_PrintBackGroundImage_Document_Offering As Text

	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Druck-Hintergrundbild für Beleg-Auftrag (Handelsvertretung)' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_CommercialAgency_PrintBackGroundImage_Document_Order As Text

	''' <summary>
	''' The name says Delivery while the description says delivery note. Both refer to the same
	''' document kind throughout this region.
	''' </summary>
	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Druck-Hintergrundbild für Beleg-Lieferschein (Handelsvertretung)' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_CommercialAgency_PrintBackGroundImage_Document_Delivery As Text

	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Druck-Hintergrundbild für Beleg-Rechnung (Handelsvertretung)' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_CommercialAgency_PrintBackGroundImage_Document_Bill As Text

	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Druck-Hintergrundbild für Beleg-Gutschrift (Handelsvertretung)' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_CommercialAgency_PrintBackGroundImage_Document_Credit As Text

	''' <summary>
	''' FollowingPage covers the background used for the follow-on pages of a document, as opposed
	''' to the per-kind first-page images above it.
	''' </summary>
	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Druck-Hintergrundbild für Beleg Folgeseite (Handelsvertretung)' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_CommercialAgency_PrintBackGroundImage_Document_FollowingPage As Text

	''' <summary>
	''' The billing block repeats the same six document kinds in the same order, with Billing in
	''' place of CommercialAgency. The two areas therefore get independent captions for identically
	''' named documents.
	''' </summary>
	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Druck-Hintergrundbild für Beleg-Angebot (Fakturation)' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_Billing_PrintBackGroundImage_Document_Offering As Text

	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Druck-Hintergrundbild für Beleg-Auftrag (Fakturation)' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_Billing_PrintBackGroundImage_Document_Order As Text

	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Druck-Hintergrundbild für Beleg-Lieferschein (Fakturation)' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_Billing_PrintBackGroundImage_Document_Delivery As Text

	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Druck-Hintergrundbild für Beleg-Rechnung (Fakturation)' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_Billing_PrintBackGroundImage_Document_Bill As Text

	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Druck-Hintergrundbild für Beleg-Gutschrift (Fakturation)' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_Billing_PrintBackGroundImage_Document_Credit As Text

	''' <summary>
	''' This is the last document-background caption. The report layouts after it are not split by
	''' area.
	''' </summary>
	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Druck-Hintergrundbild für Beleg Folgeseite (Fakturation)' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_Billing_PrintBackGroundImage_Document_FollowingPage As Text

	''' <summary>
	''' The three report-layout captions have no Billing or CommercialAgency segment in their names,
	''' because the description ties them to lists in general, numbered as variants 1 to 3.
	''' </summary>
	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Druck-Hintergrundbild für Listen Variante 1' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_PrintBackGroundImage_Report_Layout1 As Text

	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Druck-Hintergrundbild für Listen Variante 2' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_PrintBackGroundImage_Report_Layout2 As Text

	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Druck-Hintergrundbild für Listen Variante 3' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_PrintBackGroundImage_Report_Layout3 As Text

	''' <summary>
	''' This property is one VAT-rate caption for the invoice allocations that are computed before
	''' VAT. It is shared by all eight allocations below rather than repeated for each.
	''' </summary>
	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - MwSt.-Satz für die vor der Mehrwertsteuer zu berechnenden Rechnungs-Umlagen' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_Billing_CostAllocation_SalesTax As Text

	''' <summary>
	''' Allocations 1 to 8 come in pairs. CostAllocation_N labels the allocation field, and
	''' CostAllocation_N_Text labels the field holding its text, so the number N links the two
	''' members of a pair.
	''' </summary>
	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Rechnungsumlage 1' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_Billing_CostAllocation_1 As Text

	''' <summary>
	''' The _Text suffix is the only difference from the property above. Renaming one member of a
	''' pair without the other breaks the naming link between them.
	''' </summary>
	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Text Rechnungsumlage 1' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_Billing_CostAllocation_1_Text As Text

	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Rechnungsumlage 2' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_Billing_CostAllocation_2 As Text

	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Text Rechnungsumlage 2' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_Billing_CostAllocation_2_Text As Text

	''' <summary>
	''' The third pair follows the same layout. The numbering runs without gaps from 1 to 8.
	''' </summary>
	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Rechnungsumlage 3' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_Billing_CostAllocation_3 As Text

	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Text Rechnungsumlage 3' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_Billing_CostAllocation_3_Text As Text

	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Rechnungsumlage 4' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_Billing_CostAllocation_4 As Text

	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Text Rechnungsumlage 4' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_Billing_CostAllocation_4_Text As Text

	''' <summary>
	''' From pair 5 on, nothing changes except the number, in the name and in the description text.
	''' </summary>
	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Rechnungsumlage 5' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_Billing_CostAllocation_5 As Text

	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Text Rechnungsumlage 5' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_Billing_CostAllocation_5_Text As Text

	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Rechnungsumlage 6' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_Billing_CostAllocation_6 As Text

	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Text Rechnungsumlage 6' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_Billing_CostAllocation_6_Text As Text

	''' <summary>
	''' Pair 7 has the same Category, Description pattern and Content serialization as every other
	''' allocation pair.
	''' </summary>
	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Rechnungsumlage 7' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_Billing_CostAllocation_7 As Text

	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Text Rechnungsumlage 7' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_Billing_CostAllocation_7_Text As Text

	''' <summary>
	''' Pair 8 is the highest allocation number declared in this region.
	''' </summary>
	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Rechnungsumlage 8' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_Billing_CostAllocation_8 As Text

	''' <summary>
	''' This is the last member of the region. Any further allocation pair would need both names,
	''' the same Category string and the Content attribute to be grouped and serialized like the
	''' others.
	''' </summary>
	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow-Programm - Text Rechnungsumlage 8' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_Billing_CostAllocation_8_Text As Text

#End Region ' "Workflow_Program"

#End Region

End Class
