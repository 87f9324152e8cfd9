' Provides the English caption set for the payment-practice screen by overriding LanguageOptions
' properties, so code holding a LanguageOptions reference reads these values through virtual
' dispatch. Each property is a plain get and set over its own backing field, with no validation,
' fallback or change notification. Text-typed properties caption text boxes, payment-type radio
' buttons and the list view, while String-typed ones caption list-view columns and items. The
' attributes matter only to design-time tooling: a property grid groups everything under
' PaymentPractice with the German description, and serializers persist each value's content. The
' properties share no state and need no call order.
#Region "Imports"

Imports System.ComponentModel

Imports JalraTor.IO

#End Region

Partial Public Class LanguageOptions_English
    Inherits LanguageOptions

#Region ""

#Region "PaymentPractice"

    ''' <summary>
    ''' Determines the caption of the TextBox for 'PaymentPractice - CashDiscountComplete'.
    ''' </summary>
    <CategoryAttribute("PaymentPractice"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Zahlung-Art - Skonto Gesamt' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overrides Property txt_PaymentPractice_CashDiscountComplete() As Text
        Get
            ' Returns the stored caption unchanged, with no lookup, fallback or formatting.
            ' Whatever the setter last stored, including Nothing, is what callers receive, even
            ' when they read through a LanguageOptions reference, because Overrides routes
            ' base-typed calls here.
            Return _txt_PaymentPractice_CashDiscountComplete
        End Get
        Set(value As Text)
            ' Any value is accepted without checks and no change event is raised, so a control
            ' already showing this caption keeps its old text until its code reads the property
            ' again.
            _txt_PaymentPractice_CashDiscountComplete = value
        End Set
    End Property

    ''' <summary>
    ''' Determines the caption of the TextBox for 'PaymentPractice - Header'.
    ''' </summary>
    <CategoryAttribute("PaymentPractice"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Zahlung-Art - Kopftext' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overrides Property txt_PaymentPractice_Header() As Text
        Get
            ' This text-box header caption is separate from the list-view column header caption
            ' further down: one is a Text, the other a String, and each has its own field.
            Return _txt_PaymentPractice_Header
        End Get
        Set(value As Text)
            ' Overrides fixes the signature, so changing the type from Text here would not compile
            ' unless the base property in LanguageOptions changed the same way.
            _txt_PaymentPractice_Header = value
        End Set
    End Property

    ''' <summary>
    ''' Determines the caption of the TextBox for 'PaymentPractice - Footer'.
    ''' </summary>
    <CategoryAttribute("PaymentPractice"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Zahlung-Art - Fusstext' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overrides Property txt_PaymentPractice_Footer() As Text
        Get
            ' Uses the same pass-through as the header caption, and nothing here supplies a
            ' default when the field was never assigned.
            Return _txt_PaymentPractice_Footer
        End Get
        Set(value As Text)
            ' DesignerSerializationVisibility.Content tells a designer serializer to write out the
            ' members of the stored Text object rather than treat it as one value.
            _txt_PaymentPractice_Footer = value
        End Set
    End Property

    ''' <summary>
    ''' Determines the caption of the TextBox for 'PaymentPractice - ValutaDays'.
    ''' </summary>
    <CategoryAttribute("PaymentPractice"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Zahlung-Art - Valuta in Tagen' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overrides Property txt_PaymentPractice_ValutaDays() As Text
        Get
            ' A PropertyGrid reads the attributes on this property, not on its field. The category
            ' places it in the PaymentPractice group, and the German description appears in the
            ' help pane when it is selected.
            Return _txt_PaymentPractice_ValutaDays
        End Get
        Set(value As Text)
            ' No range, length or format check applies, so any caption text, empty or not, is kept
            ' as given.
            _txt_PaymentPractice_ValutaDays = value
        End Set
    End Property

    ''' <summary>
    ''' Determines the caption of the TextBox for 'PaymentPractice - ValutaDate'.
    ''' </summary>
    <CategoryAttribute("PaymentPractice"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Zahlung-Art - Valuta-Datum' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overrides Property txt_PaymentPractice_ValutaDate() As Text
        Get
            ' Kept apart from the ValutaDays caption so the day-count label and the date label can
            ' differ; the two getters share no state.
            Return _txt_PaymentPractice_ValutaDate
        End Get
        Set(value As Text)
            ' Setting this caption leaves the ValutaDays caption and every other member untouched.
            _txt_PaymentPractice_ValutaDate = value
        End Set
    End Property

    ''' <summary>
    ''' Determines the caption of the TextBox for 'PaymentPractice - BookingFromDate'.
    ''' </summary>
    <CategoryAttribute("PaymentPractice"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Zahlung-Art - Buchen ab (Datum)' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overrides Property txt_PaymentPractice_BookingFromDate() As Text
        Get
            ' The getter has no side effects, so two reads with no set in between return the same
            ' value.
            Return _txt_PaymentPractice_BookingFromDate
        End Get
        Set(value As Text)
            ' The setter has public access, so any code holding the options object can replace
            ' this caption at run time, not only a designer.
            _txt_PaymentPractice_BookingFromDate = value
        End Set
    End Property

    ''' <summary>
    ''' Determines the caption of the TextBox for 'PaymentPractice - PartPayment'.
    ''' </summary>
    <CategoryAttribute("PaymentPractice"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Zahlung-Art - Anzahl der (Teil)Zahlungen' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overrides Property txt_PaymentPractice_PartPayment() As Text
        Get
            ' This text-box caption and the PartPayment column caption further down are
            ' independent properties of different types, Text and String.
            Return _txt_PaymentPractice_PartPayment
        End Get
        Set(value As Text)
            ' Assigning here does not update the PartPayment column caption; each must be set on
            ' its own.
            _txt_PaymentPractice_PartPayment = value
        End Set
    End Property

    ''' <summary>
    ''' Determines the caption of the TextBox for 'PaymentPractice - CashOnDeliveryCharge'.
    ''' </summary>
    <CategoryAttribute("PaymentPractice"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Zahlung-Art - Nachnahmegebühr (Netto)' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overrides Property txt_PaymentPractice_CashOnDeliveryCharge() As Text
        Get
            ' The net and gross cash-on-delivery charge captions are two separate properties, and
            ' each getter returns only its own field.
            Return _txt_PaymentPractice_CashOnDeliveryCharge
        End Get
        Set(value As Text)
            ' Replacing the net charge caption has no effect on the gross one declared next.
            _txt_PaymentPractice_CashOnDeliveryCharge = value
        End Set
    End Property

    ''' <summary>
    ''' Determines the caption of the TextBox for 'PaymentPractice - CashOnDeliveryChargeGross'.
    ''' </summary>
    <CategoryAttribute("PaymentPractice"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Zahlung-Art - Nachnahmegebühr (Brutto)' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overrides Property txt_PaymentPractice_CashOnDeliveryChargeGross() As Text
        Get
            ' The gross charge caption is the last text-box caption in this region; the
            ' radio-button captions follow.
            Return _txt_PaymentPractice_CashOnDeliveryChargeGross
        End Get
        Set(value As Text)
            ' As with the other setters, the value is stored as is, and a Nothing assignment is
            ' read back as Nothing.
            _txt_PaymentPractice_CashOnDeliveryChargeGross = value
        End Set
    End Property


    ''' <summary>
    ''' Determines the caption of the RadioButton for 'PaymentPractice - PaymentType - Bank'.
    ''' </summary>
    <CategoryAttribute("PaymentPractice"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung der RadioButton für 'Zahlung-Art - Art der Zahlung - Bank' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overrides Property rad_PaymentPractice_PaymentType_Bank() As Text
        Get
            ' Radio-button captions start here, one property per payment type. Changing one leaves
            ' the list-view item caption for the same payment type unchanged, since those are
            ' separate String properties below.
            Return _rad_PaymentPractice_PaymentType_Bank
        End Get
        Set(value As Text)
            ' Setting one radio caption does not affect the caption of any other radio button in
            ' the payment-type group.
            _rad_PaymentPractice_PaymentType_Bank = value
        End Set
    End Property

    ''' <summary>
    ''' Determines the caption of the RadioButton for 'PaymentPractice - PaymentType - DebitEntry'.
    ''' </summary>
    <CategoryAttribute("PaymentPractice"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung der RadioButton für 'Zahlung-Art - Art der Zahlung - Bankeinzug (Abbuchung)' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overrides Property rad_PaymentPractice_PaymentType_DebitEntry() As Text
        Get
            ' DebitEntry and Collection both describe bank-collection variants in their German
            ' descriptions but are separate captions, each with its own field.
            Return _rad_PaymentPractice_PaymentType_DebitEntry
        End Get
        Set(value As Text)
            ' The value is stored without comparison to the Collection caption, so the two may
            ' hold identical text.
            _rad_PaymentPractice_PaymentType_DebitEntry = value
        End Set
    End Property

    ''' <summary>
    ''' Determines the caption of the RadioButton for 'PaymentPractice - PaymentType - Collection'.
    ''' </summary>
    <CategoryAttribute("PaymentPractice"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung der RadioButton für 'Zahlung-Art - Art der Zahlung - Bankeinzug (Einzugsermächtigung)' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overrides Property rad_PaymentPractice_PaymentType_Collection() As Text
        Get
            ' Returns the Collection radio caption; the matching list-view item caption is a
            ' distinct String property.
            Return _rad_PaymentPractice_PaymentType_Collection
        End Get
        Set(value As Text)
            ' Stores the Collection caption with no validation and no notification to listeners.
            _rad_PaymentPractice_PaymentType_Collection = value
        End Set
    End Property

    ''' <summary>
    ''' Determines the caption of the RadioButton for 'PaymentPractice - PaymentType - Cheque'.
    ''' </summary>
    <CategoryAttribute("PaymentPractice"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung der RadioButton für 'Zahlung-Art - Art der Zahlung - Scheck' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overrides Property rad_PaymentPractice_PaymentType_Cheque() As Text
        Get
            ' Cheque and ChequeOrder are separate captions, so a translation for one never carries
            ' over to the other.
            Return _rad_PaymentPractice_PaymentType_Cheque
        End Get
        Set(value As Text)
            ' Replacing the Cheque caption leaves the ChequeOrder caption as it was.
            _rad_PaymentPractice_PaymentType_Cheque = value
        End Set
    End Property

    ''' <summary>
    ''' Determines the caption of the RadioButton for 'PaymentPractice - PaymentType - ChequeOrder'.
    ''' </summary>
    <CategoryAttribute("PaymentPractice"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung der RadioButton für 'Zahlung-Art - Art der Zahlung - Order-Scheck' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overrides Property rad_PaymentPractice_PaymentType_ChequeOrder() As Text
        Get
            ' Returns the ChequeOrder radio caption exactly as last assigned.
            Return _rad_PaymentPractice_PaymentType_ChequeOrder
        End Get
        Set(value As Text)
            ' No check stops the ChequeOrder caption from being set to the same text as the Cheque
            ' caption.
            _rad_PaymentPractice_PaymentType_ChequeOrder = value
        End Set
    End Property

    ''' <summary>
    ''' Determines the caption of the RadioButton for 'PaymentPractice - PaymentType - Cash'.
    ''' </summary>
    <CategoryAttribute("PaymentPractice"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung der RadioButton für 'Zahlung-Art - Art der Zahlung - Barzahlung' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overrides Property rad_PaymentPractice_PaymentType_Cash() As Text
        Get
            ' The Cash caption is independent of the CashOnDelivery and CashInAdvance captions
            ' declared next.
            Return _rad_PaymentPractice_PaymentType_Cash
        End Get
        Set(value As Text)
            ' Assigning a new Cash caption changes only this radio button's text source.
            _rad_PaymentPractice_PaymentType_Cash = value
        End Set
    End Property

    ''' <summary>
    ''' Determines the caption of the RadioButton for 'PaymentPractice - PaymentType - CashOnDelivery'.
    ''' </summary>
    <CategoryAttribute("PaymentPractice"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung der RadioButton für 'Zahlung-Art - Art der Zahlung - Nachnahme' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overrides Property rad_PaymentPractice_PaymentType_CashOnDelivery() As Text
        Get
            ' The CashOnDelivery radio caption is separate from the two cash-on-delivery charge
            ' text-box captions declared earlier.
            Return _rad_PaymentPractice_PaymentType_CashOnDelivery
        End Get
        Set(value As Text)
            ' Setting this caption does not update the net or gross charge captions.
            _rad_PaymentPractice_PaymentType_CashOnDelivery = value
        End Set
    End Property

    ''' <summary>
    ''' Determines the caption of the RadioButton for 'PaymentPractice - PaymentType - CashInAdvance'.
    ''' </summary>
    <CategoryAttribute("PaymentPractice"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung der RadioButton für 'Zahlung-Art - Art der Zahlung - Vorkasse' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overrides Property rad_PaymentPractice_PaymentType_CashInAdvance() As Text
        Get
            ' Returns the CashInAdvance radio caption; it is the last payment type that also has a
            ' list-view item caption further down in this file.
            Return _rad_PaymentPractice_PaymentType_CashInAdvance
        End Get
        Set(value As Text)
            ' The value is kept as given; no trimming or fallback text is applied.
            _rad_PaymentPractice_PaymentType_CashInAdvance = value
        End Set
    End Property

    ''' <summary>
    ''' Determines the caption of the RadioButton for 'PaymentPractice - PaymentType - Exchange'.
    ''' </summary>
    <CategoryAttribute("PaymentPractice"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung der RadioButton für 'Zahlung-Art - Art der Zahlung - Wechsel' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overrides Property rad_PaymentPractice_PaymentType_Exchange() As Text
        Get
            ' From Exchange on, the radio captions in this file have no matching list-view item
            ' caption property.
            Return _rad_PaymentPractice_PaymentType_Exchange
        End Get
        Set(value As Text)
            ' Stores the Exchange caption without checks; other captions are unaffected.
            _rad_PaymentPractice_PaymentType_Exchange = value
        End Set
    End Property

    ''' <summary>
    ''' Determines the caption of the RadioButton for 'PaymentPractice - PaymentType - CreditCard'.
    ''' </summary>
    <CategoryAttribute("PaymentPractice"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung der RadioButton für 'Zahlung-Art - Art der Zahlung - Kreditkarte' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overrides Property rad_PaymentPractice_PaymentType_CreditCard() As Text
        Get
            ' Returns the CreditCard radio caption held in its own field.
            Return _rad_PaymentPractice_PaymentType_CreditCard
        End Get
        Set(value As Text)
            ' Replacing the CreditCard caption raises no event, so displayed text updates only
            ' when it is read again.
            _rad_PaymentPractice_PaymentType_CreditCard = value
        End Set
    End Property

    ''' <summary>
    ''' Determines the caption of the RadioButton for 'PaymentPractice - PaymentType - Clearing'.
    ''' </summary>
    <CategoryAttribute("PaymentPractice"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung der RadioButton für 'Zahlung-Art - Art der Zahlung - Verrechnung' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overrides Property rad_PaymentPractice_PaymentType_Clearing() As Text
        Get
            ' Returns the Clearing radio caption exactly as last set, including Nothing.
            Return _rad_PaymentPractice_PaymentType_Clearing
        End Get
        Set(value As Text)
            ' Any Text value, including Nothing, is accepted for the Clearing caption.
            _rad_PaymentPractice_PaymentType_Clearing = value
        End Set
    End Property

    ''' <summary>
    ''' Determines the caption of the RadioButton for 'PaymentPractice - PaymentType - PayPal'.
    ''' </summary>
    <CategoryAttribute("PaymentPractice"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung der RadioButton für 'Zahlung-Art - Art der Zahlung - PayPal' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overrides Property rad_PaymentPractice_PaymentType_PayPal() As Text
        Get
            ' The PayPal caption is stored like any other, with no special handling for the
            ' service name.
            Return _rad_PaymentPractice_PaymentType_PayPal
        End Get
        Set(value As Text)
            ' Stores the PayPal caption unchanged; no culture-specific formatting is applied here.
            _rad_PaymentPractice_PaymentType_PayPal = value
        End Set
    End Property

    ''' <summary>
    ''' Determines the caption of the RadioButton for 'PaymentPractice - PaymentType - DirectBankTransfer'.
    ''' </summary>
    <CategoryAttribute("PaymentPractice"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung der RadioButton für 'Zahlung-Art - Art der Zahlung - Sofortüberweisung' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overrides Property rad_PaymentPractice_PaymentType_DirectBankTransfer() As Text
        Get
            ' Returns the DirectBankTransfer radio caption, which is independent of the Bank
            ' caption.
            Return _rad_PaymentPractice_PaymentType_DirectBankTransfer
        End Get
        Set(value As Text)
            ' Setting this caption leaves the Bank radio caption and its list-view item unchanged.
            _rad_PaymentPractice_PaymentType_DirectBankTransfer = value
        End Set
    End Property

    ''' <summary>
    ''' Determines the caption of the RadioButton for 'PaymentPractice - PaymentType - Bonus'.
    ''' </summary>
    <CategoryAttribute("PaymentPractice"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung der RadioButton für 'Zahlung-Art - Art der Zahlung - Gutschein' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overrides Property rad_PaymentPractice_PaymentType_Bonus() As Text
        Get
            ' Returns the Bonus radio caption from its own field.
            Return _rad_PaymentPractice_PaymentType_Bonus
        End Get
        Set(value As Text)
            ' Stores the Bonus caption without validation.
            _rad_PaymentPractice_PaymentType_Bonus = value
        End Set
    End Property

    ''' <summary>
    ''' Determines the caption of the RadioButton for 'PaymentPractice - PaymentType - ECCard'.
    ''' </summary>
    <CategoryAttribute("PaymentPractice"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung der RadioButton für 'Zahlung-Art - Art der Zahlung - EC-Karte' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overrides Property rad_PaymentPractice_PaymentType_ECCard() As Text
        Get
            ' ECCard is the last radio caption in this region; the list-view captions follow.
            Return _rad_PaymentPractice_PaymentType_ECCard
        End Get
        Set(value As Text)
            ' As with every setter here, only this property's field changes.
            _rad_PaymentPractice_PaymentType_ECCard = value
        End Set
    End Property

    ''' <summary>
    ''' Determines the caption of the List-View for 'PaymentPractice'.
    ''' </summary>
    <CategoryAttribute("PaymentPractice"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des List-View für 'Zahlung-Art - Auflistung' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_PaymentPractice() As Text
        Get
            ' The list view's own caption is a Text object, while its column and item captions
            ' below are plain Strings, so they are set and serialized differently.
            Return _lsv_PaymentPractice
        End Get
        Set(value As Text)
            ' Replacing the list-view caption does not touch any column or item caption.
            _lsv_PaymentPractice = value
        End Set
    End Property

    ''' <summary>
    ''' Determines the caption of the List-View-Columns for 'PaymentPractice - Matchcode'.
    ''' </summary>
    <CategoryAttribute("PaymentPractice"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Zahlung-Art - Matchcode' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_clm_PaymentPractice_Matchcode() As String
        Get
            ' String-typed column captions begin here. Strings cannot be changed in place, so a
            ' reader cannot alter the stored caption through the returned value and must use the
            ' setter.
            Return _lsv_clm_PaymentPractice_Matchcode
        End Get
        Set(value As String)
            ' Nothing and an empty string are both accepted unchanged; nothing here substitutes a
            ' fallback column header.
            _lsv_clm_PaymentPractice_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Determines the caption of the List-View-Columns for 'PaymentPractice - DataMediumExchange (D.T.A.)'.
    ''' </summary>
    <CategoryAttribute("PaymentPractice"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Zahlung-Art - Datenträgeraustausch (D.T.A.)' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_clm_PaymentPractice_DataMediumExchange() As String
        Get
            ' Returns the data-medium-exchange column header; the column's meaning is given only
            ' by the German description.
            Return _lsv_clm_PaymentPractice_DataMediumExchange
        End Get
        Set(value As String)
            ' Stores the new header string with no length or content check.
            _lsv_clm_PaymentPractice_DataMediumExchange = value
        End Set
    End Property

    ''' <summary>
    ''' Determines the caption of the List-View-Columns for 'PaymentPractice - PaymentType'.
    ''' </summary>
    <CategoryAttribute("PaymentPractice"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Zahlung-Art - Art der Zahlung' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_clm_PaymentPractice_PaymentType() As String
        Get
            ' The PaymentType column header is separate from the per-type item captions further
            ' down, which supply the cell texts rather than the header.
            Return _lsv_clm_PaymentPractice_PaymentType
        End Get
        Set(value As String)
            ' Changing this header leaves every item caption for payment types unchanged.
            _lsv_clm_PaymentPractice_PaymentType = value
        End Set
    End Property

    ''' <summary>
    ''' Determines the caption of the List-View-Columns for 'PaymentPractice - CashDiscountPeriod1'.
    ''' </summary>
    <CategoryAttribute("PaymentPractice"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Zahlung-Art - Skonto-Frist 1 in Tagen' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_clm_PaymentPractice_CashDiscountPeriod1() As String
        Get
            ' Period and percentage columns come in numbered pairs, 1 and 2, plus a Complete pair,
            ' and each header is its own property, so renaming one leaves its partner unchanged.
            Return _lsv_clm_PaymentPractice_CashDiscountPeriod1
        End Get
        Set(value As String)
            ' Setting the period-1 header has no effect on the period-2 or overall period headers.
            _lsv_clm_PaymentPractice_CashDiscountPeriod1 = value
        End Set
    End Property

    ''' <summary>
    ''' Determines the caption of the List-View-Columns for 'PaymentPractice - CashDiscount1'.
    ''' </summary>
    <CategoryAttribute("PaymentPractice"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Zahlung-Art - Skonto 1 in Prozent' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_clm_PaymentPractice_CashDiscount1() As String
        Get
            ' Returns the percentage-1 column header as last set.
            Return _lsv_clm_PaymentPractice_CashDiscount1
        End Get
        Set(value As String)
            ' Stored as is; a percent sign or other unit in the header must be part of the
            ' assigned string itself.
            _lsv_clm_PaymentPractice_CashDiscount1 = value
        End Set
    End Property

    ''' <summary>
    ''' Determines the caption of the List-View-Columns for 'PaymentPractice - CashDiscountPeriod2'.
    ''' </summary>
    <CategoryAttribute("PaymentPractice"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Zahlung-Art - Skonto-Frist 2 in Tagen' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_clm_PaymentPractice_CashDiscountPeriod2() As String
        Get
            ' Returns the period-2 column header from its own field, independent of period 1.
            Return _lsv_clm_PaymentPractice_CashDiscountPeriod2
        End Get
        Set(value As String)
            ' Assigning here changes only the period-2 header.
            _lsv_clm_PaymentPractice_CashDiscountPeriod2 = value
        End Set
    End Property

    ''' <summary>
    ''' Determines the caption of the List-View-Columns for 'PaymentPractice - CashDiscount2'.
    ''' </summary>
    <CategoryAttribute("PaymentPractice"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Zahlung-Art - Skonto 2 in Prozent' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_clm_PaymentPractice_CashDiscount2() As String
        Get
            ' Returns the percentage-2 column header exactly as stored.
            Return _lsv_clm_PaymentPractice_CashDiscount2
        End Get
        Set(value As String)
            ' No check ties this header to the percentage-1 header, so the two may hold identical
            ' text.
            _lsv_clm_PaymentPractice_CashDiscount2 = value
        End Set
    End Property

    ''' <summary>
    ''' Determines the caption of the List-View-Columns for 'PaymentPractice - CashDiscountPeriodComplete'.
    ''' </summary>
    <CategoryAttribute("PaymentPractice"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Zahlung-Art - Skonto-Frist Gesamt in Tagen' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_clm_PaymentPractice_CashDiscountPeriodComplete() As String
        Get
            ' Returns the overall period column header, separate from the numbered period headers.
            Return _lsv_clm_PaymentPractice_CashDiscountPeriodComplete
        End Get
        Set(value As String)
            ' Stores the overall period header with no derivation from the numbered ones.
            _lsv_clm_PaymentPractice_CashDiscountPeriodComplete = value
        End Set
    End Property

    ''' <summary>
    ''' Determines the caption of the List-View-Columns for 'PaymentPractice - CashDiscountComplete'.
    ''' </summary>
    <CategoryAttribute("PaymentPractice"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Zahlung-Art - Skonto Gesamt in Prozent' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_clm_PaymentPractice_CashDiscountComplete() As String
        Get
            ' This column header is a String, while the text-box caption with the same
            ' CashDiscountComplete suffix at the top of the region is a Text, and each has its own
            ' field.
            Return _lsv_clm_PaymentPractice_CashDiscountComplete
        End Get
        Set(value As String)
            ' Setting this header does not update the matching text-box caption.
            _lsv_clm_PaymentPractice_CashDiscountComplete = value
        End Set
    End Property

    ''' <summary>
    ''' Determines the caption of the List-View-Columns for 'PaymentPractice - Header'.
    ''' </summary>
    <CategoryAttribute("PaymentPractice"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Zahlung-Art - Kopftext' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_clm_PaymentPractice_Header() As String
        Get
            ' The Header column caption is independent of the Header text-box caption declared
            ' near the top.
            Return _lsv_clm_PaymentPractice_Header
        End Get
        Set(value As String)
            ' Only the column header changes; the text-box caption keeps its value.
            _lsv_clm_PaymentPractice_Header = value
        End Set
    End Property

    ''' <summary>
    ''' Determines the caption of the List-View-Columns for 'PaymentPractice - Footer'.
    ''' </summary>
    <CategoryAttribute("PaymentPractice"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Zahlung-Art - Fusstext' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_clm_PaymentPractice_Footer() As String
        Get
            ' Returns the Footer column caption; the Footer text-box caption is a separate Text
            ' property.
            Return _lsv_clm_PaymentPractice_Footer
        End Get
        Set(value As String)
            ' Stored without trimming, so leading or trailing spaces remain part of the header.
            _lsv_clm_PaymentPractice_Footer = value
        End Set
    End Property

    ''' <summary>
    ''' Determines the caption of the List-View-Columns for 'PaymentPractice - PartPayment'.
    ''' </summary>
    <CategoryAttribute("PaymentPractice"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Zahlung-Art - Teilzahlungen' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_clm_PaymentPractice_PartPayment() As String
        Get
            ' Returns the PartPayment column caption; the German descriptions word it differently
            ' from the text-box caption of the same name.
            Return _lsv_clm_PaymentPractice_PartPayment
        End Get
        Set(value As String)
            ' Setting this header leaves the PartPayment text-box caption unchanged.
            _lsv_clm_PaymentPractice_PartPayment = value
        End Set
    End Property

    ''' <summary>
    ''' Determines the caption of the Listview-Item for 'PaymentPractice - PaymentType - Bank'.
    ''' </summary>
    <CategoryAttribute("PaymentPractice"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Items für 'Zahlung-Art - Art der Zahlung - Bank' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_itm_PaymentPractice_PaymentType_Bank() As String
        Get
            ' List-view item captions begin here and run from Bank to CashInAdvance, in the same
            ' order as the first eight radio captions. Each is a String, separate from its radio
            ' counterpart.
            Return _lsv_itm_PaymentPractice_PaymentType_Bank
        End Get
        Set(value As String)
            ' Setting the Bank item caption does not update the Bank radio caption.
            _lsv_itm_PaymentPractice_PaymentType_Bank = value
        End Set
    End Property

    ''' <summary>
    ''' Determines the caption of the Listview-Item for 'PaymentPractice - PaymentType - DebitEntry'.
    ''' </summary>
    <CategoryAttribute("PaymentPractice"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Items für 'Zahlung-Art - Art der Zahlung - Bankeinzug (Abbuchung)' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_itm_PaymentPractice_PaymentType_DebitEntry() As String
        Get
            ' Returns the DebitEntry item caption, distinct from the Collection item caption even
            ' though both German descriptions name bank collection.
            Return _lsv_itm_PaymentPractice_PaymentType_DebitEntry
        End Get
        Set(value As String)
            ' Stores the DebitEntry item caption unchanged.
            _lsv_itm_PaymentPractice_PaymentType_DebitEntry = value
        End Set
    End Property

    ''' <summary>
    ''' Determines the caption of the Listview-Item for 'PaymentPractice - PaymentType - Collection'.
    ''' </summary>
    <CategoryAttribute("PaymentPractice"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Items für 'Zahlung-Art - Art der Zahlung - Bankeinzug (Einzugsermächtigung)' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_itm_PaymentPractice_PaymentType_Collection() As String
        Get
            ' Returns the Collection item caption from its own field.
            Return _lsv_itm_PaymentPractice_PaymentType_Collection
        End Get
        Set(value As String)
            ' No validation; the setter also accepts an empty or duplicate caption.
            _lsv_itm_PaymentPractice_PaymentType_Collection = value
        End Set
    End Property

    ''' <summary>
    ''' Determines the caption of the Listview-Item for 'PaymentPractice - PaymentType - Cheque'.
    ''' </summary>
    <CategoryAttribute("PaymentPractice"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Items für 'Zahlung-Art - Art der Zahlung - Scheck' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_itm_PaymentPractice_PaymentType_Cheque() As String
        Get
            ' Returns the Cheque item caption; ChequeOrder has its own property next.
            Return _lsv_itm_PaymentPractice_PaymentType_Cheque
        End Get
        Set(value As String)
            ' Replacing the Cheque item caption leaves the ChequeOrder item caption unchanged.
            _lsv_itm_PaymentPractice_PaymentType_Cheque = value
        End Set
    End Property

    ''' <summary>
    ''' Determines the caption of the Listview-Item for 'PaymentPractice - PaymentType - ChequeOrder'.
    ''' </summary>
    <CategoryAttribute("PaymentPractice"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Items für 'Zahlung-Art - Art der Zahlung - Order-Scheck' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_itm_PaymentPractice_PaymentType_ChequeOrder() As String
        Get
            ' Returns the ChequeOrder item caption exactly as last assigned.
            Return _lsv_itm_PaymentPractice_PaymentType_ChequeOrder
        End Get
        Set(value As String)
            ' Stored as given, with no link to the ChequeOrder radio caption.
            _lsv_itm_PaymentPractice_PaymentType_ChequeOrder = value
        End Set
    End Property

    ''' <summary>
    ''' Determines the caption of the Listview-Item for 'PaymentPractice - PaymentType - Cash'.
    ''' </summary>
    <CategoryAttribute("PaymentPractice"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Items für 'Zahlung-Art - Art der Zahlung - Barzahlung' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_itm_PaymentPractice_PaymentType_Cash() As String
        Get
            ' Returns the Cash item caption, independent of the two cash-related item captions
            ' that follow.
            Return _lsv_itm_PaymentPractice_PaymentType_Cash
        End Get
        Set(value As String)
            ' Changing this caption affects no other item or radio caption.
            _lsv_itm_PaymentPractice_PaymentType_Cash = value
        End Set
    End Property

    ''' <summary>
    ''' Determines the caption of the Listview-Item for 'PaymentPractice - PaymentType - CashOnDelivery'.
    ''' </summary>
    <CategoryAttribute("PaymentPractice"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Items für 'Zahlung-Art - Art der Zahlung - Nachnahme' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_itm_PaymentPractice_PaymentType_CashOnDelivery() As String
        Get
            ' Returns the CashOnDelivery item caption from its own field.
            Return _lsv_itm_PaymentPractice_PaymentType_CashOnDelivery
        End Get
        Set(value As String)
            ' Stores the CashOnDelivery item caption; the net and gross charge captions are
            ' unaffected.
            _lsv_itm_PaymentPractice_PaymentType_CashOnDelivery = value
        End Set
    End Property

    ''' <summary>
    ''' Determines the caption of the Listview-Item for 'PaymentPractice - PaymentType - CashInAdvance'.
    ''' </summary>
    <CategoryAttribute("PaymentPractice"), _
    DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Items für 'Zahlung-Art - Art der Zahlung - Vorkasse' ein."), _
    DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_itm_PaymentPractice_PaymentType_CashInAdvance() As String
        Get
            ' CashInAdvance is the last item caption in this file, matching the last radio caption
            ' that has an item counterpart.
            Return _lsv_itm_PaymentPractice_PaymentType_CashInAdvance
        End Get
        Set(value As String)
            ' As throughout this region, the setter only replaces this property's field value and
            ' raises nothing.
            _lsv_itm_PaymentPractice_PaymentType_CashInAdvance = value
        End Set
    End Property

#End Region

#End Region

End Class
