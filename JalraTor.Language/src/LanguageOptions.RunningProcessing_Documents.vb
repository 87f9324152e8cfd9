' Declares, in one part of the partial LanguageOptions class, the replaceable texts for a screen
' that processes offers, orders, deliveries, bills and credits: column headings, task checkboxes,
' filters, buttons, context-menu entries and message-box texts. Every member is an
' auto-implemented Overridable property with no logic of its own, so values are set and read from
' outside, and nothing in this part assigns them. The attributes matter only at design time.
' Category puts every member under one RunningProcessing_Documents heading in a property grid, and
' Description supplies the help-pane text. DesignerSerializationVisibility.Content makes the
' designer serializer write out the contents of the referenced object instead of the reference
' itself.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Bearbeitungen fortlaufend - Belegverarbeitung"

    ''' <summary>
    ''' Heading text for the filter that bounds the date range from above. Like the other Text-typed
    ''' members, it is serialized by content, so the values inside the object are persisted rather
    ''' than a replaced instance.
    ''' </summary>
    <Category("RunningProcessing_Documents")>
    <Description("Hier geben Sie die Beschriftung der Überschrift des Filters 'Zeitraum Bis'.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Label_RunningProcessing_Documents_CaptionFilter_DateRangeEnd As Text

    ''' <summary>
    ''' This is the first of five task headings, one each for offers, orders, deliveries, bills and
    ''' credits. All five carry the identical Description string, so in a property grid only the
    ''' property name tells them apart. When adding a document kind, follow the
    ''' CaptionTask_&lt;Kind&gt; naming so it sorts beside these.
    ''' </summary>
    <Category("RunningProcessing_Documents")>
    <Description("Hier geben Sie die Beschriftung der Überschrift des Vorgangs 'Unbekannt' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Label_RunningProcessing_Documents_CaptionTask_Offer As Text

    <Category("RunningProcessing_Documents")>
    <Description("Hier geben Sie die Beschriftung der Überschrift des Vorgangs 'Unbekannt' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Label_RunningProcessing_Documents_CaptionTask_Order As Text

    <Category("RunningProcessing_Documents")>
    <Description("Hier geben Sie die Beschriftung der Überschrift des Vorgangs 'Unbekannt' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Label_RunningProcessing_Documents_CaptionTask_Delivery As Text

    <Category("RunningProcessing_Documents")>
    <Description("Hier geben Sie die Beschriftung der Überschrift des Vorgangs 'Unbekannt' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Label_RunningProcessing_Documents_CaptionTask_Bill As Text

    <Category("RunningProcessing_Documents")>
    <Description("Hier geben Sie die Beschriftung der Überschrift des Vorgangs 'Unbekannt' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Label_RunningProcessing_Documents_CaptionTask_Credit As Text

    ''' <summary>
    ''' The name lacks the RunningProcessing_Documents prefix, but the Category attribute still
    ''' groups it with the rest of this screen in a property grid. Its grouping comes from the
    ''' attribute, not from the name.
    ''' </summary>
    <Category("RunningProcessing_Documents")>
    <Description("Hier geben Sie die Beschriftung für das Label 'Zahlungseingangs-Datum' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Label_IncomingPayments_Date As Text

    ''' <summary>
    ''' Info text that the description marks as a "please select" hint.
    ''' </summary>
    <Category("RunningProcessing_Documents")>
    <Description("Hier geben Sie die Beschriftung der Info 'Bitte auswählen' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Label_RunningProcessing_Documents_FirstLoadInfo As Text

    ''' <summary>
    ''' Checkbox captions follow the pattern Task_&lt;Kind&gt;&lt;Action&gt;. Print and Email exist
    ''' for each of the five document kinds, checked one by one: Offer, Order, Delivery, Bill and
    ''' Credit. Kind-specific actions follow further down, so a new action for all kinds needs one
    ''' property per kind.
    ''' </summary>
    <Category("RunningProcessing_Documents")>
    <Description("Hier geben Sie die Beschriftung des Vorgangs 'Drucken' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Checkbox_RunningProcessing_Documents_Task_OfferPrint As Text

    <Category("RunningProcessing_Documents")>
    <Description("Hier geben Sie die Beschriftung des Vorgangs 'Email' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Checkbox_RunningProcessing_Documents_Task_OfferEmail As Text

    <Category("RunningProcessing_Documents")>
    <Description("Hier geben Sie die Beschriftung des Vorgangs 'Drucken' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Checkbox_RunningProcessing_Documents_Task_OrderPrint As Text

    <Category("RunningProcessing_Documents")>
    <Description("Hier geben Sie die Beschriftung des Vorgangs 'Email' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Checkbox_RunningProcessing_Documents_Task_OrderEmail As Text

    ''' <summary>
    ''' This action exists only for orders. No other document kind has a mark-as-seen caption here.
    ''' </summary>
    <Category("RunningProcessing_Documents")>
    <Description("Hier geben Sie die Beschriftung des Vorgangs 'Als gesehen markieren' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Checkbox_RunningProcessing_Documents_Task_OrderMarkAsSeen As Text

    <Category("RunningProcessing_Documents")>
    <Description("Hier geben Sie die Beschriftung des Vorgangs 'Drucken' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Checkbox_RunningProcessing_Documents_Task_DeliveryPrint As Text

    <Category("RunningProcessing_Documents")>
    <Description("Hier geben Sie die Beschriftung des Vorgangs 'Email' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Checkbox_RunningProcessing_Documents_Task_DeliveryEmail As Text

    <Category("RunningProcessing_Documents")>
    <Description("Hier geben Sie die Beschriftung des Vorgangs 'Drucken' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Checkbox_RunningProcessing_Documents_Task_BillPrint As Text

    <Category("RunningProcessing_Documents")>
    <Description("Hier geben Sie die Beschriftung des Vorgangs 'Email' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Checkbox_RunningProcessing_Documents_Task_BillEmail As Text

    ''' <summary>
    ''' Booking incoming payments appears only for bills. It pairs with the incoming-payments date
    ''' label and the incoming-payments context-menu entry, which are all separate properties with
    ''' separate texts.
    ''' </summary>
    <Category("RunningProcessing_Documents")>
    <Description("Hier geben Sie die Beschriftung des Vorgangs 'Zahlungseingänge buchen' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Checkbox_RunningProcessing_Documents_Task_BillIncomingPayments As Text

    <Category("RunningProcessing_Documents")>
    <Description("Hier geben Sie die Beschriftung des Vorgangs 'Drucken' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Checkbox_RunningProcessing_Documents_Task_CreditPrint As Text

    <Category("RunningProcessing_Documents")>
    <Description("Hier geben Sie die Beschriftung des Vorgangs 'Email' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Checkbox_RunningProcessing_Documents_Task_CreditEmail As Text

    ''' <summary>
    ''' Deliveries have one conversion chain: take over into a bill, then print or email the bill
    ''' that the conversion produced. The ConvertedBill captions therefore label follow-up steps on
    ''' the new document, not on the delivery itself.
    ''' </summary>
    <Category("RunningProcessing_Documents")>
    <Description("Hier geben Sie die Beschriftung des Vorgangs 'In Rechnung übernehmen' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Checkbox_RunningProcessing_Documents_Task_DeliveryConvertToBill As Text

    <Category("RunningProcessing_Documents")>
    <Description("Hier geben Sie die Beschriftung des Vorgangs 'Rechnung drucken' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Checkbox_RunningProcessing_Documents_Task_DeliveryPrintConvertedBill As Text

    <Category("RunningProcessing_Documents")>
    <Description("Hier geben Sie die Beschriftung des Vorgangs 'Rechnung per Email senden' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Checkbox_RunningProcessing_Documents_Task_DeliveryEmailConvertedBill As Text

    ''' <summary>
    ''' Orders have two conversion chains, each made of a convert step followed by print and email
    ''' of the result. This one goes into a delivery note, and the one after it goes into a bill.
    ''' That gives orders six conversion captions against three for deliveries.
    ''' </summary>
    <Category("RunningProcessing_Documents")>
    <Description("Hier geben Sie die Beschriftung des Vorgangs 'In Lieferschein übernehmen' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Checkbox_RunningProcessing_Documents_Task_OrderConvertToDelivery As Text

    <Category("RunningProcessing_Documents")>
    <Description("Hier geben Sie die Beschriftung des Vorgangs 'Lieferschein drucken' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Checkbox_RunningProcessing_Documents_Task_OrderPrintConvertedDelivery As Text

    <Category("RunningProcessing_Documents")>
    <Description("Hier geben Sie die Beschriftung des Vorgangs 'Lieferschein per Email senden' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Checkbox_RunningProcessing_Documents_Task_OrderEmailConvertedDelivery As Text

    ''' <summary>
    ''' This is the second order chain, into a bill. Its three names mirror the delivery-to-bill
    ''' trio above, with Order in place of Delivery.
    ''' </summary>
    <Category("RunningProcessing_Documents")>
    <Description("Hier geben Sie die Beschriftung des Vorgangs 'In Rechnung übernehmen' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Checkbox_RunningProcessing_Documents_Task_OrderConvertToBill As Text

    <Category("RunningProcessing_Documents")>
    <Description("Hier geben Sie die Beschriftung des Vorgangs 'Rechnung drucken' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Checkbox_RunningProcessing_Documents_Task_OrderPrintConvertedBill As Text

    <Category("RunningProcessing_Documents")>
    <Description("Hier geben Sie die Beschriftung des Vorgangs 'Rechnung per Email senden' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Checkbox_RunningProcessing_Documents_Task_OrderEmailConvertedBill As Text

    ''' <summary>
    ''' Filter checkboxes narrow the listed documents. This one is for bills that are still open;
    ''' the next is for deliveries not yet taken over into a bill.
    ''' </summary>
    <Category("RunningProcessing_Documents")>
    <Description("Hier geben Sie die Beschriftung des Filters 'Nur offene Rechnungen' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Checkbox_RunningProcessing_Documents_Filter_BillShowOnlyOpen As Text

    <Category("RunningProcessing_Documents")>
    <Description("Hier geben Sie die Beschriftung des Filters 'Noch nicht in Rg. übernommen' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Checkbox_RunningProcessing_Documents_Filter_DeliveryShowOnlyNotOvertaken As Text

    ''' <summary>
    ''' This filter uses the chk prefix and the spelling GeNot, unlike its Checkbox_ siblings. A
    ''' search or rename by the Checkbox_RunningProcessing_Documents prefix will therefore miss it.
    ''' Its description speaks of excluding documents whose sum is zero.
    ''' </summary>
    <Category("RunningProcessing_Documents")>
    <Description("Hier geben Sie die Beschriftung des Filters 'Belege mit Summe=0 ausschließen' an.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_RunningProcessing_Documents_Filter_GeNotDocumentWithNullSum As Text

    ''' <summary>
    ''' The two buttons are typed TextType rather than Text, so they cannot hold a Text value. Both
    ''' buttons carry the same Description string, which names the refresh action.
    ''' </summary>
    <Category("RunningProcessing_Documents")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Bearbeitungen fortlaufend - Belegverarbeitung - Aktualisieren' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Button_RunningProcessing_Documents_Refresh As TextType

    ''' <summary>
    ''' This is the caption of the button that starts the chosen tasks. The
    ''' MsgBox_RunningProcessing_Documents_StartProcess text further down belongs to the same step
    ''' by name.
    ''' </summary>
    <Category("RunningProcessing_Documents")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Bearbeitungen fortlaufend - Belegverarbeitung - Aktualisieren' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property Button_RunningProcessing_Documents_StartTask As TextType

    ''' <summary>
    ''' Context-menu entries are plain String properties without DesignerSerializationVisibility, so
    ''' the default Visible mode applies and the string value itself is written. Each entry has a
    ''' pair of properties. The _1Normal suffix holds the menu caption, and _3ToolTipNormal holds
    ''' its tooltip.
    ''' </summary>
    <Category("RunningProcessing_Documents")>
    <Description("Hier geben Sie die Beschriftung für das Popup-Menü 'Beleg im Hauptfenster aufrufen' an.")>
    Public Overridable Property ContextMenu_RunningProcessing_Documents_GotoDocument_1Normal As String

    ''' <summary>
    ''' This is the tooltip partner of the go-to-document entry. Renaming one member of a pair
    ''' without the other breaks the pairing convention used by all three entries here.
    ''' </summary>
    <Category("RunningProcessing_Documents")>
    <Description("Hier geben Sie die ToolTip Beschriftung für das Popup-Menü 'Beleg im Hauptfenster aufrufen' an.")>
    Public Overridable Property ContextMenu_RunningProcessing_Documents_GotoDocument_3ToolTipNormal As String

    ''' <summary>
    ''' This entry opens the customer of the selected document in the main window, per its
    ''' description. It has the same caption and tooltip pairing as its neighbours.
    ''' </summary>
    <Category("RunningProcessing_Documents")>
    <Description("Hier geben Sie die Beschriftung für das Popup-Menü 'Kunde im Hauptfenster aufrufen' an.")>
    Public Overridable Property ContextMenu_RunningProcessing_Documents_GotoCustomer_1Normal As String

    <Category("RunningProcessing_Documents")>
    <Description("Hier geben Sie die ToolTip Beschriftung für das Popup-Menü 'Kunde im Hauptfenster aufrufen' an.")>
    Public Overridable Property ContextMenu_RunningProcessing_Documents_GotoCustomer_3ToolTipNormal As String

    ''' <summary>
    ''' This context-menu route to booking payments is separate from the BillIncomingPayments
    ''' checkbox. Both need a text if either is changed.
    ''' </summary>
    <Category("RunningProcessing_Documents")>
    <Description("Hier geben Sie die Beschriftung für das Popup-Menü 'Zahlungseingang buchen' an.")>
    Public Overridable Property ContextMenu_RunningProcessing_Documents_IncomingPayments_1Normal As String

    <Category("RunningProcessing_Documents")>
    <Description("Hier geben Sie die ToolTip Beschriftung für das Popup-Menü 'Zahlungseingang buchen' an.")>
    Public Overridable Property ContextMenu_RunningProcessing_Documents_IncomingPayments_3ToolTipNormal As String

    ''' <summary>
    ''' Message-box texts are plain Strings, but unlike the context-menu strings they carry Content
    ''' serialization visibility. A new message property copied from either group therefore inherits
    ''' that group's serialization behaviour.
    ''' </summary>
    <Category("RunningProcessing_Documents")>
    <Description("Hier geben Sie die Nachricht für 'Bearbeitung fortlaufend - Vorgang starten")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property MsgBox_RunningProcessing_Documents_StartProcess As String

    ''' <summary>
    ''' This message is for the case where a task is started with no document selected, per its
    ''' description.
    ''' </summary>
    <Category("RunningProcessing_Documents")>
    <Description("Hier geben Sie die Nachricht für 'Bearbeitung fortlaufend - Kein Beleg gewählt")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property MsgBox_RunningProcessing_Documents_NoDocumentSelected As String

    ''' <summary>
    ''' This carries the same Description as the no-document message, so the grid help pane shows
    ''' identical text for both. Only the name marks it as the message for a document type that does
    ''' not fit.
    ''' </summary>
    <Category("RunningProcessing_Documents")>
    <Description("Hier geben Sie die Nachricht für 'Bearbeitung fortlaufend - Kein Beleg gewählt")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property MsgBox_RunningProcessing_Documents_InvalidDocumentType As String

    ''' <summary>
    ''' This message reports that the tasks finished. Together with the start, no-selection and
    ''' invalid-type messages, it makes up the four message texts of this screen.
    ''' </summary>
    <Category("RunningProcessing_Documents")>
    <Description("Hier geben Sie die Nachricht für 'Bearbeitung fortlaufend - Erfolgreich")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property MsgBox_RunningProcessing_Documents_TaskCompleted As String

#End Region

End Class
