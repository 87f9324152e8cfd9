' Holds the payment-method captions of the partial LanguageOptions class as a flat set of
' overridable auto-implemented properties, one per label on a payment-method screen: text boxes,
' radio buttons, check boxes, the list view, its column headers and its item texts. There is no
' logic and no shared state, so each value stays at its type's default until it is assigned or a
' derived class overrides it. The System.ComponentModel attributes on every property control how a
' property grid and the designer treat them: Category groups them all under "PaymentPractice",
' Description supplies the German help line, and DesignerSerializationVisibility.Content has the
' serializer write the property's contents.
Imports System.ComponentModel

''' --------------------------------------------------------------------------------------------------------------------
''' <summary>
'''   Partial-Class <c>LanguageOptions</c>
'''   Sprachverwaltung.
''' </summary>
''' --------------------------------------------------------------------------------------------------------------------
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Zahlung-Art"
#Region "Beschriftungen"
    ''' <summary>
    ''' The txt_ prefix marks text-box captions. Like everything in the "Beschriftungen" region,
    ''' this one is typed Text, while the column and item captions further down are plain String.
    ''' Overridable lets a derived language class replace a single caption without redeclaring the
    ''' others.
    ''' </summary>
    <Category("PaymentPractice"),
     Description(
         "Hier geben Sie die Beschriftung des Textfeldes für 'Zahlung-Art - Valuta in Tagen' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_PaymentPractice_ValutaDays As Text

    ''' <summary>
    ''' This date caption sits beside the valuta-days caption above, one for a count of days and one
    ''' for a fixed date, so the two wordings should stay distinguishable.
    ''' </summary>
    <Category("PaymentPractice"),
     Description(
         "Hier geben Sie die Beschriftung des Textfeldes für 'Zahlung-Art - Valuta-Datum' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_PaymentPractice_ValutaDate As Text

    ''' <summary>
    ''' This is the text-box caption for the date from which bookings apply.
    ''' </summary>
    <Category("PaymentPractice"),
     Description(
         "Hier geben Sie die Beschriftung des Textfeldes für 'Zahlung-Art - Buchen ab (Datum)' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_PaymentPractice_BookingFromDate As Text

    ''' <summary>
    ''' The list view has a matching column header, lsv_clm_PaymentPractice_PartPayment, so keep
    ''' both wordings consistent when translating.
    ''' </summary>
    <Category("PaymentPractice"),
     Description(
         "Hier geben Sie die Beschriftung des Textfeldes für 'Zahlung-Art - Anzahl der (Teil)Zahlungen' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_PaymentPractice_PartPayment As Text

    ''' <summary>
    ''' The net and gross cash-on-delivery fees are separate properties, so each field carries its
    ''' own label.
    ''' </summary>
    <Category("PaymentPractice"),
     Description(
         "Hier geben Sie die Beschriftung des Textfeldes für 'Zahlung-Art - Nachnahmegebühr (Netto)' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_PaymentPractice_CashOnDeliveryCharge As Text

    ''' <summary>
    ''' This is the gross counterpart of the net fee caption above.
    ''' </summary>
    <Category("PaymentPractice"),
     Description(
         "Hier geben Sie die Beschriftung des Textfeldes für 'Zahlung-Art - Nachnahmegebühr (Brutto)' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_PaymentPractice_CashOnDeliveryChargeGross As Text

    ''' <summary>
    ''' The rad_ prefix begins the payment-type radio-button captions: fifteen properties, from Bank
    ''' down to ECCard, one per option.
    ''' </summary>
    <Category("PaymentPractice"),
     Description(
         "Hier geben Sie die Beschriftung der RadioButton für 'Zahlung-Art - Art der Zahlung - Bank' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_PaymentPractice_PaymentType_Bank As Text

    ''' <summary>
    ''' Both this and the next caption describe bank direct debit, told apart only by Abbuchung
    ''' versus Einzugsermächtigung in their descriptions, so translations need distinct wording or
    ''' the two radio buttons look the same.
    ''' </summary>
    <Category("PaymentPractice"),
     Description(
         "Hier geben Sie die Beschriftung der RadioButton für 'Zahlung-Art - Art der Zahlung - Bankeinzug (Abbuchung)' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_PaymentPractice_PaymentType_DebitEntry As Text

    <Category("PaymentPractice"),
     Description(
         "Hier geben Sie die Beschriftung der RadioButton für 'Zahlung-Art - Art der Zahlung - Bankeinzug (Einzugsermächtigung)' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_PaymentPractice_PaymentType_Collection As Text

    ''' <summary>
    ''' The cheque and order-cheque captions form a pair. The list-view item texts in the "Items"
    ''' region repeat both as separate String properties.
    ''' </summary>
    <Category("PaymentPractice"),
     Description(
         "Hier geben Sie die Beschriftung der RadioButton für 'Zahlung-Art - Art der Zahlung - Scheck' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_PaymentPractice_PaymentType_Cheque As Text

    <Category("PaymentPractice"),
     Description(
         "Hier geben Sie die Beschriftung der RadioButton für 'Zahlung-Art - Art der Zahlung - Order-Scheck' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_PaymentPractice_PaymentType_ChequeOrder As Text

    ''' <summary>
    ''' This caption labels the cash-payment option.
    ''' </summary>
    <Category("PaymentPractice"),
     Description(
         "Hier geben Sie die Beschriftung der RadioButton für 'Zahlung-Art - Art der Zahlung - Barzahlung' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_PaymentPractice_PaymentType_Cash As Text

    ''' <summary>
    ''' This radio-button caption is separate from the cash-on-delivery fee text-box captions above.
    ''' </summary>
    <Category("PaymentPractice"),
     Description(
         "Hier geben Sie die Beschriftung der RadioButton für 'Zahlung-Art - Art der Zahlung - Nachnahme' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_PaymentPractice_PaymentType_CashOnDelivery As Text

    <Category("PaymentPractice"),
     Description(
         "Hier geben Sie die Beschriftung der RadioButton für 'Zahlung-Art - Art der Zahlung - Vorkasse' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_PaymentPractice_PaymentType_CashInAdvance As Text

    ''' <summary>
    ''' This caption labels the bill-of-exchange option.
    ''' </summary>
    <Category("PaymentPractice"),
     Description(
         "Hier geben Sie die Beschriftung der RadioButton für 'Zahlung-Art - Art der Zahlung - Wechsel' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_PaymentPractice_PaymentType_Exchange As Text

    <Category("PaymentPractice"),
     Description(
         "Hier geben Sie die Beschriftung der RadioButton für 'Zahlung-Art - Art der Zahlung - Kreditkarte' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_PaymentPractice_PaymentType_CreditCard As Text

    ''' <summary>
    ''' This caption labels the clearing (Verrechnung) option.
    ''' </summary>
    <Category("PaymentPractice"),
     Description(
         "Hier geben Sie die Beschriftung der RadioButton für 'Zahlung-Art - Art der Zahlung - Verrechnung' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_PaymentPractice_PaymentType_Clearing As Text

    ''' <summary>
    ''' This caption labels the PayPal option.
    ''' </summary>
    <Category("PaymentPractice"),
     Description(
         "Hier geben Sie die Beschriftung der RadioButton für 'Zahlung-Art - Art der Zahlung - PayPal' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_PaymentPractice_PaymentType_PayPal As Text

    ''' <summary>
    ''' This caption labels the instant bank transfer (Sofortüberweisung) option.
    ''' </summary>
    <Category("PaymentPractice"),
     Description(
         "Hier geben Sie die Beschriftung der RadioButton für 'Zahlung-Art - Art der Zahlung - Sofortüberweisung' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_PaymentPractice_PaymentType_DirectBankTransfer As Text

    ''' <summary>
    ''' This caption labels the voucher (Gutschein) option.
    ''' </summary>
    <Category("PaymentPractice"),
     Description(
         "Hier geben Sie die Beschriftung der RadioButton für 'Zahlung-Art - Art der Zahlung - Gutschein' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_PaymentPractice_PaymentType_Bonus As Text

    ''' <summary>
    ''' This is the last radio-button caption, the EC card option.
    ''' </summary>
    <Category("PaymentPractice"),
     Description(
         "Hier geben Sie die Beschriftung der RadioButton für 'Zahlung-Art - Art der Zahlung - EC-Karte' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_PaymentPractice_PaymentType_ECCard As Text

    ''' <summary>
    ''' The chk_ properties label the check boxes that mark a payment method as incoming, outgoing,
    ''' or both. Each one has a matching column header in the "Spalten" region.
    ''' </summary>
    <Category("PaymentPractice"),
     Description(
         "Hier geben Sie die Beschriftung der Checkbox für 'Zahlung-Art - Eingangs- oder Ausgangszahlart - Eingang' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_PaymentPractice_Incoming As Text

    ''' <summary>
    ''' This is the outgoing counterpart of the incoming check box above.
    ''' </summary>
    <Category("PaymentPractice"),
     Description(
         "Hier geben Sie die Beschriftung der Checkbox für 'Zahlung-Art - Eingangs- oder Ausgangszahlart - Ausgang' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_PaymentPractice_Outgoing As Text

    ''' <summary>
    ''' This option is described as a sub-option of outgoing. Its list-view column header is
    ''' lsv_clm_PaymentPractice_OutgoingRelease.
    ''' </summary>
    <Category("PaymentPractice"),
     Description(
         "Hier geben Sie die Beschriftung der Checkbox für 'Zahlung-Art - Eingangs- oder Ausgangszahlart - Ausgang - Freigabe für Gutschrift anfordern' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_PaymentPractice_OutgoingRelease As Text

    ''' <summary>
    ''' This captions the list view control itself, so it is typed Text like the other control
    ''' captions. Its column headers follow as String properties.
    ''' </summary>
    <Category("PaymentPractice"),
     Description(
         "Hier geben Sie die Beschriftung des List-View für 'Zahlung-Art - Auflistung' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_PaymentPractice As Text
#End Region

#Region "Spalten"
    ''' <summary>
    ''' Column headers start here and are typed String, not Text. Their attributes are identical, so
    ''' a property grid shows them in the same "PaymentPractice" category as the control captions.
    ''' </summary>
    <Category("PaymentPractice"),
     Description(
         "Hier geben Sie die Beschriftung des List-View-Columns für 'Zahlung-Art - Matchcode' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_PaymentPractice_Matchcode As String

    ''' <summary>
    ''' This column reflects the incoming check box.
    ''' </summary>
    <Category("PaymentPractice"),
     Description(
         "Hier geben Sie die Beschriftung des List-View-Columns für 'Zahlung-Art - Eingangs-Zahlart' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_PaymentPractice_Incoming As String

    ''' <summary>
    ''' This column reflects the outgoing check box.
    ''' </summary>
    <Category("PaymentPractice"),
     Description(
         "Hier geben Sie die Beschriftung des List-View-Columns für 'Zahlung-Art - Ausgangs-Zahlart' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_PaymentPractice_Outgoing As String

    ''' <summary>
    ''' This column reflects the release check box.
    ''' </summary>
    <Category("PaymentPractice"),
     Description(
         "Hier geben Sie die Beschriftung des List-View-Columns für 'Zahlung-Art - Freigabe für Gutschrift anfordern' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_PaymentPractice_OutgoingRelease As String

    ''' <summary>
    ''' This column header has no counterpart among the form captions in this file.
    ''' </summary>
    <Category("PaymentPractice"),
     Description(
         "Hier geben Sie die Beschriftung des List-View-Columns für 'Zahlung-Art - Datenträgeraustausch (D.T.A.)' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_PaymentPractice_DataMediumExchange As String

    ''' <summary>
    ''' The cells of this column use the lsv_itm_ item texts in the "Items" region, not the
    ''' radio-button captions.
    ''' </summary>
    <Category("PaymentPractice"),
     Description(
         "Hier geben Sie die Beschriftung des List-View-Columns für 'Zahlung-Art - Art der Zahlung' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_PaymentPractice_PaymentType As String

    ''' <summary>
    ''' The discount columns come in pairs: a period in days followed by a percentage, for stage 1,
    ''' then stage 2, then the complete figure.
    ''' </summary>
    <Category("PaymentPractice"),
     Description(
         "Hier geben Sie die Beschriftung des List-View-Columns für 'Zahlung-Art - Skonto-Frist 1 in Tagen' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_PaymentPractice_CashDiscountPeriod1 As String

    ''' <summary>
    ''' This is the percentage that belongs to the stage-1 period column.
    ''' </summary>
    <Category("PaymentPractice"),
     Description(
         "Hier geben Sie die Beschriftung des List-View-Columns für 'Zahlung-Art - Skonto 1 in Prozent' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_PaymentPractice_CashDiscount1 As String

    ''' <summary>
    ''' This is the stage-2 period in days.
    ''' </summary>
    <Category("PaymentPractice"),
     Description(
         "Hier geben Sie die Beschriftung des List-View-Columns für 'Zahlung-Art - Skonto-Frist 2 in Tagen' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_PaymentPractice_CashDiscountPeriod2 As String

    ''' <summary>
    ''' This is the percentage that belongs to the stage-2 period column.
    ''' </summary>
    <Category("PaymentPractice"),
     Description(
         "Hier geben Sie die Beschriftung des List-View-Columns für 'Zahlung-Art - Skonto 2 in Prozent' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_PaymentPractice_CashDiscount2 As String

    ''' <summary>
    ''' This is the overall period in days, paired with the overall percentage below.
    ''' </summary>
    <Category("PaymentPractice"),
     Description(
         "Hier geben Sie die Beschriftung des List-View-Columns für 'Zahlung-Art - Skonto-Frist Gesamt in Tagen' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_PaymentPractice_CashDiscountPeriodComplete As String

    ''' <summary>
    ''' This is the overall percentage for the overall period above.
    ''' </summary>
    <Category("PaymentPractice"),
     Description(
         "Hier geben Sie die Beschriftung des List-View-Columns für 'Zahlung-Art - Skonto Gesamt in Prozent' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_PaymentPractice_CashDiscountComplete As String

    ''' <summary>
    ''' The header-text and footer-text columns form a pair.
    ''' </summary>
    <Category("PaymentPractice"),
     Description(
         "Hier geben Sie die Beschriftung des List-View-Columns für 'Zahlung-Art - Kopftext' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_PaymentPractice_Header As String

    ''' <summary>
    ''' This is the footer-text column header.
    ''' </summary>
    <Category("PaymentPractice"),
     Description(
         "Hier geben Sie die Beschriftung des List-View-Columns für 'Zahlung-Art - Fusstext' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_PaymentPractice_Footer As String

    ''' <summary>
    ''' This column header mirrors the part-payment text-box caption in the "Beschriftungen" region.
    ''' </summary>
    <Category("PaymentPractice"),
     Description(
         "Hier geben Sie die Beschriftung des List-View-Columns für 'Zahlung-Art - Teilzahlungen' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_PaymentPractice_PartPayment As String
#End Region

#Region "Items"
    ''' <summary>
    ''' Item texts are the strings shown in the payment-type column. They are kept apart from the
    ''' radio-button captions so the list and the form can word the same option differently. This
    ''' region declares them for Bank, DebitEntry, Collection, Cheque and ChequeOrder.
    ''' </summary>
    <Category("PaymentPractice"),
     Description(
         "Hier geben Sie die Beschriftung des List-View-Items für 'Zahlung-Art - Art der Zahlung - Bank' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_PaymentPractice_PaymentType_Bank As String

    ''' <summary>
    ''' This item and the next correspond to the two direct-debit radio buttons, so they also need
    ''' distinct wording.
    ''' </summary>
    <Category("PaymentPractice"),
     Description(
         "Hier geben Sie die Beschriftung des List-View-Items für 'Zahlung-Art - Art der Zahlung - Bankeinzug (Abbuchung)' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_PaymentPractice_PaymentType_DebitEntry As String

    <Category("PaymentPractice"),
     Description(
         "Hier geben Sie die Beschriftung des List-View-Items für 'Zahlung-Art - Art der Zahlung - Bankeinzug (Einzugsermächtigung)' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_PaymentPractice_PaymentType_Collection As String

    ''' <summary>
    ''' This is the list-view text for a plain cheque.
    ''' </summary>
    <Category("PaymentPractice"),
     Description(
         "Hier geben Sie die Beschriftung des List-View-Items für 'Zahlung-Art - Art der Zahlung - Scheck' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_PaymentPractice_PaymentType_Cheque As String

    ''' <summary>
    ''' This is the last item text in the region: the list-view counterpart of
    ''' rad_PaymentPractice_PaymentType_ChequeOrder.
    ''' </summary>
    <Category("PaymentPractice"),
     Description(
         "Hier geben Sie die Beschriftung des List-View-Items für 'Zahlung-Art - Art der Zahlung - Order-Scheck' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_PaymentPractice_PaymentType_ChequeOrder As String
#End Region
#End Region

End Class
