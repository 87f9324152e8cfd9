' Declares a block of editable interface texts as public overridable properties: two
' duplicate-number messages for the distributor area, and button, headline, label and text-field
' captions for the document and incoming-payment screens. On each property, the Category attribute
' groups it under a heading in a property grid, and the Description attribute supplies the German
' help text shown there. Values are stored in one of three ways: plain auto-properties,
' Text/TextType properties whose backing field ignores Nothing, and String properties over a
' _Private field that accept any value. None of the properties depend on each other, so they can
' be read or assigned in any order.
Imports System.ComponentModel
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Objekt deklarationen"

#Region "Main_Distributor_AdditionalInfo"

    ''' <summary>
    ''' This is a String auto-property, so Nothing or an empty string is stored exactly as assigned.
    ''' The description names #return# as the line-break marker, but this property keeps the marker
    ''' verbatim and performs no replacement itself.
    ''' </summary>
    <Category("Main_Distributor_AdditionalInfo")>
    <Description("Hier geben Sie die Nachricht für 'Lieferanten-Nummer - Bereits Vorhanden' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Distributor_AdditionalInfo_DoubleRecord_DistributorNumber As String

    ''' <summary>
    ''' This property works the same way as the distributor-number message above. Because it is an
    ''' unguarded auto-property, assigning Nothing clears it, unlike the guarded Text properties
    ''' further down.
    ''' </summary>
    <Category("Main_Distributor_AdditionalInfo")>
    <Description("Hier geben Sie die Nachricht für 'Kreditor-Nummer - Bereits Vorhanden' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Main_Distributor_AdditionalInfo_DoubleRecord_CreditorNumber As String

#Region "Main_Document"

    ''' <summary>
    ''' With DesignerSerializationVisibility.Content, the designer serializer writes out the members
    ''' of the TextType object instead of assigning a new instance. For that reason, the setter
    ''' below must tolerate being skipped or passed Nothing.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Automatische Buchung von Zahlungseingängen - Start' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Document_ControlIncomingPayments_Start As TextType
        Get
            ' The getter returns the backing field as it is, with no fallback. If nothing non-null
            ' has ever been assigned, the caller gets whatever initial value that field holds.
            Return _btn_Main_Document_ControlIncomingPayments_Start
        End Get
        Set(ByVal value As TextType)
            ' Nothing is silently ignored, so the last real value survives. For example, after
            ' setting a caption and then assigning Nothing, the getter still returns the earlier
            ' caption. Only a non-null value can replace the stored one.
            If value IsNot Nothing Then _btn_Main_Document_ControlIncomingPayments_Start = value
        End Set
    End Property

    ''' <summary>
    ''' This is the end/abort counterpart of the start button above, with the same storage and the
    ''' same null-guard.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg - Automatische Buchung von Zahlungseingängen - Ende/Abbruch' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Document_ControlIncomingPayments_End As TextType
        Get
            ' The getter reads its own backing field, so the start and end captions never share
            ' state.
            Return _btn_Main_Document_ControlIncomingPayments_End
        End Get
        Set(ByVal value As TextType)
            ' The same rule applies here: a Nothing assignment is dropped, and the previous end
            ' caption stays in place.
            If value IsNot Nothing Then _btn_Main_Document_ControlIncomingPayments_End = value
        End Set
    End Property

    ''' <summary>
    ''' Unlike the two button captions above, this TextType property is an auto-property with no
    ''' guard. A Nothing assigned here is stored and read back as Nothing.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Stammsatz-Beleg - Automatische Buchung der Zahlungseingänge aus Rechnungsdaten - Bearbeiten - Start' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_Document_Control_IncomingPayments_Edit_Start As TextType

    ''' <summary>
    ''' These String properties have no DesignerSerializationVisibility attribute, so they use the
    ''' default visible serialization of a plain value. They wrap a _Private field rather than an
    ''' underscore-prefixed one.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Handelsvertretung-Zahlungseingang' an.")>
    Public Overridable Property LabelHeadline_MainDocument_CommercialAgency_IncomingPayments_1Normal As String
        Get
            ' The getter simply reads the _Private field. No default text is substituted when the
            ' field is empty or Nothing.
            Return LabelHeadline_MainDocument_CommercialAgency_IncomingPayments_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' There is no null check, so Nothing or an empty string overwrites the headline. This
            ' differs from the Text-typed labels, which keep their old value.
            LabelHeadline_MainDocument_CommercialAgency_IncomingPayments_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the tooltip partner of the headline above. Each headline in this region comes as a
    ''' pair of a 1Normal and a 3ToolTipNormal property, each with its own field.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Handelsvertretung-Zahlungseingang' an.")>
    Public Overridable Property LabelHeadline_MainDocument_CommercialAgency_IncomingPayments_3ToolTipNormal As String
        Get
            Return LabelHeadline_MainDocument_CommercialAgency_IncomingPayments_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ' The tooltip field is set independently of the headline field, so changing one never
            ' alters the other.
            LabelHeadline_MainDocument_CommercialAgency_IncomingPayments_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the headline for the register variant of the commercial-agency payment view. It
    ''' follows the same unguarded String pattern.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Handelsvertretung-Angelegte Zahlungseingänge' an.")>
    Public Overridable Property LabelHeadline_MainDocument_CommercialAgency_IncomingPaymentsRegister_1Normal As String
        Get
            Return LabelHeadline_MainDocument_CommercialAgency_IncomingPaymentsRegister_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Assigning Nothing stores Nothing here as well.
            LabelHeadline_MainDocument_CommercialAgency_IncomingPaymentsRegister_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the tooltip for the register headline above, stored in its own _Private field.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Handelsvertretung-Angelegte Zahlungseingänge' an.")>
    Public Overridable Property LabelHeadline_MainDocument_CommercialAgency_IncomingPaymentsRegister_3ToolTipNormal As String
        Get
            Return LabelHeadline_MainDocument_CommercialAgency_IncomingPaymentsRegister_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            LabelHeadline_MainDocument_CommercialAgency_IncomingPaymentsRegister_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The billing headlines below mirror the four commercial-agency properties one to one, using
    ''' the same 1Normal/3ToolTipNormal naming and storage.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Fakturation-Zahlungseingang' an.")>
    Public Overridable Property LabelHeadline_MainDocument_Billing_IncomingPayments_1Normal As String
        Get
            Return LabelHeadline_MainDocument_Billing_IncomingPayments_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' As with the other String headlines, the setter accepts any value without checking
            ' it.
            LabelHeadline_MainDocument_Billing_IncomingPayments_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the tooltip partner of the billing headline above.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Fakturation-Zahlungseingang' an.")>
    Public Overridable Property LabelHeadline_MainDocument_Billing_IncomingPayments_3ToolTipNormal As String
        Get
            Return LabelHeadline_MainDocument_Billing_IncomingPayments_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            LabelHeadline_MainDocument_Billing_IncomingPayments_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the headline for the billing register view, again with a dedicated _Private field.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Fakturation-Angelegte Zahlungseingänge' an.")>
    Public Overridable Property LabelHeadline_MainDocument_Billing_IncomingPaymentsRegister_1Normal As String
        Get
            Return LabelHeadline_MainDocument_Billing_IncomingPaymentsRegister_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' The value is stored unchanged, so an empty string yields an empty headline rather
            ' than a fallback.
            LabelHeadline_MainDocument_Billing_IncomingPaymentsRegister_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the last tooltip of the headline group. Its getter and setter pass the value
    ''' straight through.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Fakturation-Angelegte Zahlungseingänge' an.")>
    Public Overridable Property LabelHeadline_MainDocument_Billing_IncomingPaymentsRegister_3ToolTipNormal As String
        Get
            Return LabelHeadline_MainDocument_Billing_IncomingPaymentsRegister_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            LabelHeadline_MainDocument_Billing_IncomingPaymentsRegister_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The headline labels from here to the edit and sum group are Text auto-properties with no
    ''' guard. Assigning Nothing to them replaces the stored value, while the date and sum labels
    ''' further down keep theirs.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Buchung Zahlungseingang - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Control_IncomingPayments_Headline As Text

    ''' <summary>
    ''' This is an auto-property headline for automatic booking of incoming payments. It is stored
    ''' by the compiler-generated field, with no null handling.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Automatische Buchung der Zahlungseingänge - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Control_IncomingPayments_Automatic_Headline As Text

    ''' <summary>
    ''' This is the outgoing-payment counterpart of the automatic-booking headline. It has identical
    ''' storage and designer settings.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Automatische Buchung der Zahlungsausgänge - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Control_OutgoingPayments_Automatic_Headline As Text

    ''' <summary>
    ''' This is a headline for continuous (batch) booking of incoming payments, also an unguarded
    ''' auto-property.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Fortlaufende Buchung der Zahlungseingänge - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Control_IncomingPayments_BatchProcessing_Headline As Text

    ''' <summary>
    ''' From here on, the payment field labels use explicit backing fields with a null-guarded
    ''' setter. Content visibility lets the designer persist the Text object's members.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Zahlungseingang - Datum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_IncomingPayments_Date As Text
        Get
            ' The getter hands back the stored Text object directly.
            Return _lbl_Main_Document_IncomingPayments_Date
        End Get
        Set(ByVal value As Text)
            ' A Nothing value is dropped, so the label keeps its previous text.
            If value IsNot Nothing Then _lbl_Main_Document_IncomingPayments_Date = value
        End Set
    End Property

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Zahlungseingang - Zahlungseingangs-Summe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_IncomingPayments_Sum As Text
        Get
            ' This reads the sum label's own backing field.
            Return _lbl_Main_Document_IncomingPayments_Sum
        End Get
        Set(ByVal value As Text)
            ' The same guard applies: only a non-null Text replaces the sum label.
            If value IsNot Nothing Then _lbl_Main_Document_IncomingPayments_Sum = value
        End Set
    End Property

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Zahlungseingang - Skonto (%)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_IncomingPayments_CashDiscountPercent As Text
        Get
            ' This returns the label for the cash-discount percentage field.
            Return _lbl_Main_Document_IncomingPayments_CashDiscountPercent
        End Get
        Set(ByVal value As Text)
            ' A Nothing assignment leaves the percentage label unchanged.
            If value IsNot Nothing Then _lbl_Main_Document_IncomingPayments_CashDiscountPercent = value
        End Set
    End Property

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Zahlungseingang - Skonto-Summe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_IncomingPayments_CashDiscountSum As Text
        Get
            ' The cash-discount sum label uses a separate field from the percentage label, so the
            ' two can differ.
            Return _lbl_Main_Document_IncomingPayments_CashDiscountSum
        End Get
        Set(ByVal value As Text)
            ' A null value is ignored here as well.
            If value IsNot Nothing Then _lbl_Main_Document_IncomingPayments_CashDiscountSum = value
        End Set
    End Property

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Zahlungseingang - Bemerkung / Nummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_IncomingPayments_Comment As Text
        Get
            ' This returns the label for the comment/number field.
            Return _lbl_Main_Document_IncomingPayments_Comment
        End Get
        Set(ByVal value As Text)
            ' The comment label keeps its previous value when it is given Nothing.
            If value IsNot Nothing Then _lbl_Main_Document_IncomingPayments_Comment = value
        End Set
    End Property

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Zahlungseingang - Zahlungseingang per' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_IncomingPayments_Per As Text
        Get
            ' This returns the label introducing the payment method.
            Return _lbl_Main_Document_IncomingPayments_Per
        End Get
        Set(ByVal value As Text)
            ' Only a non-null Text overwrites the method label.
            If value IsNot Nothing Then _lbl_Main_Document_IncomingPayments_Per = value
        End Set
    End Property

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Zahlungseingang - Eingang über Bank' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_IncomingPayments_PerBank As Text
        Get
            ' This returns the label for payment received through a bank.
            Return _lbl_Main_Document_IncomingPayments_PerBank
        End Get
        Set(ByVal value As Text)
            ' The same null guard protects the bank label.
            If value IsNot Nothing Then _lbl_Main_Document_IncomingPayments_PerBank = value
        End Set
    End Property

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Zahlungseingang - Eingang komplett ?' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_IncomingPayments_OK As Text
        Get
            ' This returns the label for the question of whether a payment is complete.
            Return _lbl_Main_Document_IncomingPayments_OK
        End Get
        Set(ByVal value As Text)
            ' A Nothing assignment leaves the completion label untouched.
            If value IsNot Nothing Then _lbl_Main_Document_IncomingPayments_OK = value
        End Set
    End Property

    ''' <summary>
    ''' The five cancellation labels that follow (cancellation, date, amount, sum, cost, comment)
    ''' each have their own field and the same guard.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Zahlungseingang - Storno' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_IncomingPayments_Cancelation As Text
        Get
            Return _lbl_Main_Document_IncomingPayments_Cancelation
        End Get
        Set(ByVal value As Text)
            ' Nothing does not reset the cancellation label.
            If value IsNot Nothing Then _lbl_Main_Document_IncomingPayments_Cancelation = value
        End Set
    End Property

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Zahlungseingang - Storno-Datum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_IncomingPayments_CancelationDate As Text
        Get
            Return _lbl_Main_Document_IncomingPayments_CancelationDate
        End Get
        Set(ByVal value As Text)
            ' The cancellation-date label keeps its old value on a Nothing assignment.
            If value IsNot Nothing Then _lbl_Main_Document_IncomingPayments_CancelationDate = value
        End Set
    End Property

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Zahlungseingang - Storno-Betrag' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_IncomingPayments_CancelationAmount As Text
        Get
            Return _lbl_Main_Document_IncomingPayments_CancelationAmount
        End Get
        Set(ByVal value As Text)
            ' Only non-null values reach the cancellation-amount field.
            If value IsNot Nothing Then _lbl_Main_Document_IncomingPayments_CancelationAmount = value
        End Set
    End Property

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Zahlungseingang - Storno-Summe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_IncomingPayments_CancelationSum As Text
        Get
            Return _lbl_Main_Document_IncomingPayments_CancelationSum
        End Get
        Set(ByVal value As Text)
            ' The cancellation-sum field is guarded the same way.
            If value IsNot Nothing Then _lbl_Main_Document_IncomingPayments_CancelationSum = value
        End Set
    End Property

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Zahlungseingang - Storno-Kosten' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_IncomingPayments_CancelationCost As Text
        Get
            Return _lbl_Main_Document_IncomingPayments_CancelationCost
        End Get
        Set(ByVal value As Text)
            ' A null Text is ignored for the cancellation-cost label.
            If value IsNot Nothing Then _lbl_Main_Document_IncomingPayments_CancelationCost = value
        End Set
    End Property

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Zahlungseingang - Storno-Bemerkung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_IncomingPayments_CancelationComment As Text
        Get
            Return _lbl_Main_Document_IncomingPayments_CancelationComment
        End Get
        Set(ByVal value As Text)
            ' The cancellation-comment label keeps its previous text when given Nothing.
            If value IsNot Nothing Then _lbl_Main_Document_IncomingPayments_CancelationComment = value
        End Set
    End Property

    ''' <summary>
    ''' This is the remaining-balance label. It is the last guarded label of the manual
    ''' incoming-payment form.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Zahlungseingang - Restsumme' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_IncomingPayments_AccountBalance As Text
        Get
            Return _lbl_Main_Document_IncomingPayments_AccountBalance
        End Get
        Set(ByVal value As Text)
            ' A Nothing assignment is dropped here as well.
            If value IsNot Nothing Then _lbl_Main_Document_IncomingPayments_AccountBalance = value
        End Set
    End Property

    ''' <summary>
    ''' The labels of the automatic booking from invoice data start here. The first three (date,
    ''' bank connection, data folder) use guarded backing fields.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Automatische Buchung der Zahlungseingänge aus Rechnungsdaten - Zahlungseingangs-Datum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Control_IncomingPayments_Date As Text
        Get
            Return _lbl_Main_Document_Control_IncomingPayments_Date
        End Get
        Set(ByVal value As Text)
            ' The date label ignores Nothing.
            If value IsNot Nothing Then _lbl_Main_Document_Control_IncomingPayments_Date = value
        End Set
    End Property

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Automatische Buchung der Zahlungseingänge aus Rechnungsdaten - Kontoverbindung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Control_IncomingPayments_Bank As Text
        Get
            Return _lbl_Main_Document_Control_IncomingPayments_Bank
        End Get
        Set(ByVal value As Text)
            ' Only a non-null Text replaces the bank-connection label.
            If value IsNot Nothing Then _lbl_Main_Document_Control_IncomingPayments_Bank = value
        End Set
    End Property

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Automatische Buchung der Zahlungseingänge aus Rechnungsdaten - Pfadangabe der Datenerstellung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Control_IncomingPayments_DataFolder As Text
        Get
            Return _lbl_Main_Document_Control_IncomingPayments_DataFolder
        End Get
        Set(ByVal value As Text)
            ' A Nothing assignment leaves the data-folder label unchanged.
            If value IsNot Nothing Then _lbl_Main_Document_Control_IncomingPayments_DataFolder = value
        End Set
    End Property

    ''' <summary>
    ''' The edit-dialog labels below are unguarded auto-properties, unlike the three guarded labels
    ''' just above.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Automatische Buchung der Zahlungseingänge aus Rechnungsdaten - Bearbeiten - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Control_IncomingPayments_Edit_Headline As Text

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Automatische Buchung der Zahlungseingänge aus Rechnungsdaten - Bearbeiten - Auswahl der DTAUS / SEPA' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Control_IncomingPayments_Edit_Select As Text

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Automatische Buchung der Zahlungseingänge aus Rechnungsdaten - Bearbeiten - Pfadangabe der Datenerstellung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Control_IncomingPayments_Edit_DataFolder As Text

    ''' <summary>
    ''' The batch-booking labels (selected sum, total, planned discount, search, date and comment)
    ''' are all auto-properties, so Nothing is accepted and stored.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Sammel-Buchung der Zahlungseingänge - Summe aller ausgewählten Zahlungseingänge' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Control_IncomingPayments_Sum As Text

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Sammel-Buchung der Zahlungseingänge - Gesamtsumme der Rechnungen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Control_IncomingPayments_TotalSum As Text

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Sammel-Buchung der Zahlungseingänge - Geplante Skonto-Summe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Control_IncomingPayments_CashDiscountSum As Text

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Sammel-Buchung der Zahlungseingänge - Suche' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Control_IncomingPayments_Search As Text

    ''' <summary>
    ''' This is the last auto-property label of the batch-booking group. It combines payment date
    ''' and comment in one caption.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Stammsatz-Beleg - Sammel-Buchung der Zahlungseingänge - Zahlungseingangsdatum und Kommentar' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Main_Document_Control_IncomingPayments_DateComment As Text

    ''' <summary>
    ''' The three text-field captions at the end return to the guarded pattern, each with its own
    ''' underscore-prefixed field.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Zahlungseingang - Zahlungseingangs-Datum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_IncomingPayments_Date As Text
        Get
            Return _txt_Main_Document_IncomingPayments_Date
        End Get
        Set(ByVal value As Text)
            ' A Nothing value is ignored, so the date-field caption stays as it was.
            If value IsNot Nothing Then _txt_Main_Document_IncomingPayments_Date = value
        End Set
    End Property

    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Zahlungseingang - Summe des Zahlungseingangs' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_IncomingPayments_Sum As Text
        Get
            Return _txt_Main_Document_IncomingPayments_Sum
        End Get
        Set(ByVal value As Text)
            ' Only a non-null Text replaces the sum-field caption.
            If value IsNot Nothing Then _txt_Main_Document_IncomingPayments_Sum = value
        End Set
    End Property

    ''' <summary>
    ''' This is the caption of the cash-discount percentage text field. It is stored separately from
    ''' the label with the same topic above.
    ''' </summary>
    <Category("Main_Document")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Stammsatz-Beleg - Zahlungseingang - Skonto (Prozent)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Document_IncomingPayments_CashDiscountPercent As Text
        Get
            Return _txt_Main_Document_IncomingPayments_CashDiscountPercent
        End Get
        Set(ByVal value As Text)
            ' A Nothing assignment leaves this caption unchanged, the same as every other guarded
            ' setter in this block.
            If value IsNot Nothing Then _txt_Main_Document_IncomingPayments_CashDiscountPercent = value
        End Set
    End Property

#End Region

#End Region

#End Region

End Class
