' Holds the caption and message texts for the voucher ("Bonus") and comment screens by overriding
' LanguageOptions properties. Each override is a pass-through to a single backing member: the
' getter returns it unchanged, and the setter overwrites it without checking or converting the
' value. The Category attribute files every property under "Bonus" or "Comment" in a property
' grid, and Description supplies the help text shown for the selected entry. Most properties also
' carry DesignerSerializationVisibility.Content, but the six LabelHeadline properties do not. No
' property reads another, so they can be set in any order.
Partial Class LanguageOptions_English
    Inherits LanguageOptions


    ''' <summary>
    ''' Column header for the voucher validity period, counted in days from activation. Like every
    ''' property here it holds only the caption text; no number or date is stored or formatted by
    ''' this class.
    ''' </summary>
    <System.ComponentModel.Category("Bonus")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Gutschein - Gültigkeitsdauer (Tage) ab Aktivierung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Bonus_ValidTimeValue As String
        Get
            ' Returns exactly what was last assigned. If nothing was ever assigned, no fallback
            ' caption is substituted, so the header shows whatever the backing member started
            ' with.
            Return _lsv_clm_Bonus_ValidTimeValue
        End Get
        Set(value As String)
            ' Accepts any string, including Nothing and the empty string, and keeps it as given.
            ' Code that builds a column header from this property gets back the same value it
            ' stored.
            _lsv_clm_Bonus_ValidTimeValue = value
        End Set
    End Property

    ''' <summary>
    ''' Column header for the date a voucher was released (activated). It is independent of the
    ''' disabled-date header below, so changing one never changes the other.
    ''' </summary>
    <System.ComponentModel.Category("Bonus")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Gutschein - Freigeschaltet (Aktiviert) am' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Bonus_ReleasedDate As String
        Get
            ' Returns the stored header text unchanged; there is no lazy default or lookup on
            ' read.
            Return _lsv_clm_Bonus_ReleasedDate
        End Get
        Set(value As String)
            ' Only the header text is kept here; the date values shown under this column are not
            ' touched by this setter.
            _lsv_clm_Bonus_ReleasedDate = value
        End Set
    End Property

    ''' <summary>
    ''' Column header for the date a voucher was disabled. It pairs with the released-date header
    ''' above as two separate columns with separate captions.
    ''' </summary>
    <System.ComponentModel.Category("Bonus")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Gutschein - Deaktiviert am' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Bonus_DisabledDate As String
        Get
            Return _lsv_clm_Bonus_DisabledDate
        End Get
        Set(value As String)
            ' Stores the new header verbatim. The previous text is simply replaced, with no event
            ' or notification raised.
            _lsv_clm_Bonus_DisabledDate = value
        End Set
    End Property

    ''' <summary>
    ''' Column header for the voucher code itself. It is the last of the four Bonus column captions,
    ''' all of which are typed String.
    ''' </summary>
    <System.ComponentModel.Category("Bonus")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Gutschein - Code' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Bonus_Code As String
        Get
            Return _lsv_clm_Bonus_Code
        End Get
        Set(value As String)
            ' Stores the caption as given. The code values themselves are unaffected by this
            ' assignment.
            _lsv_clm_Bonus_Code = value
        End Set
    End Property

    ''' <summary>
    ''' The filter checkbox captions from here on use the Text type rather than String. With Content
    ''' visibility, a designer serializer writes out the members of the Text value instead of
    ''' treating it as a single value.
    ''' </summary>
    <System.ComponentModel.Category("Bonus")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Gutschein - Filter - freigegebene Gutscheine' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property chk_Bonus_Released As Text
        Get
            ' Returns the stored Text value for the "released vouchers" filter checkbox,
            ' unchanged.
            Return _chk_Bonus_Released
        End Get
        Set(value As Text)
            ' Replaces the stored value. Assigning Nothing is allowed and is returned as Nothing
            ' by the getter.
            _chk_Bonus_Released = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the "not released" filter checkbox. With the "released" checkbox it forms one
    ''' filter pair, but each caption has its own backing member and nothing here requires both to
    ''' be set.
    ''' </summary>
    <System.ComponentModel.Category("Bonus")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Gutschein - Filter - nicht freigegebene Gutscheine' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property chk_Bonus_NotReleased As Text
        Get
            Return _chk_Bonus_NotReleased
        End Get
        Set(value As Text)
            _chk_Bonus_NotReleased = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the "disabled vouchers" filter checkbox. It forms the second filter pair
    ''' together with "not disabled" below, independent of the released/not-released pair.
    ''' </summary>
    <System.ComponentModel.Category("Bonus")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Gutschein - Filter - deaktivierte Gutscheine' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property chk_Bonus_Disabled As Text
        Get
            Return _chk_Bonus_Disabled
        End Get
        Set(value As Text)
            _chk_Bonus_Disabled = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the "not disabled" filter checkbox. Its getter and setter mirror the other three
    ''' filter captions exactly.
    ''' </summary>
    <System.ComponentModel.Category("Bonus")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Gutschein - Filter - nicht deaktivierte Gutscheine' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property chk_Bonus_NotDisabled As Text
        Get
            Return _chk_Bonus_NotDisabled
        End Get
        Set(value As Text)
            _chk_Bonus_NotDisabled = value
        End Set
    End Property

    ''' <summary>
    ''' Shop1 through Shop5 are five checkbox captions for which shops a voucher is valid in, each
    ''' with its own backing member. Because these are Overrides, adding a sixth shop needs both a
    ''' new overridable member in LanguageOptions and a matching override here.
    ''' </summary>
    <System.ComponentModel.Category("Bonus")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Gutschein - Shop Gültigkeit - Shop 1' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property chk_Bonus_Shop1 As Text
        Get
            ' Returns the Shop 1 caption as stored.
            Return _chk_Bonus_Shop1
        End Get
        Set(value As Text)
            _chk_Bonus_Shop1 = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the Shop 2 validity checkbox. It follows the same pattern as Shop 1, with no
    ''' shared state between the shop entries.
    ''' </summary>
    <System.ComponentModel.Category("Bonus")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Gutschein - Shop Gültigkeit - Shop 2' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property chk_Bonus_Shop2 As Text
        Get
            Return _chk_Bonus_Shop2
        End Get
        Set(value As Text)
            _chk_Bonus_Shop2 = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the Shop 3 validity checkbox.
    ''' </summary>
    <System.ComponentModel.Category("Bonus")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Gutschein - Shop Gültigkeit - Shop 3' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property chk_Bonus_Shop3 As Text
        Get
            Return _chk_Bonus_Shop3
        End Get
        Set(value As Text)
            _chk_Bonus_Shop3 = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the Shop 4 validity checkbox.
    ''' </summary>
    <System.ComponentModel.Category("Bonus")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Gutschein - Shop Gültigkeit - Shop 4' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property chk_Bonus_Shop4 As Text
        Get
            Return _chk_Bonus_Shop4
        End Get
        Set(value As Text)
            _chk_Bonus_Shop4 = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the Shop 5 validity checkbox, the last of the five shop entries.
    ''' </summary>
    <System.ComponentModel.Category("Bonus")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Gutschein - Shop Gültigkeit - Shop 5' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property chk_Bonus_Shop5 As Text
        Get
            Return _chk_Bonus_Shop5
        End Get
        Set(value As Text)
            ' Stores the Shop 5 caption verbatim; no index or shop number is derived from it.
            _chk_Bonus_Shop5 = value
        End Set
    End Property

    ''' <summary>
    ''' Radio button caption for a percentage voucher. It is one of the two voucher-type options;
    ''' the other, Sum, follows.
    ''' </summary>
    <System.ComponentModel.Category("Bonus")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Gutschein - Art - Prozentual' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property rad_Bonus_Character_Percent As Text
        Get
            Return _rad_Bonus_Character_Percent
        End Get
        Set(value As Text)
            ' Stores the percentage caption. Which radio button is checked is not held here, only
            ' its label.
            _rad_Bonus_Character_Percent = value
        End Set
    End Property

    ''' <summary>
    ''' Radio button caption for a fixed-sum voucher, the second voucher-type option.
    ''' </summary>
    <System.ComponentModel.Category("Bonus")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Gutschein - Art - Summe' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property rad_Bonus_Character_Sum As Text
        Get
            Return _rad_Bonus_Character_Sum
        End Get
        Set(value As Text)
            _rad_Bonus_Character_Sum = value
        End Set
    End Property

    ''' <summary>
    ''' Confirmation text for deleting a voucher template. The Description documents #return# as a
    ''' line-break placeholder. The setter keeps the raw text, so the token stays in the returned
    ''' string and is not replaced in this class.
    ''' </summary>
    <System.ComponentModel.Category("Bonus")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Gutschein - Vorlage - Löschen' ein." & vbCrLf & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Bonus_Boilerplate_Delete As String
        Get
            ' Returns the message with any #return# tokens still in place.
            Return _msg_Bonus_Boilerplate_Delete
        End Get
        Set(value As String)
            _msg_Bonus_Boilerplate_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' Message shown when a voucher template was already deleted. The Description lists three
    ''' tokens: #return# for a line break, #Zeit# for the deletion date and time, and #Benutzer# for
    ''' the user who deleted the record. All three are kept verbatim when stored.
    ''' </summary>
    <System.ComponentModel.Category("Bonus")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Gutschein - Vorlage - Bereits Gelöscht' ein." & vbCrLf & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Bonus_Boilerplate_Killed As String
        Get
            Return _msg_Bonus_Boilerplate_Killed
        End Get
        Set(value As String)
            ' Stores the text exactly as entered. Misspelled tokens are not detected here and come
            ' back unchanged from the getter.
            _msg_Bonus_Boilerplate_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' Message for a voucher template that already exists; only #return# is documented as a
    ''' placeholder.
    ''' </summary>
    <System.ComponentModel.Category("Bonus")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Gutschein - Vorlage - Bereits Vorhanden' ein." & vbCrLf & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Bonus_Boilerplate_DoubleRecord As String
        Get
            Return _msg_Bonus_Boilerplate_DoubleRecord
        End Get
        Set(value As String)
            _msg_Bonus_Boilerplate_DoubleRecord = value
        End Set
    End Property

    ''' <summary>
    ''' Message for a voucher template with missing input; again only #return# is documented.
    ''' </summary>
    <System.ComponentModel.Category("Bonus")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Gutschein - Vorlage - Fehlende Eingaben' ein." & vbCrLf & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Bonus_Boilerplate_Validate As String
        Get
            Return _msg_Bonus_Boilerplate_Validate
        End Get
        Set(value As String)
            ' Replaces the validation message without checking that it is non-empty.
            _msg_Bonus_Boilerplate_Validate = value
        End Set
    End Property

    ''' <summary>
    ''' Message for a duplicate voucher code. It is separate from the duplicate-template message, so
    ''' both must be filled in to cover both cases.
    ''' </summary>
    <System.ComponentModel.Category("Bonus")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Gutscheine - Gutschein-Code bereits vorhanden' ein." & vbCrLf & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Bonus_DoubleCode As String
        Get
            Return _msg_Bonus_DoubleCode
        End Get
        Set(value As String)
            ' Last Bonus member; stores the duplicate-code message verbatim, with #return# left as
            ' typed.
            _msg_Bonus_DoubleCode = value
        End Set
    End Property

    ''' <summary>
    ''' First Comment property. It uses TextType, a third value type next to String and Text, again
    ''' with Content serialization so a designer writes out its members.
    ''' </summary>
    <System.ComponentModel.Category("Comment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Kommentar' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_Comment As TextType
        Get
            ' Returns the stored TextType value for the comment button unchanged.
            Return _btn_Comment
        End Get
        Set(value As TextType)
            _btn_Comment = value
        End Set
    End Property

    ''' <summary>
    ''' Headline caption for the comment area. This property and the next five have no
    ''' DesignerSerializationVisibility attribute, so default serialization applies. Their backing
    ''' members use a _Private suffix rather than a leading underscore.
    ''' </summary>
    <System.ComponentModel.Category("Comment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Kommentar' an.")>
    Public Overrides Property LabelHeadline_Comment_1Normal As String
        Get
            ' Returns the private headline member directly; there is no fallback to another
            ' caption.
            Return LabelHeadline_Comment_1Normal_Private
        End Get
        Set(value As String)
            LabelHeadline_Comment_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the same headline. The 1Normal and 3ToolTipNormal suffixes pair a caption with
    ''' its tooltip, and both are stored separately.
    ''' </summary>
    <System.ComponentModel.Category("Comment")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Kommentar' an.")>
    Public Overrides Property LabelHeadline_Comment_3ToolTipNormal As String
        Get
            Return LabelHeadline_Comment_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadline_Comment_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Headline caption for the list of created comments, paired with the tooltip that follows.
    ''' </summary>
    <System.ComponentModel.Category("Comment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Angelegte Kommentare' an.")>
    Public Overrides Property LabelHeadline_CommentRegister_1Normal As String
        Get
            Return LabelHeadline_CommentRegister_1Normal_Private
        End Get
        Set(value As String)
            LabelHeadline_CommentRegister_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the created-comments headline; setting the caption leaves this value untouched.
    ''' </summary>
    <System.ComponentModel.Category("Comment")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Angelegte Kommentare' an.")>
    Public Overrides Property LabelHeadline_CommentRegister_3ToolTipNormal As String
        Get
            Return LabelHeadline_CommentRegister_3ToolTipNormal_Private
        End Get
        Set(value As String)
            LabelHeadline_CommentRegister_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Headline caption for the comment search area.
    ''' </summary>
    <System.ComponentModel.Category("Comment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Suche nach Kommentaren' an.")>
    Public Overrides Property LabelHeadline_CommentSearch_1Normal As String
        Get
            Return LabelHeadline_CommentSearch_1Normal_Private
        End Get
        Set(value As String)
            LabelHeadline_CommentSearch_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Tooltip for the comment search headline, the last of the three caption/tooltip pairs.
    ''' </summary>
    <System.ComponentModel.Category("Comment")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Suche nach Kommentaren' an.")>
    Public Overrides Property LabelHeadline_CommentSearch_3ToolTipNormal As String
        Get
            Return LabelHeadline_CommentSearch_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Stores the search tooltip as given, so an empty string results in an empty tooltip
            ' text.
            LabelHeadline_CommentSearch_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' From here the Comment labels use Text values. Headline, Headline_Register, Headline_Search
    ''' and Headline_Selection are four independent label captions, each with its own backing
    ''' member.
    ''' </summary>
    <System.ComponentModel.Category("Comment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Kommentar - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Comment_Headline As Text
        Get
            Return _lbl_Comment_Headline
        End Get
        Set(value As Text)
            _lbl_Comment_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the heading above the comment list.
    ''' </summary>
    <System.ComponentModel.Category("Comment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Kommentar - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Comment_Headline_Register As Text
        Get
            Return _lbl_Comment_Headline_Register
        End Get
        Set(value As Text)
            _lbl_Comment_Headline_Register = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the search heading label. It is stored apart from the list heading even though
    ''' both are Text values.
    ''' </summary>
    <System.ComponentModel.Category("Comment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Kommentar - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Comment_Headline_Search As Text
        Get
            Return _lbl_Comment_Headline_Search
        End Get
        Set(value As Text)
            _lbl_Comment_Headline_Search = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the selection heading label, the fourth heading.
    ''' </summary>
    <System.ComponentModel.Category("Comment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Kommentar - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Comment_Headline_Selection As Text
        Get
            Return _lbl_Comment_Headline_Selection
        End Get
        Set(value As Text)
            _lbl_Comment_Headline_Selection = value
        End Set
    End Property

    ''' <summary>
    ''' Label caption for the matchcode field. The lbl_ and txt_ properties with matching suffixes
    ''' hold separate values, so a label and its text box can show different text.
    ''' </summary>
    <System.ComponentModel.Category("Comment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Kommentar - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Comment_Matchcode As Text
        Get
            Return _lbl_Comment_Matchcode
        End Get
        Set(value As Text)
            _lbl_Comment_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Label captions Description1 through Description5 follow, one per description field, each an
    ''' independent Text value.
    ''' </summary>
    <System.ComponentModel.Category("Comment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Kommentar - Bezeichnung 1' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Comment_Description1 As Text
        Get
            Return _lbl_Comment_Description1
        End Get
        Set(value As Text)
            _lbl_Comment_Description1 = value
        End Set
    End Property

    ''' <summary>
    ''' Label caption for the second description field.
    ''' </summary>
    <System.ComponentModel.Category("Comment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Kommentar - Bezeichnung 2' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Comment_Description2 As Text
        Get
            Return _lbl_Comment_Description2
        End Get
        Set(value As Text)
            _lbl_Comment_Description2 = value
        End Set
    End Property

    ''' <summary>
    ''' Label caption for the third description field.
    ''' </summary>
    <System.ComponentModel.Category("Comment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Kommentar - Bezeichnung 3' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Comment_Description3 As Text
        Get
            Return _lbl_Comment_Description3
        End Get
        Set(value As Text)
            _lbl_Comment_Description3 = value
        End Set
    End Property

    ''' <summary>
    ''' Label caption for the fourth description field.
    ''' </summary>
    <System.ComponentModel.Category("Comment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Kommentar - Bezeichnung 4' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Comment_Description4 As Text
        Get
            Return _lbl_Comment_Description4
        End Get
        Set(value As Text)
            _lbl_Comment_Description4 = value
        End Set
    End Property

    ''' <summary>
    ''' Label caption for the fifth description field.
    ''' </summary>
    <System.ComponentModel.Category("Comment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Kommentar - Bezeichnung 5' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Comment_Description5 As Text
        Get
            Return _lbl_Comment_Description5
        End Get
        Set(value As Text)
            _lbl_Comment_Description5 = value
        End Set
    End Property

    ''' <summary>
    ''' Label caption for the long-text field. It is stored separately from the five description
    ''' labels.
    ''' </summary>
    <System.ComponentModel.Category("Comment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Kommentar - Bezeichnung 5' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Comment_LongText As Text
        Get
            Return _lbl_Comment_LongText
        End Get
        Set(value As Text)
            _lbl_Comment_LongText = value
        End Set
    End Property

    ''' <summary>
    ''' Text-box value for the matchcode field, kept apart from the label caption above.
    ''' </summary>
    <System.ComponentModel.Category("Comment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Kommentar - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Comment_Matchcode As Text
        Get
            Return _txt_Comment_Matchcode
        End Get
        Set(value As Text)
            _txt_Comment_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Text-box values for Description1 through Description5 follow, one independent Text value per
    ''' field.
    ''' </summary>
    <System.ComponentModel.Category("Comment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Kommentar - Bezeichnung 1' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Comment_Description1 As Text
        Get
            Return _txt_Comment_Description1
        End Get
        Set(value As Text)
            _txt_Comment_Description1 = value
        End Set
    End Property

    ''' <summary>
    ''' Text-box value for the second description field.
    ''' </summary>
    <System.ComponentModel.Category("Comment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Kommentar - Bezeichnung 2' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Comment_Description2 As Text
        Get
            Return _txt_Comment_Description2
        End Get
        Set(value As Text)
            _txt_Comment_Description2 = value
        End Set
    End Property

    ''' <summary>
    ''' Text-box value for the third description field.
    ''' </summary>
    <System.ComponentModel.Category("Comment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Kommentar - Bezeichnung 3' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Comment_Description3 As Text
        Get
            Return _txt_Comment_Description3
        End Get
        Set(value As Text)
            _txt_Comment_Description3 = value
        End Set
    End Property

    ''' <summary>
    ''' Text-box value for the fourth description field.
    ''' </summary>
    <System.ComponentModel.Category("Comment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Kommentar - Bezeichnung 4' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Comment_Description4 As Text
        Get
            Return _txt_Comment_Description4
        End Get
        Set(value As Text)
            _txt_Comment_Description4 = value
        End Set
    End Property

    ''' <summary>
    ''' Text-box value for the fifth description field.
    ''' </summary>
    <System.ComponentModel.Category("Comment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Kommentar - Bezeichnung 5' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Comment_Description5 As Text
        Get
            Return _txt_Comment_Description5
        End Get
        Set(value As Text)
            _txt_Comment_Description5 = value
        End Set
    End Property

    ''' <summary>
    ''' Text-box value for the long-text field. Its getter and setter follow the same pass-through
    ''' pattern as the rest.
    ''' </summary>
    <System.ComponentModel.Category("Comment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Kommentar - Bezeichnung 5' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Comment_LongText As Text
        Get
            Return _txt_Comment_LongText
        End Get
        Set(value As Text)
            _txt_Comment_LongText = value
        End Set
    End Property

    ''' <summary>
    ''' Caption for the comment list view itself, typed Text, while its column headers below are
    ''' plain String values.
    ''' </summary>
    <System.ComponentModel.Category("Comment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'Kommentar - Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_Comment As Text
        Get
            Return _lsv_Comment
        End Get
        Set(value As Text)
            _lsv_Comment = value
        End Set
    End Property

    ''' <summary>
    ''' Column header for the matchcode column, the first of six String column captions for the
    ''' comment list.
    ''' </summary>
    <System.ComponentModel.Category("Comment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Kommentar - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Comment_Matchcode As String
        Get
            Return _lsv_clm_Comment_Matchcode
        End Get
        Set(value As String)
            _lsv_clm_Comment_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Column header for the first description column; the five description headers are independent
    ''' values.
    ''' </summary>
    <System.ComponentModel.Category("Comment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Kommentar - Bezeichnung 1' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Comment_Description1 As String
        Get
            Return _lsv_clm_Comment_Description1
        End Get
        Set(value As String)
            _lsv_clm_Comment_Description1 = value
        End Set
    End Property

    ''' <summary>
    ''' Column header for the second description column.
    ''' </summary>
    <System.ComponentModel.Category("Comment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Kommentar - Bezeichnung 2' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Comment_Description2 As String
        Get
            Return _lsv_clm_Comment_Description2
        End Get
        Set(value As String)
            _lsv_clm_Comment_Description2 = value
        End Set
    End Property

    ''' <summary>
    ''' Column header for the third description column.
    ''' </summary>
    <System.ComponentModel.Category("Comment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Kommentar - Bezeichnung 3' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Comment_Description3 As String
        Get
            Return _lsv_clm_Comment_Description3
        End Get
        Set(value As String)
            _lsv_clm_Comment_Description3 = value
        End Set
    End Property

    ''' <summary>
    ''' Column header for the fourth description column.
    ''' </summary>
    <System.ComponentModel.Category("Comment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Kommentar - Bezeichnung 4' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Comment_Description4 As String
        Get
            Return _lsv_clm_Comment_Description4
        End Get
        Set(value As String)
            _lsv_clm_Comment_Description4 = value
        End Set
    End Property

    ''' <summary>
    ''' Column header for the fifth description column. No column caption for the long text is
    ''' declared among these overrides.
    ''' </summary>
    <System.ComponentModel.Category("Comment")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Kommentar - Bezeichnung 5' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Comment_Description5 As String
        Get
            Return _lsv_clm_Comment_Description5
        End Get
        Set(value As String)
            _lsv_clm_Comment_Description5 = value
        End Set
    End Property

    ''' <summary>
    ''' Confirmation text for deleting a comment. #return# is documented as a line-break placeholder
    ''' and is left in the stored string unchanged.
    ''' </summary>
    <System.ComponentModel.Category("Comment")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Kommentar - Löschen' ein." & vbCrLf & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Comment_Delete As String
        Get
            Return _msg_Comment_Delete
        End Get
        Set(value As String)
            ' Stores the delete message verbatim, tokens included, replacing any earlier value.
            _msg_Comment_Delete = value
        End Set
    End Property

End Class
