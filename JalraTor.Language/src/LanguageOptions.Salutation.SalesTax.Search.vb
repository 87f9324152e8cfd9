' Holds the captions and message texts that LanguageOptions exposes for the sales-type, sales-tax,
' salutation and search-filter screens. LanguageOptions also implements iLanguage_KanBan. Each
' property reads and writes its own backing field directly, so the getter returns exactly what was
' last stored, with no lookup, fallback or token replacement. The Category, Description and
' DesignerSerializationVisibility attributes control how the values are grouped, explained and
' persisted in a property grid or designer. Button captions are TextType; labels, text boxes and
' list views are Text; column headers and messages are plain strings. Only the search-filter
' setters ignore Nothing; every other setter stores it and clears the field.
Imports System.ComponentModel
Imports CSConstTextTypes.TextType

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan


#Region "Menption Interfaces"

#Region "SalesType"

    ''' <summary>
    ''' Message for a sales type that is already deleted. Its Description lists the tokens #return#,
    ''' #Zeit# and #Benutzer#. The accessor stores the raw template unchanged, so any token
    ''' replacement happens wherever the string is read, not here.
    ''' </summary>
    <Category("SalesType")>
    <Description("Hier geben Sie die Nachricht für 'Verkaufs-Art - Bereits Gelöscht' ein." & vbCrLf & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_SalesType_Killed() As String
        Get
            Return _msg_SalesType_Killed
        End Get
        Set(value As String)
            ' The value is not checked. Nothing is stored as given and the getter then returns
            ' Nothing, unlike the guarded setters in the Search region.
            _msg_SalesType_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' Duplicate-record message for sales types. Its help text lists only #return#, so unlike the
    ''' deleted-record message it offers no time or user token to whoever enters the text.
    ''' </summary>
    <Category("SalesType")>
    <Description("Hier geben Sie die Nachricht für 'Verkaufs-Art - Bereits Vorhanden' ein." & vbCrLf & "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_SalesType_DoubleRecord() As String
        Get
            Return _msg_SalesType_DoubleRecord
        End Get
        Set(value As String)
            _msg_SalesType_DoubleRecord = value
        End Set
    End Property

#End Region

#Region "SalesTax"

#Region "MultiLanguage"

    ''' <summary>
    ''' Button caption for the sales-tax rate screen, typed TextType rather than Text. Because the
    ''' visibility is Content, the designer serializes the members of the TextType object rather
    ''' than the reference, so edits in the grid are written into the existing instance.
    ''' </summary>
    <Category("SalesTax")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'MwSt.-Satz' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_SalesTax() As TextType
        Get
            Return _btn_SalesTax
        End Get
        Set(value As TextType)
            ' Assigning a new instance replaces the whole caption object; code that kept a
            ' reference to the previous TextType still sees the old one. Nothing is accepted here.
            _btn_SalesTax = value
        End Set
    End Property

    ''' <summary>
    ''' Headline label of the sales-tax screen. The Category value "SalesTax" groups it with the
    ''' other tax texts when a property grid is sorted by category.
    ''' </summary>
    <Category("SalesTax")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'MwSt.-Satz - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_SalesTax_Headline() As Text
        Get
            Return _lbl_SalesTax_Headline
        End Get
        Set(value As Text)
            _lbl_SalesTax_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' The Register, Search and Selection headline labels share one Description string word for
    ''' word. In a property grid's help pane only the property name tells them apart.
    ''' </summary>
    <Category("SalesTax")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'MwSt.-Satz - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_SalesTax_Headline_Register() As Text
        Get
            Return _lbl_SalesTax_Headline_Register
        End Get
        Set(value As Text)
            _lbl_SalesTax_Headline_Register = value
        End Set
    End Property

    ''' <summary>
    ''' Same help text as the Register headline above. Like that one, it is a direct read and write
    ''' of its own field, with no fallback to the main headline when it is unset.
    ''' </summary>
    <Category("SalesTax")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'MwSt.-Satz - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_SalesTax_Headline_Search() As Text
        Get
            Return _lbl_SalesTax_Headline_Search
        End Get
        Set(value As Text)
            _lbl_SalesTax_Headline_Search = value
        End Set
    End Property

    ''' <summary>
    ''' Third headline with the shared help text. Editing the Description of one of the three does
    ''' not change the others.
    ''' </summary>
    <Category("SalesTax")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'MwSt.-Satz - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_SalesTax_Headline_Selection() As Text
        Get
            Return _lbl_SalesTax_Headline_Selection
        End Get
        Set(value As Text)
            _lbl_SalesTax_Headline_Selection = value
        End Set
    End Property

    ''' <summary>
    ''' Label caption for the matchcode field. It is separate from the text box's
    ''' txt_SalesTax_Matchcode below, so the label and the input can be given different texts.
    ''' </summary>
    <Category("SalesTax")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'MwSt.-Satz - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_SalesTax_Matchcode() As Text
        Get
            Return _lbl_SalesTax_Matchcode
        End Get
        Set(value As Text)
            _lbl_SalesTax_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Text-box counterpart of the matchcode label, also typed Text.
    ''' </summary>
    <Category("SalesTax")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'MwSt.-Satz - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_SalesTax_Matchcode() As Text
        Get
            Return _txt_SalesTax_Matchcode
        End Get
        Set(value As Text)
            _txt_SalesTax_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Caption of the list view for the tax-rate listing, typed Text. Its matchcode column header
    ''' below is a plain String.
    ''' </summary>
    <Category("SalesTax")>
    <Description("Hier geben Sie die Beschriftung des List-View für 'MwSt.-Satz - Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_SalesTax() As Text
        Get
            Return _lsv_SalesTax
        End Get
        Set(value As Text)
            _lsv_SalesTax = value
        End Set
    End Property

    ''' <summary>
    ''' Plain String header for the matchcode column of the listing whose caption is lsv_SalesTax.
    ''' </summary>
    <Category("SalesTax")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'MwSt.-Satz - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_SalesTax_Matchcode() As String
        Get
            Return _lsv_clm_SalesTax_Matchcode
        End Get
        Set(value As String)
            _lsv_clm_SalesTax_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Message for deleting a tax rate; #return# is the only token its help text lists.
    ''' </summary>
    <Category("SalesTax")>
    <Description("Hier geben Sie die Nachricht für 'MwSt.-Satz - Löschen' ein." & vbCrLf & "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_SalesTax_Delete() As String
        Get
            Return _msg_SalesTax_Delete
        End Get
        Set(value As String)
            _msg_SalesTax_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' Already-deleted message for tax rates, with the same three tokens as the sales-type message.
    ''' Because the two are separate properties, each record kind can use its own wording.
    ''' </summary>
    <Category("SalesTax")>
    <Description("Hier geben Sie die Nachricht für 'MwSt.-Satz - Bereits Gelöscht' ein." & vbCrLf & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_SalesTax_Killed() As String
        Get
            Return _msg_SalesTax_Killed
        End Get
        Set(value As String)
            _msg_SalesTax_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' Duplicate-record message for tax rates. The setter stores whatever arrives, including an
    ''' empty string or Nothing.
    ''' </summary>
    <Category("SalesTax")>
    <Description("Hier geben Sie die Nachricht für 'MwSt.-Satz - Bereits Vorhanden' ein." & vbCrLf & "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_SalesTax_DoubleRecord() As String
        Get
            Return _msg_SalesTax_DoubleRecord
        End Get
        Set(value As String)
            _msg_SalesTax_DoubleRecord = value
        End Set
    End Property

#End Region

#End Region

#Region "Salutation"

#Region "MultiLanguage"

    ''' <summary>
    ''' Button caption for the salutation screen. It is TextType, as are all btn_ properties in this
    ''' class.
    ''' </summary>
    <Category("Salutation")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Anrede' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Salutation() As TextType
        Get
            Return _btn_Salutation
        End Get
        Set(value As TextType)
            _btn_Salutation = value
        End Set
    End Property

    ''' <summary>
    ''' Salutation headline. The Salutation group repeats the tax group's Headline, Register,
    ''' Search, Selection and Matchcode members and adds letter-header and form-of-address texts.
    ''' </summary>
    <Category("Salutation")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Anrede - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Salutation_Headline() As Text
        Get
            Return _lbl_Salutation_Headline
        End Get
        Set(value As Text)
            _lbl_Salutation_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' As in the tax group, the Register, Search and Selection headlines share one Description
    ''' text.
    ''' </summary>
    <Category("Salutation")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Anrede - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Salutation_Headline_Register() As Text
        Get
            Return _lbl_Salutation_Headline_Register
        End Get
        Set(value As Text)
            _lbl_Salutation_Headline_Register = value
        End Set
    End Property

    ''' <summary>
    ''' Help text is the same as the Register headline's; only the name separates them.
    ''' </summary>
    <Category("Salutation")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Anrede - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Salutation_Headline_Search() As Text
        Get
            Return _lbl_Salutation_Headline_Search
        End Get
        Set(value As Text)
            _lbl_Salutation_Headline_Search = value
        End Set
    End Property

    ''' <summary>
    ''' Last of the three headlines that share help text; it is stored independently of the other
    ''' two.
    ''' </summary>
    <Category("Salutation")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Anrede - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Salutation_Headline_Selection() As Text
        Get
            Return _lbl_Salutation_Headline_Selection
        End Get
        Set(value As Text)
            _lbl_Salutation_Headline_Selection = value
        End Set
    End Property

    ''' <summary>
    ''' Matchcode label caption, paired with txt_Salutation_Matchcode and the column header
    ''' lsv_clm_Salutation_Matchcode.
    ''' </summary>
    <Category("Salutation")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Anrede - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Salutation_Matchcode() As Text
        Get
            Return _lbl_Salutation_Matchcode
        End Get
        Set(value As Text)
            _lbl_Salutation_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the attention-of (z.Hd.) letter-header entry. This entry appears three times in
    ''' this class: here, as the text box txt_Salutation_HeaderForTheAttentionOf and as the column
    ''' header lsv_clm_Salutation_HeaderForTheAttentionOf. Wording changes usually touch all three.
    ''' </summary>
    <Category("Salutation")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Anrede - Briefkopf (z.Hd.)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Salutation_HeaderForTheAttentionOf() As Text
        Get
            Return _lbl_Salutation_HeaderForTheAttentionOf
        End Get
        Set(value As Text)
            _lbl_Salutation_HeaderForTheAttentionOf = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the care-of (c/o) letter-header entry. Like the attention-of entry, it has a
    ''' label, a text-box caption and a column header.
    ''' </summary>
    <Category("Salutation")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Anrede - Briefkopf (c/o)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Salutation_HeaderCareOf() As Text
        Get
            Return _lbl_Salutation_HeaderCareOf
        End Get
        Set(value As Text)
            _lbl_Salutation_HeaderCareOf = value
        End Set
    End Property

    ''' <summary>
    ''' Form of address 1 has its own label and text box. The listing, however, has one column
    ''' caption, lsv_clm_Salutation_FormOfAddress, without a number suffix.
    ''' </summary>
    <Category("Salutation")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Anrede - Briefanrede 1' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Salutation_FormOfAddress1() As Text
        Get
            Return _lbl_Salutation_FormOfAddress1
        End Get
        Set(value As Text)
            _lbl_Salutation_FormOfAddress1 = value
        End Set
    End Property

    ''' <summary>
    ''' Second form of address, described as the lower-case (klein) variant. It is stored separately
    ''' from the first, and nothing here derives one from the other.
    ''' </summary>
    <Category("Salutation")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Anrede - Briefanrede 2 (klein)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Salutation_FormOfAddress2() As Text
        Get
            Return _lbl_Salutation_FormOfAddress2
        End Get
        Set(value As Text)
            _lbl_Salutation_FormOfAddress2 = value
        End Set
    End Property

    ''' <summary>
    ''' Label for the online-display flag. Its column header is lsv_clm_Salutation_OnlineActive.
    ''' </summary>
    <Category("Salutation")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Anrede - Anzeige online' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Salutation_OnlineActive() As Text
        Get
            Return _lbl_Salutation_OnlineActive
        End Get
        Set(value As Text)
            _lbl_Salutation_OnlineActive = value
        End Set
    End Property

    ''' <summary>
    ''' Text-box caption for the salutation matchcode; it is Text like the label, not a String like
    ''' the column header.
    ''' </summary>
    <Category("Salutation")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Anrede - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Salutation_Matchcode() As Text
        Get
            Return _txt_Salutation_Matchcode
        End Get
        Set(value As Text)
            _txt_Salutation_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Text-box caption for the attention-of entry, the input counterpart of the label above.
    ''' </summary>
    <Category("Salutation")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Anrede - Briefkopf (z.Hd.)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Salutation_HeaderForTheAttentionOf() As Text
        Get
            Return _txt_Salutation_HeaderForTheAttentionOf
        End Get
        Set(value As Text)
            _txt_Salutation_HeaderForTheAttentionOf = value
        End Set
    End Property

    ''' <summary>
    ''' Text-box caption for the care-of entry.
    ''' </summary>
    <Category("Salutation")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Anrede - Briefkopf (c/o)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Salutation_HeaderCareOf() As Text
        Get
            Return _txt_Salutation_HeaderCareOf
        End Get
        Set(value As Text)
            _txt_Salutation_HeaderCareOf = value
        End Set
    End Property

    ''' <summary>
    ''' Text-box caption for form of address 1.
    ''' </summary>
    <Category("Salutation")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Anrede - Briefanrede 1' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Salutation_FormOfAddress1() As Text
        Get
            Return _txt_Salutation_FormOfAddress1
        End Get
        Set(value As Text)
            _txt_Salutation_FormOfAddress1 = value
        End Set
    End Property

    ''' <summary>
    ''' Text-box caption for the lower-case form of address 2.
    ''' </summary>
    <Category("Salutation")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Anrede - Briefanrede 2 (klein)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Salutation_FormOfAddress2() As Text
        Get
            Return _txt_Salutation_FormOfAddress2
        End Get
        Set(value As Text)
            _txt_Salutation_FormOfAddress2 = value
        End Set
    End Property

    ''' <summary>
    ''' Caption of the list view for the salutation listing, typed Text; the column headers that
    ''' follow are Strings.
    ''' </summary>
    <Category("Salutation")>
    <Description("Hier geben Sie die Beschriftung des List-View für 'Anrede - Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_Salutation() As Text
        Get
            Return _lsv_Salutation
        End Get
        Set(value As Text)
            _lsv_Salutation = value
        End Set
    End Property

    ''' <summary>
    ''' Matchcode column header of the salutation listing.
    ''' </summary>
    <Category("Salutation")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Anrede - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Salutation_Matchcode() As String
        Get
            Return _lsv_clm_Salutation_Matchcode
        End Get
        Set(value As String)
            _lsv_clm_Salutation_Matchcode = value
        End Set
    End Property

    ''' <summary>
    ''' Attention-of column header; the third member of that entry's label, text box and column set.
    ''' </summary>
    <Category("Salutation")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Anrede - Briefkopf (z.Hd.)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Salutation_HeaderForTheAttentionOf() As String
        Get
            Return _lsv_clm_Salutation_HeaderForTheAttentionOf
        End Get
        Set(value As String)
            _lsv_clm_Salutation_HeaderForTheAttentionOf = value
        End Set
    End Property

    ''' <summary>
    ''' Care-of column header.
    ''' </summary>
    <Category("Salutation")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Anrede - Briefkopf (c/o)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Salutation_HeaderCareOf() As String
        Get
            Return _lsv_clm_Salutation_HeaderCareOf
        End Get
        Set(value As String)
            _lsv_clm_Salutation_HeaderCareOf = value
        End Set
    End Property

    ''' <summary>
    ''' Single form-of-address column header; there is no numbered variant of it in this class.
    ''' </summary>
    <Category("Salutation")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Anrede - Briefanrede' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Salutation_FormOfAddress() As String
        Get
            Return _lsv_clm_Salutation_FormOfAddress
        End Get
        Set(value As String)
            _lsv_clm_Salutation_FormOfAddress = value
        End Set
    End Property

    ''' <summary>
    ''' Column header for the online-display flag.
    ''' </summary>
    <Category("Salutation")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Anrede - Anzeige online' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Salutation_OnlineActive() As String
        Get
            Return _lsv_clm_Salutation_OnlineActive
        End Get
        Set(value As String)
            _lsv_clm_Salutation_OnlineActive = value
        End Set
    End Property

    ''' <summary>
    ''' Message for deleting a salutation; like the tax version, it lists only #return#.
    ''' </summary>
    <Category("Salutation")>
    <Description("Hier geben Sie die Nachricht für 'Anrede - Löschen' ein." & vbCrLf & "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Salutation_Delete() As String
        Get
            Return _msg_Salutation_Delete
        End Get
        Set(value As String)
            _msg_Salutation_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' Already-deleted message for salutations, with the #return#, #Zeit# and #Benutzer# tokens. It
    ''' is stored raw, like the other messages.
    ''' </summary>
    <Category("Salutation")>
    <Description("Hier geben Sie die Nachricht für 'Anrede - Bereits Gelöscht' ein." & vbCrLf & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Salutation_Killed() As String
        Get
            Return _msg_Salutation_Killed
        End Get
        Set(value As String)
            _msg_Salutation_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' Duplicate-record message for salutations; only #return# is listed.
    ''' </summary>
    <Category("Salutation")>
    <Description("Hier geben Sie die Nachricht für 'Anrede - Bereits Vorhanden' ein." & vbCrLf & "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Salutation_DoubleRecord() As String
        Get
            Return _msg_Salutation_DoubleRecord
        End Get
        Set(value As String)
            _msg_Salutation_DoubleRecord = value
        End Set
    End Property

    ''' <summary>
    ''' Unlike the lbl, txt and lsv members, this holds an explanatory text about entering the
    ''' standard form of address, according to its Description. It is stored as a String.
    ''' </summary>
    <Category("Salutation")>
    <Description("Hier geben Sie eine Information zu der Eintragung der Standard Brief-Anrede ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property def_Salutation_FormOfAddressStandard() As String
        Get
            Return _def_Salutation_FormOfAddressStandard
        End Get
        Set(value As String)
            _def_Salutation_FormOfAddressStandard = value
        End Set
    End Property

#End Region

#End Region

#Region "Search"

    ''' <summary>
    ''' Search-filter captions. Every setter in this region ignores Nothing, so a stored caption can
    ''' be replaced through the property but not cleared.
    ''' </summary>
    <Category("Search")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Suche - Filter' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Search_Filter() As TextType
        Get
            Return _btn_Search_Filter
        End Get
        Set(value As TextType)
            ' Assigning Nothing does nothing and raises no error. For example, if the field holds
            ' caption A, setting Nothing leaves A and the getter still returns A; setting caption
            ' B then returns B. A caller cannot tell that the assignment was dropped.
            If value IsNot Nothing Then _btn_Search_Filter = value
        End Set
    End Property

    ''' <summary>
    ''' Filter button for addresses; it uses the same Nothing guard.
    ''' </summary>
    <Category("Search")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Suche - Filter - Adresse' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Search_Filter_Address() As TextType
        Get
            Return _btn_Search_Filter_Address
        End Get
        Set(value As TextType)
            If value IsNot Nothing Then _btn_Search_Filter_Address = value
        End Set
    End Property

    ''' <summary>
    ''' Filter button for contact persons (Ansprechpartner).
    ''' </summary>
    <Category("Search")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Suche - Filter - Ansprechpartner' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Search_Filter_AddressContactPerson() As TextType
        Get
            Return _btn_Search_Filter_AddressContactPerson
        End Get
        Set(value As TextType)
            If value IsNot Nothing Then _btn_Search_Filter_AddressContactPerson = value
        End Set
    End Property

    ''' <summary>
    ''' Filter button for customers (Kunde); the property name mentions additional info while the
    ''' Description only says customer.
    ''' </summary>
    <Category("Search")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Suche - Filter - Kunde' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Search_Filter_CustomerAdditionalInfo() As TextType
        Get
            Return _btn_Search_Filter_CustomerAdditionalInfo
        End Get
        Set(value As TextType)
            If value IsNot Nothing Then _btn_Search_Filter_CustomerAdditionalInfo = value
        End Set
    End Property

    ''' <summary>
    ''' Filter button for articles (Artikel).
    ''' </summary>
    <Category("Search")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Suche - Filter - Artikel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Search_Filter_ArticleAdditionalInfo() As TextType
        Get
            Return _btn_Search_Filter_ArticleAdditionalInfo
        End Get
        Set(value As TextType)
            If value IsNot Nothing Then _btn_Search_Filter_ArticleAdditionalInfo = value
        End Set
    End Property

    ''' <summary>
    ''' Filter button for stock (Lager).
    ''' </summary>
    <Category("Search")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Suche - Filter - Lager' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Search_Filter_ArticleStock() As TextType
        Get
            Return _btn_Search_Filter_ArticleStock
        End Get
        Set(value As TextType)
            If value IsNot Nothing Then _btn_Search_Filter_ArticleStock = value
        End Set
    End Property

    ''' <summary>
    ''' Filter button for contact-person info. It is distinct from the plain contact-person filter
    ''' above and has its own field.
    ''' </summary>
    <Category("Search")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Suche - Filter - Ansprechpartner-Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Search_Filter_ContactPersonAdditionalInfo() As TextType
        Get
            Return _btn_Search_Filter_ContactPersonAdditionalInfo
        End Get
        Set(value As TextType)
            If value IsNot Nothing Then _btn_Search_Filter_ContactPersonAdditionalInfo = value
        End Set
    End Property

    ''' <summary>
    ''' Filter button for the billing add-on (Faktura-Zusatz).
    ''' </summary>
    <Category("Search")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Suche - Filter - Faktura-Zusatz' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Search_Filter_CustomerBillingAdditionalInfo() As TextType
        Get
            Return _btn_Search_Filter_CustomerBillingAdditionalInfo
        End Get
        Set(value As TextType)
            If value IsNot Nothing Then _btn_Search_Filter_CustomerBillingAdditionalInfo = value
        End Set
    End Property

    ''' <summary>
    ''' Filter button for distributors (Lieferant).
    ''' </summary>
    <Category("Search")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Suche - Filter - Lieferant' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Search_Filter_DistributorAdditionalInfo() As TextType
        Get
            Return _btn_Search_Filter_DistributorAdditionalInfo
        End Get
        Set(value As TextType)
            If value IsNot Nothing Then _btn_Search_Filter_DistributorAdditionalInfo = value
        End Set
    End Property

    ''' <summary>
    ''' Filter button for agents (Vertreter).
    ''' </summary>
    <Category("Search")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Suche - Filter - Vertreter' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Search_Filter_AgentAdditionalInfo() As TextType
        Get
            Return _btn_Search_Filter_AgentAdditionalInfo
        End Get
        Set(value As TextType)
            ' Last of the guarded setters. A new search-filter caption needs the same IsNot
            ' Nothing check for the region to behave alike.
            If value IsNot Nothing Then _btn_Search_Filter_AgentAdditionalInfo = value
        End Set
    End Property

#End Region

#End Region

End Class
