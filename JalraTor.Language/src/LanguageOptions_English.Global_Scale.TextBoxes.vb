Partial Public Class LanguageOptions_English
    Inherits LanguageOptions

#Region "Global_Scale"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Global - Staffel (Preisstaffel, Rabattstaffel, Provisionsstaffel u.a.) - Staffel 6' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Global_Scale")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Global - Staffel (Preisstaffel, Rabattstaffel, Provisionsstaffel u.a.) - Staffel 6' ein.")>
    Public Overrides Property lbl_Global_Scale6 As Text
        Get
            ' Every property in this region follows one pattern. The getter returns its
            ' backing field as is, and the setter stores the given reference as is. There is
            ' no null check, no copy and no change notification, so after assigning Nothing
            ' the getter returns Nothing.
            Return _lbl_Global_Scale6
        End Get
        Set
            ' The Set block has no parameter list, so Visual Basic supplies the implicit
            ' parameter named Value of the property type Text. A new instance replaces the old
            ' one, and any caller still holding the old Text keeps the old caption.
            _lbl_Global_Scale6 = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Global - Staffel (Preisstaffel, Rabattstaffel, Provisionsstaffel u.a.) - Staffel 7' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Global_Scale")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Global - Staffel (Preisstaffel, Rabattstaffel, Provisionsstaffel u.a.) - Staffel 7' ein.")>
    Public Overrides Property lbl_Global_Scale7 As Text
        Get
            ' The digit in the property name, the backing field name and the tier number in
            ' the Description are three separate literals. If one changes without the others,
            ' the property editor shows the wrong tier.
            Return _lbl_Global_Scale7
        End Get
        Set
            _lbl_Global_Scale7 = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Global - Staffel (Preisstaffel, Rabattstaffel, Provisionsstaffel u.a.) - Staffel 8' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Global_Scale")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Global - Staffel (Preisstaffel, Rabattstaffel, Provisionsstaffel u.a.) - Staffel 8' ein.")>
    Public Overrides Property lbl_Global_Scale8 As Text
        Get
            ' DesignerSerializationVisibility.Content makes the designer serialize the members
            ' of the returned Text rather than assign a new object. The instance returned here
            ' is therefore edited in place.
            Return _lbl_Global_Scale8
        End Get
        Set
            _lbl_Global_Scale8 = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Global - Staffel (Preisstaffel, Rabattstaffel, Provisionsstaffel u.a.) - Staffel 9' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Global_Scale")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Global - Staffel (Preisstaffel, Rabattstaffel, Provisionsstaffel u.a.) - Staffel 9' ein.")>
    Public Overrides Property lbl_Global_Scale9 As Text
        Get
            ' If two of these properties ever shared one Text instance, an edit through one
            ' would also show in the other, because Content serialization changes the object
            ' itself.
            Return _lbl_Global_Scale9
        End Get
        Set
            _lbl_Global_Scale9 = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Global - Staffel (Preisstaffel, Rabattstaffel, Provisionsstaffel u.a.) - Staffel 10' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Global_Scale")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Global - Staffel (Preisstaffel, Rabattstaffel, Provisionsstaffel u.a.) - Staffel 10' ein.")>
    Public Overrides Property lbl_Global_Scale10 As Text
        Get
            ' Tier 10 is the highest tier named in this region. Every numbered group here,
            ' whether label, threshold, net, gross or agency commission, ends at 10.
            Return _lbl_Global_Scale10
        End Get
        Set
            _lbl_Global_Scale10 = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Global - Staffel - Plausibilitätsanzeige 'OK'' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Global_Scale")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Global - Staffel - Plausibilitätsanzeige 'OK'' ein.")>
    Public Overrides Property lbl_Global_Scale_Plausibility_True As Text
        Get
            ' This is the caption for a tier check that passed. The check itself is not made
            ' here; this property only holds the text shown for its result.
            Return _lbl_Global_Scale_Plausibility_True
        End Get
        Set
            _lbl_Global_Scale_Plausibility_True = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Global - Staffel - Plausibilitätsanzeige 'unwirksam'' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Global_Scale")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Global - Staffel - Plausibilitätsanzeige 'unwirksam'' ein.")>
    Public Overrides Property lbl_Global_Scale_Plausibility_False As Text
        Get
            ' This is the caption for a tier check that failed. It is kept separate from the
            ' proportion message below, so a general failure and an ordering failure can carry
            ' different text.
            Return _lbl_Global_Scale_Plausibility_False
        End Get
        Set
            _lbl_Global_Scale_Plausibility_False = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Global - Staffel - Plausibilitätsanzeige 'unwirksam (Staffel muss grösser als vorherige sein)'' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Global_Scale")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Global - Staffel - Plausibilitätsanzeige 'unwirksam (Staffel muss grösser als vorherige sein)'' ein.")>
    Public Overrides Property lbl_Global_Scale_Plausibility_ProportionFalse As Text
        Get
            ' This is the caption for the ordering rule, where a tier must be greater than the
            ' previous one. The comparison is not made in this class, so editing this text
            ' does not change the rule.
            Return _lbl_Global_Scale_Plausibility_ProportionFalse
        End Get
        Set
            _lbl_Global_Scale_Plausibility_ProportionFalse = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Staffel 1 gültig ab' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Global_Scale")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Staffel 1 gültig ab' ein.")>
    Public Overrides Property txt_Global_Scale1 As Text
        Get
            ' The "valid from" threshold captions run from tier 1 to tier 10.
            ' Category("Global_Scale") groups them with the other members of this region in
            ' the property editor. A differently spelled category string would put a property
            ' into a group of its own.
            Return _txt_Global_Scale1
        End Get
        Set
            _txt_Global_Scale1 = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Staffel 2 gültig ab' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Global_Scale")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Staffel 2 gültig ab' ein.")>
    Public Overrides Property txt_Global_Scale2 As Text
        Get
            ' The XML summary and the Description attribute hold the same German text as two
            ' independent strings. The editor shows only the Description, so both must be
            ' changed together to stay consistent.
            Return _txt_Global_Scale2
        End Get
        Set
            _txt_Global_Scale2 = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Staffel 3 gültig ab' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Global_Scale")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Staffel 3 gültig ab' ein.")>
    Public Overrides Property txt_Global_Scale3 As Text
        Get
            Return _txt_Global_Scale3
        End Get
        Set
            _txt_Global_Scale3 = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Staffel 4 gültig ab' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Global_Scale")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Staffel 4 gültig ab' ein.")>
    Public Overrides Property txt_Global_Scale4 As Text
        Get
            Return _txt_Global_Scale4
        End Get
        Set
            _txt_Global_Scale4 = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Staffel 5 gültig ab' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Global_Scale")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Staffel 5 gültig ab' ein.")>
    Public Overrides Property txt_Global_Scale5 As Text
        Get
            Return _txt_Global_Scale5
        End Get
        Set
            _txt_Global_Scale5 = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Staffel 6 gültig ab' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Global_Scale")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Staffel 6 gültig ab' ein.")>
    Public Overrides Property txt_Global_Scale6 As Text
        Get
            Return _txt_Global_Scale6
        End Get
        Set
            _txt_Global_Scale6 = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Staffel 7 gültig ab' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Global_Scale")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Staffel 7 gültig ab' ein.")>
    Public Overrides Property txt_Global_Scale7 As Text
        Get
            Return _txt_Global_Scale7
        End Get
        Set
            _txt_Global_Scale7 = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Staffel 8 gültig ab' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Global_Scale")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Staffel 8 gültig ab' ein.")>
    Public Overrides Property txt_Global_Scale8 As Text
        Get
            Return _txt_Global_Scale8
        End Get
        Set
            _txt_Global_Scale8 = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Staffel 9 gültig ab' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Global_Scale")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Staffel 9 gültig ab' ein.")>
    Public Overrides Property txt_Global_Scale9 As Text
        Get
            Return _txt_Global_Scale9
        End Get
        Set
            _txt_Global_Scale9 = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Staffel 10 gültig ab' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Global_Scale")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Staffel 10 gültig ab' ein.")>
    Public Overrides Property txt_Global_Scale10 As Text
        Get
            Return _txt_Global_Scale10
        End Get
        Set
            _txt_Global_Scale10 = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Netto) - Staffel 1' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Global_Scale")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Netto) - Staffel 1' ein.")>
    Public Overrides Property txt_Global_Scale1_PriceNet As Text
        Get
            ' The net price captions run from tier 1 to tier 10 and pair by number with the
            ' threshold captions above. Tier 1 net belongs to tier 1 "valid from".
            Return _txt_Global_Scale1_PriceNet
        End Get
        Set
            _txt_Global_Scale1_PriceNet = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Netto) - Staffel 2' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Global_Scale")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Netto) - Staffel 2' ein.")>
    Public Overrides Property txt_Global_Scale2_PriceNet As Text
        Get
            ' The Description text is the help line shown in the property editor, not the
            ' English caption. It stays German even in this English option set, while the
            ' caption itself lives in the Text object.
            Return _txt_Global_Scale2_PriceNet
        End Get
        Set
            _txt_Global_Scale2_PriceNet = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Netto) - Staffel 3' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Global_Scale")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Netto) - Staffel 3' ein.")>
    Public Overrides Property txt_Global_Scale3_PriceNet As Text
        Get
            Return _txt_Global_Scale3_PriceNet
        End Get
        Set
            _txt_Global_Scale3_PriceNet = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Netto) - Staffel 4' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Global_Scale")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Netto) - Staffel 4' ein.")>
    Public Overrides Property txt_Global_Scale4_PriceNet As Text
        Get
            Return _txt_Global_Scale4_PriceNet
        End Get
        Set
            _txt_Global_Scale4_PriceNet = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Netto) - Staffel 5' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Global_Scale")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Netto) - Staffel 5' ein.")>
    Public Overrides Property txt_Global_Scale5_PriceNet As Text
        Get
            Return _txt_Global_Scale5_PriceNet
        End Get
        Set
            _txt_Global_Scale5_PriceNet = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Netto) - Staffel 6' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Global_Scale")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Netto) - Staffel 6' ein.")>
    Public Overrides Property txt_Global_Scale6_PriceNet As Text
        Get
            Return _txt_Global_Scale6_PriceNet
        End Get
        Set
            _txt_Global_Scale6_PriceNet = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Netto) - Staffel 7' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Global_Scale")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Netto) - Staffel 7' ein.")>
    Public Overrides Property txt_Global_Scale7_PriceNet As Text
        Get
            Return _txt_Global_Scale7_PriceNet
        End Get
        Set
            _txt_Global_Scale7_PriceNet = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Netto) - Staffel 8' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Global_Scale")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Netto) - Staffel 8' ein.")>
    Public Overrides Property txt_Global_Scale8_PriceNet As Text
        Get
            Return _txt_Global_Scale8_PriceNet
        End Get
        Set
            _txt_Global_Scale8_PriceNet = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Netto) - Staffel 9' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Global_Scale")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Netto) - Staffel 9' ein.")>
    Public Overrides Property txt_Global_Scale9_PriceNet As Text
        Get
            Return _txt_Global_Scale9_PriceNet
        End Get
        Set
            _txt_Global_Scale9_PriceNet = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Netto) - Staffel 10' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Global_Scale")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Netto) - Staffel 10' ein.")>
    Public Overrides Property txt_Global_Scale10_PriceNet As Text
        Get
            Return _txt_Global_Scale10_PriceNet
        End Get
        Set
            _txt_Global_Scale10_PriceNet = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Brutto) - Staffel 1' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Global_Scale")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Brutto) - Staffel 1' ein.")>
    Public Overrides Property txt_Global_Scale1_PriceGross As Text
        Get
            ' The gross price captions run from tier 1 to tier 10 and pair by number with the
            ' net captions above. This class holds only captions; no net-to-gross calculation
            ' happens here.
            Return _txt_Global_Scale1_PriceGross
        End Get
        Set
            _txt_Global_Scale1_PriceGross = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Brutto) - Staffel 2' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Global_Scale")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Brutto) - Staffel 2' ein.")>
    Public Overrides Property txt_Global_Scale2_PriceGross As Text
        Get
            Return _txt_Global_Scale2_PriceGross
        End Get
        Set
            _txt_Global_Scale2_PriceGross = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Brutto) - Staffel 3' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Global_Scale")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Brutto) - Staffel 3' ein.")>
    Public Overrides Property txt_Global_Scale3_PriceGross As Text
        Get
            Return _txt_Global_Scale3_PriceGross
        End Get
        Set
            _txt_Global_Scale3_PriceGross = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Brutto) - Staffel 4' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Global_Scale")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Brutto) - Staffel 4' ein.")>
    Public Overrides Property txt_Global_Scale4_PriceGross As Text
        Get
            Return _txt_Global_Scale4_PriceGross
        End Get
        Set
            _txt_Global_Scale4_PriceGross = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Brutto) - Staffel 5' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Global_Scale")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Brutto) - Staffel 5' ein.")>
    Public Overrides Property txt_Global_Scale5_PriceGross As Text
        Get
            Return _txt_Global_Scale5_PriceGross
        End Get
        Set
            _txt_Global_Scale5_PriceGross = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Brutto) - Staffel 6' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Global_Scale")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Brutto) - Staffel 6' ein.")>
    Public Overrides Property txt_Global_Scale6_PriceGross As Text
        Get
            Return _txt_Global_Scale6_PriceGross
        End Get
        Set
            _txt_Global_Scale6_PriceGross = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Brutto) - Staffel 7' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Global_Scale")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Brutto) - Staffel 7' ein.")>
    Public Overrides Property txt_Global_Scale7_PriceGross As Text
        Get
            Return _txt_Global_Scale7_PriceGross
        End Get
        Set
            _txt_Global_Scale7_PriceGross = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Brutto) - Staffel 8' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Global_Scale")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Brutto) - Staffel 8' ein.")>
    Public Overrides Property txt_Global_Scale8_PriceGross As Text
        Get
            Return _txt_Global_Scale8_PriceGross
        End Get
        Set
            _txt_Global_Scale8_PriceGross = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Brutto) - Staffel 9' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Global_Scale")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Brutto) - Staffel 9' ein.")>
    Public Overrides Property txt_Global_Scale9_PriceGross As Text
        Get
            Return _txt_Global_Scale9_PriceGross
        End Get
        Set
            _txt_Global_Scale9_PriceGross = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Brutto) - Staffel 10' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Global_Scale")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Preis (Brutto) - Staffel 10' ein.")>
    Public Overrides Property txt_Global_Scale10_PriceGross As Text
        Get
            Return _txt_Global_Scale10_PriceGross
        End Get
        Set
            _txt_Global_Scale10_PriceGross = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Agentur-Provision - Staffel 1' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Global_Scale")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Agentur-Provision - Staffel 1' ein.")>
    Public Overrides Property txt_Global_Scale1_ProvisionAgency As Text
        Get
            ' The agency commission captions run from tier 1 to tier 10 and pair by number
            ' with the price captions. All five numbered groups use the same tier numbering,
            ' so tier 3 threshold, net, gross and commission describe one row.
            Return _txt_Global_Scale1_ProvisionAgency
        End Get
        Set
            _txt_Global_Scale1_ProvisionAgency = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Agentur-Provision - Staffel 2' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Global_Scale")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Agentur-Provision - Staffel 2' ein.")>
    Public Overrides Property txt_Global_Scale2_ProvisionAgency As Text
        Get
            Return _txt_Global_Scale2_ProvisionAgency
        End Get
        Set
            _txt_Global_Scale2_ProvisionAgency = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Agentur-Provision - Staffel 3' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Global_Scale")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Agentur-Provision - Staffel 3' ein.")>
    Public Overrides Property txt_Global_Scale3_ProvisionAgency As Text
        Get
            Return _txt_Global_Scale3_ProvisionAgency
        End Get
        Set
            _txt_Global_Scale3_ProvisionAgency = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Agentur-Provision - Staffel 4' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Global_Scale")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Agentur-Provision - Staffel 4' ein.")>
    Public Overrides Property txt_Global_Scale4_ProvisionAgency As Text
        Get
            Return _txt_Global_Scale4_ProvisionAgency
        End Get
        Set
            _txt_Global_Scale4_ProvisionAgency = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Agentur-Provision - Staffel 5' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Global_Scale")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Agentur-Provision - Staffel 5' ein.")>
    Public Overrides Property txt_Global_Scale5_ProvisionAgency As Text
        Get
            Return _txt_Global_Scale5_ProvisionAgency
        End Get
        Set
            _txt_Global_Scale5_ProvisionAgency = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Agentur-Provision - Staffel 6' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Global_Scale")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Agentur-Provision - Staffel 6' ein.")>
    Public Overrides Property txt_Global_Scale6_ProvisionAgency As Text
        Get
            Return _txt_Global_Scale6_ProvisionAgency
        End Get
        Set
            _txt_Global_Scale6_ProvisionAgency = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Agentur-Provision - Staffel 7' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Global_Scale")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Agentur-Provision - Staffel 7' ein.")>
    Public Overrides Property txt_Global_Scale7_ProvisionAgency As Text
        Get
            Return _txt_Global_Scale7_ProvisionAgency
        End Get
        Set
            _txt_Global_Scale7_ProvisionAgency = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Agentur-Provision - Staffel 8' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Global_Scale")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Agentur-Provision - Staffel 8' ein.")>
    Public Overrides Property txt_Global_Scale8_ProvisionAgency As Text
        Get
            Return _txt_Global_Scale8_ProvisionAgency
        End Get
        Set
            _txt_Global_Scale8_ProvisionAgency = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Agentur-Provision - Staffel 9' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Global_Scale")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Agentur-Provision - Staffel 9' ein.")>
    Public Overrides Property txt_Global_Scale9_ProvisionAgency As Text
        Get
            Return _txt_Global_Scale9_ProvisionAgency
        End Get
        Set
            _txt_Global_Scale9_ProvisionAgency = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Agentur-Provision - Staffel 10' ein.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Category("Global_Scale")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Global - Staffel - Agentur-Provision - Staffel 10' ein.")>
    Public Overrides Property txt_Global_Scale10_ProvisionAgency As Text
        Get
            ' Each property overrides a member of LanguageOptions with the same name and type.
            ' A rename here must match the base declaration, or the override no longer
            ' compiles.
            Return _txt_Global_Scale10_ProvisionAgency
        End Get
        Set
            _txt_Global_Scale10_ProvisionAgency = Value
        End Set
    End Property

#End Region

End Class
