' Holds the translatable captions, tooltips, list-view texts and message texts for the
' payment-method, price-category, background-image and privacy-information screens, as members of
' the LanguageOptions partial class. Each value is a public Overridable property, so a derived
' language class can replace one text and inherit the rest. The System.ComponentModel attributes
' drive a property editor: Category sets the heading an entry is grouped under, Description gives
' the German help text shown for the selected entry, and DesignerSerializationVisibility.Content
' tells the designer serializer to write out the contents of the value. The Price Category
' properties read and write named backing fields, and one of them filters its input. The other
' properties are plain auto-properties with no shared state and no required call order.
Imports JalraTor.Language.CustomMessage

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Payment Practice"

    ''' <summary>
    ''' Caption for the cash payment type. Like every PaymentType entry it is a String
    ''' auto-property, so it holds Nothing until something assigns it, and whatever is assigned is
    ''' stored without trimming or checks.
    ''' </summary>
    <System.ComponentModel.Category("PaymentPractice"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Items für 'Zahlung-Art - Art der Zahlung - Barzahlung' ein."), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_PaymentPractice_PaymentType_Cash As String

    ''' <summary>
    ''' Because the property is Overridable, a subclass can return a fixed cash-on-delivery caption
    ''' from its own getter. Values then set through the base setter no longer reach callers unless
    ''' the override forwards to MyBase.
    ''' </summary>
    <System.ComponentModel.Category("PaymentPractice"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Items für 'Zahlung-Art - Art der Zahlung - Nachnahme' ein."), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_PaymentPractice_PaymentType_CashOnDelivery As String

    ''' <summary>
    ''' Caption for payment in advance. Its Category of PaymentPractice groups it with the nine
    ''' other payment-type captions in the property editor.
    ''' </summary>
    <System.ComponentModel.Category("PaymentPractice"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Items für 'Zahlung-Art - Art der Zahlung - Vorkasse' ein."), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_PaymentPractice_PaymentType_CashInAdvance As String

    ''' <summary>
    ''' Its Description identifies this as the bill-of-exchange entry ('Wechsel'). The text shown to
    ''' users comes only from the assigned value, never from the property name.
    ''' </summary>
    <System.ComponentModel.Category("PaymentPractice"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Items für 'Zahlung-Art - Art der Zahlung - Wechsel' ein."), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_PaymentPractice_PaymentType_Exchange As String

    <System.ComponentModel.Category("PaymentPractice"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Items für 'Zahlung-Art - Art der Zahlung - Kreditkarte' ein."), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_PaymentPractice_PaymentType_CreditCard As String

    ''' <summary>
    ''' Caption for the offsetting ('Verrechnung') payment type. The mail-template text two entries
    ''' below covers the same situation when an amount is offset.
    ''' </summary>
    <System.ComponentModel.Category("PaymentPractice"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Items für 'Zahlung-Art - Art der Zahlung - Verrechnung' ein."), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_PaymentPractice_PaymentType_Clearing As String

    <System.ComponentModel.Category("PaymentPractice"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Items für 'Zahlung-Art - Art der Zahlung - PayPal' ein."), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_PaymentPractice_PaymentType_PayPal As String

    ''' <summary>
    ''' Caption for instant bank transfer. A String with Content serialization still holds a single
    ''' value, so the designer writes only that string.
    ''' </summary>
    <System.ComponentModel.Category("PaymentPractice"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Items für 'Zahlung-Art - Art der Zahlung - Sofortüberweisung' ein."), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_PaymentPractice_PaymentType_DirectBankTransfer As String

    <System.ComponentModel.Category("PaymentPractice"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Items für 'Zahlung-Art - Art der Zahlung - Gutschein' ein."), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_PaymentPractice_PaymentType_Bonus As String

    ''' <summary>
    ''' This is the last payment-type caption. The ten entries are independent properties, so adding
    ''' a payment type means adding another property rather than extending a list.
    ''' </summary>
    <System.ComponentModel.Category("PaymentPractice"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Items für 'Zahlung-Art - Art der Zahlung - EC-Karte' ein."), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_PaymentPractice_PaymentType_ECCard As String

    ''' <summary>
    ''' Unlike its neighbours, this is a Text object rather than a String, and it carries the
    ''' MailTemplate category. The property editor therefore lists it under MailTemplate even though
    ''' it sits in the payment region. Its Description calls it the wording used when an amount was
    ''' paid or offset, in part or in full.
    ''' </summary>
    <System.ComponentModel.Category("MailTemplate"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des ListView-Item für 'Zahlung-Art - Variable - Text sofern (Teil)Betrag gezahlt odeer verrechnet wurde' ein."), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_itm_PaymentPractice_Variable_Clearing_Text As Text

    ''' <summary>
    ''' Message text for deleting a payment method. The Description tells translators to write
    ''' #return# where a line break belongs. The property keeps that token exactly as typed and
    ''' replaces nothing.
    ''' </summary>
    <System.ComponentModel.Category("PaymentPractice"), System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Zahlung-Art - Löschen' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_PaymentPractice_Delete As String

    ''' <summary>
    ''' Advertises three placeholders. For example, a stored value such as 'Deleted #Zeit##return#by
    ''' #Benutzer#' is returned here with all three tokens intact. Filling in the deletion time and
    ''' user is left to whichever code reads this property.
    ''' </summary>
    <System.ComponentModel.Category("PaymentPractice"), System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Zahlung-Art - Bereits Gelöscht' ein." & vbNewLine & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_PaymentPractice_Killed As String

    ''' <summary>
    ''' Message text for a payment method that already exists. Only #return# is advertised as a
    ''' placeholder, so it cannot name the duplicate through a token.
    ''' </summary>
    <System.ComponentModel.Category("PaymentPractice"), System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Zahlung-Art - Bereits Vorhanden' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_PaymentPractice_DoubleRecord As String

    ''' <summary>
    ''' Per its Description, this is the message for a BEZ or debit payment method that lacks the
    ''' data-medium-exchange note. Like the other messages, it is returned exactly as assigned.
    ''' </summary>
    <System.ComponentModel.Category("PaymentPractice"), System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Zahlung-Art - Fehlender Hinweis auf Datenträgeraustausch bei BEZ und Abbuchen' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_PaymentPractice_DataMediumExchangeNotOK As String

#End Region

#Region "Price Category"
    ''' <summary>
    ''' The Price Category properties carry no DesignerSerializationVisibility attribute, except
    ''' txt_PriceCategory_Name, so the designer applies its default handling to them. Each getter
    ''' and setter passes straight through to its _Private field with no checks.
    ''' </summary>
    <System.ComponentModel.Category("PriceCategory"), System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Suche nach Preis-Kategorie' an.")>
    Public Overridable Property LabelHeadline_PriceCategorySearch_1Normal As String
        Get
            ' Returns whatever was last stored, including Nothing or an empty string, so callers
            ' need to handle both.
            Return LabelHeadline_PriceCategorySearch_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' The assignment overwrites the field outright and raises no change notification.
            ' Anything that already copied the old caption keeps its copy until it reads the
            ' property again.
            LabelHeadline_PriceCategorySearch_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip paired with the headline above. The two are stored in separate fields, so changing
    ''' one never alters the other.
    ''' </summary>
    <System.ComponentModel.Category("PriceCategory"), System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Suche nach Preis-Kategorie' an.")>
    Public Overridable Property LabelHeadline_PriceCategorySearch_3ToolTipNormal As String
        Get
            Return LabelHeadline_PriceCategorySearch_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            LabelHeadline_PriceCategorySearch_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption of the price-category label. It follows the same pass-through pattern as the
    ''' headline, with its own backing field.
    ''' </summary>
    <System.ComponentModel.Category("PriceCategory"), System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Preis-Kategorie' an.")>
    Public Overridable Property Label_PriceCategory_1Normal As String
        Get
            Return Label_PriceCategory_1Normal_Private
        End Get
        Set(ByVal value As String)
            Label_PriceCategory_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for that label. It is a separate field, so leaving it unset gives Nothing even when
    ''' the caption has a value.
    ''' </summary>
    <System.ComponentModel.Category("PriceCategory"), System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Preis-Kategorie' an.")>
    Public Overridable Property Label_PriceCategory_3ToolTipNormal As String
        Get
            Return Label_PriceCategory_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            Label_PriceCategory_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The only Price Category member typed as Text and the only one here with Content
    ''' serialization. The designer therefore writes the Text object's own settings rather than a
    ''' single string.
    ''' </summary>
    <System.ComponentModel.Category("PriceCategory"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'PLZ-Straße - Preis-Kategorie' ein."), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_PriceCategory_Name As Text
        Get
            Return _txt_PriceCategory_Name
        End Get
        Set(ByVal value As Text)
            ' An assignment of Nothing is ignored and the stored Text stays in place. For example,
            ' if a Text object is set and Nothing is assigned afterwards, the getter still returns
            ' the first object, so this property cannot be cleared through its setter.
            If value Is Nothing Then Exit Property
            ' A non-null Text replaces the stored value wholesale. No merge with earlier settings
            ' takes place.
            _txt_PriceCategory_Name = value
        End Set
    End Property

    ''' <summary>
    ''' Headline for the list-view entries in the price-category search option. It is a plain
    ''' String, stored as assigned.
    ''' </summary>
    <System.ComponentModel.Category("PriceCategory"), System.ComponentModel.Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Preis-Kategorie' an.")>
    Public Overridable Property ListViewHeadline_PriceCategory_1Normal As String
        Get
            Return ListViewHeadline_PriceCategory_1Normal_Private
        End Get
        Set(ByVal value As String)
            ListViewHeadline_PriceCategory_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the list entry meaning a price category applies to all price categories. It is
    ''' independent of the headline and of the entry below.
    ''' </summary>
    <System.ComponentModel.Category("PriceCategory"), System.ComponentModel.Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Anzeige Preis-Kategorie - bei allen Preis-Kategorien gültig' an.")>
    Public Overridable Property ListViewItem_PriceCategoryValidForAllPriceCategorys_1Normal As String
        Get
            Return ListViewItem_PriceCategoryValidForAllPriceCategorys_1Normal_Private
        End Get
        Set(ByVal value As String)
            ListViewItem_PriceCategoryValidForAllPriceCategorys_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the list entry meaning no further choice is possible. A Nothing value is passed
    ''' through unchanged like its neighbours.
    ''' </summary>
    <System.ComponentModel.Category("PriceCategory"), System.ComponentModel.Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Anzeige Preis-Kategorie - keine weitere Auswahl möglich' an.")>
    Public Overridable Property ListViewItem_PriceCategoryNoFurtherChoice_1Normal As String
        Get
            Return ListViewItem_PriceCategoryNoFurtherChoice_1Normal_Private
        End Get
        Set(ByVal value As String)
            ListViewItem_PriceCategoryNoFurtherChoice_1Normal_Private = value
        End Set
    End Property

#End Region

#Region "Back Ground Image"

    ''' <summary>
    ''' This button caption is a TextType rather than a Text; the privacy button uses the same type.
    ''' Content serialization is what carries the object's settings into designer code.
    ''' </summary>
    <System.ComponentModel.Category("BackGroundImage"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Hintergrundbild' ein."), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_BackGroundImage As TextType

    ''' <summary>
    ''' Headline label for the background-image screen, held as a Text auto-property that stays
    ''' Nothing until assigned.
    ''' </summary>
    <System.ComponentModel.Category("BackGroundImage"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Hintergrundbild - Überschrift' ein."), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_BackGroundImage_Headline As Text

    ''' <summary>
    ''' The Register, Search and Selection headlines share one Description string. In the property
    ''' editor, only the name suffix tells them apart.
    ''' </summary>
    <System.ComponentModel.Category("BackGroundImage"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Hintergrundbild - Überschrift der Auflistung' ein."), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_BackGroundImage_Headline_Register As Text

    ''' <summary>
    ''' Search-view headline. It is a separate property from the Register headline, so each view's
    ''' caption can differ.
    ''' </summary>
    <System.ComponentModel.Category("BackGroundImage"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Hintergrundbild - Überschrift der Auflistung' ein."), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_BackGroundImage_Headline_Search As Text

    ''' <summary>
    ''' Selection-view headline. It is the third of the three headline variants and is filled
    ''' independently.
    ''' </summary>
    <System.ComponentModel.Category("BackGroundImage"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Hintergrundbild - Überschrift der Auflistung' ein."), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_BackGroundImage_Headline_Selection As Text

    ''' <summary>
    ''' Caption of the label next to the matchcode field, kept apart from the text-box entry below
    ''' so each can differ.
    ''' </summary>
    <System.ComponentModel.Category("BackGroundImage"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Hintergrundbild - Matchcode' ein."), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_BackGroundImage_Matchcode As Text

    ''' <summary>
    ''' Entry for the matchcode text box itself. It is Text-typed, so it carries more than a bare
    ''' string.
    ''' </summary>
    <System.ComponentModel.Category("BackGroundImage"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Hintergrundbild - Matchcode' ein."), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_BackGroundImage_Matchcode As Text

    ''' <summary>
    ''' Text for the background-image list view as a whole, separate from the String header of its
    ''' matchcode column below.
    ''' </summary>
    <System.ComponentModel.Category("BackGroundImage"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'Hintergrundbild - Auflistung' ein."), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_BackGroundImage As Text

    ''' <summary>
    ''' Column header for the matchcode column. As a String it holds just the header text.
    ''' </summary>
    <System.ComponentModel.Category("BackGroundImage"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Hintergrundbild - Matchcode' ein."), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_BackGroundImage_Matchcode As String

    ''' <summary>
    ''' Delete message for background images. Only #return# is advertised, and the property returns
    ''' the token unchanged.
    ''' </summary>
    <System.ComponentModel.Category("BackGroundImage"), System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Hintergrundbild - Löschen' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_BackGroundImage_Delete As String

    ''' <summary>
    ''' Same placeholder set as the payment 'already deleted' message. Substituting #Zeit# and
    ''' #Benutzer# is up to the reader of the property.
    ''' </summary>
    <System.ComponentModel.Category("BackGroundImage"), System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Hintergrundbild - Bereits Gelöscht' ein." & vbNewLine & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_BackGroundImage_Killed As String

    ''' <summary>
    ''' Message text for a background image that already exists. It is stored and returned exactly
    ''' as assigned.
    ''' </summary>
    <System.ComponentModel.Category("BackGroundImage"), System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Hintergrundbild - Bereits Vorhanden' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_BackGroundImage_DoubleRecord As String

#End Region

#Region "Privacy Information"

    ''' <summary>
    ''' Button caption for privacy information. It uses TextType, matching the background-image
    ''' button rather than the Text-typed labels.
    ''' </summary>
    <System.ComponentModel.Category("PrivacyInfo"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Datenschutz-Information' ein."), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_PrivacyInfo As TextType

    ''' <summary>
    ''' Main headline label of the privacy-information screen. It stays Nothing until assigned.
    ''' </summary>
    <System.ComponentModel.Category("PrivacyInfo"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Datenschutz-Information - Überschrift' ein."), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PrivacyInfo_Headline As Text

    ''' <summary>
    ''' The Register, Search and Selection privacy headlines share one Description string. Only the
    ''' names distinguish them in the property editor.
    ''' </summary>
    <System.ComponentModel.Category("PrivacyInfo"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Datenschutz-Information - Überschrift der Auflistung' ein."), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PrivacyInfo_Headline_Register As Text

    <System.ComponentModel.Category("PrivacyInfo"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Datenschutz-Information - Überschrift der Auflistung' ein."), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PrivacyInfo_Headline_Search As Text

    <System.ComponentModel.Category("PrivacyInfo"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Datenschutz-Information - Überschrift der Auflistung' ein."), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PrivacyInfo_Headline_Selection As Text

    ''' <summary>
    ''' Label caption for the privacy matchcode, paired with the text-box entry
    ''' txt_PrivacyInfo_Matchcode.
    ''' </summary>
    <System.ComponentModel.Category("PrivacyInfo"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Datenschutz-Information - Matchcode' ein."), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PrivacyInfo_Matchcode As Text

    ''' <summary>
    ''' Label caption for the privacy text field. It is a separate Text property from the matchcode
    ''' label, so each is set on its own.
    ''' </summary>
    <System.ComponentModel.Category("PrivacyInfo"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Datenschutz-Information - Matchcode' ein."), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PrivacyInfo_Text As Text

    ''' <summary>
    ''' Matchcode text-box entry for privacy information. It is Text-typed with Content
    ''' serialization like the other screen texts.
    ''' </summary>
    <System.ComponentModel.Category("PrivacyInfo"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Datenschutz-Information - Matchcode' ein."), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_PrivacyInfo_Matchcode As Text

    ''' <summary>
    ''' Entry for the privacy text box, held independently of the matchcode box above.
    ''' </summary>
    <System.ComponentModel.Category("PrivacyInfo"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Datenschutz-Information - Matchcode' ein."), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_PrivacyInfo_Text As Text

    ''' <summary>
    ''' Text for the privacy-information list view as a whole, separate from its column header.
    ''' </summary>
    <System.ComponentModel.Category("PrivacyInfo"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'Datenschutz-Information - Auflistung' ein."), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_PrivacyInfo As Text

    ''' <summary>
    ''' The category "PrivacyInfo" places this column caption under the PrivacyInfo heading in the
    ''' property editor, with the other PrivacyInfo entries.
    ''' </summary>
    <System.ComponentModel.Category("PrivacyInfo"), System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Datenschutz-Information - Matchcode' ein."), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_PrivacyInfo_Matchcode As String

    ''' <summary>
    ''' Delete message for privacy information. Only #return# is advertised as a placeholder, and
    ''' the property leaves it in place.
    ''' </summary>
    <System.ComponentModel.Category("PrivacyInfo"), System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Datenschutz-Information - Löschen' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_PrivacyInfo_Delete As String

    ''' <summary>
    ''' Carries the #Zeit# and #Benutzer# placeholders along with #return#. All three come back
    ''' verbatim, so the code that shows the message must replace them.
    ''' </summary>
    <System.ComponentModel.Category("PrivacyInfo"), System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Datenschutz-Information - Bereits Gelöscht' ein." & vbNewLine & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."), System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_PrivacyInfo_Killed As String

#End Region

End Class
