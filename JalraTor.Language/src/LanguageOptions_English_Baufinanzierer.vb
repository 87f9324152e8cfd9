' Supplies caption and message texts for the DocumentNote, DocumentText and FASAccount groups by
' overriding LanguageOptions properties, each of which only reads or writes one backing field.
' Because they are overrides, code holding a LanguageOptions reference to this object gets these
' values through normal virtual dispatch, and each override must keep exactly the type (Text,
' TextType or String) its base member declares or the class will not compile. The three
' System.ComponentModel attributes on every property only affect design-time tools. Category
' groups the property under a heading in a PropertyGrid, and Description fills the grid's help
' pane. DesignerSerializationVisibility.Content asks the designer serializer to generate code for
' the object's contents rather than for the object itself. No property reads or depends on
' another, so they can be set in any order.
Partial Public Class LanguageOptions_English
    Inherits LanguageOptions

#Region " DocumentNote "
    ''' <summary>
    ''' The Category string is matched as plain text by a PropertyGrid, so every property meant to
    ''' sit in this group must spell "DocumentNote" identically; a differently spelled value would
    ''' open a separate heading.
    ''' </summary>
    <System.ComponentModel.Category("DocumentNote")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg-Merkmal - Überschrift der Auflistung' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_DocumentNote_Headline_Selection As Text
        Get
            ' Returns the field with no fallback, default or lazy creation, so the result depends
            ' entirely on the last assignment or on the field's initial value.
            Return _lbl_DocumentNote_Headline_Selection
        End Get
        Set(ByVal Value As Text)
            ' Stores the value without validation and raises no change notification, so anything
            ' that copied the caption earlier keeps the old one until it reads the property again.
            _lbl_DocumentNote_Headline_Selection = Value
        End Set
    End Property

    ''' <summary>
    ''' The label caption here and the text-field caption in txt_DocumentNote_Matchcode are two
    ''' separate Text fields; changing one leaves the other as it was.
    ''' </summary>
    <System.ComponentModel.Category("DocumentNote")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg-Merkmal - Matchcode' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_DocumentNote_Matchcode As Text
        Get
            Return _lbl_DocumentNote_Matchcode
        End Get
        Set(ByVal Value As Text)
            _lbl_DocumentNote_Matchcode = Value
        End Set
    End Property

    ''' <summary>
    ''' The Description argument is a compile-time constant, as attribute arguments must be, so the
    ''' help text shown in the grid is fixed at build time and does not change with the texts this
    ''' object holds.
    ''' </summary>
    <System.ComponentModel.Category("DocumentNote")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg-Merkmal - Matchcode' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property txt_DocumentNote_Matchcode As Text
        Get
            Return _txt_DocumentNote_Matchcode
        End Get
        Set(ByVal Value As Text)
            _txt_DocumentNote_Matchcode = Value
        End Set
    End Property

    ''' <summary>
    ''' lsv_DocumentNote is typed Text while the column and item captions below are String; the type
    ''' follows the base declaration, and changing it here alone would break the override.
    ''' </summary>
    <System.ComponentModel.Category("DocumentNote")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'Beleg-Merkmal - Auflistung' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_DocumentNote As Text
        Get
            Return _lsv_DocumentNote
        End Get
        Set(ByVal Value As Text)
            _lsv_DocumentNote = Value
        End Set
    End Property

    ''' <summary>
    ''' First String-typed member of this group; a String value is immutable, so the only way to
    ''' change this caption is to assign a new string through the setter.
    ''' </summary>
    <System.ComponentModel.Category("DocumentNote")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg-Merkmal - Matchcode' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_clm_DocumentNote_Matchcode As String
        Get
            Return _lsv_clm_DocumentNote_Matchcode
        End Get
        Set(ByVal Value As String)
            _lsv_clm_DocumentNote_Matchcode = Value
        End Set
    End Property

    ''' <summary>
    ''' Together with the next property this names two opposite list entries, one for "without" and
    ''' one for "for all"; they are stored independently, so nothing here stops both from holding
    ''' the same text.
    ''' </summary>
    <System.ComponentModel.Category("DocumentNote")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Items für 'Beleg-Merkmal - ohne Beleg-Merkmale gültig' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_itm_DocumentNote_Valid_WithoutDocumentNotes As String
        Get
            Return _lsv_itm_DocumentNote_Valid_WithoutDocumentNotes
        End Get
        Set(ByVal Value As String)
            _lsv_itm_DocumentNote_Valid_WithoutDocumentNotes = Value
        End Set
    End Property

    <System.ComponentModel.Category("DocumentNote")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Items für 'Beleg-Merkmal - bei allen Beleg-Merkmalen gültig' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_itm_DocumentNote_Valid_ForAllDocumentNotes As String
        Get
            Return _lsv_itm_DocumentNote_Valid_ForAllDocumentNotes
        End Get
        Set(ByVal Value As String)
            _lsv_itm_DocumentNote_Valid_ForAllDocumentNotes = Value
        End Set
    End Property

    ''' <summary>
    ''' Getter and setter are symmetric: assigning "x" and reading it back returns "x", with no
    ''' trimming, case change or substitution.
    ''' </summary>
    <System.ComponentModel.Category("DocumentNote")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Items für 'Beleg-Merkmal - keine weitere Auswahl möglich' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_itm_DocumentNote_NoFurtherChoice As String
        Get
            Return _lsv_itm_DocumentNote_NoFurtherChoice
        End Get
        Set(ByVal Value As String)
            _lsv_itm_DocumentNote_NoFurtherChoice = Value
        End Set
    End Property

    ''' <summary>
    ''' The Description is built with &amp; and vbNewLine; both operands are constants, which is why
    ''' the expression is allowed inside an attribute, and the help pane shows the placeholder hint
    ''' on its own second line.
    ''' </summary>
    <System.ComponentModel.Category("DocumentNote")> _
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg-Merkmal - Löschen' ein." & vbNewLine & _
                                       "Platzhalter #return# - für Umbruch")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property msg_DocumentNote_Delete As String
        Get
            ' The message is returned raw: a stored value such as "Delete?#return#Sure" comes back
            ' with #return# still in it, because turning the token into a line break is not done
            ' in this class.
            Return _msg_DocumentNote_Delete
        End Get
        Set(ByVal Value As String)
            _msg_DocumentNote_Delete = Value
        End Set
    End Property

    ''' <summary>
    ''' This Description is joined from three constant pieces; only the first join adds vbNewLine,
    ''' so the last two pieces run together on one line after the break.
    ''' </summary>
    <System.ComponentModel.Category("DocumentNote")> _
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg-Merkmal - Bereits Gelöscht' ein." & vbNewLine & _
                                       "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit," & _
                                       " #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property msg_DocumentNote_Killed As String
        Get
            ' Tokens survive the round trip unchanged: storing "#Zeit##return##Benutzer#" and
            ' reading it back yields the same 24-character string.
            Return _msg_DocumentNote_Killed
        End Get
        Set(ByVal Value As String)
            _msg_DocumentNote_Killed = Value
        End Set
    End Property

    ''' <summary>
    ''' Only #return# is listed as a token for this message, unlike the Killed message above, which
    ''' also lists time and user tokens.
    ''' </summary>
    <System.ComponentModel.Category("DocumentNote")> _
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg-Merkmal - Bereits Vorhanden' ein." & vbNewLine & _
                                       "Platzhalter #return# - für Umbruch")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property msg_DocumentNote_DoubleRecord As String
        Get
            Return _msg_DocumentNote_DoubleRecord
        End Get
        Set(ByVal Value As String)
            _msg_DocumentNote_DoubleRecord = Value
        End Set
    End Property
#End Region

#Region " DocumentText "
    ''' <summary>
    ''' btn_DocumentText is the first TextType member in the file; its setter accepts only TextType,
    ''' matching the base declaration, not the Text type used by the labels.
    ''' </summary>
    <System.ComponentModel.Category("DocumentText")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg-Text' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property btn_DocumentText As TextType
        Get
            Return _btn_DocumentText
        End Get
        Set(ByVal Value As TextType)
            _btn_DocumentText = Value
        End Set
    End Property

    ''' <summary>
    ''' The plain headline and the Register and Search headlines below are three independent Text
    ''' fields; nothing here derives one caption from another.
    ''' </summary>
    <System.ComponentModel.Category("DocumentText")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg-Text - Überschrift' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_DocumentText_Headline As Text
        Get
            Return _lbl_DocumentText_Headline
        End Get
        Set(ByVal Value As Text)
            _lbl_DocumentText_Headline = Value
        End Set
    End Property

    ''' <summary>
    ''' Registered under the same "DocumentText" category as its neighbours, so it is listed beside
    ''' them in a categorized grid view.
    ''' </summary>
    <System.ComponentModel.Category("DocumentText")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg-Text - Überschrift der Auflistung' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_DocumentText_Headline_Register As Text
        Get
            Return _lbl_DocumentText_Headline_Register
        End Get
        Set(ByVal Value As Text)
            _lbl_DocumentText_Headline_Register = Value
        End Set
    End Property

    <System.ComponentModel.Category("DocumentText")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg-Text - Überschrift der Auflistung' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_DocumentText_Headline_Search As Text
        Get
            Return _lbl_DocumentText_Headline_Search
        End Get
        Set(ByVal Value As Text)
            _lbl_DocumentText_Headline_Search = Value
        End Set
    End Property

    ''' <summary>
    ''' Matchcode has both a label caption here and a text-field caption in
    ''' txt_DocumentText_Matchcode, each with its own field.
    ''' </summary>
    <System.ComponentModel.Category("DocumentText")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg-Text - Matchcode' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_DocumentText_Matchcode As Text
        Get
            Return _lbl_DocumentText_Matchcode
        End Get
        Set(ByVal Value As Text)
            _lbl_DocumentText_Matchcode = Value
        End Set
    End Property

    ''' <summary>
    ''' The label for the text entry and txt_DocumentText_Text further down are separate captions
    ''' for the same field on screen; both are Text and follow the same read-back rule.
    ''' </summary>
    <System.ComponentModel.Category("DocumentText")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg-Text - Text' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_DocumentText_Text As Text
        Get
            Return _lbl_DocumentText_Text
        End Get
        Set(ByVal Value As Text)
            _lbl_DocumentText_Text = Value
        End Set
    End Property

    ''' <summary>
    ''' The FormFeed_Before and FormFeed_After label captions have matching String column captions
    ''' in lsv_clm_DocumentText_FormFeed_Before and _After; the two pairs are separate fields, so
    ''' renaming the setting means updating all four values.
    ''' </summary>
    <System.ComponentModel.Category("DocumentText")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg-Text - Seitenumbruch vor Text' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_DocumentText_FormFeed_Before As Text
        Get
            Return _lbl_DocumentText_FormFeed_Before
        End Get
        Set(ByVal Value As Text)
            _lbl_DocumentText_FormFeed_Before = Value
        End Set
    End Property

    <System.ComponentModel.Category("DocumentText")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Beleg-Text - Seitenumbruch nach Text' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_DocumentText_FormFeed_After As Text
        Get
            Return _lbl_DocumentText_FormFeed_After
        End Get
        Set(ByVal Value As Text)
            _lbl_DocumentText_FormFeed_After = Value
        End Set
    End Property

    ''' <summary>
    ''' Both txt_ members of this group are typed Text, like the labels, rather than String like the
    ''' list-view columns.
    ''' </summary>
    <System.ComponentModel.Category("DocumentText")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg-Text - Matchcode' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property txt_DocumentText_Matchcode As Text
        Get
            Return _txt_DocumentText_Matchcode
        End Get
        Set(ByVal Value As Text)
            _txt_DocumentText_Matchcode = Value
        End Set
    End Property

    <System.ComponentModel.Category("DocumentText")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg-Text - Text' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property txt_DocumentText_Text As Text
        Get
            Return _txt_DocumentText_Text
        End Get
        Set(ByVal Value As Text)
            _txt_DocumentText_Text = Value
        End Set
    End Property

    ''' <summary>
    ''' The list-view caption is Text, while the three column captions that follow are String, so
    ''' the two kinds cannot be assigned to each other directly.
    ''' </summary>
    <System.ComponentModel.Category("DocumentText")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'Beleg-Text - Auflistung' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_DocumentText As Text
        Get
            Return _lsv_DocumentText
        End Get
        Set(ByVal Value As Text)
            _lsv_DocumentText = Value
        End Set
    End Property

    ''' <summary>
    ''' Column captions in this group are plain strings; an empty string is stored and returned as
    ''' given, since the setter makes no check.
    ''' </summary>
    <System.ComponentModel.Category("DocumentText")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg-Text - Matchcode' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_clm_DocumentText_Matchcode As String
        Get
            Return _lsv_clm_DocumentText_Matchcode
        End Get
        Set(ByVal Value As String)
            _lsv_clm_DocumentText_Matchcode = Value
        End Set
    End Property

    ''' <summary>
    ''' This column caption and lbl_DocumentText_FormFeed_Before describe the same setting in two
    ''' places, but use different types (String here, Text for the label).
    ''' </summary>
    <System.ComponentModel.Category("DocumentText")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg-Text - Seitenumbruch vor Text' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_clm_DocumentText_FormFeed_Before As String
        Get
            Return _lsv_clm_DocumentText_FormFeed_Before
        End Get
        Set(ByVal Value As String)
            _lsv_clm_DocumentText_FormFeed_Before = Value
        End Set
    End Property

    <System.ComponentModel.Category("DocumentText")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg-Text - Seitenumbruch nach Text' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_clm_DocumentText_FormFeed_After As String
        Get
            Return _lsv_clm_DocumentText_FormFeed_After
        End Get
        Set(ByVal Value As String)
            _lsv_clm_DocumentText_FormFeed_After = Value
        End Set
    End Property

    ''' <summary>
    ''' Uses the same #return# convention as the DocumentNote messages, but its Category is
    ''' "DocumentText", so the three msg_ properties here appear under that heading instead.
    ''' </summary>
    <System.ComponentModel.Category("DocumentText")> _
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg-Text - Löschen' ein." & vbNewLine & _
                                       "Platzhalter #return# - für Umbruch")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property msg_DocumentText_Delete As String
        Get
            Return _msg_DocumentText_Delete
        End Get
        Set(ByVal Value As String)
            _msg_DocumentText_Delete = Value
        End Set
    End Property

    ''' <summary>
    ''' Lists the same three tokens as msg_DocumentNote_Killed; the stored text is still returned
    ''' with the tokens left in place.
    ''' </summary>
    <System.ComponentModel.Category("DocumentText")> _
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg-Text - Bereits Gelöscht' ein." & vbNewLine & _
                                       "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit," & _
                                       " #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property msg_DocumentText_Killed As String
        Get
            Return _msg_DocumentText_Killed
        End Get
        Set(ByVal Value As String)
            _msg_DocumentText_Killed = Value
        End Set
    End Property

    ''' <summary>
    ''' Returns and stores the duplicate-record message exactly as given, like every other msg_
    ''' member in this file.
    ''' </summary>
    <System.ComponentModel.Category("DocumentText")> _
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Beleg-Text - Bereits Vorhanden' ein." & vbNewLine & _
                                       "Platzhalter #return# - für Umbruch")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property msg_DocumentText_DoubleRecord As String
        Get
            Return _msg_DocumentText_DoubleRecord
        End Get
        Set(ByVal Value As String)
            _msg_DocumentText_DoubleRecord = Value
        End Set
    End Property
#End Region

#Region " FASAccount "
    ''' <summary>
    ''' The FASAccount group starts with a TextType button caption, as DocumentText does; the
    ''' DocumentNote group in this file has no button member.
    ''' </summary>
    <System.ComponentModel.Category("FASAccount")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'FIBU-Konten' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property btn_FASAccount As TextType
        Get
            Return _btn_FASAccount
        End Get
        Set(ByVal Value As TextType)
            _btn_FASAccount = Value
        End Set
    End Property

    ''' <summary>
    ''' Five headline captions follow (Headline, Register, Search, Selection, Import), each kept in
    ''' its own Text field and set independently.
    ''' </summary>
    <System.ComponentModel.Category("FASAccount")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'FIBU-Konten - Überschrift' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_FASAccount_Headline As Text
        Get
            Return _lbl_FASAccount_Headline
        End Get
        Set(ByVal Value As Text)
            _lbl_FASAccount_Headline = Value
        End Set
    End Property

    <System.ComponentModel.Category("FASAccount")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'FIBU-Konten - Überschrift der Auflistung' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_FASAccount_Headline_Register As Text
        Get
            Return _lbl_FASAccount_Headline_Register
        End Get
        Set(ByVal Value As Text)
            _lbl_FASAccount_Headline_Register = Value
        End Set
    End Property

    <System.ComponentModel.Category("FASAccount")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'FIBU-Konten - Überschrift der Auflistung' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_FASAccount_Headline_Search As Text
        Get
            Return _lbl_FASAccount_Headline_Search
        End Get
        Set(ByVal Value As Text)
            _lbl_FASAccount_Headline_Search = Value
        End Set
    End Property

    ''' <summary>
    ''' Selection is the only headline variant that also appears in the DocumentNote group
    ''' (lbl_DocumentNote_Headline_Selection); the two are unrelated fields.
    ''' </summary>
    <System.ComponentModel.Category("FASAccount")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'FIBU-Konten - Überschrift der Auflistung' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_FASAccount_Headline_Selection As Text
        Get
            Return _lbl_FASAccount_Headline_Selection
        End Get
        Set(ByVal Value As Text)
            _lbl_FASAccount_Headline_Selection = Value
        End Set
    End Property

    ''' <summary>
    ''' Import has no counterpart in the other two groups in this file; it follows the same plain
    ''' getter and setter pattern.
    ''' </summary>
    <System.ComponentModel.Category("FASAccount")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'FIBU-Konten - Überschrift der Auflistung' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_FASAccount_Headline_Import As Text
        Get
            Return _lbl_FASAccount_Headline_Import
        End Get
        Set(ByVal Value As Text)
            _lbl_FASAccount_Headline_Import = Value
        End Set
    End Property

    ''' <summary>
    ''' Matchcode again has a label caption here and a text-field caption in
    ''' txt_FASAccount_Matchcode, stored separately.
    ''' </summary>
    <System.ComponentModel.Category("FASAccount")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'FIBU-Konten - Matchcode' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_FASAccount_Matchcode As Text
        Get
            Return _lbl_FASAccount_Matchcode
        End Get
        Set(ByVal Value As Text)
            _lbl_FASAccount_Matchcode = Value
        End Set
    End Property

    ''' <summary>
    ''' The description label pairs with txt_FASAccount_Description and the column caption
    ''' lsv_clm_FASAccount_Description, which are three separate fields of two types.
    ''' </summary>
    <System.ComponentModel.Category("FASAccount")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'FIBU-Konten - Beschreibung' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_FASAccount_Description As Text
        Get
            Return _lbl_FASAccount_Description
        End Get
        Set(ByVal Value As Text)
            _lbl_FASAccount_Description = Value
        End Set
    End Property

    ''' <summary>
    ''' Five members concern the cash settings: lbl_ CashActive and CashDescription,
    ''' txt_FASAccount_CashDescription, and the columns CashActive and CashText; each is stored on
    ''' its own, so none updates another.
    ''' </summary>
    <System.ComponentModel.Category("FASAccount")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'FIBU-Konten - Konto aktiv für Barverkauf' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_FASAccount_CashActive As Text
        Get
            Return _lbl_FASAccount_CashActive
        End Get
        Set(ByVal Value As Text)
            _lbl_FASAccount_CashActive = Value
        End Set
    End Property

    <System.ComponentModel.Category("FASAccount")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'FIBU-Konten - Konto aktiv für Barverkauf' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lbl_FASAccount_CashDescription As Text
        Get
            Return _lbl_FASAccount_CashDescription
        End Get
        Set(ByVal Value As Text)
            _lbl_FASAccount_CashDescription = Value
        End Set
    End Property

    ''' <summary>
    ''' Like every txt_ member in this file, typed Text and returned exactly as last assigned.
    ''' </summary>
    <System.ComponentModel.Category("FASAccount")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'FIBU-Konten - Matchcode' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property txt_FASAccount_Matchcode As Text
        Get
            Return _txt_FASAccount_Matchcode
        End Get
        Set(ByVal Value As Text)
            _txt_FASAccount_Matchcode = Value
        End Set
    End Property

    <System.ComponentModel.Category("FASAccount")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'FIBU-Konten - Beschreibung' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property txt_FASAccount_Description As Text
        Get
            Return _txt_FASAccount_Description
        End Get
        Set(ByVal Value As Text)
            _txt_FASAccount_Description = Value
        End Set
    End Property

    ''' <summary>
    ''' Text-field caption for the cash description; it has no matching txt_ member for CashActive,
    ''' so that setting is captioned only by a label and a column here.
    ''' </summary>
    <System.ComponentModel.Category("FASAccount")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'FIBU-Konten - Konto aktiv für Barverkauf' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property txt_FASAccount_CashDescription As Text
        Get
            Return _txt_FASAccount_CashDescription
        End Get
        Set(ByVal Value As Text)
            _txt_FASAccount_CashDescription = Value
        End Set
    End Property

    ''' <summary>
    ''' List-view caption typed Text; the four column captions that follow are String.
    ''' </summary>
    <System.ComponentModel.Category("FASAccount")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'FIBU-Konten - Auflistung' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_FASAccount As Text
        Get
            Return _lsv_FASAccount
        End Get
        Set(ByVal Value As Text)
            _lsv_FASAccount = Value
        End Set
    End Property

    ''' <summary>
    ''' Four String column captions follow (Matchcode, Description, CashActive, CashText), in the
    ''' same plain store-and-return form as the other groups.
    ''' </summary>
    <System.ComponentModel.Category("FASAccount")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'FIBU-Konten - Matchcode' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_clm_FASAccount_Matchcode As String
        Get
            Return _lsv_clm_FASAccount_Matchcode
        End Get
        Set(ByVal Value As String)
            _lsv_clm_FASAccount_Matchcode = Value
        End Set
    End Property

    <System.ComponentModel.Category("FASAccount")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'FIBU-Konten - Beschreibung' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_clm_FASAccount_Description As String
        Get
            Return _lsv_clm_FASAccount_Description
        End Get
        Set(ByVal Value As String)
            _lsv_clm_FASAccount_Description = Value
        End Set
    End Property

    ''' <summary>
    ''' The column caption for CashActive is independent of lbl_FASAccount_CashActive, so the list
    ''' and the edit form can show different wording.
    ''' </summary>
    <System.ComponentModel.Category("FASAccount")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'FIBU-Konten - Barverkauf aktiv' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_clm_FASAccount_CashActive As String
        Get
            Return _lsv_clm_FASAccount_CashActive
        End Get
        Set(ByVal Value As String)
            _lsv_clm_FASAccount_CashActive = Value
        End Set
    End Property

    <System.ComponentModel.Category("FASAccount")> _
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'FIBU-Konten - Barverkauf Text' ein.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property lsv_clm_FASAccount_CashText As String
        Get
            Return _lsv_clm_FASAccount_CashText
        End Get
        Set(ByVal Value As String)
            _lsv_clm_FASAccount_CashText = Value
        End Set
    End Property

    ''' <summary>
    ''' Follows the same #return# convention as the other Delete messages; no token replacement is
    ''' done in this class.
    ''' </summary>
    <System.ComponentModel.Category("FASAccount")> _
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'FIBU-Konten - Löschen' ein." & vbNewLine & _
                                       "Platzhalter #return# - für Umbruch")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property msg_FASAccount_Delete As String
        Get
            Return _msg_FASAccount_Delete
        End Get
        Set(ByVal Value As String)
            _msg_FASAccount_Delete = Value
        End Set
    End Property

    ''' <summary>
    ''' The continuation lines of this Description are indented differently from the others, which
    ''' has no effect, since whitespace before a continued line is ignored.
    ''' </summary>
    <System.ComponentModel.Category("FASAccount")> _
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'FIBU-Konten - Bereits Gelöscht' ein." & vbNewLine & _
                               "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit," & _
                               " #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property msg_FASAccount_Killed As String
        Get
            Return _msg_FASAccount_Killed
        End Get
        Set(ByVal Value As String)
            _msg_FASAccount_Killed = Value
        End Set
    End Property

    ''' <summary>
    ''' Last member of the FASAccount group; like the other DoubleRecord messages it lists only
    ''' #return# as a token.
    ''' </summary>
    <System.ComponentModel.Category("FASAccount")> _
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'FIBU-Konten - Bereits Vorhanden' ein." & vbNewLine & _
                                       "Platzhalter #return# - für Umbruch")> _
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overrides Property msg_FASAccount_DoubleRecord As String
        Get
            Return _msg_FASAccount_DoubleRecord
        End Get
        Set(ByVal Value As String)
            ' As in every setter here, the value replaces the field outright, so assigning the
            ' same text twice leaves no trace of the earlier call.
            _msg_FASAccount_DoubleRecord = Value
        End Set
    End Property

#End Region

End Class
