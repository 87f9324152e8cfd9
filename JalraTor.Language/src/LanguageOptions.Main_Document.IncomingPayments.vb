' Holds the captions and tooltip texts for the incoming-payment parts of the main-document screens
' as public Overridable properties of LanguageOptions. A property grid can list and edit them:
' each property's Category attribute picks its group and its German Description becomes the help
' text. Text-typed properties with explicit accessors keep their value in an underscore-prefixed
' backing field of the class. Most of them ignore Nothing so the existing Text object survives,
' while the chk_ and rad_ setters store whatever they receive. String-typed properties either wrap
' a _Private field or are auto-implemented, and none of them filter input. No property reads
' another, so they can be assigned in any order.
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Main_Document"

    ''' <summary>
    ''' DesignerSerializationVisibility.Content makes the Windows Forms designer serializer write
    ''' out the members of the Text object rather than a new reference for the property. It is
    ''' applied to the Text-typed captions in this file, and some String-typed column captions
    ''' further down carry it as well.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Zahlungseingang - Skonto-Summe' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_IncomingPayments_CashDiscountSum As Text
        Get
            ' Returns the backing field as it stands. Until a non-Nothing value has been assigned,
            ' this is whatever the field was initialised with elsewhere in the class.
            Return _txt_Main_Document_IncomingPayments_CashDiscountSum
        End Get
        Set
            ' A Nothing assignment is dropped without error. For example, a grid reset or a loader
            ' that passes Nothing for a missing entry leaves the previously stored Text in place
            ' instead of blanking the label. Derived classes that override the property do not
            ' inherit this guard.
            If Value IsNot Nothing Then _txt_Main_Document_IncomingPayments_CashDiscountSum = Value
        End Set
    End Property

    ''' <summary>
    ''' Labels the remark-or-number field of a single incoming payment. It keeps the same rule as
    ''' the cash-discount caption: only non-Nothing values replace the stored Text.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Zahlungseingang - Bemerkung / Nummer' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_IncomingPayments_Comment As Text
        Get
            Return _txt_Main_Document_IncomingPayments_Comment
        End Get
        Set
            ' Same null guard as above, so clearing this caption requires assigning an empty Text
            ' object, not Nothing.
            If Value IsNot Nothing Then _txt_Main_Document_IncomingPayments_Comment = Value
        End Set
    End Property

    ''' <summary>
    ''' According to its description, this caption names the way a payment came in. The following
    ''' PerBank caption names the bank it came in through, and the two are labelled independently.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Zahlungseingang - Zahlungseingang per' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_IncomingPayments_Per As Text
        Get
            Return _txt_Main_Document_IncomingPayments_Per
        End Get
        Set
            If Value IsNot Nothing Then _txt_Main_Document_IncomingPayments_Per = Value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the bank through which the payment arrived. The column heading PerBank further
    ''' down is a separate String property, so changing one does not change the other.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Zahlungseingang - Zahlungseingang über Bank' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_IncomingPayments_PerBank As Text
        Get
            Return _txt_Main_Document_IncomingPayments_PerBank
        End Get
        Set
            If Value IsNot Nothing Then _txt_Main_Document_IncomingPayments_PerBank = Value
        End Set
    End Property

    ''' <summary>
    ''' First of five cancellation captions, for date, amount, sum, cost and comment. Each has its
    ''' own backing field and its own Nothing guard, so they must be translated one by one.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Zahlungseingang - Storno-Datum' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_IncomingPayments_CancelationDate As Text
        Get
            Return _txt_Main_Document_IncomingPayments_CancelationDate
        End Get
        Set
            ' Keeps the old cancellation-date caption when Nothing arrives, matching every other
            ' txt_ setter in this region.
            If Value IsNot Nothing Then _txt_Main_Document_IncomingPayments_CancelationDate = Value
        End Set
    End Property

    ''' <summary>
    ''' The description distinguishes the amount of a single cancellation from the cancellation sum
    ''' in the next property. The list-view headings further down have a Sum heading for
    ''' cancellations but none named Amount.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Zahlungseingang - Storno-Betrag' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_IncomingPayments_CancelationAmount As Text
        Get
            Return _txt_Main_Document_IncomingPayments_CancelationAmount
        End Get
        Set
            If Value IsNot Nothing Then _txt_Main_Document_IncomingPayments_CancelationAmount = Value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the cancellation total, distinct from the per-cancellation amount above.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Zahlungseingang - Storno-Summe' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_IncomingPayments_CancelationSum As Text
        Get
            Return _txt_Main_Document_IncomingPayments_CancelationSum
        End Get
        Set
            If Value IsNot Nothing Then _txt_Main_Document_IncomingPayments_CancelationSum = Value
        End Set
    End Property

    ''' <summary>
    ''' Caption for costs booked with a cancellation. The ListViewHeadline property with the same
    ''' subject further down is a plain String and is set separately.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Zahlungseingang - Storno-Kosten' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_IncomingPayments_CancelationCost As Text
        Get
            Return _txt_Main_Document_IncomingPayments_CancelationCost
        End Get
        Set
            If Value IsNot Nothing Then _txt_Main_Document_IncomingPayments_CancelationCost = Value
        End Set
    End Property

    ''' <summary>
    ''' Last of the five cancellation captions. It follows the same Nothing guard.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Zahlungseingang - Storno-Bemerkung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_IncomingPayments_CancelationComment As Text
        Get
            Return _txt_Main_Document_IncomingPayments_CancelationComment
        End Get
        Set
            If Value IsNot Nothing Then _txt_Main_Document_IncomingPayments_CancelationComment = Value
        End Set
    End Property

    ''' <summary>
    ''' The grid help text for this property describes automatic booking of incoming payments from
    ''' invoice data and does not mention a date. Rely on the property name, not the description,
    ''' when matching it to a control.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Automatische Buchung der Zahlungseingänge aus Rechnungsdaten' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_ControlIncomingPayments_Date As Text
        Get
            ' Returned unchanged. This is the first of the ControlIncomingPayments captions, which
            ' serve the automatic-booking screen rather than the single-payment fields above.
            Return _txt_Main_Document_ControlIncomingPayments_Date
        End Get
        Set
            If Value IsNot Nothing Then _txt_Main_Document_ControlIncomingPayments_Date = Value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the bank whose incoming payments the automatic booking uses, according to its
    ''' description.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Bank der Zahlungseingänge' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_ControlIncomingPayments_Bank As Text
        Get
            Return _txt_Main_Document_ControlIncomingPayments_Bank
        End Get
        Set
            If Value IsNot Nothing Then _txt_Main_Document_ControlIncomingPayments_Bank = Value
        End Set
    End Property

    ''' <summary>
    ''' This property and the Edit variant below carry identical Description text, so in the grid
    ''' they can be told apart only by their names.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Pfad der DTAUS/SEPA-Datei' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_ControlIncomingPayments_DataIn As Text
        Get
            Return _txt_Main_Document_ControlIncomingPayments_DataIn
        End Get
        Set
            ' Like the other txt_ setters, ignores Nothing and keeps the current file-path
            ' caption.
            If Value IsNot Nothing Then _txt_Main_Document_ControlIncomingPayments_DataIn = Value
        End Set
    End Property

    ''' <summary>
    ''' The Edit variant of the DTAUS/SEPA path caption. It has its own backing field, so setting
    ''' the DataIn caption above leaves this one untouched.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Pfad der DTAUS/SEPA-Datei' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_ControlIncomingPaymentsEdit_DataIn As Text
        Get
            Return _txt_Main_Document_ControlIncomingPaymentsEdit_DataIn
        End Get
        Set
            If Value IsNot Nothing Then _txt_Main_Document_ControlIncomingPaymentsEdit_DataIn = Value
        End Set
    End Property

    ''' <summary>
    ''' Auto-implemented with no explicit accessors, so there is no Nothing guard: assigning Nothing
    ''' stores Nothing, unlike the txt_ captions above. It labels the sum of all selected incoming
    ''' payments in batch booking.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Sammel-Buchung der Zahlungseingänge - Summe aller ausgewählten Zahlungseingänge' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_Control_IncomingPayments_Sum As Text


    ''' <summary>
    ''' Also auto-implemented and unguarded. Per its description, it labels the total of the
    ''' invoices in batch booking, shown beside the selected-payments sum above.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Sammel-Buchung der Zahlungseingänge - Gesamtsumme der Rechnungen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_Control_IncomingPayments_TotalSum As Text


    ''' <summary>
    ''' Third auto-implemented batch-booking caption, for the planned cash-discount total. As with
    ''' the other two, a Nothing assignment is stored as given.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Sammel-Buchung der Zahlungseingänge - Geplante Skonto-Summe' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_Control_IncomingPayments_CashDiscountSum As Text


    ''' <summary>
    ''' The Category here is PaymentPractice even though the property sits inside the Main_Document
    ''' region. The grid groups by the attribute, while #Region only folds code in the editor.
    ''' String properties like this one carry no DesignerSerializationVisibility attribute.
    ''' </summary>
    <System.ComponentModel.Category("PaymentPractice")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Rechnung als komplett gezahlt abhandeln' an.")>
    Public Overridable Property CheckBox_MainDocument_IncomingPaymentsOK_1Normal As String
        Get
            ' Plain pass-through to the _Private field. Nothing, an empty string and any other
            ' text are all returned exactly as stored.
            Return CheckBox_MainDocument_IncomingPaymentsOK_1Normal_Private
        End Get
        Set(value As String)
            ' Stores the value without checks. Assigning Nothing here means readers of this
            ' caption must handle Nothing themselves.
            CheckBox_MainDocument_IncomingPaymentsOK_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Companion to the _1Normal caption above. It holds the tooltip text for the same check box in
    ''' the PaymentPractice group, and the two are stored in separate fields.
    ''' </summary>
    <System.ComponentModel.Category("PaymentPractice")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Rechnung als komplett gezahlt abhandeln' an.")>
    Public Overridable Property CheckBox_MainDocument_IncomingPaymentsOK_3ToolTipNormal As String
        Get
            Return CheckBox_MainDocument_IncomingPaymentsOK_3ToolTipNormal_Private
        End Get
        Set(value As String)
            CheckBox_MainDocument_IncomingPaymentsOK_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Check-box caption for merging bookings of the same customer with the same IBAN during
    ''' automatic booking. It is Text-typed like the txt_ captions, but see the setter below.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Stammsatz-Beleg - Automatische Buchung der Zahlungseingänge aus Rechnungsdaten - Zusammenfügen von Buchungen gleicher Kunden mit gleicher IBAN' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Main_Document_Control_IncomingPayments_PutIncomingPaymentsTogether As Text
        Get
            Return _chk_Main_Document_Control_IncomingPayments_PutIncomingPaymentsTogether
        End Get
        Set
            ' Unlike the txt_ setters, this assignment has no Nothing check, so setting Nothing
            ' replaces the stored Text with Nothing.
            _chk_Main_Document_Control_IncomingPayments_PutIncomingPaymentsTogether = Value
        End Set
    End Property

    ''' <summary>
    ''' Check-box caption for splitting an incoming payment by manual input during batch processing.
    ''' Its setter, like the one above, accepts Nothing.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Stammsatz-Beleg - Automatische Buchung der Zahlungseingänge aus Rechnungsdaten - Auteilung Zahlungseingang mit händischer Eingabe' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Main_Document_Control_IncomingPayments_BatchProcessing_ManualInput As Text
        Get
            Return _chk_Main_Document_Control_IncomingPayments_BatchProcessing_ManualInput
        End Get
        Set
            ' Unconditional store, so this and the check-box caption above can be cleared to
            ' Nothing, unlike the txt_ captions.
            _chk_Main_Document_Control_IncomingPayments_BatchProcessing_ManualInput = Value
        End Set
    End Property


    ''' <summary>
    ''' Caption of the radio button for the credit-transfer type in automatic booking. The caption
    ''' pairs with the debit option below, each pair being a _1Normal caption and a _3ToolTipNormal
    ''' tooltip.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Automatische Buchung von Zahlungseingängen - Transfer-Art Überweisung' an.")>
    Public Overridable Property RadioButton_MainDocument_ControlIncomingPayments_TransferCharacterCredit_1Normal As String
        Get
            Return RadioButton_MainDocument_ControlIncomingPayments_TransferCharacterCredit_1Normal_Private
        End Get
        Set(value As String)
            RadioButton_MainDocument_ControlIncomingPayments_TransferCharacterCredit_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Automatische Buchung von Zahlungseingängen - Transfer-Art Überweisung' an.")>
    Public Overridable Property RadioButton_MainDocument_ControlIncomingPayments_TransferCharacterCredit_3ToolTipNormal As String
        Get
            ' Tooltip for the credit-transfer radio button. It is stored apart from its caption,
            ' so translating one leaves the other unchanged.
            Return RadioButton_MainDocument_ControlIncomingPayments_TransferCharacterCredit_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_MainDocument_ControlIncomingPayments_TransferCharacterCredit_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption of the debit (direct-debit) transfer-type radio button, the counterpart to the
    ''' credit option above.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Automatische Buchung von Zahlungseingängen - Transfer-Art Abbuchung' an.")>
    Public Overridable Property RadioButton_MainDocument_ControlIncomingPayments_TransferCharacterDebit_1Normal As String
        Get
            Return RadioButton_MainDocument_ControlIncomingPayments_TransferCharacterDebit_1Normal_Private
        End Get
        Set(value As String)
            RadioButton_MainDocument_ControlIncomingPayments_TransferCharacterDebit_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the debit radio button. It is a plain String pass-through with no input checks.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Automatische Buchung von Zahlungseingängen - Transfer-Art Abbuchung' an.")>
    Public Overridable Property RadioButton_MainDocument_ControlIncomingPayments_TransferCharacterDebit_3ToolTipNormal As String
        Get
            Return RadioButton_MainDocument_ControlIncomingPayments_TransferCharacterDebit_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_MainDocument_ControlIncomingPayments_TransferCharacterDebit_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption of the radio button that selects DTAUS as the transfer format. It pairs with the
    ''' SEPA option below.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Automatische Buchung von Zahlungseingängen - Transfer-Bereitstellung DTAUS' an.")>
    Public Overridable Property RadioButton_MainDocument_ControlIncomingPayments_Transfer_DTAUS_1Normal As String
        Get
            Return RadioButton_MainDocument_ControlIncomingPayments_Transfer_DTAUS_1Normal_Private
        End Get
        Set(value As String)
            RadioButton_MainDocument_ControlIncomingPayments_Transfer_DTAUS_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the DTAUS radio button. Nothing is stored as given.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Automatische Buchung von Zahlungseingängen - Transfer-Bereitstellung DTAUS' an.")>
    Public Overridable Property RadioButton_MainDocument_ControlIncomingPayments_Transfer_DTAUS_3ToolTipNormal As String
        Get
            Return RadioButton_MainDocument_ControlIncomingPayments_Transfer_DTAUS_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_MainDocument_ControlIncomingPayments_Transfer_DTAUS_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption of the radio button that selects SEPA as the transfer format.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Automatische Buchung von Zahlungseingängen - Transfer-Bereitstellung SEPA' an.")>
    Public Overridable Property RadioButton_MainDocument_ControlIncomingPayments_Transfer_SEPA_1Normal As String
        Get
            Return RadioButton_MainDocument_ControlIncomingPayments_Transfer_SEPA_1Normal_Private
        End Get
        Set(value As String)
            RadioButton_MainDocument_ControlIncomingPayments_Transfer_SEPA_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the SEPA radio button, closing the four caption/tooltip pairs of the transfer
    ''' options.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Automatische Buchung von Zahlungseingängen - Transfer-Bereitstellung SEPA' an.")>
    Public Overridable Property RadioButton_MainDocument_ControlIncomingPayments_Transfer_SEPA_3ToolTipNormal As String
        Get
            Return RadioButton_MainDocument_ControlIncomingPayments_Transfer_SEPA_3ToolTipNormal_Private
        End Get
        Set(value As String)
            RadioButton_MainDocument_ControlIncomingPayments_Transfer_SEPA_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The first of three radio captions for the edit step of automatic booking. The setter
    ''' declares its parameter explicitly as value As Text but still has no Nothing check.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Stammsatz-Beleg - Automatische Buchung der Zahlungseingänge aus Rechnungsdaten - Bearbeiten - Neuerstellung der DTAUS / SEPA' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Document_Control_IncomingPayments_Edit_DTAUSNew As Text
        Get
            Return _rad_Main_Document_Control_IncomingPayments_Edit_DTAUSNew
        End Get
        Set(value As Text)
            ' Stores the value as given, including Nothing.
            _rad_Main_Document_Control_IncomingPayments_Edit_DTAUSNew = value
        End Set
    End Property


    ''' <summary>
    ''' Caption for the option that recreates only the SEPA file. The option above covers recreating
    ''' the DTAUS or SEPA file.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Stammsatz-Beleg - Automatische Buchung der Zahlungseingänge aus Rechnungsdaten - Bearbeiten - Neuerstellung der SEPA-Datei' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Document_Control_IncomingPayments_Edit_SEPANew As Text
        Get
            Return _rad_Main_Document_Control_IncomingPayments_Edit_SEPANew
        End Get
        Set(value As Text)
            _rad_Main_Document_Control_IncomingPayments_Edit_SEPANew = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the option that reverses an automatic booking together with the incoming
    ''' payments it booked, per its description.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Stammsatz-Beleg - Automatische Buchung der Zahlungseingänge aus Rechnungsdaten - Bearbeiten - Rückabwicklung autom. Buchung inklusive der gebuchten Zahlungseingänge' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Main_Document_Control_IncomingPayments_Edit_Reset As Text
        Get
            Return _rad_Main_Document_Control_IncomingPayments_Edit_Reset
        End Get
        Set(value As Text)
            ' Same unguarded store as the other rad_ setters.
            _rad_Main_Document_Control_IncomingPayments_Edit_Reset = value
        End Set
    End Property

    ''' <summary>
    ''' Auto-implemented String column caption for the number of payments on a document.
    ''' DesignerSerializationVisibility.Content is applied here even though the type is String.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Zahlungseingang - Anzahl Zahlungen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Document_IncomingPayments_Count As String

    ''' <summary>
    ''' Auto-implemented String column caption for the summed incoming payments of a document. It
    ''' has no backing-field accessor and no checks.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Zahlungseingang - Zahlungseingang (Summe)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Document_IncomingPayments_Sum As String

    ''' <summary>
    ''' The first of fifteen list-view headings. Their descriptions cover both incoming and outgoing
    ''' payments, so changing one renames that column in both directions.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Zahlungseingang / Zahlungsausgang - Datum' an.")>
    Public Overridable Property ListViewHeadline_MainDocument_IncomingPaymentsDate_1Normal As String
        Get
            ' Each heading getter returns its _Private field unchanged. No fallback text is
            ' supplied when the field holds Nothing.
            Return ListViewHeadline_MainDocument_IncomingPaymentsDate_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MainDocument_IncomingPaymentsDate_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Zahlungseingang / Zahlungsausgang - Summe' an.")>
    Public Overridable Property ListViewHeadline_MainDocument_IncomingPaymentsSum_1Normal As String
        Get
            Return ListViewHeadline_MainDocument_IncomingPaymentsSum_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MainDocument_IncomingPaymentsSum_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Heading for the cash-discount percentage. It is separate from the cash-discount amount
    ''' heading that follows, and the two can be translated independently.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Zahlungseingang / Zahlungsausgang - Skonto (Prozent)' an.")>
    Public Overridable Property ListViewHeadline_MainDocument_IncomingPaymentsCashDiscountPercent_1Normal As String
        Get
            Return ListViewHeadline_MainDocument_IncomingPaymentsCashDiscountPercent_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MainDocument_IncomingPaymentsCashDiscountPercent_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Zahlungseingang / Zahlungsausgang - Skonto (Summe)' an.")>
    Public Overridable Property ListViewHeadline_MainDocument_IncomingPaymentsCashDiscountSum_1Normal As String
        Get
            Return ListViewHeadline_MainDocument_IncomingPaymentsCashDiscountSum_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MainDocument_IncomingPaymentsCashDiscountSum_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Zahlungseingang / Zahlungsausgang - Bemerkung / Nummer' an.")>
    Public Overridable Property ListViewHeadline_MainDocument_IncomingPaymentsComment_1Normal As String
        Get
            Return ListViewHeadline_MainDocument_IncomingPaymentsComment_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MainDocument_IncomingPaymentsComment_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Heading for how a payment came in. The Text-typed txt_ caption on the same subject near the
    ''' top is stored separately.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Zahlungseingang / Zahlungsausgang - Eingang per' an.")>
    Public Overridable Property ListViewHeadline_MainDocument_IncomingPaymentsPer_1Normal As String
        Get
            Return ListViewHeadline_MainDocument_IncomingPaymentsPer_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MainDocument_IncomingPaymentsPer_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Zahlungseingang / Zahlungsausgang - Bank' an.")>
    Public Overridable Property ListViewHeadline_MainDocument_IncomingPaymentsPerBank_1Normal As String
        Get
            Return ListViewHeadline_MainDocument_IncomingPaymentsPerBank_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MainDocument_IncomingPaymentsPerBank_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' General cancellation heading, followed by four headings for cancellation date, sum, cost and
    ''' comment.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Zahlungseingang / Zahlungsausgang - Storno' an.")>
    Public Overridable Property ListViewHeadline_MainDocument_IncomingPaymentsCancelation_1Normal As String
        Get
            Return ListViewHeadline_MainDocument_IncomingPaymentsCancelation_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MainDocument_IncomingPaymentsCancelation_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Zahlungseingang / Zahlungsausgang - Storno-Datum' an.")>
    Public Overridable Property ListViewHeadline_MainDocument_IncomingPaymentsCancelationDate_1Normal As String
        Get
            Return ListViewHeadline_MainDocument_IncomingPaymentsCancelationDate_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MainDocument_IncomingPaymentsCancelationDate_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Zahlungseingang / Zahlungsausgang - Storno-Summe' an.")>
    Public Overridable Property ListViewHeadline_MainDocument_IncomingPaymentsCancelationSum_1Normal As String
        Get
            Return ListViewHeadline_MainDocument_IncomingPaymentsCancelationSum_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MainDocument_IncomingPaymentsCancelationSum_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Heading for cancellation costs. Like every heading setter, it stores the value without any
    ''' checks.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Zahlungseingang / Zahlungsausgang - Storno-Kosten' an.")>
    Public Overridable Property ListViewHeadline_MainDocument_IncomingPaymentsCancelationCost_1Normal As String
        Get
            Return ListViewHeadline_MainDocument_IncomingPaymentsCancelationCost_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MainDocument_IncomingPaymentsCancelationCost_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Zahlungseingang / Zahlungsausgang - Storno-Bemerkung' an.")>
    Public Overridable Property ListViewHeadline_MainDocument_IncomingPaymentsCancelationComment_1Normal As String
        Get
            Return ListViewHeadline_MainDocument_IncomingPaymentsCancelationComment_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MainDocument_IncomingPaymentsCancelationComment_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The first of three headings that describe the document a payment belongs to: customer, date
    ''' and number.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Zahlungseingang / Zahlungsausgang - Beleg - Kunde' an.")>
    Public Overridable Property ListViewHeadline_MainDocument_IncomingPayments_Document_Customer_1Normal As String
        Get
            Return ListViewHeadline_MainDocument_IncomingPayments_Document_Customer_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MainDocument_IncomingPayments_Document_Customer_1Normal_Private = value
        End Set
    End Property

    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Zahlungseingang / Zahlungsausgang - Beleg - Datum' an.")>
    Public Overridable Property ListViewHeadline_MainDocument_IncomingPayments_Document_Date_1Normal As String
        Get
            Return ListViewHeadline_MainDocument_IncomingPayments_Document_Date_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MainDocument_IncomingPayments_Document_Date_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Last heading in the region. Its setter, like the others, accepts Nothing and empty strings
    ''' as they are.
    ''' </summary>
    <System.ComponentModel.Category("Main_Document")>
    <System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Zahlungseingang / Zahlungsausgang - Beleg - Nummer' an.")>
    Public Overridable Property ListViewHeadline_MainDocument_IncomingPayments_Document_Number_1Normal As String
        Get
            Return ListViewHeadline_MainDocument_IncomingPayments_Document_Number_1Normal_Private
        End Get
        Set(value As String)
            ListViewHeadline_MainDocument_IncomingPayments_Document_Number_1Normal_Private = value
        End Set
    End Property

#End Region

End Class
