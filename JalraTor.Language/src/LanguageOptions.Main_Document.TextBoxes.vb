' Declares, in one part of a partial class, the caption settings for the main document screen.
' Each caption is an auto-implemented, Overridable property, one for each text box, checkbox,
' radio button and list-view column label. Every property carries the same three
' System.ComponentModel attributes. Description supplies the German help text that a PropertyGrid
' shows, and Category groups all of them under "Main_Document".
' DesignerSerializationVisibility.Content tells designer serialization to write out the contents
' of the held object instead of assigning a new one. No member holds logic or shared state, and
' nothing here assigns a value, so each property keeps its type's default until outside code sets
' it. Most captions are typed Text; only the four list-view column captions at the end are plain
' String.
Imports System.ComponentModel

Partial Public Class LanguageOptions
	Implements iLanguage_KanBan

	''' <summary>
	''' Caption for the customer's requested delivery date. Because the property is
	''' auto-implemented, the compiler adds a hidden backing field, and the getter returns whatever
	''' was last assigned, unchanged. Because it is Overridable, a derived class can replace the
	''' getter and setter, for example to compute the caption instead of storing it, without
	''' changing how callers read it.
	''' </summary>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Wunsch Liefertermin des Kunden' ein.")>
	<Category("Main_Document")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Document_DesiredDeliveryDate As Text

	''' <summary>
	''' Requested delivery calendar-week caption. It is independent of the date caption above:
	''' assigning one never changes the other, so a caller that relabels both must set each one.
	''' </summary>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Wunsch Liefer-KW des Kunden' ein.")>
	<Category("Main_Document")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Document_DesiredDeliveryCalendarWeek As Text

	''' <summary>
	''' Free-text requested delivery info caption, the third of the requested-delivery captions that
	''' open the Main_Document group.
	''' </summary>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Wunsch Liefer-Info des Kunden' ein.")>
	<Category("Main_Document")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Document_DesiredDeliveryInfo As Text

	''' <summary>
	''' Caption for the position number of a document line. Like its neighbours, it is read-write
	''' with no validation, so an empty or Nothing value is stored as given.
	''' </summary>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Positions-Nummer' ein.")>
	<Category("Main_Document")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Document_PositionNumber As Text

	''' <summary>
	''' Opens the generated-order block of six captions: Date, ProcessNumber, DocumentNumber,
	''' DateCustomer, NumberCustomer and CustomerMark. The Delivery and Bill blocks below repeat the
	''' same six suffixes, so the three blocks line up name for name. Keep that pattern when adding
	''' a member to any one of them.
	''' </summary>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Automatisch generierte Bestellung - Bestell-Datum' ein.")>
	<Category("Main_Document")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Document_Link_Booking_Date As Text

	''' <summary>
	''' Process number caption of the generated order.
	''' </summary>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Automatisch generierte Bestellung - Vorgangs-Nummer' ein.")>
	<Category("Main_Document")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Document_Link_Booking_ProcessNumber As Text

	''' <summary>
	''' Free document number caption of the generated order.
	''' </summary>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Automatisch generierte Bestellung - Freie Beleg-Nummer' ein.")>
	<Category("Main_Document")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Document_Link_Booking_DocumentNumber As Text

	''' <summary>
	''' Customer-side document date caption of the generated order.
	''' </summary>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Automatisch generierte Bestellung - Beleg-Datum Kd.' ein.")>
	<Category("Main_Document")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Document_Link_Booking_DateCustomer As Text

	''' <summary>
	''' Customer-side document number caption of the generated order.
	''' </summary>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Automatisch generierte Bestellung - Beleg-Nr. Kd.' ein.")>
	<Category("Main_Document")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Document_Link_Booking_NumberCustomer As Text

	''' <summary>
	''' Customer mark caption, the last of the six generated-order captions.
	''' </summary>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Automatisch generierte Bestellung - Zeichen des Kunden' ein.")>
	<Category("Main_Document")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Document_Link_Booking_CustomerMark As Text

	''' <summary>
	''' Opens the generated delivery-note block, which uses the same six suffixes as the order block
	''' above.
	''' </summary>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Automatisch generierter Lieferschein - Bestell-Datum' ein.")>
	<Category("Main_Document")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Document_Link_Delivery_Date As Text

	''' <summary>
	''' Process number caption of the generated delivery note.
	''' </summary>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Automatisch generierter Lieferschein - Vorgangs-Nummer' ein.")>
	<Category("Main_Document")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Document_Link_Delivery_ProcessNumber As Text

	''' <summary>
	''' Free document number caption of the generated delivery note.
	''' </summary>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Automatisch generierter Lieferschein - Freie Beleg-Nummer' ein.")>
	<Category("Main_Document")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Document_Link_Delivery_DocumentNumber As Text

	''' <summary>
	''' Customer-side document date caption of the generated delivery note.
	''' </summary>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Automatisch generierter Lieferschein - Beleg-Datum Kd.' ein.")>
	<Category("Main_Document")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Document_Link_Delivery_DateCustomer As Text

	''' <summary>
	''' Customer-side document number caption of the generated delivery note.
	''' </summary>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Automatisch generierter Lieferschein - Beleg-Nr. Kd.' ein.")>
	<Category("Main_Document")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Document_Link_Delivery_NumberCustomer As Text

	''' <summary>
	''' Customer mark caption, closing the delivery-note block.
	''' </summary>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Automatisch generierter Lieferschein - Zeichen des Kunden' ein.")>
	<Category("Main_Document")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Document_Link_Delivery_CustomerMark As Text

	''' <summary>
	''' Opens the generated invoice block, the third repetition of the six suffixes.
	''' </summary>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Automatisch generierte Rechnung - Bestell-Datum' ein.")>
	<Category("Main_Document")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Document_Link_Bill_Date As Text

	''' <summary>
	''' Process number caption of the generated invoice.
	''' </summary>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Automatisch generierte Rechnung - Vorgangs-Nummer' ein.")>
	<Category("Main_Document")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Document_Link_Bill_ProcessNumber As Text

	''' <summary>
	''' Free document number caption of the generated invoice.
	''' </summary>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Automatisch generierte Rechnung - Freie Beleg-Nummer' ein.")>
	<Category("Main_Document")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Document_Link_Bill_DocumentNumber As Text

	''' <summary>
	''' Customer-side document date caption of the generated invoice.
	''' </summary>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Automatisch generierte Rechnung - Beleg-Datum Kd.' ein.")>
	<Category("Main_Document")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Document_Link_Bill_DateCustomer As Text

	''' <summary>
	''' Customer-side document number caption of the generated invoice.
	''' </summary>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Automatisch generierte Rechnung - Beleg-Nr. Kd.' ein.")>
	<Category("Main_Document")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Document_Link_Bill_NumberCustomer As Text

	''' <summary>
	''' Customer mark caption, closing the invoice block.
	''' </summary>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Automatisch generierte Rechnung - Zeichen des Kunden' ein.")>
	<Category("Main_Document")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Document_Link_Bill_CustomerMark As Text

	''' <summary>
	''' Document date caption for control billing. It sits outside the three link blocks and has no
	''' customer-side siblings.
	''' </summary>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Automatisch generierte Rechnung - Beleg-Nr. Kd.' ein.")>
	<Category("Main_Document")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Document_ControlBilling_DocumentDate As Text

	''' <summary>
	''' Opens the return captions: the return info text, then the receipt and inspection dates.
	''' </summary>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Reoture - Reoureninfo' ein.")>
	<Category("Main_Document")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Document_Retoure_Info As Text

	''' <summary>
	''' Caption for the date the return was sent back.
	''' </summary>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Reoture - Datum der Rücksendung' ein.")>
	<Category("Main_Document")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Document_Retoure_ReturnsReceiptDate As Text

	''' <summary>
	''' Caption for the date the return was inspected.
	''' </summary>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Reoture - Prüfdatum' ein.")>
	<Category("Main_Document")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Document_Retoure_ReturnsInspectionDate As Text

	''' <summary>
	''' Heading caption for the refund rate applied when a return is settled by credit. It belongs
	''' with the Credit processing radio button further down.
	''' </summary>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Reoture - Retourenprüfung - Rückerstattungsquote bei Gutschrift - Überschrift' ein.")>
	<Category("Main_Document")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Document_Retoure_CreditRefundRate As Text

	''' <summary>
	''' Sum caption for the on-account invoice.
	''' </summary>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Summe für A-Konto Rechnung - Summe' ein.")>
	<Category("Main_Document")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Main_Document_SetAAccountSum_Sum As Text

	''' <summary>
	''' Checkbox captions start here. The property type stays Text, so the designer and the
	''' PropertyGrid treat these exactly like the text-box captions; only the chk_ prefix and the
	''' description mark the kind of control.
	''' </summary>
	<Description("Hier geben Sie die Beschriftung der Checkbox für 'Beleg - Wunsch Liefer-Datum des Kunden ist Fix-Datum' ein.")>
	<Category("Main_Document")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property chk_Main_Document_DesiredDeliveryDateIsFixDate As Text

	''' <summary>
	''' Checkbox caption for calculating VAT on this document.
	''' </summary>
	<Description("Hier geben Sie die Beschriftung der Checkbox für 'Beleg - MwSt. für diesen Beleg berechnen' ein.")>
	<Category("Main_Document")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property chk_Main_Document_SalesTax As Text

	''' <summary>
	''' Checkbox caption for creating a KanBan step.
	''' </summary>
	<Description("Hier geben Sie die Beschriftung der Checkbox für 'Beleg - KanBan-Step erzeugen' ein.")>
	<Category("Main_Document")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property chk_Main_Document_SetKanBan As Text

	''' <summary>
	''' Radio-button captions start here. ShowAll and the next property label the two choices of the
	''' account-statement filter in document search.
	''' </summary>
	<Description("Hier geben Sie die Beschriftung des Radio-Buttons für 'Beleg - Suche - Alle Belege anzeigen im Bereich Kontoauszug' ein.")>
	<Category("Main_Document")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property rad_Main_Document_Search_AccountStatement_ShowAll As Text

	''' <summary>
	''' Caption for showing only open documents in the account-statement search.
	''' </summary>
	<Description("Hier geben Sie die Beschriftung des Radio-Buttons für 'Beleg - Suche - Nur offene Belege anzeigen im Bereich Kontoauszug' ein.")>
	<Category("Main_Document")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property rad_Main_Document_Search_AccountStatement_ShowOnlyOpen As Text

	''' <summary>
	''' Order-type choices: Normal, described as a picking order, and Day.
	''' </summary>
	<Description("Hier geben Sie die Beschriftung des Radio-Buttons für 'Beleg - Auftrag-Art - Normal (Kommissionierauftrag)' ein.")>
	<Category("Main_Document")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property rad_Main_Document_OrderType_Normal As Text

	''' <summary>
	''' Caption for the day-order type, the second order-type choice.
	''' </summary>
	<Description("Hier geben Sie die Beschriftung des Radio-Buttons für 'Beleg - Auftrag-Art - Tagesauftrag' ein.")>
	<Category("Main_Document")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property rad_Main_Document_OrderType_Day As Text

	''' <summary>
	''' Damage choices for a return: Yes, No, NotAvailable and Partially. Each is a separate
	''' property, so nothing here ties the four together or checks that all of them are set.
	''' </summary>
	<Description("Hier geben Sie die Beschriftung des Radio-Buttons für 'Beleg - Retoure - Beschädigung - Ja' ein.")>
	<Category("Main_Document")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property rad_Main_Document_Retoure_Damage_Yes As Text

	''' <summary>
	''' Caption for the "no damage" choice on a return.
	''' </summary>
	<Description("Hier geben Sie die Beschriftung des Radio-Buttons für 'Beleg - Retoure - Beschädigung - Nein' ein.")>
	<Category("Main_Document")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property rad_Main_Document_Retoure_Damage_No As Text

	''' <summary>
	''' Caption for the "no damage present" choice on a return.
	''' </summary>
	<Description("Hier geben Sie die Beschriftung des Radio-Buttons für 'Beleg - Retoure - Beschädigung - keine vorhanden' ein.")>
	<Category("Main_Document")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property rad_Main_Document_Retoure_Damage_NotAvailable As Text

	''' <summary>
	''' Caption for the "partial damage" choice on a return.
	''' </summary>
	<Description("Hier geben Sie die Beschriftung des Radio-Buttons für 'Beleg - Retoure - Beschädigung - teilweise' ein.")>
	<Category("Main_Document")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property rad_Main_Document_Retoure_Damage_Partially As Text

	''' <summary>
	''' Return processing choices: replacement delivery, or credit, which pairs with the refund-rate
	''' heading.
	''' </summary>
	<Description("Hier geben Sie die Beschriftung des Radio-Buttons für 'Beleg - Retoure - Verarbeitung - Ersatzlieferung' ein.")>
	<Category("Main_Document")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property rad_Main_Document_Retoure_Processing_ReplacementDelivery As Text

	''' <summary>
	''' Caption for settling a return by credit.
	''' </summary>
	<Description("Hier geben Sie die Beschriftung des Radio-Buttons für 'Beleg - Retoure - Verarbeitung - Gutschrift' ein.")>
	<Category("Main_Document")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property rad_Main_Document_Retoure_Processing_Credit As Text

	''' <summary>
	''' List-view column captions switch to plain String. As an auto-implemented String, each starts
	''' as Nothing until something assigns it, so code that builds column headers from these must
	''' cope with an unset value.
	''' </summary>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Stammsatz-Matchcode' ein.")>
	<Category("Main_Document")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Document_MatchcodeMain As String

	''' <summary>
	''' Column caption for the customer matchcode.
	''' </summary>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Kunde-Matchcode' ein.")>
	<Category("Main_Document")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Document_MatchcodeCustomer As String

	''' <summary>
	''' Column caption for the supplier matchcode.
	''' </summary>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Lieferant-Matchcode' ein.")>
	<Category("Main_Document")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Document_MatchcodeDistributor As String

	''' <summary>
	''' Column caption for the document date, the last of the four list-view columns.
	''' </summary>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Datum' ein.")>
	<Category("Main_Document")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Document_Date As String
End Class
