' Supplies the English language set's overrides for the captions on the main document screen. They
' cover the generated-bill, control-billing and search labels plus the text-field captions,
' including those for generated bookings, delivery notes and bills. Each property is a
' pass-through between a Text value and its own backing field: the getter returns the field and
' the setter overwrites it, with no validation, conversion or change notification. The attributes
' serve a PropertyGrid or designer. Category puts every entry in the Main_Document group,
' Description supplies the German help line, and DesignerSerializationVisibility.Content makes the
' serializer persist the Text object's own members. Because every member overrides the base
' LanguageOptions, code holding a LanguageOptions reference reads these values without knowing the
' concrete language class.
Imports System.ComponentModel
Imports JalraTor.Application

Partial Public Class LanguageOptions_English
    Inherits LanguageOptions

#Region "Document_Options"
#Region "Document"

#Region "Main_Document"

#Region "Label"
    ''' <summary>
    ''' Caption for the customer's document date on an automatically generated bill. The Overrides
    ''' keyword binds it to the base declaration, so callers typed as LanguageOptions reach this
    ''' English value through ordinary virtual dispatch.
    ''' </summary>
    <CategoryAttribute("Main_Document"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierte Rechnung - Beleg-Datum Kd.' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_Link_Bill_DateCustomer As Text
        Get
            ' Returns the stored field directly; nothing is computed or cached, so a read always
            ' shows the most recent assignment.
            Return _lbl_Main_Document_Link_Bill_DateCustomer
        End Get
        Set(value As Text)
            ' Stores whatever is passed, Nothing included, because there is no guard; a renderer
            ' reading this caption later must cope with that.
            _lbl_Main_Document_Link_Bill_DateCustomer = value
        End Set
    End Property

    ''' <summary>
    ''' Customer document-number caption for the generated bill. It sits beside the date caption in
    ''' the same category, so a categorized grid shows the two together under Main_Document.
    ''' </summary>
    <CategoryAttribute("Main_Document"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierte Rechnung - Beleg-Nr. Kd.' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_Link_Bill_NumberCustomer As Text
        Get
            ' A plain field read; there is no fallback text when the field was never assigned.
            Return _lbl_Main_Document_Link_Bill_NumberCustomer
        End Get
        Set(value As Text)
            _lbl_Main_Document_Link_Bill_NumberCustomer = value
        End Set
    End Property

    ''' <summary>
    ''' Document-date caption for the control-billing view. The Description string only feeds the
    ''' grid's help pane, so editing it changes the help line and never the caption value itself.
    ''' </summary>
    <CategoryAttribute("Main_Document"),
DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierte Rechnung - Beleg-Nr. Kd.' ein."),
DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_ControlBilling_DocumentDate As Text
        Get
            ' Reads the field for the control-billing date; no other property in this file writes
            ' it.
            Return _lbl_Main_Document_ControlBilling_DocumentDate
        End Get
        Set(value As Text)
            _lbl_Main_Document_ControlBilling_DocumentDate = value
        End Set
    End Property
    ''' <summary>
    ''' Accounting-period caption for control billing. Content serialization makes a designer write
    ''' out the members of the held Text instance rather than a new reference, so the Text type's
    ''' public properties decide what survives a save.
    ''' </summary>
    <CategoryAttribute("Main_Document"),
DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierte Rechnung - Abrechnungszeitraum' ein."),
DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_ControlBilling_AccountingPeriod As Text
        Get
            ' Returns the accounting-period caption unchanged.
            Return _lbl_Main_Document_ControlBilling_AccountingPeriod
        End Get
        Set(value As Text)
            _lbl_Main_Document_ControlBilling_AccountingPeriod = value
        End Set
    End Property
    ''' <summary>
    ''' Agent caption in the control-billing view. It is separate from the txt_Main_Document_Agent
    ''' text-field caption further down; each has its own backing field, so changing one leaves the
    ''' other untouched.
    ''' </summary>
    <CategoryAttribute("Main_Document"),
DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierte Rechnung - Vertreter' ein."),
DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_ControlBilling_Agent As Text
        Get
            Return _lbl_Main_Document_ControlBilling_Agent
        End Get
        Set(value As Text)
            ' Replaces the agent caption wholesale; the setter keeps nothing of the previous Text
            ' value.
            _lbl_Main_Document_ControlBilling_Agent = value
        End Set
    End Property
    ''' <summary>
    ''' Caption for the number of documents in control billing. It holds only the label text, not
    ''' the count; the figure shown next to it is produced elsewhere.
    ''' </summary>
    <CategoryAttribute("Main_Document"),
DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierte Rechnung - Anzahl der Belege' ein."),
DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_ControlBilling_DocumentCount As Text
        Get
            Return _lbl_Main_Document_ControlBilling_DocumentCount
        End Get
        Set(value As Text)
            _lbl_Main_Document_ControlBilling_DocumentCount = value
        End Set
    End Property
    ''' <summary>
    ''' Gross document-sum caption. Together with the allowance, net, sales-tax and total captions
    ''' below, it forms the sequence of amount labels in the control-billing summary.
    ''' </summary>
    <CategoryAttribute("Main_Document"),
DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierte Rechnung - Summe' ein."),
DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_ControlBilling_DocumentSum As Text
        Get
            ' Direct read of the document-sum caption.
            Return _lbl_Main_Document_ControlBilling_DocumentSum
        End Get
        Set(value As Text)
            _lbl_Main_Document_ControlBilling_DocumentSum = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the summed allowances (discounts) in control billing, kept apart from the net
    ''' and gross captions so each line of the summary can be worded on its own.
    ''' </summary>
    <CategoryAttribute("Main_Document"),
DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierte Rechnung - Rabatt-Summe' ein."),
DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_ControlBilling_AllowanceSum As Text
        Get
            Return _lbl_Main_Document_ControlBilling_AllowanceSum
        End Get
        Set(value As Text)
            ' Assignment only; no event fires, so a screen already showing the old caption is not
            ' refreshed by this setter.
            _lbl_Main_Document_ControlBilling_AllowanceSum = value
        End Set
    End Property
    ''' <summary>
    ''' Net-sum caption for the control-billing summary.
    ''' </summary>
    <CategoryAttribute("Main_Document"),
DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierte Rechnung - Netto-Summe' ein."),
DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_ControlBilling_DocumentNetSum As Text
        Get
            Return _lbl_Main_Document_ControlBilling_DocumentNetSum
        End Get
        Set(value As Text)
            _lbl_Main_Document_ControlBilling_DocumentNetSum = value
        End Set
    End Property
    ''' <summary>
    ''' Sales-tax sum caption. Like every caption here it is a Text object, not a String, so
    ''' formatting or extra data carried by Text travels with it.
    ''' </summary>
    <CategoryAttribute("Main_Document"),
DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierte Rechnung - MwSt-Summe' ein."),
DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_ControlBilling_DocumentSalesTaxSum As Text
        Get
            ' Returns the sales-tax caption as stored.
            Return _lbl_Main_Document_ControlBilling_DocumentSalesTaxSum
        End Get
        Set(value As Text)
            _lbl_Main_Document_ControlBilling_DocumentSalesTaxSum = value
        End Set
    End Property

    ''' <summary>
    ''' Total-sum caption, the last amount line in the control-billing summary.
    ''' </summary>
    <CategoryAttribute("Main_Document"),
DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierte Rechnung - Total-Summe' ein."),
DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_ControlBilling_DocumentTotalSum As Text
        Get
            Return _lbl_Main_Document_ControlBilling_DocumentTotalSum
        End Get
        Set(value As Text)
            ' Overwrites the total-sum caption with the given value, unchecked.
            _lbl_Main_Document_ControlBilling_DocumentTotalSum = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the last run of the automatic billing, i.e. when it was last executed; the
    ''' timestamp itself is not stored here.
    ''' </summary>
    <CategoryAttribute("Main_Document"),
DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Beleg - Automatisch generierte Rechnung - Letzter Lauf' ein."),
DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_ControlBilling_LastEntry As Text
        Get
            ' Plain read of the last-run caption.
            Return _lbl_Main_Document_ControlBilling_LastEntry
        End Get
        Set(value As Text)
            _lbl_Main_Document_ControlBilling_LastEntry = value
        End Set
    End Property

    ''' <summary>
    ''' Search-panel caption for the document number, grouped with the Main_Document captions even
    ''' though it belongs to the search area.
    ''' </summary>
    <CategoryAttribute("Main_Document"),
DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Beleg - Suche - Belegnummer' ein."),
DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_Search_DocumentNumber As Text
        Get
            Return _lbl_Main_Document_Search_DocumentNumber
        End Get
        Set(value As Text)
            _lbl_Main_Document_Search_DocumentNumber = value
        End Set
    End Property
    ''' <summary>
    ''' Caption that prefixes a number of days in the document search. It is a separate entry so the
    ''' word can be translated independently of the number beside it.
    ''' </summary>
    <CategoryAttribute("Main_Document"),
DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Beleg - Suche - Beschriftung für Tage' ein."),
DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Main_Document_Search_DayPrefix As Text
        Get
            Return _lbl_Main_Document_Search_DayPrefix
        End Get
        Set(value As Text)
            ' Stores the day-prefix caption; an empty Text here would leave the day count without
            ' a label.
            _lbl_Main_Document_Search_DayPrefix = value
        End Set
    End Property
#End Region

#Region "TextBox"
    ''' <summary>
    ''' Start of the text-field captions. These name the input fields of a document, while the label
    ''' region above names display-only values; the date field comes first.
    ''' </summary>
    <CategoryAttribute("Main_Document"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Datum' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_Date As Text
        Get
            Return _txt_Main_Document_Date
        End Get
        Set(value As Text)
            _txt_Main_Document_Date = value
        End Set
    End Property
    ''' <summary>
    ''' Caption for the document's creation date, separate from the document date above so the two
    ''' fields can be told apart on screen.
    ''' </summary>
    <CategoryAttribute("Main_Document"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Erstellungs-Datum' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_CreationDate As Text
        Get
            Return _txt_Main_Document_CreationDate
        End Get
        Set(value As Text)
            _txt_Main_Document_CreationDate = value
        End Set
    End Property
    ''' <summary>
    ''' Caption for the supplier field of a document.
    ''' </summary>
    <CategoryAttribute("Main_Document"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Lieferant' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_Distributor As Text
        Get
            Return _txt_Main_Document_Distributor
        End Get
        Set(value As Text)
            _txt_Main_Document_Distributor = value
        End Set
    End Property
    ''' <summary>
    ''' Caption for the agent input field; distinct from the control-billing agent label.
    ''' </summary>
    <CategoryAttribute("Main_Document"),
DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Vertreter' ein."),
DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_Agent As Text
        Get
            Return _txt_Main_Document_Agent
        End Get
        Set(value As Text)
            ' Replaces the agent field caption; nothing here links it to the label of the same
            ' meaning.
            _txt_Main_Document_Agent = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the document note (characteristic) field.
    ''' </summary>
    <CategoryAttribute("Main_Document"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Beleg-Merkmal' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_DocumentNote As Text
        Get
            Return _txt_Main_Document_DocumentNote
        End Get
        Set(value As Text)
            _txt_Main_Document_DocumentNote = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the process number field, the number shared by related documents of one
    ''' transaction.
    ''' </summary>
    <CategoryAttribute("Main_Document"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Vorgangs-Nummer' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_ProcessNumber As Text
        Get
            Return _txt_Main_Document_ProcessNumber
        End Get
        Set(value As Text)
            _txt_Main_Document_ProcessNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the freely chosen document number, as opposed to the process number above.
    ''' </summary>
    <CategoryAttribute("Main_Document"),
    DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - freie Beleg-Nummer' ein."),
    DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_DocumentNumber As Text
        Get
            Return _txt_Main_Document_DocumentNumber
        End Get
        Set(value As Text)
            _txt_Main_Document_DocumentNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the customer's own document date. It mirrors the Link_Bill, Link_Booking and
    ''' Link_Delivery customer-date captions but is stored in a separate field.
    ''' </summary>
    <CategoryAttribute("Main_Document"),
DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Beleg-Datum des Kunden' ein."),
DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_DateCustomer As Text
        Get
            Return _txt_Main_Document_DateCustomer
        End Get
        Set(value As Text)
            _txt_Main_Document_DateCustomer = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the customer's own document number.
    ''' </summary>
    <CategoryAttribute("Main_Document"),
DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Beleg-Nummer des Kunden' ein."),
DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_NumberCustomer As Text
        Get
            Return _txt_Main_Document_NumberCustomer
        End Get
        Set(value As Text)
            _txt_Main_Document_NumberCustomer = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the customer reference mark field.
    ''' </summary>
    <CategoryAttribute("Main_Document"),
DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Zeichen des Kunden' ein."),
DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_CustomerMark As Text
        Get
            Return _txt_Main_Document_CustomerMark
        End Get
        Set(value As Text)
            _txt_Main_Document_CustomerMark = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the general document text, separate from the header and footer texts that
    ''' follow.
    ''' </summary>
    <CategoryAttribute("Main_Document"),
DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Beleg-Text' ein."),
DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_DocumentText As Text
        Get
            Return _txt_Main_Document_DocumentText
        End Get
        Set(value As Text)
            _txt_Main_Document_DocumentText = value
        End Set
    End Property

    ''' <summary>
    ''' Header-text caption; the order header, body and footer matches how the three text fields are
    ''' grouped.
    ''' </summary>
    <CategoryAttribute("Main_Document"),
DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Beleg-Kopftext' ein."),
DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_HeaderText As Text
        Get
            Return _txt_Main_Document_HeaderText
        End Get
        Set(value As Text)
            _txt_Main_Document_HeaderText = value
        End Set
    End Property

    ''' <summary>
    ''' Footer-text caption.
    ''' </summary>
    <CategoryAttribute("Main_Document"),
DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Beleg-Fusstext' ein."),
DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_FooterText As Text
        Get
            Return _txt_Main_Document_FooterText
        End Get
        Set(value As Text)
            _txt_Main_Document_FooterText = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the expected delivery date. It has a calendar-week counterpart below, so a date
    ''' and a week can be offered as alternatives.
    ''' </summary>
    <CategoryAttribute("Main_Document"),
DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Voraussichtliches Lieferdatum' ein."),
DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_ExpectedDeliveryDate As Text
        Get
            Return _txt_Main_Document_ExpectedDeliveryDate
        End Get
        Set(value As Text)
            _txt_Main_Document_ExpectedDeliveryDate = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the expected delivery calendar week (KW); only the caption text lives here, not
    ''' the week number.
    ''' </summary>
    <CategoryAttribute("Main_Document"),
DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Voraussichtliches Lieferwoche (KW)' ein."),
DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_ExpectedDeliveryCalendarWeek As Text
        Get
            Return _txt_Main_Document_ExpectedDeliveryCalendarWeek
        End Get
        Set(value As Text)
            _txt_Main_Document_ExpectedDeliveryCalendarWeek = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for free-text delivery information.
    ''' </summary>
    <CategoryAttribute("Main_Document"),
DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Liefer-Information' ein."),
DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_DeliveryInfo As Text
        Get
            Return _txt_Main_Document_DeliveryInfo
        End Get
        Set(value As Text)
            _txt_Main_Document_DeliveryInfo = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the customer's requested delivery date. Its three-part pattern of date, calendar
    ''' week and info repeats the expected-delivery captions above.
    ''' </summary>
    <CategoryAttribute("Main_Document"),
DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Wunsch Liefertermin des Kunden' ein."),
DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_DesiredDeliveryDate As Text
        Get
            Return _txt_Main_Document_DesiredDeliveryDate
        End Get
        Set(value As Text)
            _txt_Main_Document_DesiredDeliveryDate = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the customer's requested delivery calendar week.
    ''' </summary>
    <CategoryAttribute("Main_Document"),
DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Wunsch Liefer-KW des Kunden' ein."),
DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_DesiredDeliveryCalendarWeek As Text
        Get
            Return _txt_Main_Document_DesiredDeliveryCalendarWeek
        End Get
        Set(value As Text)
            _txt_Main_Document_DesiredDeliveryCalendarWeek = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the customer's requested delivery info.
    ''' </summary>
    <CategoryAttribute("Main_Document"),
DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Wunsch Liefer-Info des Kunden' ein."),
DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_DesiredDeliveryInfo As Text
        Get
            Return _txt_Main_Document_DesiredDeliveryInfo
        End Get
        Set(value As Text)
            _txt_Main_Document_DesiredDeliveryInfo = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the line-item position number.
    ''' </summary>
    <CategoryAttribute("Main_Document"),
DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Positions-Nummer' ein."),
DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_PositionNumber As Text
        Get
            Return _txt_Main_Document_PositionNumber
        End Get
        Set(value As Text)
            _txt_Main_Document_PositionNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Start of the captions for an automatically generated booking (order). Each linked document
    ''' type repeats the same set: date, process number, free document number, and the customer's
    ''' date and number.
    ''' </summary>
    <CategoryAttribute("Main_Document"),
DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Automatisch generierte Bestellung - Bestell-Datum' ein."),
DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_Link_Booking_Date As Text
        Get
            Return _txt_Main_Document_Link_Booking_Date
        End Get
        Set(value As Text)
            _txt_Main_Document_Link_Booking_Date = value
        End Set
    End Property

    ''' <summary>
    ''' Process-number caption for the generated booking.
    ''' </summary>
    <CategoryAttribute("Main_Document"),
DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Automatisch generierte Bestellung - Vorgangs-Nummer' ein."),
DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_Link_Booking_ProcessNumber As Text
        Get
            Return _txt_Main_Document_Link_Booking_ProcessNumber
        End Get
        Set(value As Text)
            _txt_Main_Document_Link_Booking_ProcessNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Free document-number caption for the generated booking.
    ''' </summary>
    <CategoryAttribute("Main_Document"),
DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Automatisch generierte Bestellung - Freie Beleg-Nummer' ein."),
DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_Link_Booking_DocumentNumber As Text
        Get
            Return _txt_Main_Document_Link_Booking_DocumentNumber
        End Get
        Set(value As Text)
            _txt_Main_Document_Link_Booking_DocumentNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Customer document-date caption for the generated booking.
    ''' </summary>
    <CategoryAttribute("Main_Document"),
DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Automatisch generierte Bestellung - Beleg-Datum Kd.' ein."),
DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_Link_Booking_DateCustomer As Text
        Get
            Return _txt_Main_Document_Link_Booking_DateCustomer
        End Get
        Set(value As Text)
            _txt_Main_Document_Link_Booking_DateCustomer = value
        End Set
    End Property

    ''' <summary>
    ''' Customer document-number caption for the generated booking.
    ''' </summary>
    <CategoryAttribute("Main_Document"),
DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Automatisch generierte Bestellung - Beleg-Nr. Kd.' ein."),
DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_Link_Booking_NumberCustomer As Text
        Get
            Return _txt_Main_Document_Link_Booking_NumberCustomer
        End Get
        Set(value As Text)
            _txt_Main_Document_Link_Booking_NumberCustomer = value
        End Set
    End Property

    ''' <summary>
    ''' Start of the generated delivery-note captions, following the same five-field pattern as the
    ''' booking set.
    ''' </summary>
    <CategoryAttribute("Main_Document"),
DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Automatisch generierter Lieferschein - Bestell-Datum' ein."),
DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_Link_Delivery_Date As Text
        Get
            Return _txt_Main_Document_Link_Delivery_Date
        End Get
        Set(value As Text)
            _txt_Main_Document_Link_Delivery_Date = value
        End Set
    End Property

    ''' <summary>
    ''' Process-number caption for the generated delivery note.
    ''' </summary>
    <CategoryAttribute("Main_Document"),
DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Automatisch generierter Lieferschein - Vorgangs-Nummer' ein."),
DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_Link_Delivery_ProcessNumber As Text
        Get
            Return _txt_Main_Document_Link_Delivery_ProcessNumber
        End Get
        Set(value As Text)
            _txt_Main_Document_Link_Delivery_ProcessNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Free document-number caption for the generated delivery note.
    ''' </summary>
    <CategoryAttribute("Main_Document"),
DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Automatisch generierter Lieferschein - Freie Beleg-Nummer' ein."),
DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_Link_Delivery_DocumentNumber As Text
        Get
            Return _txt_Main_Document_Link_Delivery_DocumentNumber
        End Get
        Set(value As Text)
            _txt_Main_Document_Link_Delivery_DocumentNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Customer document-date caption for the generated delivery note.
    ''' </summary>
    <CategoryAttribute("Main_Document"),
DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Automatisch generierter Lieferschein - Beleg-Datum Kd.' ein."),
DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_Link_Delivery_DateCustomer As Text
        Get
            Return _txt_Main_Document_Link_Delivery_DateCustomer
        End Get
        Set(value As Text)
            _txt_Main_Document_Link_Delivery_DateCustomer = value
        End Set
    End Property

    ''' <summary>
    ''' Customer document-number caption for the generated delivery note.
    ''' </summary>
    <CategoryAttribute("Main_Document"),
DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Automatisch generierter Lieferschein - Beleg-Nr. Kd.' ein."),
DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_Link_Delivery_NumberCustomer As Text
        Get
            Return _txt_Main_Document_Link_Delivery_NumberCustomer
        End Get
        Set(value As Text)
            _txt_Main_Document_Link_Delivery_NumberCustomer = value
        End Set
    End Property


    ''' <summary>
    ''' Date caption for the automatically generated bill. The bill's customer date and number
    ''' captions are the two label properties at the top of this class, not text-field captions.
    ''' </summary>
    <CategoryAttribute("Main_Document"),
DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Automatisch generierte Rechnung - Bestell-Datum' ein."),
DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_Link_Bill_Date As Text
        Get
            Return _txt_Main_Document_Link_Bill_Date
        End Get
        Set(value As Text)
            _txt_Main_Document_Link_Bill_Date = value
        End Set
    End Property

    ''' <summary>
    ''' Process-number caption for the generated bill. It closes the nested regions; any further
    ''' caption must be added inside them to stay in this grouping.
    ''' </summary>
    <CategoryAttribute("Main_Document"),
DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg - Automatisch generierte Rechnung - Vorgangs-Nummer' ein."),
DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Main_Document_Link_Bill_ProcessNumber As Text
        Get
            Return _txt_Main_Document_Link_Bill_ProcessNumber
        End Get
        Set(value As Text)
            ' Last setter in the class; like all the others it assigns without validation or
            ' notification.
            _txt_Main_Document_Link_Bill_ProcessNumber = value
        End Set
    End Property

#End Region

#End Region
#End Region
#End Region

End Class
