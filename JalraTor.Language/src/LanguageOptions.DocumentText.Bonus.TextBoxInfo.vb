' Stores the translatable captions and message templates for the voucher screens, the text-box
' info display, the document-text screen and the voucher report filter, as one part of the
' LanguageOptions class. Every member has the same shape: an Overridable property whose getter and
' setter only read and write a private backing field, with no validation, conversion or change
' notification. The Category attribute groups each property under its region name in a property
' grid, and the Description supplies the German hint shown there.
' DesignerSerializationVisibility.Content tells the designer serializer to write out the value's
' contents. Fields hold Nothing until something assigns them, so readers must expect Nothing.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Bonus"

    ''' <summary>
    ''' First of two caption pairs for the voucher filter (released / not released, disabled / not
    ''' disabled). Each caption has its own field, so nothing here makes the two halves of a pair
    ''' differ, or requires both to be set.
    ''' </summary>
    <Category("Bonus")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'Gutschein - Filter - freigegebene Gutscheine' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Bonus_Released() As Text
        Get
            ' Returns whatever was last assigned, or Nothing if no assignment has happened yet;
            ' nothing is supplied lazily.
            Return _chk_Bonus_Released
        End Get
        Set(value As Text)
            ' Stores the value exactly as given, Nothing included. No event is raised, so nothing
            ' in this setter tells an open screen that the caption changed.
            _chk_Bonus_Released = value
        End Set
    End Property
    ''' <summary>
    ''' Backing field for chk_Bonus_Released; the property above is the only code here that reads or
    ''' writes it.
    ''' </summary>
    Private _chk_Bonus_Released As Text

    ''' <summary>
    ''' Opposite caption to chk_Bonus_Released. Only the Description text ties the two together; the
    ''' code does not link them.
    ''' </summary>
    <Category("Bonus")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'Gutschein - Filter - nicht freigegebene Gutscheine' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Bonus_NotReleased() As Text
        Get
            Return _chk_Bonus_NotReleased
        End Get
        Set(value As Text)
            _chk_Bonus_NotReleased = value
        End Set
    End Property
    ''' <summary>
    ''' Stays Nothing until assigned, independently of the released caption's field.
    ''' </summary>
    Private _chk_Bonus_NotReleased As Text

    ''' <summary>
    ''' Starts the second filter pair. It is kept apart from the released pair, so any combination
    ''' of the four captions can be set.
    ''' </summary>
    <Category("Bonus")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'Gutschein - Filter - deaktivierte Gutscheine' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Bonus_Disabled() As Text
        Get
            Return _chk_Bonus_Disabled
        End Get
        Set(value As Text)
            _chk_Bonus_Disabled = value
        End Set
    End Property
    Private _chk_Bonus_Disabled As Text

    ''' <summary>
    ''' Opposite caption to chk_Bonus_Disabled. Like the other three filter captions, it is neither
    ''' checked nor defaulted here.
    ''' </summary>
    <Category("Bonus")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'Gutschein - Filter - nicht deaktivierte Gutscheine' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Bonus_NotDisabled() As Text
        Get
            Return _chk_Bonus_NotDisabled
        End Get
        Set(value As Text)
            _chk_Bonus_NotDisabled = value
        End Set
    End Property
    Private _chk_Bonus_NotDisabled As Text

    ''' <summary>
    ''' Shop1 to Shop5 are five separate properties, not an indexed collection. Code that needs the
    ''' caption for shop n must pick the property by name, and another shop would need another
    ''' property written in this same pattern.
    ''' </summary>
    <Category("Bonus")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'Gutschein - Shop Gültigkeit - Shop 1' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Bonus_Shop1() As Text
        Get
            Return _chk_Bonus_Shop1
        End Get
        Set(value As Text)
            _chk_Bonus_Shop1 = value
        End Set
    End Property
    Private _chk_Bonus_Shop1 As Text

    ''' <summary>
    ''' Second shop-validity caption; it follows the same plain get/set pattern and has no link to
    ''' Shop1.
    ''' </summary>
    <Category("Bonus")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'Gutschein - Shop Gültigkeit - Shop 2' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Bonus_Shop2() As Text
        Get
            Return _chk_Bonus_Shop2
        End Get
        Set(value As Text)
            _chk_Bonus_Shop2 = value
        End Set
    End Property
    Private _chk_Bonus_Shop2 As Text

    ''' <summary>
    ''' Third shop-validity caption. Each shop caption may stay Nothing while the others are set.
    ''' </summary>
    <Category("Bonus")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'Gutschein - Shop Gültigkeit - Shop 3' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Bonus_Shop3() As Text
        Get
            Return _chk_Bonus_Shop3
        End Get
        Set(value As Text)
            _chk_Bonus_Shop3 = value
        End Set
    End Property
    Private _chk_Bonus_Shop3 As Text

    ''' <summary>
    ''' Fourth shop-validity caption, stored in its own field with no range or index check.
    ''' </summary>
    <Category("Bonus")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'Gutschein - Shop Gültigkeit - Shop 4' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Bonus_Shop4() As Text
        Get
            Return _chk_Bonus_Shop4
        End Get
        Set(value As Text)
            _chk_Bonus_Shop4 = value
        End Set
    End Property
    Private _chk_Bonus_Shop4 As Text

    ''' <summary>
    ''' Last of the five shop-validity captions. No property for a sixth shop exists in this class
    ''' part.
    ''' </summary>
    <Category("Bonus")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'Gutschein - Shop Gültigkeit - Shop 5' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Bonus_Shop5() As Text
        Get
            Return _chk_Bonus_Shop5
        End Get
        Set(value As Text)
            _chk_Bonus_Shop5 = value
        End Set
    End Property
    Private _chk_Bonus_Shop5 As Text

    ''' <summary>
    ''' Caption for the percentage option of the voucher kind choice. It and rad_Bonus_Character_Sum
    ''' are independent fields, so which option is selected is never decided or stored here.
    ''' </summary>
    <Category("Bonus")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Gutschein - Art - Prozentual' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Bonus_Character_Percent() As Text
        Get
            Return _rad_Bonus_Character_Percent
        End Get
        Set(value As Text)
            _rad_Bonus_Character_Percent = value
        End Set
    End Property
    Private _rad_Bonus_Character_Percent As Text

    ''' <summary>
    ''' Caption for the sum option that pairs with rad_Bonus_Character_Percent; the setter accepts
    ''' any Text value, Nothing included.
    ''' </summary>
    <Category("Bonus")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'Gutschein - Art - Summe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Bonus_Character_Sum() As Text
        Get
            Return _rad_Bonus_Character_Sum
        End Get
        Set(value As Text)
            _rad_Bonus_Character_Sum = value
        End Set
    End Property
    Private _rad_Bonus_Character_Sum As Text

    ''' <summary>
    ''' A plain String, unlike the Text-typed captions above. Per the Description, #return# marks a
    ''' line break, so a template such as "Delete template?#return#Continue?" is meant to show as
    ''' two lines. The getter returns the template unchanged, so nothing here replaces the
    ''' placeholder.
    ''' </summary>
    <Category("Bonus")>
    <Description("Hier geben Sie die Nachricht für 'Gutschein - Vorlage - Löschen' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Bonus_Boilerplate_Delete() As String
        Get
            ' Returns the raw template, placeholders included.
            Return _msg_Bonus_Boilerplate_Delete
        End Get
        Set(value As String)
            _msg_Bonus_Boilerplate_Delete = value
        End Set
    End Property
    ''' <summary>
    ''' Holds the delete-confirmation template verbatim; it is Nothing until assigned.
    ''' </summary>
    Private _msg_Bonus_Boilerplate_Delete As String

    ''' <summary>
    ''' Per the Description, this template may contain #return#, #Zeit# and #Benutzer#. The property
    ''' stores the text as given and checks none of the placeholders, so a template without #Zeit#
    ''' or #Benutzer# is accepted.
    ''' </summary>
    <Category("Bonus")>
    <Description("Hier geben Sie die Nachricht für 'Gutschein - Vorlage - Bereits Gelöscht' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch, " &
                 "#Zeit# - für Löschdatum und Zeit, " &
                 "#Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Bonus_Boilerplate_Killed() As String
        Get
            Return _msg_Bonus_Boilerplate_Killed
        End Get
        Set(value As String)
            _msg_Bonus_Boilerplate_Killed = value
        End Set
    End Property
    ''' <summary>
    ''' Holds the already-deleted template, with all three placeholders still unresolved.
    ''' </summary>
    Private _msg_Bonus_Boilerplate_Killed As String

    ''' <summary>
    ''' Template for the already-exists case of a voucher template. Only #return# is listed for it,
    ''' and the setter does not enforce even that.
    ''' </summary>
    <Category("Bonus")>
    <Description("Hier geben Sie die Nachricht für 'Gutschein - Vorlage - Bereits Vorhanden' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Bonus_Boilerplate_DoubleRecord() As String
        Get
            Return _msg_Bonus_Boilerplate_DoubleRecord
        End Get
        Set(value As String)
            _msg_Bonus_Boilerplate_DoubleRecord = value
        End Set
    End Property
    Private _msg_Bonus_Boilerplate_DoubleRecord As String

    ''' <summary>
    ''' Template for missing-input validation of a voucher template. It is stored and returned
    ''' verbatim, with no placeholder substitution here.
    ''' </summary>
    <Category("Bonus")>
    <Description("Hier geben Sie die Nachricht für 'Gutschein - Vorlage - Fehlende Eingaben' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Bonus_Boilerplate_Validate() As String
        Get
            Return _msg_Bonus_Boilerplate_Validate
        End Get
        Set(value As String)
            _msg_Bonus_Boilerplate_Validate = value
        End Set
    End Property
    Private _msg_Bonus_Boilerplate_Validate As String

    ''' <summary>
    ''' Template for a duplicate voucher code. It is kept separate from
    ''' msg_Bonus_Boilerplate_DoubleRecord, so the two duplicate messages can word things
    ''' differently.
    ''' </summary>
    <Category("Bonus")>
    <Description("Hier geben Sie die Nachricht für 'Gutscheine - Gutschein-Code bereits vorhanden' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Bonus_DoubleCode() As String
        Get
            Return _msg_Bonus_DoubleCode
        End Get
        Set(value As String)
            _msg_Bonus_DoubleCode = value
        End Set
    End Property
    ''' <summary>
    ''' Last field of the Bonus region; like the others, it starts as Nothing.
    ''' </summary>
    Private _msg_Bonus_DoubleCode As String

#End Region

#Region "TextBoxInfo"

    ''' <summary>
    ''' First of six headline captions for the text-box info display, one per kind of number or
    ''' code. Each kind has its own property, so any further kind would need another property of the
    ''' same shape.
    ''' </summary>
    <Category("TextBoxInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Textbox-Info - Kundennummer - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_TextBoxInfo_CustomerNumberInfo_Headline() As Text
        Get
            Return _lbl_TextBoxInfo_CustomerNumberInfo_Headline
        End Get
        Set(value As Text)
            _lbl_TextBoxInfo_CustomerNumberInfo_Headline = value
        End Set
    End Property
    Private _lbl_TextBoxInfo_CustomerNumberInfo_Headline As Text

    ''' <summary>
    ''' Headline caption for the debitor-number variant; it is set and read independently of the
    ''' customer-number headline.
    ''' </summary>
    <Category("TextBoxInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Textbox-Info - Debitornummer - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_TextBoxInfo_DebitorNumberInfo_Headline() As Text
        Get
            Return _lbl_TextBoxInfo_DebitorNumberInfo_Headline
        End Get
        Set(value As Text)
            _lbl_TextBoxInfo_DebitorNumberInfo_Headline = value
        End Set
    End Property
    Private _lbl_TextBoxInfo_DebitorNumberInfo_Headline As Text

    ''' <summary>
    ''' Headline caption for the object-number variant, following the same unchecked get/set
    ''' pattern.
    ''' </summary>
    <Category("TextBoxInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Textbox-Info - Objektnummer - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_TextBoxInfo_ObjectNumberInfo_Headline() As Text
        Get
            Return _lbl_TextBoxInfo_ObjectNumberInfo_Headline
        End Get
        Set(value As Text)
            _lbl_TextBoxInfo_ObjectNumberInfo_Headline = value
        End Set
    End Property
    Private _lbl_TextBoxInfo_ObjectNumberInfo_Headline As Text

    ''' <summary>
    ''' Headline caption for the article-number variant. It is a separate field from the distributor
    ''' article-number headline.
    ''' </summary>
    <Category("TextBoxInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Textbox-Info - Artikelnummer - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_TextBoxInfo_ArticleNumberInfo_Headline() As Text
        Get
            Return _lbl_TextBoxInfo_ArticleNumberInfo_Headline
        End Get
        Set(value As Text)
            _lbl_TextBoxInfo_ArticleNumberInfo_Headline = value
        End Set
    End Property
    Private _lbl_TextBoxInfo_ArticleNumberInfo_Headline As Text

    ''' <summary>
    ''' Headline caption for the distributor article-number variant. It accepts Nothing like every
    ''' other setter here.
    ''' </summary>
    <Category("TextBoxInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Textbox-Info - Lieferant-Artikelnummer - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_TextBoxInfo_DistributorArticleNumberInfo_Headline() As Text
        Get
            Return _lbl_TextBoxInfo_DistributorArticleNumberInfo_Headline
        End Get
        Set(value As Text)
            _lbl_TextBoxInfo_DistributorArticleNumberInfo_Headline = value
        End Set
    End Property
    Private _lbl_TextBoxInfo_DistributorArticleNumberInfo_Headline As Text

    ''' <summary>
    ''' Headline caption for the article-code variant, the last of the six headline properties.
    ''' </summary>
    <Category("TextBoxInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Textbox-Info - Artikelcode - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_TextBoxInfo_ArticleCodeInfo_Headline() As Text
        Get
            Return _lbl_TextBoxInfo_ArticleCodeInfo_Headline
        End Get
        Set(value As Text)
            _lbl_TextBoxInfo_ArticleCodeInfo_Headline = value
        End Set
    End Property
    Private _lbl_TextBoxInfo_ArticleCodeInfo_Headline As Text

    ''' <summary>
    ''' Caption for the filter label. It is stored separately from txt_TextBoxInfo_Filter, so the
    ''' label and the text field can carry different texts.
    ''' </summary>
    <Category("TextBoxInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Textbox-Info - Filter' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_TextBoxInfo_Filter() As Text
        Get
            Return _lbl_TextBoxInfo_Filter
        End Get
        Set(value As Text)
            _lbl_TextBoxInfo_Filter = value
        End Set
    End Property
    Private _lbl_TextBoxInfo_Filter As Text

    ''' <summary>
    ''' Text-field counterpart to lbl_TextBoxInfo_Filter. Both are typed Text, and neither setter
    ''' copies or checks the other.
    ''' </summary>
    <Category("TextBoxInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Textbox-Info - Filter' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TextBoxInfo_Filter() As Text
        Get
            Return _txt_TextBoxInfo_Filter
        End Get
        Set(value As Text)
            _txt_TextBoxInfo_Filter = value
        End Set
    End Property
    Private _txt_TextBoxInfo_Filter As Text

#End Region

#Region "DocumentText"

    ''' <summary>
    ''' The only property in this file typed TextType rather than Text or String. Callers must use
    ''' it through that type, and it cannot be swapped for one of the Text captions without changing
    ''' the declared type here.
    ''' </summary>
    <Category("DocumentText")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Beleg-Text' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_DocumentText() As TextType
        Get
            Return _btn_DocumentText
        End Get
        Set(value As TextType)
            _btn_DocumentText = value
        End Set
    End Property
    ''' <summary>
    ''' Backing field of type TextType; Nothing until assigned.
    ''' </summary>
    Private _btn_DocumentText As TextType

    ''' <summary>
    ''' Main headline caption for the document-text screen; it is stored apart from the register and
    ''' search headlines below.
    ''' </summary>
    <Category("DocumentText")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg-Text - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DocumentText_Headline() As Text
        Get
            Return _lbl_DocumentText_Headline
        End Get
        Set(value As Text)
            _lbl_DocumentText_Headline = value
        End Set
    End Property
    Private _lbl_DocumentText_Headline As Text

    ''' <summary>
    ''' Headline for the register listing. It has its own field, apart from the main headline and
    ''' the search headline.
    ''' </summary>
    <Category("DocumentText")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg-Text - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DocumentText_Headline_Register() As Text
        Get
            Return _lbl_DocumentText_Headline_Register
        End Get
        Set(value As Text)
            _lbl_DocumentText_Headline_Register = value
        End Set
    End Property
    Private _lbl_DocumentText_Headline_Register As Text

    ''' <summary>
    ''' Headline for the search view. It has a separate field from
    ''' lbl_DocumentText_Headline_Register, so the two headings can hold different texts even though
    ''' their Descriptions read alike.
    ''' </summary>
    <Category("DocumentText")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg-Text - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DocumentText_Headline_Search() As Text
        Get
            Return _lbl_DocumentText_Headline_Search
        End Get
        Set(value As Text)
            _lbl_DocumentText_Headline_Search = value
        End Set
    End Property
    Private _lbl_DocumentText_Headline_Search As Text

    ''' <summary>
    ''' Label caption for the match-code input, paired by name with txt_DocumentText_Matchcode and
    ''' lsv_clm_DocumentText_Matchcode; the code does not link the three.
    ''' </summary>
    <Category("DocumentText")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg-Text - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DocumentText_Matchcode() As Text
        Get
            Return _lbl_DocumentText_Matchcode
        End Get
        Set(value As Text)
            _lbl_DocumentText_Matchcode = value
        End Set
    End Property
    Private _lbl_DocumentText_Matchcode As Text

    ''' <summary>
    ''' Label caption for the document text input, paired by name with txt_DocumentText_Text.
    ''' </summary>
    <Category("DocumentText")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg-Text - Text' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DocumentText_Text() As Text
        Get
            Return _lbl_DocumentText_Text
        End Get
        Set(value As Text)
            _lbl_DocumentText_Text = value
        End Set
    End Property
    Private _lbl_DocumentText_Text As Text

    ''' <summary>
    ''' Label caption for the page-break-before option. The list column for the same option is the
    ''' String property lsv_clm_DocumentText_FormFeed_Before, not this Text value.
    ''' </summary>
    <Category("DocumentText")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg-Text - Seitenumbruch vor Text' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DocumentText_FormFeed_Before() As Text
        Get
            Return _lbl_DocumentText_FormFeed_Before
        End Get
        Set(value As Text)
            _lbl_DocumentText_FormFeed_Before = value
        End Set
    End Property
    Private _lbl_DocumentText_FormFeed_Before As Text

    ''' <summary>
    ''' Label caption for the page-break-after option, stored independently of the page-break-before
    ''' label.
    ''' </summary>
    <Category("DocumentText")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Beleg-Text - Seitenumbruch nach Text' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DocumentText_FormFeed_After() As Text
        Get
            Return _lbl_DocumentText_FormFeed_After
        End Get
        Set(value As Text)
            _lbl_DocumentText_FormFeed_After = value
        End Set
    End Property
    Private _lbl_DocumentText_FormFeed_After As Text

    ''' <summary>
    ''' Caption for the match-code text field, kept apart from its label caption.
    ''' </summary>
    <Category("DocumentText")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg-Text - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_DocumentText_Matchcode() As Text
        Get
            Return _txt_DocumentText_Matchcode
        End Get
        Set(value As Text)
            _txt_DocumentText_Matchcode = value
        End Set
    End Property
    Private _txt_DocumentText_Matchcode As Text

    ''' <summary>
    ''' Caption for the document text field, kept apart from lbl_DocumentText_Text.
    ''' </summary>
    <Category("DocumentText")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Beleg-Text - Text' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_DocumentText_Text() As Text
        Get
            Return _txt_DocumentText_Text
        End Get
        Set(value As Text)
            _txt_DocumentText_Text = value
        End Set
    End Property
    Private _txt_DocumentText_Text As Text

    ''' <summary>
    ''' Caption for the document-text list view itself. The headers of its columns are held
    ''' separately as plain Strings in the three lsv_clm properties that follow.
    ''' </summary>
    <Category("DocumentText")>
    <Description("Hier geben Sie die Beschriftung des List-View für 'Beleg-Text - Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_DocumentText() As Text
        Get
            Return _lsv_DocumentText
        End Get
        Set(value As Text)
            _lsv_DocumentText = value
        End Set
    End Property
    Private _lsv_DocumentText As Text

    ''' <summary>
    ''' Column header text held as a String. The three column properties are tied to the Matchcode,
    ''' page-break-before and page-break-after columns only through their names and Descriptions;
    ''' nothing here fixes column order or index.
    ''' </summary>
    <Category("DocumentText")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg-Text - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_DocumentText_Matchcode() As String
        Get
            Return _lsv_clm_DocumentText_Matchcode
        End Get
        Set(value As String)
            _lsv_clm_DocumentText_Matchcode = value
        End Set
    End Property
    ''' <summary>
    ''' Plain String field; it is Nothing, not an empty string, until assigned.
    ''' </summary>
    Private _lsv_clm_DocumentText_Matchcode As String

    ''' <summary>
    ''' Header for the page-break-before column. It is set independently of the matching lbl_
    ''' caption.
    ''' </summary>
    <Category("DocumentText")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg-Text - Seitenumbruch vor Text' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_DocumentText_FormFeed_Before() As String
        Get
            Return _lsv_clm_DocumentText_FormFeed_Before
        End Get
        Set(value As String)
            _lsv_clm_DocumentText_FormFeed_Before = value
        End Set
    End Property
    Private _lsv_clm_DocumentText_FormFeed_Before As String

    ''' <summary>
    ''' Header for the page-break-after column, the last of the three column headers.
    ''' </summary>
    <Category("DocumentText")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg-Text - Seitenumbruch nach Text' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_DocumentText_FormFeed_After() As String
        Get
            Return _lsv_clm_DocumentText_FormFeed_After
        End Get
        Set(value As String)
            _lsv_clm_DocumentText_FormFeed_After = value
        End Set
    End Property
    Private _lsv_clm_DocumentText_FormFeed_After As String

    ''' <summary>
    ''' Delete-confirmation template for document texts. It mirrors msg_Bonus_Boilerplate_Delete but
    ''' has its own field, so the two can be worded differently.
    ''' </summary>
    <Category("DocumentText")>
    <Description("Hier geben Sie die Nachricht für 'Beleg-Text - Löschen' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_DocumentText_Delete() As String
        Get
            Return _msg_DocumentText_Delete
        End Get
        Set(value As String)
            _msg_DocumentText_Delete = value
        End Set
    End Property
    Private _msg_DocumentText_Delete As String

    ''' <summary>
    ''' Already-deleted template for document texts. Per the Description it may contain #return#,
    ''' #Zeit# and #Benutzer#, and the code stores it without checking or replacing any of them.
    ''' </summary>
    <Category("DocumentText")>
    <Description("Hier geben Sie die Nachricht für 'Beleg-Text - Bereits Gelöscht' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch, " &
                 "#Zeit# - für Löschdatum und Zeit, " &
                 "#Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_DocumentText_Killed() As String
        Get
            Return _msg_DocumentText_Killed
        End Get
        Set(value As String)
            _msg_DocumentText_Killed = value
        End Set
    End Property
    ''' <summary>
    ''' Holds the already-deleted template verbatim for the document-text screen.
    ''' </summary>
    Private _msg_DocumentText_Killed As String

    ''' <summary>
    ''' Already-exists template for document texts. The Description lists only #return# for it, and
    ''' the setter accepts any string.
    ''' </summary>
    <Category("DocumentText")>
    <Description("Hier geben Sie die Nachricht für 'Beleg-Text - Bereits Vorhanden' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_DocumentText_DoubleRecord() As String
        Get
            Return _msg_DocumentText_DoubleRecord
        End Get
        Set(value As String)
            _msg_DocumentText_DoubleRecord = value
        End Set
    End Property
    Private _msg_DocumentText_DoubleRecord As String

#End Region

#Region "Report_Event"

    ''' <summary>
    ''' Headline caption for the voucher part of the report search selection. The Report_Event
    ''' category puts these six properties in their own property-grid group.
    ''' </summary>
    <Category("Report_Event")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Gutschein - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_Constant_Bonus_SearchFilter_Headline() As Text
        Get
            Return _lbl_Report_Constant_Bonus_SearchFilter_Headline
        End Get
        Set(value As Text)
            _lbl_Report_Constant_Bonus_SearchFilter_Headline = value
        End Set
    End Property
    Private _lbl_Report_Constant_Bonus_SearchFilter_Headline As Text

    ''' <summary>
    ''' Caption for the negate-selection option of the voucher report filter; the code stores it but
    ''' does not apply it to any filter logic.
    ''' </summary>
    <Category("Report_Event")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Gutschein - Auswahl Negieren' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_Constant_Bonus_SearchFilter_SelectionNegatived() As Text
        Get
            Return _lbl_Report_Constant_Bonus_SearchFilter_SelectionNegatived
        End Get
        Set(value As Text)
            _lbl_Report_Constant_Bonus_SearchFilter_SelectionNegatived = value
        End Set
    End Property
    Private _lbl_Report_Constant_Bonus_SearchFilter_SelectionNegatived As Text

    ''' <summary>
    ''' Caption for the start of the validity date range; it is paired by name with
    ''' lbl_Report_Constant_Bonus_SearchFilter_ValidToDate.
    ''' </summary>
    <Category("Report_Event")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Gutschein - Gültigkeit Start-Datum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_Constant_Bonus_SearchFilter_ValidFromDate() As Text
        Get
            Return _lbl_Report_Constant_Bonus_SearchFilter_ValidFromDate
        End Get
        Set(value As Text)
            _lbl_Report_Constant_Bonus_SearchFilter_ValidFromDate = value
        End Set
    End Property
    Private _lbl_Report_Constant_Bonus_SearchFilter_ValidFromDate As Text

    ''' <summary>
    ''' Caption for the end of the validity range. It is independent of the start caption, so
    ''' nothing here requires both to be set.
    ''' </summary>
    <Category("Report_Event")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Gutschein - Gültigkeit Start-Datum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_Constant_Bonus_SearchFilter_ValidToDate() As Text
        Get
            Return _lbl_Report_Constant_Bonus_SearchFilter_ValidToDate
        End Get
        Set(value As Text)
            _lbl_Report_Constant_Bonus_SearchFilter_ValidToDate = value
        End Set
    End Property
    Private _lbl_Report_Constant_Bonus_SearchFilter_ValidToDate As Text

    ''' <summary>
    ''' Caption for the release-date criterion of the voucher report filter.
    ''' </summary>
    <Category("Report_Event")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Gutschein - Freischaltung-Datum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_Constant_Bonus_SearchFilter_ReleasedDate() As Text
        Get
            Return _lbl_Report_Constant_Bonus_SearchFilter_ReleasedDate
        End Get
        Set(value As Text)
            _lbl_Report_Constant_Bonus_SearchFilter_ReleasedDate = value
        End Set
    End Property
    Private _lbl_Report_Constant_Bonus_SearchFilter_ReleasedDate As Text

    ''' <summary>
    ''' Caption for the deactivation-date criterion, the last property in this class part; like
    ''' every field here, it stays Nothing until assigned.
    ''' </summary>
    <Category("Report_Event")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Gutschein - Deaktiviert-Datum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_Constant_Bonus_SearchFilter_DeactivatedDate() As Text
        Get
            Return _lbl_Report_Constant_Bonus_SearchFilter_DeactivatedDate
        End Get
        Set(value As Text)
            _lbl_Report_Constant_Bonus_SearchFilter_DeactivatedDate = value
        End Set
    End Property
    Private _lbl_Report_Constant_Bonus_SearchFilter_DeactivatedDate As Text

#End Region

End Class
