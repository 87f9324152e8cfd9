Partial Public Class LanguageOptions_English
    Inherits LanguageOptions

#Region "Imprint"

    ''' <summary>
    ''' English overrides of the Imprint entries of LanguageOptions. Category is the heading a
    ''' PropertyGrid groups the entry under, and the grouping is by exact string, so a different
    ''' spelling opens a separate group. Description is the German help text shown below the grid.
    ''' </summary>
    <System.ComponentModel.Category("Imprint")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'Impressum - Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_Imprint As Text
        Get
            ' Returns the backing field exactly as it was last set, with no fallback to a default
            ' caption, so an entry that was assigned Nothing reads back as Nothing.
            Return _lsv_Imprint
        End Get
        Set(value As Text)
            ' The value is stored as given, with no check for Nothing or an empty caption. Any
            ' validation has to happen before the assignment.
            _lsv_Imprint = value
        End Set
    End Property

    ''' <summary>
    ''' List-view columns are typed String, while the list view above is typed Text. A column
    ''' caption is assigned as plain text with no further members to serialize.
    ''' </summary>
    <System.ComponentModel.Category("Imprint")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Imprint - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Imprint_Matchcode As String
        Get
            Return _lsv_clm_Imprint_Matchcode
        End Get
        Set(value As String)
            ' This member overrides the base property, so code that holds the object only as
            ' LanguageOptions still runs this setter and writes the same backing field.
            _lsv_clm_Imprint_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' The description joins two constant parts with vbNewLine. The grid's help pane therefore
    ''' shows the #return# hint on its own line under the first sentence. The &amp; is allowed
    ''' inside an attribute only because both operands are compile-time constants.
    ''' </summary>
    <System.ComponentModel.Category("Imprint")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Impressum - Löschen' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Imprint_Delete As String
        Get
            ' Returns the message template with the literal #return# token still in it. This
            ' getter does not turn the token into a line break.
            Return _msg_Imprint_Delete
        End Get
        Set(value As String)
            ' The template is stored verbatim, tokens included. For the English text to use the
            ' token this description names, it has to contain #return# spelled exactly that way.
            _msg_Imprint_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' The description literal continues on the next source line after the trailing &amp;. The
    ''' first part ends in "Umbruch, " with a space, so the joined help reads "...für Umbruch,
    ''' #Zeit# - für Löschdatum..." and the words do not run together.
    ''' </summary>
    <System.ComponentModel.Category("Imprint")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Impressum - Bereits Gelöscht' ein." & vbNewLine & "Platzhalter #return# - für Umbruch, " &
                       "#Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Imprint_Killed As String
        Get
            ' Returns the template with #Zeit# and #Benutzer# still literal. No deletion time or
            ' user is filled in here, so every caller gets the same String whatever record it
            ' concerns.
            Return _msg_Imprint_Killed
        End Get
        Set(value As String)
            ' A text without #Zeit# or #Benutzer# is accepted just like one with them. The setter
            ' only replaces the stored value and checks nothing against the placeholders listed in
            ' the description.
            _msg_Imprint_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' This entry uses the same two-line help layout as msg_Imprint_Delete: one sentence,
    ''' vbNewLine, then the single #return# hint, with no #Zeit# or #Benutzer# mentioned.
    ''' </summary>
    <System.ComponentModel.Category("Imprint")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Impressum - Bereits Vorhanden' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Imprint_DoubleRecord As String
        Get
            Return _msg_Imprint_DoubleRecord
        End Get
        Set(value As String)
            ' Each assignment overwrites the previous template outright, whether it comes from
            ' code or from an edit in the grid. The last value written is the one the getter
            ' returns.
            _msg_Imprint_DoubleRecord = value
        End Set
    End Property

#End Region

#Region "LadenzeileCategory"

    ''' <summary>
    ''' Start of the shop-listing category entries. The button caption is typed TextType, the
    ''' labels, text fields and list view are typed Text, and the columns, messages and form
    ''' description are typed String. Each type is bound by the base declaration it overrides.
    ''' </summary>
    <System.ComponentModel.Category("LadenzeileCategory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Ladenzeile-Kategorie' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_LadenzeileCategory As TextType
        Get
            ' Returns the stored TextType for the button. Because an override has to keep the base
            ' property's type, this entry cannot be retyped to Text without changing
            ' LanguageOptions as well.
            Return _btn_LadenzeileCategory
        End Get
        Set(value As TextType)
            _btn_LadenzeileCategory = value
        End Set
    End Property

    ''' <summary>
    ''' Visual Basic rejects an override whose property type or read/write form differs from the
    ''' base. Both accessors and the Text type therefore have to stay matched to LanguageOptions.
    ''' </summary>
    <System.ComponentModel.Category("LadenzeileCategory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ladenzeile-Kategorie - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_LadenzeileCategory_Headline As Text
        Get
            Return _lbl_LadenzeileCategory_Headline
        End Get
        Set(value As Text)
            ' DesignerSerializationVisibility.Content tells the designer serializer to write out
            ' the members of the assigned Text object, not a single reference to it.
            _lbl_LadenzeileCategory_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' This is the first of three headline labels, with the suffixes Register, Search and
    ''' Selection. Each has its own backing field, so assigning one leaves the other two and the
    ''' main headline unchanged.
    ''' </summary>
    <System.ComponentModel.Category("LadenzeileCategory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ladenzeile-Kategorie - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_LadenzeileCategory_Headline_Register As Text
        Get
            ' Reads only the Register field. If that field was never assigned, the getter does not
            ' fall back to lbl_LadenzeileCategory_Headline.
            Return _lbl_LadenzeileCategory_Headline_Register
        End Get
        Set(value As Text)
            _lbl_LadenzeileCategory_Headline_Register = value
        End Set
    End Property

    ''' <summary>
    ''' The Search headline is stored and returned on its own. Its help text in the grid is the same
    ''' sentence shown for the Register headline.
    ''' </summary>
    <System.ComponentModel.Category("LadenzeileCategory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ladenzeile-Kategorie - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_LadenzeileCategory_Headline_Search As Text
        Get
            Return _lbl_LadenzeileCategory_Headline_Search
        End Get
        Set(value As Text)
            _lbl_LadenzeileCategory_Headline_Search = value
        End Set
    End Property

    ''' <summary>
    ''' The Selection headline completes the trio. It works like Register and Search: a separate
    ''' field, with a getter and setter that only pass the value through.
    ''' </summary>
    <System.ComponentModel.Category("LadenzeileCategory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ladenzeile-Kategorie - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_LadenzeileCategory_Headline_Selection As Text
        Get
            Return _lbl_LadenzeileCategory_Headline_Selection
        End Get
        Set(value As Text)
            _lbl_LadenzeileCategory_Headline_Selection = value
        End Set
    End Property

    ''' <summary>
    ''' This label entry is typed Text, but the matching list-view column
    ''' lsv_clm_LadenzeileCategory_Name further down is a plain String. The two captions are set
    ''' independently.
    ''' </summary>
    <System.ComponentModel.Category("LadenzeileCategory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ladenzeile-Kategorie - Name' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_LadenzeileCategory_Name As Text
        Get
            Return _lbl_LadenzeileCategory_Name
        End Get
        Set(value As Text)
            _lbl_LadenzeileCategory_Name = value
        End Set
    End Property

    ''' <summary>
    ''' The State label sits beside txt_LadenzeileCategory_State. The label and the text field each
    ''' hold their own Text value, so changing one does not touch the other.
    ''' </summary>
    <System.ComponentModel.Category("LadenzeileCategory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ladenzeile-Kategorie - Land' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_LadenzeileCategory_State As Text
        Get
            ' Returns the State label field directly. Like every getter in this class it has no
            ' side effects, so reading it from the grid changes nothing.
            Return _lbl_LadenzeileCategory_State
        End Get
        Set(value As Text)
            _lbl_LadenzeileCategory_State = value
        End Set
    End Property

    ''' <summary>
    ''' This is the headline label for the Interface part of the section. It is listed under this
    ''' property name in the LadenzeileCategory group of the grid.
    ''' </summary>
    <System.ComponentModel.Category("LadenzeileCategory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ladenzeile-Kategorie - Interface - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_LadenzeileCategory_Interface_Headline As Text
        Get
            Return _lbl_LadenzeileCategory_Interface_Headline
        End Get
        Set(value As Text)
            _lbl_LadenzeileCategory_Interface_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' The property name ends in ReplicationInfo, while its description reads 'Interface - Info'.
    ''' The grid lists it under the property name, so that is the name to search for.
    ''' </summary>
    <System.ComponentModel.Category("LadenzeileCategory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ladenzeile-Kategorie - Interface - Info' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_LadenzeileCategory_Interface_ReplicationInfo As Text
        Get
            ' Returns the Text kept for the Interface info label. Its only connection to the
            ' Interface headline is the shared category string.
            Return _lbl_LadenzeileCategory_Interface_ReplicationInfo
        End Get
        Set(value As Text)
            _lbl_LadenzeileCategory_Interface_ReplicationInfo = value
        End Set
    End Property

    ''' <summary>
    ''' Text-field entries use the txt_ prefix and are typed Text like the labels. They override
    ''' base members in the same way, so the same type and accessor rules apply.
    ''' </summary>
    <System.ComponentModel.Category("LadenzeileCategory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ladenzeile-Kategorie - Kategorie-Name' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_LadenzeileCategory_Name As Text
        Get
            Return _txt_LadenzeileCategory_Name
        End Get
        Set(value As Text)
            ' Stores the caption for the name text field without validation. An empty or missing
            ' value is kept as given.
            _txt_LadenzeileCategory_Name = value
        End Set
    End Property

    ''' <summary>
    ''' The help text for this field speaks of the State of the category, while the name ends in
    ''' _State. The grid shows it under txt_LadenzeileCategory_State.
    ''' </summary>
    <System.ComponentModel.Category("LadenzeileCategory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ladenzeile-Kategorie - Land der Ladenzeile Kategorie' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_LadenzeileCategory_State As Text
        Get
            Return _txt_LadenzeileCategory_State
        End Get
        Set(value As Text)
            _txt_LadenzeileCategory_State = value
        End Set
    End Property

    ''' <summary>
    ''' This list-view caption is typed Text, while every lsv_clm_ column entry in this class is
    ''' typed String. The list view and its columns are set separately.
    ''' </summary>
    <System.ComponentModel.Category("LadenzeileCategory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'Ladenzeile-Kategorie - Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_LadenzeileCategory As Text
        Get
            Return _lsv_LadenzeileCategory
        End Get
        Set(value As Text)
            _lsv_LadenzeileCategory = value
        End Set
    End Property

    ''' <summary>
    ''' The column caption is a plain String. With Content visibility, the designer writes the
    ''' string value itself, since it has no members to expand.
    ''' </summary>
    <System.ComponentModel.Category("LadenzeileCategory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Ladenzeile-Kategorie - Name' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_LadenzeileCategory_Name As String
        Get
            Return _lsv_clm_LadenzeileCategory_Name
        End Get
        Set(value As String)
            ' Overwrites the name column caption directly. Nothing here keeps it in step with
            ' lbl_LadenzeileCategory_Name or txt_LadenzeileCategory_Name.
            _lsv_clm_LadenzeileCategory_Name = value
        End Set
    End Property

    ''' <summary>
    ''' The description speaks only of 'Interface', but the property name ends in Interface_Import.
    ''' </summary>
    <System.ComponentModel.Category("LadenzeileCategory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Ladenzeile-Kategorie - Interface' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_LadenzeileCategory_Interface_Import As String
        Get
            ' Returns the caption of the Interface_Import column. It is one of only two lsv_clm_
            ' entries in this region, next to the name column.
            Return _lsv_clm_LadenzeileCategory_Interface_Import
        End Get
        Set(value As String)
            _lsv_clm_LadenzeileCategory_Interface_Import = value
        End Set
    End Property

    ''' <summary>
    ''' Delete message for this section. Its help text has the same two-line layout, joined by
    ''' vbNewLine, as the Imprint and PrivacyInfo delete messages.
    ''' </summary>
    <System.ComponentModel.Category("LadenzeileCategory")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Ladenzeile-Kategorie - Löschen' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_LadenzeileCategory_Delete As String
        Get
            Return _msg_LadenzeileCategory_Delete
        End Get
        Set(value As String)
            ' Stores the delete template as given. Any #return# token stays literal in the stored
            ' String.
            _msg_LadenzeileCategory_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' This help text is the three-placeholder form: #return#, #Zeit# and #Benutzer#. Like the
    ''' Imprint version, it is split over two source lines joined by &amp;.
    ''' </summary>
    <System.ComponentModel.Category("LadenzeileCategory")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Ladenzeile-Kategorie - Bereits Gelöscht' ein." & vbNewLine & "Platzhalter #return# - für Umbruch, " &
                       "#Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_LadenzeileCategory_Killed As String
        Get
            ' Returns the raw template. Filling in the deletion time and the user is left to
            ' whoever reads this value.
            Return _msg_LadenzeileCategory_Killed
        End Get
        Set(value As String)
            ' Accepts any String, including one that leaves out some of the placeholders listed in
            ' the description.
            _msg_LadenzeileCategory_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' This message's help text mentions only #return#, unlike the Killed message above it, which
    ''' lists all three placeholders.
    ''' </summary>
    <System.ComponentModel.Category("LadenzeileCategory")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Ladenzeile-Kategorie - Bereits Vorhanden' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_LadenzeileCategory_DoubleRecord As String
        Get
            Return _msg_LadenzeileCategory_DoubleRecord
        End Get
        Set(value As String)
            _msg_LadenzeileCategory_DoubleRecord = value
        End Set
    End Property

    ''' <summary>
    ''' The form entry is a plain String, like the messages, not a Text.
    ''' </summary>
    <System.ComponentModel.Category("LadenzeileCategory")>
    <System.ComponentModel.Description("Hier geben Sie die Beschreibung eines Forms für 'Ladenzeile-Kategorie - Abgleich' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property frm_LadenzeileCategory_Interface As String
        Get
            ' Returns the form text. As a String entry it is serialized as a plain value, like the
            ' messages, not as an expanded Text object.
            Return _frm_LadenzeileCategory_Interface
        End Get
        Set(value As String)
            ' Stores the form text for the Interface form. It is separate from
            ' lbl_LadenzeileCategory_Interface_Headline, so the two can differ.
            _frm_LadenzeileCategory_Interface = value
        End Set
    End Property

#End Region

#Region "PrivacyInfo"

    ''' <summary>
    ''' Start of the privacy-information entries. They follow the same pattern as the shop-listing
    ''' section: a TextType button, Text labels, text fields and list view, and String columns and
    ''' messages.
    ''' </summary>
    <System.ComponentModel.Category("PrivacyInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Datenschutz-Information' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_PrivacyInfo As TextType
        Get
            Return _btn_PrivacyInfo
        End Get
        Set(value As TextType)
            _btn_PrivacyInfo = value
        End Set
    End Property

    ''' <summary>
    ''' The PrivacyInfo headline label opens the same set of Register, Search and Selection headline
    ''' variants that the LadenzeileCategory region has.
    ''' </summary>
    <System.ComponentModel.Category("PrivacyInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Datenschutz-Information - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_PrivacyInfo_Headline As Text
        Get
            Return _lbl_PrivacyInfo_Headline
        End Get
        Set(value As Text)
            _lbl_PrivacyInfo_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' The Register, Search and Selection headlines of this region each keep a separate field.
    ''' Setting one never fills in the others.
    ''' </summary>
    <System.ComponentModel.Category("PrivacyInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Datenschutz-Information - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_PrivacyInfo_Headline_Register As Text
        Get
            Return _lbl_PrivacyInfo_Headline_Register
        End Get
        Set(value As Text)
            _lbl_PrivacyInfo_Headline_Register = value
        End Set
    End Property

    <System.ComponentModel.Category("PrivacyInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Datenschutz-Information - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_PrivacyInfo_Headline_Search As Text
        Get
            Return _lbl_PrivacyInfo_Headline_Search
        End Get
        Set(value As Text)
            _lbl_PrivacyInfo_Headline_Search = value
        End Set
    End Property

    <System.ComponentModel.Category("PrivacyInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Datenschutz-Information - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_PrivacyInfo_Headline_Selection As Text
        Get
            Return _lbl_PrivacyInfo_Headline_Selection
        End Get
        Set(value As Text)
            _lbl_PrivacyInfo_Headline_Selection = value
        End Set
    End Property

    ''' <summary>
    ''' This region has a Matchcode label where LadenzeileCategory has Name and State labels. The
    ''' label pairs with txt_PrivacyInfo_Matchcode and lsv_clm_PrivacyInfo_Matchcode.
    ''' </summary>
    <System.ComponentModel.Category("PrivacyInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Datenschutz-Information - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_PrivacyInfo_Matchcode As Text
        Get
            Return _lbl_PrivacyInfo_Matchcode
        End Get
        Set(value As Text)
            _lbl_PrivacyInfo_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' The help text names 'Matchcode', but this is the Text label. The grid lists it as
    ''' lbl_PrivacyInfo_Text, so that name is what identifies it.
    ''' </summary>
    <System.ComponentModel.Category("PrivacyInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Datenschutz-Information - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_PrivacyInfo_Text As Text
        Get
            Return _lbl_PrivacyInfo_Text
        End Get
        Set(value As Text)
            _lbl_PrivacyInfo_Text = value
        End Set
    End Property

    ''' <summary>
    ''' The Matchcode text-field caption is typed Text and is stored apart from the Matchcode label
    ''' and the Matchcode column.
    ''' </summary>
    <System.ComponentModel.Category("PrivacyInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Datenschutz-Information - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_PrivacyInfo_Matchcode As Text
        Get
            Return _txt_PrivacyInfo_Matchcode
        End Get
        Set(value As Text)
            _txt_PrivacyInfo_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Like lbl_PrivacyInfo_Text, this entry's help text says 'Matchcode'. The grid shows it under
    ''' the name txt_PrivacyInfo_Text.
    ''' </summary>
    <System.ComponentModel.Category("PrivacyInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Datenschutz-Information - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_PrivacyInfo_Text As Text
        Get
            Return _txt_PrivacyInfo_Text
        End Get
        Set(value As Text)
            _txt_PrivacyInfo_Text = value
        End Set
    End Property

    ''' <summary>
    ''' The list-view caption is typed Text. Its only column entry in this region is the String
    ''' lsv_clm_PrivacyInfo_Matchcode.
    ''' </summary>
    <System.ComponentModel.Category("PrivacyInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'Datenschutz-Information - Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_PrivacyInfo As Text
        Get
            Return _lsv_PrivacyInfo
        End Get
        Set(value As Text)
            _lsv_PrivacyInfo = value
        End Set
    End Property

    ''' <summary>
    ''' The Matchcode column is the only lsv_clm_ entry in the PrivacyInfo region, so no column
    ''' caption is defined here for the Text field.
    ''' </summary>
    <System.ComponentModel.Category("PrivacyInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Datenschutz-Information - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_PrivacyInfo_Matchcode As String
        Get
            Return _lsv_clm_PrivacyInfo_Matchcode
        End Get
        Set(value As String)
            _lsv_clm_PrivacyInfo_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Delete message with the two-line help layout. #return# is the only placeholder mentioned for
    ''' it.
    ''' </summary>
    <System.ComponentModel.Category("PrivacyInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Datenschutz-Information - Löschen' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_PrivacyInfo_Delete As String
        Get
            Return _msg_PrivacyInfo_Delete
        End Get
        Set(value As String)
            ' Writes the delete template as given. Its tokens stay literal until something outside
            ' this property handles them.
            _msg_PrivacyInfo_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' The Killed help text lists #return#, #Zeit# and #Benutzer#. Its first constant ends in
    ''' "Umbruch, " so that the joined text has a space before #Zeit#.
    ''' </summary>
    <System.ComponentModel.Category("PrivacyInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Datenschutz-Information - Bereits Gelöscht' ein." & vbNewLine & "Platzhalter #return# - für Umbruch, " &
                       "#Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_PrivacyInfo_Killed As String
        Get
            Return _msg_PrivacyInfo_Killed
        End Get
        Set(value As String)
            ' Stores the template without checking for the three placeholders, so an English text
            ' that leaves out #Benutzer# is still accepted.
            _msg_PrivacyInfo_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' The DoubleRecord help mentions only #return#, which matches the DoubleRecord messages of the
    ''' Imprint and LadenzeileCategory regions.
    ''' </summary>
    <System.ComponentModel.Category("PrivacyInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Datenschutz-Information - Bereits Vorhanden' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_PrivacyInfo_DoubleRecord As String
        Get
            Return _msg_PrivacyInfo_DoubleRecord
        End Get
        Set(value As String)
            ' Each assignment replaces the earlier template outright. This is the last msg_ entry
            ' in the class, since RightOfWithdrawal defines no messages.
            _msg_PrivacyInfo_DoubleRecord = value
        End Set
    End Property

#End Region

#Region "RightOfWithdrawal"

    ''' <summary>
    ''' Start of the right-of-withdrawal entries: a TextType button, Text labels, text fields and
    ''' list view, and one String column.
    ''' </summary>
    <System.ComponentModel.Category("RightOfWithdrawal")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Widerrufsrecht' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_RightOfWithdrawal As TextType
        Get
            ' Returns the button's TextType value. It is the fourth btn_ entry, after
            ' LadenzeileCategory and PrivacyInfo; Imprint has none in this class.
            Return _btn_RightOfWithdrawal
        End Get
        Set(value As TextType)
            _btn_RightOfWithdrawal = value
        End Set
    End Property

    ''' <summary>
    ''' The RightOfWithdrawal labels have the same layout as PrivacyInfo: a headline, three headline
    ''' variants, and Matchcode and Text labels.
    ''' </summary>
    <System.ComponentModel.Category("RightOfWithdrawal")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Widerrufsrecht - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_RightOfWithdrawal_Headline As Text
        Get
            Return _lbl_RightOfWithdrawal_Headline
        End Get
        Set(value As Text)
            _lbl_RightOfWithdrawal_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' This Register headline is independent of lbl_RightOfWithdrawal_Headline. If it was never
    ''' assigned, the getter returns its own field with no fallback.
    ''' </summary>
    <System.ComponentModel.Category("RightOfWithdrawal")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Widerrufsrecht - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_RightOfWithdrawal_Headline_Register As Text
        Get
            Return _lbl_RightOfWithdrawal_Headline_Register
        End Get
        Set(value As Text)
            _lbl_RightOfWithdrawal_Headline_Register = value
        End Set
    End Property

    <System.ComponentModel.Category("RightOfWithdrawal")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Widerrufsrecht - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_RightOfWithdrawal_Headline_Search As Text
        Get
            Return _lbl_RightOfWithdrawal_Headline_Search
        End Get
        Set(value As Text)
            _lbl_RightOfWithdrawal_Headline_Search = value
        End Set
    End Property

    <System.ComponentModel.Category("RightOfWithdrawal")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Widerrufsrecht - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_RightOfWithdrawal_Headline_Selection As Text
        Get
            Return _lbl_RightOfWithdrawal_Headline_Selection
        End Get
        Set(value As Text)
            _lbl_RightOfWithdrawal_Headline_Selection = value
        End Set
    End Property

    ''' <summary>
    ''' The Matchcode label pairs with txt_RightOfWithdrawal_Matchcode and the Matchcode column, but
    ''' each of the three has its own field and is assigned separately.
    ''' </summary>
    <System.ComponentModel.Category("RightOfWithdrawal")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Widerrufsrecht - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_RightOfWithdrawal_Matchcode As Text
        Get
            Return _lbl_RightOfWithdrawal_Matchcode
        End Get
        Set(value As Text)
            _lbl_RightOfWithdrawal_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' In this region the Text label's help text does name 'Text'. This makes it easier to find by
    ''' description than its PrivacyInfo counterpart.
    ''' </summary>
    <System.ComponentModel.Category("RightOfWithdrawal")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Widerrufsrecht - Text' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_RightOfWithdrawal_Text As Text
        Get
            Return _lbl_RightOfWithdrawal_Text
        End Get
        Set(value As Text)
            _lbl_RightOfWithdrawal_Text = value
        End Set
    End Property

    ''' <summary>
    ''' The Matchcode text field's caption is a Text object with Content visibility, so the designer
    ''' serializes its members rather than a reference.
    ''' </summary>
    <System.ComponentModel.Category("RightOfWithdrawal")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Widerrufsrecht - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_RightOfWithdrawal_Matchcode As Text
        Get
            Return _txt_RightOfWithdrawal_Matchcode
        End Get
        Set(value As Text)
            _txt_RightOfWithdrawal_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' The Text field's caption is stored as given. Nothing here ties its content to
    ''' lbl_RightOfWithdrawal_Text.
    ''' </summary>
    <System.ComponentModel.Category("RightOfWithdrawal")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Widerrufsrecht - Text' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_RightOfWithdrawal_Text As Text
        Get
            Return _txt_RightOfWithdrawal_Text
        End Get
        Set(value As Text)
            _txt_RightOfWithdrawal_Text = value
        End Set
    End Property

    ''' <summary>
    ''' The list-view caption for this region is typed Text. Its single column, below, is typed
    ''' String.
    ''' </summary>
    <System.ComponentModel.Category("RightOfWithdrawal")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'Widerrufsrecht - Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_RightOfWithdrawal As Text
        Get
            Return _lsv_RightOfWithdrawal
        End Get
        Set(value As Text)
            _lsv_RightOfWithdrawal = value
        End Set
    End Property

    ''' <summary>
    ''' This help text uses 'RightOfWithdrawal' where the other descriptions in this region use
    ''' 'Widerrufsrecht', so a search for the German word in the help will not find this column.
    ''' </summary>
    <System.ComponentModel.Category("RightOfWithdrawal")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'RightOfWithdrawal - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_RightOfWithdrawal_Matchcode As String
        Get
            ' Returns the Matchcode column caption as a plain String. It is the last entry in the
            ' class.
            Return _lsv_clm_RightOfWithdrawal_Matchcode
        End Get
        Set(value As String)
            ' Writes the column caption directly. An empty string is kept as empty and is not
            ' replaced by a default.
            _lsv_clm_RightOfWithdrawal_Matchcode = value
        End Set
    End Property

#End Region

End Class
