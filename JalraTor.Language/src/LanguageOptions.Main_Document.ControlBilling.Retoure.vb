' Declares editable captions for the labels and text fields of the document screens, as one part
' of the partial LanguageOptions class. Every property holds a Text value and carries the same
' three System.ComponentModel attributes. Category files it under the Main_Document group of a
' property grid. Description supplies the German help line shown for it.
' DesignerSerializationVisibility.Content makes the designer serializer write out the members of
' the Text object rather than the property itself. The properties share no state and run no logic,
' so they can be read or set in any order, and the lbl_ captions are grouped by screen area ahead
' of the txt_ text-field captions.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Properties"

    ''' <summary>
    ''' The automatically generated invoice area (ControlBilling) starts here and runs through
    ''' LastEntry. Like every property in this file, this one is an auto-property with no
    ''' initializer, so it holds the default value of Text until a caller or subclass assigns it.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierte Rechnung - Verträge fällig bis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_ControlBilling_AccountingPeriod_DayExact As Text

    ''' <summary>
    ''' The Category string must stay exactly "Main_Document" on each property. A property grid
    ''' groups entries by that text, so a typo or rename would move this one caption into a separate
    ''' group of its own.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierte Rechnung - Vertreter' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_ControlBilling_Agent As Text

    ''' <summary>
    ''' This caption and the six amount captions after it all describe one run of generated
    ''' invoices: a count of documents and then its sums.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierte Rechnung - Anzahl der Belege' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_ControlBilling_DocumentCount As Text

    ''' <summary>
    ''' The amount captions run in a fixed order: sum, allowance, addition, net, sales tax and
    ''' total. Keeping that order makes them easy to map onto the matching screen fields.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierte Rechnung - Summe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_ControlBilling_DocumentSum As Text

    ''' <summary>
    ''' Content serialization matters for each of these properties. With Visible, the designer would
    ''' try to emit the Text reference as a whole, and with Hidden the caption would not be
    ''' persisted at all.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierte Rechnung - Rabatt-Summe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_ControlBilling_AllowanceSum As Text

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierte Rechnung - Zuschlag-Summe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_ControlBilling_AdditionSum As Text

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierte Rechnung - Netto-Summe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_ControlBilling_DocumentNetSum As Text

    ''' <summary>
    ''' Overridable lets a derived options class replace the getter and setter of a single caption
    ''' without affecting its neighbours. An example is a language pack that fixes the sales tax
    ''' wording.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierte Rechnung - MwSt-Summe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_ControlBilling_DocumentSalesTaxSum As Text

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierte Rechnung - Total-Summe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_ControlBilling_DocumentTotalSum As Text

    ''' <summary>
    ''' This is the last caption of the ControlBilling group, for the time of the most recent
    ''' invoice run.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierte Rechnung - Letzter Lauf' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_ControlBilling_LastEntry As Text

    ''' <summary>
    ''' The search area has only two captions: the document-number label and the prefix text shown
    ''' next to a number of days.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Suche - Belegnummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Search_DocumentNumber As Text

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Suche - Beschriftung für Tage' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Search_DayPrefix As Text

    ''' <summary>
    ''' The returns (Retoure) group starts here with a headline and an info text, and it runs
    ''' through CreditRefundRate.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Reoture - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Retoure_Headline As Text

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Reoture - Reoureninfo' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Retoure_Info As Text

    ''' <summary>
    ''' The inspection part of the returns dialog has its own headline, followed by the two date
    ''' captions for receipt and inspection.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Reoture - Retourenprüfung - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Retoure_ReturnsInspection_Headline As Text

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Reoture - Datum der Rücksendung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Retoure_ReturnsReceiptDate As Text

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Reoture - Prüfdatum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Retoure_ReturnsInspectionDate As Text

    ''' <summary>
    ''' The damage subsection has one headline and three condition captions, for outer packing,
    ''' inner packing and the products themselves.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Reoture - Retourenprüfung - Beschädigung - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Retoure_ReturnsInspectionDamage_Headline As Text

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Reoture - Zustand äußere Verpackung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Retoure_OuterPackingDamage As Text

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Reoture - Zustand innere Verpackung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Retoure_InnerPackingDamage As Text

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Reoture - Zustand Produkte' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Retoure_ProductsDamage As Text

    ''' <summary>
    ''' These three captions close the inspection workflow: whether it is finished, how the return
    ''' is processed, and the refund rate heading used when a credit note is issued.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Reoture - Retourenprüfung - abgeschlossen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Retoure_ReturnsClosed As Text

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Reoture - Retourenprüfung - Art der Verarbeitung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Retoure_ReturnsProcessing As Text

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Reoture - Retourenprüfung - Rückerstattungsquote bei Gutschrift - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Retoure_CreditRefundRate As Text

    ''' <summary>
    ''' The three captions for entering a sum on an A-Konto invoice are a headline, an info text and
    ''' the sum field label.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Summe für A-Konto Rechnung - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_SetAAccountSum_Headline As Text

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Summe für A-Konto Rechnung - Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_SetAAccountSum_Info As Text

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg - Summe für A-Konto Rechnung - Summe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_SetAAccountSum_Sum As Text

    ''' <summary>
    ''' The txt_ members start here. Their Description calls them text-field captions rather than
    ''' labels, and the remaining properties share the same Main_Document category.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Datum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_Date As Text

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Erstellungs-Datum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_CreationDate As Text

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Lieferant' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_Distributor As Text

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Vertreter' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_Agent As Text

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Beleg-Merkmal' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_DocumentNote As Text

    ''' <summary>
    ''' The process number and the free document number that follows are separate captions, so each
    ''' field can be worded on its own.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Vorgangs-Nummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_ProcessNumber As Text

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - freie Beleg-Nummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_DocumentNumber As Text

    ''' <summary>
    ''' The customer's own date, number and mark each get a caption, distinct from the document's
    ''' own date and number fields above.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Beleg-Datum des Kunden' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_DateCustomer As Text

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Beleg-Nummer des Kunden' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_NumberCustomer As Text

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Zeichen des Kunden' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_CustomerMark As Text

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Beleg-Grund' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_Reason As Text

    ''' <summary>
    ''' Order info and credit info are separate captions, one for each kind of document info text.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Auftrag-Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_OrderInfo As Text

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Gutschrift-Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_CreditInfo As Text

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Sachbearbeiter' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_Clerk As Text

    ''' <summary>
    ''' The document text, header text and footer text captions follow one another, one for each
    ''' text block of a document.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Beleg-Text' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_DocumentText As Text

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Beleg-Kopftext' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_HeaderText As Text

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Beleg-Fusstext' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_FooterText As Text

    ''' <summary>
    ''' The expected delivery date and expected calendar week (KW) are two separate captions. A
    ''' screen that offers both forms can label each one independently.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Voraussichtliches Lieferdatum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_ExpectedDeliveryDate As Text

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Voraussichtliches Lieferwoche (KW)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_ExpectedDeliveryCalendarWeek As Text

    ''' <summary>
    ''' The delivery information caption is the last property of the Main_Document properties
    ''' region.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Liefer-Information' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_DeliveryInfo As Text

#End Region

End Class
