Partial Public Class LanguageOptions
    Implements iLanguage_KanBan


    ''' <summary>
    ''' The class declares Implements iLanguage_KanBan, but this property has no Implements clause
    ''' of its own, so in Visual Basic it does not implement an interface member. It appears under
    ''' "EBill" in a property grid. Unlike the properties below, it has no
    ''' DesignerSerializationVisibility attribute, so the designer serializer uses its default
    ''' handling for it.
    ''' </summary>
    <System.ComponentModel.Category("EBill"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'CS E-Rechnugns Viewer' an.")>
    Overridable Property LabelHeadline_CSEBill_1Normal As String
        Get
            ' Reads the backing field LabelHeadline_CSEBill_1Normal_Private directly. The property
            ' is Overridable, so a derived class can replace this getter, and that override need
            ' not read the field at all.
            Return LabelHeadline_CSEBill_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the caption exactly as given, with no trimming, length limit or null check.
            ' An empty string or Nothing is kept unchanged and returned later by the getter.
            LabelHeadline_CSEBill_1Normal_Private = value
        End Set
    End Property

#Region "Article_AdditionalReference"
    ''' <summary>
    ''' Category sets the group heading in a property grid, and Description sets the help text shown
    ''' under it. DesignerSerializationVisibility.Content tells the designer serializer to write out
    ''' the members of the returned TextType value rather than the property value as a whole.
    ''' </summary>
    <System.ComponentModel.Category("Article_AdditionalReference"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel - Zusatz-Referenz (Shop)' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property btn_Article_AdditionalReference As TextType
        Get
            ' Returns whatever was last assigned to _btn_Article_AdditionalReference. The getter
            ' creates no default, so reading before any assignment gives the field's initial
            ' value.
            Return _btn_Article_AdditionalReference
        End Get
        Set(value As TextType)
            ' Accepts any TextType value, including Nothing, without validation. Each property in
            ' this class follows the same pattern of one backing field read by the getter and
            ' overwritten by the setter.
            _btn_Article_AdditionalReference = value
        End Set
    End Property
    ''' <summary>
    ''' The headline label and the Register label below have identical Description texts. In a
    ''' property grid they can therefore be told apart only by their property names.
    ''' </summary>
    <System.ComponentModel.Category("Article_AdditionalReference"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatz-Referenz (Shop) - Überschrift' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Article_AdditionalReference_Headline As Text
        Get
            Return _lbl_Article_AdditionalReference_Headline
        End Get
        Set(value As Text)
            ' Overwrites the stored Text for the headline label. No other property reads or copies
            ' this field, so changing it affects only lbl_Article_AdditionalReference_Headline.
            _lbl_Article_AdditionalReference_Headline = value
        End Set
    End Property
    ''' <summary>
    ''' This is typed as Text, like every lbl_ and txt_ member here. The button captions use
    ''' TextType, and the list-view column captions use plain String.
    ''' </summary>
    <System.ComponentModel.Category("Article_AdditionalReference"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatz-Referenz (Shop) - Überschrift' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Article_AdditionalReference_Register As Text
        Get
            Return _lbl_Article_AdditionalReference_Register
        End Get
        Set(value As Text)
            ' Replaces the Register label caption independently of the headline. The two share a
            ' category but not a backing field.
            _lbl_Article_AdditionalReference_Register = value
        End Set
    End Property
    ''' <summary>
    ''' This label and txt_Article_AdditionalReference_Text describe the same item, but they are
    ''' stored separately. The label caption and the text-field caption can be set to different
    ''' wording.
    ''' </summary>
    <System.ComponentModel.Category("Article_AdditionalReference"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatz-Referenz (Shop) - Text' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Article_AdditionalReference_Text As Text
        Get
            Return _lbl_Article_AdditionalReference_Text
        End Get
        Set(value As Text)
            ' Stores the label caption only. The matching text field keeps its own value in
            ' _txt_Article_AdditionalReference_Text.
            _lbl_Article_AdditionalReference_Text = value
        End Set
    End Property
    ''' <summary>
    ''' The txt_ prefix marks the caption for a text field, as opposed to the lbl_ label of the same
    ''' item. Both use the Text type and the Content serialization setting.
    ''' </summary>
    <System.ComponentModel.Category("Article_AdditionalReference"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Zusatz-Referenz (Shop) - Text' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_AdditionalReference_Text As Text
        Get
            Return _txt_Article_AdditionalReference_Text
        End Get
        Set(value As Text)
            ' Assignment is a plain field write with no change notification. Anything that already
            ' displayed the old caption will not see the new one unless it reads the property
            ' again.
            _txt_Article_AdditionalReference_Text = value
        End Set
    End Property

    ''' <summary>
    ''' Column captions are plain String rather than Text, so a column carries only the caption
    ''' string. The Content attribute is still applied, as on the Text-typed members.
    ''' </summary>
    <System.ComponentModel.Category("Article_AdditionalReference"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Zusatz-Referenz (Shop) - Text' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property lsv_clm_Article_AdditionalReference_Text As String
        Get
            Return _lsv_clm_Article_AdditionalReference_Text
        End Get
        Set(value As String)
            ' Stores the column header text as given. An empty string is kept as empty, and
            ' nothing here substitutes a fallback.
            _lsv_clm_Article_AdditionalReference_Text = value
        End Set
    End Property

    ''' <summary>
    ''' The Description documents #return# as a line-break placeholder. Neither the getter nor the
    ''' setter replaces it, so the stored text keeps "#return#" literally until some caller
    ''' processes it.
    ''' </summary>
    <System.ComponentModel.Category("Article_AdditionalReference"),
     System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - Zusatz-Referenz (Shop) - Löschen' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property msg_Article_AdditionalReference_Delete As String
        Get
            Return _msg_Article_AdditionalReference_Delete
        End Get
        Set(value As String)
            ' Stores the delete message template unchanged, placeholders included. For example,
            ' assigning "Wirklich löschen?#return#Ja/Nein" makes the getter return that same
            ' string with the token still in place.
            _msg_Article_AdditionalReference_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' This message documents three placeholders: #return# for a line break, #Zeit# for the
    ''' deletion date and time, and #Benutzer# for the deleting user. All three stay in the stored
    ''' text, because this property performs no substitution.
    ''' </summary>
    <System.ComponentModel.Category("Article_AdditionalReference"),
     System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - Zusatz-Referenz (Shop) - Bereits Gelöscht' ein." & vbNewLine & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property msg_Article_AdditionalReference_Killed As String
        Get
            ' Returns the raw template. A value such as "Gelöscht am #Zeit# von #Benutzer#" comes
            ' back exactly as stored, so replacing the tokens is the caller's job.
            Return _msg_Article_AdditionalReference_Killed
        End Get
        Set(value As String)
            _msg_Article_AdditionalReference_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' This is the message for a duplicate additional reference. Only #return# is documented as a
    ''' placeholder for it.
    ''' </summary>
    <System.ComponentModel.Category("Article_AdditionalReference"),
     System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - Zusatz-Referenz (Shop) - Doppelter Zusatz-Referenz' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property msg_Article_AdditionalReference_DoubleRecord As String
        Get
            Return _msg_Article_AdditionalReference_DoubleRecord
        End Get
        Set(value As String)
            _msg_Article_AdditionalReference_DoubleRecord = value
        End Set
    End Property

    ''' <summary>
    ''' The automatic-creation outcome has two separate properties, one for success here and one for
    ''' failure below. Each text can be set on its own, and a caller picks one by outcome.
    ''' </summary>
    <System.ComponentModel.Category("Article_AdditionalReference"),
     System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - Zusatz-Referenz (Shop) - Fortlaufende Erstellung - Korrekt ausgeführt' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property msg_Article_AdditionalReference_Automatic_OK As String
        Get
            Return _msg_Article_AdditionalReference_Automatic_OK
        End Get
        Set(value As String)
            _msg_Article_AdditionalReference_Automatic_OK = value
        End Set
    End Property

    ''' <summary>
    ''' This is the failure counterpart of msg_Article_AdditionalReference_Automatic_OK, with the
    ''' same #return# placeholder rule. Changing one of these messages leaves the other untouched.
    ''' </summary>
    <System.ComponentModel.Category("Article_AdditionalReference"),
     System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - Zusatz-Referenz (Shop) - Fortlaufende Erstellung - Fehlgeschlagen' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property msg_Article_AdditionalReference_Automatic_Failed As String
        Get
            Return _msg_Article_AdditionalReference_Automatic_Failed
        End Get
        Set(value As String)
            _msg_Article_AdditionalReference_Automatic_Failed = value
        End Set
    End Property

#End Region

#Region "Article_BasePriceHistory"

    ''' <summary>
    ''' This starts the base price history set. Its button caption uses TextType, like the other
    ''' btn_ members.
    ''' </summary>
    <System.ComponentModel.Category("Article_BasePriceHistory"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel - E.K. Preis-Historie' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property btn_Article_BasePriceHistory As TextType
        Get
            Return _btn_Article_BasePriceHistory
        End Get
        Set(value As TextType)
            _btn_Article_BasePriceHistory = value
        End Set
    End Property
    ''' <summary>
    ''' The headline label is in category "Article_BasePriceHistory". Several later members of this
    ''' region use other categories, so they appear under different property grid groups.
    ''' </summary>
    <System.ComponentModel.Category("Article_BasePriceHistory"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K. Preis-Historie - Überschrift' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Article_BasePriceHistory_Headline As Text
        Get
            Return _lbl_Article_BasePriceHistory_Headline
        End Get
        Set(value As Text)
            _lbl_Article_BasePriceHistory_Headline = value
        End Set
    End Property

#Region "Article_SalesPrice"
    ''' <summary>
    ''' The enclosing #Region and the Category are both "Article_SalesPrice", although the name
    ''' belongs to the base price history set. The property grid groups this member by Category, so
    ''' it is listed under Article_SalesPrice. A #Region only folds code in the editor and has no
    ''' effect at runtime.
    ''' </summary>
    <System.ComponentModel.Category("Article_SalesPrice"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K. Preis-Historie - Überschrift der Auflistung' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Article_BasePriceHistory_Headline_Register As Text
        Get
            ' Returns the register headline caption. The register label and the headline label
            ' above use separate backing fields.
            Return _lbl_Article_BasePriceHistory_Headline_Register
        End Get
        Set(value As Text)
            _lbl_Article_BasePriceHistory_Headline_Register = value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' This is in category "Article_BaseInfo", not "Article_BasePriceHistory", so a property grid
    ''' shows the distributor label apart from the other price history members. The same category is
    ''' used on txt_Article_BasePriceHistory_Distributor.
    ''' </summary>
    <System.ComponentModel.Category("Article_BaseInfo"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K. Preis-Historie - Lieferant' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Article_BasePriceHistory_Distributor As Text
        Get
            Return _lbl_Article_BasePriceHistory_Distributor
        End Get
        Set(value As Text)
            _lbl_Article_BasePriceHistory_Distributor = value
        End Set
    End Property
    ''' <summary>
    ''' This is the label caption for the valid-from date. It is paired with
    ''' txt_Article_BasePriceHistory_ValidFrom and lsv_clm_Article_BasePriceHistory_ValidFrom, and
    ''' each of the three is stored separately.
    ''' </summary>
    <System.ComponentModel.Category("Article_BasePriceHistory"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K. Preis-Historie - Preis gültig ab' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Article_BasePriceHistory_ValidFrom As Text
        Get
            Return _lbl_Article_BasePriceHistory_ValidFrom
        End Get
        Set(value As Text)
            _lbl_Article_BasePriceHistory_ValidFrom = value
        End Set
    End Property
    ''' <summary>
    ''' The label and text field use the name NetPrice, while the matching list-view column is
    ''' lsv_clm_Article_BasePriceHistory_PriceNet. A search for the column must cover both
    ''' spellings.
    ''' </summary>
    <System.ComponentModel.Category("Article_BasePriceHistory"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K. Preis-Historie - Netto-Preis' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Article_BasePriceHistory_NetPrice As Text
        Get
            Return _lbl_Article_BasePriceHistory_NetPrice
        End Get
        Set(value As Text)
            _lbl_Article_BasePriceHistory_NetPrice = value
        End Set
    End Property
    ''' <summary>
    ''' This is the cost price label. Its list-view column counterpart further down is in category
    ''' Article_SalesPrice, not in this group.
    ''' </summary>
    <System.ComponentModel.Category("Article_BasePriceHistory"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K. Preis-Historie - Einstand-Preis' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Article_BasePriceHistory_CostPrice As Text
        Get
            Return _lbl_Article_BasePriceHistory_CostPrice
        End Get
        Set(value As Text)
            _lbl_Article_BasePriceHistory_CostPrice = value
        End Set
    End Property
    ''' <summary>
    ''' This is the price-information label. Its attribute lines are indented differently from the
    ''' rest, which does not change how the attributes apply.
    ''' </summary>
    <System.ComponentModel.Category("Article_BasePriceHistory"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - E.K. Preis-Historie - Preis-Information' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Article_BasePriceHistory_Info As Text
        Get
            Return _lbl_Article_BasePriceHistory_Info
        End Get
        Set(value As Text)
            _lbl_Article_BasePriceHistory_Info = value
        End Set
    End Property

    ''' <summary>
    ''' Like the distributor label, this text field caption is grouped under "Article_BaseInfo".
    ''' Label and field therefore stay together in the property grid, but outside the price history
    ''' group.
    ''' </summary>
    <System.ComponentModel.Category("Article_BaseInfo"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K. Preis-Historie - Lieferant' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_BasePriceHistory_Distributor As Text
        Get
            Return _txt_Article_BasePriceHistory_Distributor
        End Get
        Set(value As Text)
            _txt_Article_BasePriceHistory_Distributor = value
        End Set
    End Property
    ''' <summary>
    ''' This is the text field caption for the valid-from date. It is stored apart from the label
    ''' caption, so both can differ.
    ''' </summary>
    <System.ComponentModel.Category("Article_BasePriceHistory"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K. Preis-Historie - Preis gültig ab' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_BasePriceHistory_ValidFrom As Text
        Get
            Return _txt_Article_BasePriceHistory_ValidFrom
        End Get
        Set(value As Text)
            _txt_Article_BasePriceHistory_ValidFrom = value
        End Set
    End Property
    ''' <summary>
    ''' This is the net price text field caption. The setter below overwrites only
    ''' _txt_Article_BasePriceHistory_NetPrice.
    ''' </summary>
    <System.ComponentModel.Category("Article_BasePriceHistory"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K. Preis-Historie - Netto-Preis' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_BasePriceHistory_NetPrice As Text
        Get
            Return _txt_Article_BasePriceHistory_NetPrice
        End Get
        Set(value As Text)
            _txt_Article_BasePriceHistory_NetPrice = value
        End Set
    End Property
    ''' <summary>
    ''' This is the cost price text field caption, typed Text like the other txt_ members.
    ''' </summary>
    <System.ComponentModel.Category("Article_BasePriceHistory"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K. Preis-Historie - Einstand-Preis' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_BasePriceHistory_CostPrice As Text
        Get
            Return _txt_Article_BasePriceHistory_CostPrice
        End Get
        Set(value As Text)
            _txt_Article_BasePriceHistory_CostPrice = value
        End Set
    End Property
    ''' <summary>
    ''' This is the price-information text field caption. It completes the label and text-field
    ''' pairs for distributor, valid-from, net price, cost price and info.
    ''' </summary>
    <System.ComponentModel.Category("Article_BasePriceHistory"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K. Preis-Historie - Preis-Information' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_BasePriceHistory_Info As Text
        Get
            Return _txt_Article_BasePriceHistory_Info
        End Get
        Set(value As Text)
            _txt_Article_BasePriceHistory_Info = value
        End Set
    End Property

    ''' <summary>
    ''' This begins the plain String column captions for the price history list. These properties
    ''' carry no Text wrapper, only the header string.
    ''' </summary>
    <System.ComponentModel.Category("Article_BasePriceHistory"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - E.K. Preis-Historie - Lieferant' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property lsv_clm_Article_BasePriceHistory_Distributor As String
        Get
            Return _lsv_clm_Article_BasePriceHistory_Distributor
        End Get
        Set(value As String)
            _lsv_clm_Article_BasePriceHistory_Distributor = value
        End Set
    End Property
    ''' <summary>
    ''' The Description wording differs from the label's and says "gültig seit" instead of "gültig
    ''' ab". The column header and the label can therefore be given different text.
    ''' </summary>
    <System.ComponentModel.Category("Article_BasePriceHistory"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - E.K. Preis-Historie - Preis gültig seit' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property lsv_clm_Article_BasePriceHistory_ValidFrom As String
        Get
            Return _lsv_clm_Article_BasePriceHistory_ValidFrom
        End Get
        Set(value As String)
            _lsv_clm_Article_BasePriceHistory_ValidFrom = value
        End Set
    End Property

    ''' <summary>
    ''' This is the info column caption. It is stored in its own field, so changing the info label
    ''' leaves this header unchanged.
    ''' </summary>
    <System.ComponentModel.Category("Article_BasePriceHistory"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - E.K. Preis-Historie - Preis-Information' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property lsv_clm_Article_BasePriceHistory_Info As String
        Get
            Return _lsv_clm_Article_BasePriceHistory_Info
        End Get
        Set(value As String)
            _lsv_clm_Article_BasePriceHistory_Info = value
        End Set
    End Property

    ''' <summary>
    ''' The Description marks this as the net price without price tiers ("ohne Staffel"). The
    ''' property stores only the header text and does no price calculation.
    ''' </summary>
    <System.ComponentModel.Category("Article_BasePriceHistory"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - E.K. Preis-Historie - Netto-Preis (ohne Staffel)' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property lsv_clm_Article_BasePriceHistory_PriceNet As String
        Get
            Return _lsv_clm_Article_BasePriceHistory_PriceNet
        End Get
        Set(value As String)
            _lsv_clm_Article_BasePriceHistory_PriceNet = value
        End Set
    End Property

#Region "Article_SalesPrice"
    ''' <summary>
    ''' The #Region and Category are "Article_SalesPrice", so this column caption is grouped with
    ''' sales price members even though its name is in the BasePriceHistory set.
    ''' </summary>
    <System.ComponentModel.Category("Article_SalesPrice"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - E.K. Preis-Historie - Einstand-Preis (ohne Staffel)' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property lsv_clm_Article_BasePriceHistory_CostPrice As String
        Get
            Return _lsv_clm_Article_BasePriceHistory_CostPrice
        End Get
        Set(value As String)
            _lsv_clm_Article_BasePriceHistory_CostPrice = value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' This is the delete message for a price history entry. It follows the same raw-template rule
    ''' for #return# as the other msg_ members.
    ''' </summary>
    <System.ComponentModel.Category("Article_BasePriceHistory"),
     System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - E.K. Preis-Historie - Löschen' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property msg_Article_BasePriceHistory_Delete As String
        Get
            Return _msg_Article_BasePriceHistory_Delete
        End Get
        Set(value As String)
            _msg_Article_BasePriceHistory_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' The Description describes the first of two questions: whether to activate automatic price
    ''' change. msg_Article_BasePriceHistory_AutoSetNow holds the follow-up question.
    ''' </summary>
    <System.ComponentModel.Category("Article_BasePriceHistory"),
     System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - E.K. Preis-Historie - Abfrage Aktivierung automatischer Preisänderung' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property msg_Article_BasePriceHistory_AutoSet As String
        Get
            Return _msg_Article_BasePriceHistory_AutoSet
        End Get
        Set(value As String)
            _msg_Article_BasePriceHistory_AutoSet = value
        End Set
    End Property
    ''' <summary>
    ''' This is the follow-up question about running the automatic price change immediately. It is
    ''' kept separate from AutoSet, so each prompt can be worded independently.
    ''' </summary>
    <System.ComponentModel.Category("Article_BasePriceHistory"),
     System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - E.K. Preis-Historie - Abfrage automatischer Preisänderung sofort durchführen' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property msg_Article_BasePriceHistory_AutoSetNow As String
        Get
            Return _msg_Article_BasePriceHistory_AutoSetNow
        End Get
        Set(value As String)
            _msg_Article_BasePriceHistory_AutoSetNow = value
        End Set
    End Property
#End Region

#Region "Article_Distributor"

    ''' <summary>
    ''' This starts the additional-distributor set. Its button caption uses TextType, as the other
    ''' btn_ members do.
    ''' </summary>
    <System.ComponentModel.Category("Article_Distributor"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel - Zusätzliche Lieferanten' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property btn_Article_Distributor As TextType
        Get
            Return _btn_Article_Distributor
        End Get
        Set(value As TextType)
            _btn_Article_Distributor = value
        End Set
    End Property
    <System.ComponentModel.Category("Article_Distributor"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusätzliche Lieferanten - Überschrift' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Article_Distributor_Headline As Text
        Get
            Return _lbl_Article_Distributor_Headline
        End Get
        Set(value As Text)
            _lbl_Article_Distributor_Headline = value
        End Set
    End Property
#Region "Article_Distributor"
    ''' <summary>
    ''' This #Region has the same name as the region it sits inside. Regions nest purely for editor
    ''' folding and have no effect on the compiled class.
    ''' </summary>
    <System.ComponentModel.Category("Article_Distributor"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusätzliche Lieferanten - Überschrift der Auflistung' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Article_DistributorRegister_Headline As Text
        Get
            Return _lbl_Article_DistributorRegister_Headline
        End Get
        Set(value As Text)
            _lbl_Article_DistributorRegister_Headline = value
        End Set
    End Property
#End Region
    ''' <summary>
    ''' This is the label caption for the distributor matchcode, paired with
    ''' txt_Article_Distributor_Matchcode. The two are stored in separate fields.
    ''' </summary>
    <System.ComponentModel.Category("Article_Distributor"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusätzliche Lieferanten - Lieferant-Matchcode' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Article_Distributor_Matchcode As Text
        Get
            Return _lbl_Article_Distributor_Matchcode
        End Get
        Set(value As Text)
            _lbl_Article_Distributor_Matchcode = value
        End Set
    End Property
    ''' <summary>
    ''' This is the text field caption for the same matchcode. Its setter writes only
    ''' _txt_Article_Distributor_Matchcode.
    ''' </summary>
    <System.ComponentModel.Category("Article_Distributor"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Zusätzliche Lieferanten - Lieferant-Matchcode' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_Distributor_Matchcode As Text
        Get
            Return _txt_Article_Distributor_Matchcode
        End Get
        Set(value As Text)
            _txt_Article_Distributor_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' The Description calls this a question rather than a message, but it is stored and returned
    ''' like the other msg_ strings, with #return# left as is.
    ''' </summary>
    <System.ComponentModel.Category("Article_Distributor"),
     System.ComponentModel.Description("Hier geben Sie die Frage für 'Artikel - Zusätzliche Lieferanten - Löschen eines Artikel-Lieferanten' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property msg_Article_Distributor_Delete As String
        Get
            Return _msg_Article_Distributor_Delete
        End Get
        Set(value As String)
            _msg_Article_Distributor_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' This uses the same three placeholders as msg_Article_AdditionalReference_Killed: #return#,
    ''' #Zeit# and #Benutzer#. Each property keeps its own template.
    ''' </summary>
    <System.ComponentModel.Category("Article_Distributor"),
     System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - Zusätzliche Lieferanten - Bereits Gelöscht' ein." & vbNewLine & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property msg_Article_Distributor_Killed As String
        Get
            Return _msg_Article_Distributor_Killed
        End Get
        Set(value As String)
            _msg_Article_Distributor_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' This is the duplicate-record message for additional distributors. Only #return# is
    ''' documented as a placeholder.
    ''' </summary>
    <System.ComponentModel.Category("Article_Distributor"),
     System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - Zusätzliche Lieferanten - Doppelte Cross-Selling Information' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property msg_Article_Distributor_DoubleRecord As String
        Get
            Return _msg_Article_Distributor_DoubleRecord
        End Get
        Set(value As String)
            _msg_Article_Distributor_DoubleRecord = value
        End Set
    End Property

#End Region

#Region "Article_InProduction"
    ''' <summary>
    ''' This starts the in-production set. The button caption is TextType, and its attribute lines
    ''' are indented like those of lbl_Article_BasePriceHistory_Info.
    ''' </summary>
    <System.ComponentModel.Category("Article_InProduction"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel in Fertigung' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property btn_Article_InProduction As TextType
        Get
            Return _btn_Article_InProduction
        End Get
        Set(value As TextType)
            _btn_Article_InProduction = value
        End Set
    End Property
    ''' <summary>
    ''' This is the headline label for the in-production view. It is stored independently of the
    ''' button caption above.
    ''' </summary>
    <System.ComponentModel.Category("Article_InProduction"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel in Fertigung - Überschrift' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Article_InProduction_Headline As Text
        Get
            Return _lbl_Article_InProduction_Headline
        End Get
        Set(value As Text)
            _lbl_Article_InProduction_Headline = value
        End Set
    End Property
    ''' <summary>
    ''' The Description marks this as the current in-production figure ("Aktuell"). The property
    ''' holds only the label caption, not the figure itself.
    ''' </summary>
    <System.ComponentModel.Category("Article_InProduction"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel in Fertigung - Artikel in Fertigung (Aktuell)' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property lbl_Article_InProduction As Text
        Get
            Return _lbl_Article_InProduction
        End Get
        Set(value As Text)
            _lbl_Article_InProduction = value
        End Set
    End Property
    ''' <summary>
    ''' This is the text field caption paired with lbl_Article_InProduction. Its setter writes only
    ''' _txt_Article_InProduction, and the getter returns that field unchanged.
    ''' </summary>
    <System.ComponentModel.Category("Article_InProduction"),
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel in Fertigung - Artikel in Fertigung (Aktuell)' ein."),
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overridable Property txt_Article_InProduction As Text
        Get
            Return _txt_Article_InProduction
        End Get
        Set(value As Text)
            _txt_Article_InProduction = value
        End Set
    End Property
#End Region

End Class
