' Holds the language-dependent captions and message texts for an article-group list view and its
' messages, and for the search/replace and image-insert panels of an HTML editing control. All of
' them are overridable properties on the partial LanguageOptions class. Each property is a plain
' pass-through: the getter returns a private backing field and the setter overwrites it. There is
' no validation, event or required order between properties, so they can be set and read in any
' sequence. The attributes shape the design-time property grid: Category groups the entries,
' Description supplies the German help text, and DesignerSerializationVisibility.Content makes the
' designer serialize each value's contents. The Implements iLanguage_KanBan clause on this partial
' declaration applies to the whole LanguageOptions class, but no property here has its own
' Implements clause, so none of them maps directly to an interface member.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "ArticleGroup < lsv_Columns >"
    ''' <summary>
    ''' The eight list-view column captions in this region are typed String, unlike the Text and
    ''' TextType values in the HTMLControl region. Each one therefore holds a single plain caption.
    ''' They share the "ArticleGroup" category with the message texts below, so the property grid
    ''' lists column headers and messages under one heading.
    ''' </summary>
    <Category("ArticleGroup")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Gruppe - Artikel-Beschreibung 2' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_ArticleGroup_ArticleDescription2 As String
        Get
            ' The getter applies no fallback or default substitution. A Nothing or empty string
            ' stored through the setter comes back unchanged.
            Return _lsv_clm_ArticleGroup_ArticleDescription2
        End Get
        Set(value As String)
            ' The value is stored without trimming, length check or change notification. Because
            ' the property is Overridable, a derived language class may replace either accessor,
            ' and callers should not rely on the pass-through behaviour when a subclass is in use.
            _lsv_clm_ArticleGroup_ArticleDescription2 = value
        End Set
    End Property

    ''' <summary>
    ''' This follows the same pattern as description 2. Its Description text differs only in the
    ''' digit, which is what tells a translator in the property grid which numbered description
    ''' column they are editing.
    ''' </summary>
    <Category("ArticleGroup")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Gruppe - Artikel-Beschreibung 3' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_ArticleGroup_ArticleDescription3 As String
        Get
            Return _lsv_clm_ArticleGroup_ArticleDescription3
        End Get
        Set(value As String)
            _lsv_clm_ArticleGroup_ArticleDescription3 = value
        End Set
    End Property

    ''' <summary>
    ''' Captions for descriptions 2 through 5 are four separate properties rather than one indexed
    ''' collection. Adding a sixth description column means adding another property with its own
    ''' backing field and attributes.
    ''' </summary>
    <Category("ArticleGroup")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Gruppe - Artikel-Beschreibung 4' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_ArticleGroup_ArticleDescription4 As String
        Get
            Return _lsv_clm_ArticleGroup_ArticleDescription4
        End Get
        Set(value As String)
            _lsv_clm_ArticleGroup_ArticleDescription4 = value
        End Set
    End Property

    ''' <summary>
    ''' This is the last of the numbered description column captions. Its accessors store and return
    ''' the raw string exactly like the three before it.
    ''' </summary>
    <Category("ArticleGroup")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Gruppe - Artikel-Beschreibung 5' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_ArticleGroup_ArticleDescription5 As String
        Get
            Return _lsv_clm_ArticleGroup_ArticleDescription5
        End Get
        Set(value As String)
            _lsv_clm_ArticleGroup_ArticleDescription5 = value
        End Set
    End Property

    ''' <summary>
    ''' This is the caption for the article-number column. Its Description names the German column
    ''' label "Artikel-Nummer", which keeps it distinct from the supplier number caption that
    ''' follows.
    ''' </summary>
    <Category("ArticleGroup")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Gruppe - Artikel-Nummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_ArticleGroup_ArticleNumber As String
        Get
            Return _lsv_clm_ArticleGroup_ArticleNumber
        End Get
        Set(value As String)
            _lsv_clm_ArticleGroup_ArticleNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Per its Description, this caption is for the supplier's own article number, a separate
    ''' column from the internal article number above. The two must not share one translation entry.
    ''' </summary>
    <Category("ArticleGroup")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Gruppe - Artikel-Nummer des Lieferanten' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_ArticleGroup_ArticleNumberDistributor As String
        Get
            Return _lsv_clm_ArticleGroup_ArticleNumberDistributor
        End Get
        Set(value As String)
            _lsv_clm_ArticleGroup_ArticleNumberDistributor = value
        End Set
    End Property

    ''' <summary>
    ''' This caption is for the article-code column. Like the other column captions, it is a String,
    ''' so assigning Nothing is accepted and returned unchanged by the getter.
    ''' </summary>
    <Category("ArticleGroup")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Gruppe - Artikel-Code' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_ArticleGroup_ArticleCode As String
        Get
            Return _lsv_clm_ArticleGroup_ArticleCode
        End Get
        Set(value As String)
            _lsv_clm_ArticleGroup_ArticleCode = value
        End Set
    End Property

    ''' <summary>
    ''' This caption is for the EAN column. The Description spells out the abbreviation so
    ''' translators know what the header refers to, while the stored value can remain the short
    ''' form.
    ''' </summary>
    <Category("ArticleGroup")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Gruppe - EAN (European Article Number)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_ArticleGroup_EAN As String
        Get
            Return _lsv_clm_ArticleGroup_EAN
        End Get
        Set(value As String)
            _lsv_clm_ArticleGroup_EAN = value
        End Set
    End Property

#End Region 'ArticleGroup < lsv_Columns >
#Region "ArticleGroup < Messages >"
    ''' <summary>
    ''' The message properties in this region start here. Their Description attributes are built by
    ''' joining two string constants with vbNewLine. VB folds this at compile time, so the grid help
    ''' shows the purpose on one line and the placeholder list on the next.
    ''' </summary>
    <Category("ArticleGroup")>
    <Description("Hier geben Sie die Nachricht für 'Artikel-Gruppe - Löschen' ein." & vbNewLine &
        "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_ArticleGroup_Delete As String
        Get
            ' The getter returns the message with its #return# tokens still in place. Nothing in
            ' this class replaces them with line breaks, so any code that shows the text must
            ' expand them itself.
            Return _msg_Article_ArticleGroup_Delete
        End Get
        Set(value As String)
            _msg_Article_ArticleGroup_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' This message has three placeholders according to its Description. For example, a stored
    ''' value such as "Deleted on #Zeit##return#by #Benutzer#" is returned verbatim, with all three
    ''' tokens unreplaced.
    ''' </summary>
    <Category("ArticleGroup")>
    <Description("Hier geben Sie die Nachricht für 'Artikel-Gruppe - Bereits Gelöscht' ein." & vbNewLine &
        "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_ArticleGroup_Killed As String
        Get
            ' Since the tokens are plain substrings of the stored text, a translation that drops
            ' #Zeit# or #Benutzer# simply loses that detail. The accessor neither checks for the
            ' tokens nor rejects text without them.
            Return _msg_Article_ArticleGroup_Killed
        End Get
        Set(value As String)
            _msg_Article_ArticleGroup_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' This is the message for a record that already exists. Only #return# is listed as a
    ''' placeholder, so no record details are meant to be embedded in this text.
    ''' </summary>
    <Category("ArticleGroup")>
    <Description("Hier geben Sie die Nachricht für 'Artikel-Gruppe - Bereits Vorhanden' ein." & vbNewLine &
        "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_ArticleGroup_DoubleRecord As String
        Get
            Return _msg_Article_ArticleGroup_DoubleRecord
        End Get
        Set(value As String)
            _msg_Article_ArticleGroup_DoubleRecord = value
        End Set
    End Property

    ''' <summary>
    ''' This is the message for an article that is already assigned to a different group. Its
    ''' Description lists only the #return# placeholder.
    ''' </summary>
    <Category("ArticleGroup")>
    <Description("Hier geben Sie die Nachricht für 'Artikel-Gruppe - Ausgewählter Artikel ist bereits in einer anderen Gruppe' ein." & vbNewLine &
        "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_ArticleGroup_ArticleInOtherGroup As String
        Get
            Return _msg_Article_ArticleGroup_ArticleInOtherGroup
        End Get
        Set(value As String)
            _msg_Article_ArticleGroup_ArticleInOtherGroup = value
        End Set
    End Property

    ''' <summary>
    ''' This is the message for when the chosen article is a variant article. It is kept separate
    ''' from the other-group message so each case can be worded independently.
    ''' </summary>
    <Category("ArticleGroup")>
    <Description("Hier geben Sie die Nachricht für 'Artikel-Gruppe - Artikel ist ein Varianten-Artikel' ein." & vbNewLine &
        "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_ArticleGroup_ArticleIsVariantArticle As String
        Get
            Return _msg_Article_ArticleGroup_ArticleIsVariantArticle
        End Get
        Set(value As String)
            _msg_Article_ArticleGroup_ArticleIsVariantArticle = value
        End Set
    End Property

    ''' <summary>
    ''' Go by the Description here rather than the name. It describes the case where the article is
    ''' already in another group and is being added to that other group, not a same-group case.
    ''' </summary>
    <Category("ArticleGroup")>
    <Description("Hier geben Sie die Nachricht für 'Artikel-Gruppe - Ausgewählter Artikel ist bereits in einer anderen Gruppe - Zufügen des Artikels zur anderen Gruppe' ein." & vbNewLine &
        "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_ArticleGroup_ArticleInSameGroup As String
        Get
            ' The getter returns the stored text as is, with the #return# placeholder left for the
            ' caller to expand, the same as every other message in this region.
            Return _msg_Article_ArticleGroup_ArticleInSameGroup
        End Get
        Set(value As String)
            _msg_Article_ArticleGroup_ArticleInSameGroup = value
        End Set
    End Property

#End Region 'ArticleGroup < Messages >

#Region "HTMLControl"
    ''' <summary>
    ''' The HTMLControl region opens with three button captions typed TextType. The labels and other
    ''' controls that follow use Text, so a value of one type cannot be assigned to the other unless
    ''' a conversion exists between them.
    ''' </summary>
    <Category("HTMLControl")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'HTML-Control - Suche nächste' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_HTMLControl_FindNext As TextType
        Get
            ' The getter returns the field itself. Whether the caller gets a shared object or a
            ' copy depends on how TextType is defined.
            Return _btn_HTMLControl_FindNext
        End Get
        Set(value As TextType)
            ' The setter replaces the stored TextType with no null check. Assigning Nothing leaves
            ' the button caption empty as far as this class is concerned.
            _btn_HTMLControl_FindNext = value
        End Set
    End Property

    ''' <summary>
    ''' This is the caption for the single-replace button. Its Description keeps the spelling
    ''' "Ersetzten", and that text appears only in the grid help, never in the stored value.
    ''' </summary>
    <Category("HTMLControl")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'HTML-Control - Ersetzten' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_HTMLControl_Replace As TextType
        Get
            Return _btn_HTMLControl_Replace
        End Get
        Set(value As TextType)
            _btn_HTMLControl_Replace = value
        End Set
    End Property

    ''' <summary>
    ''' This is the caption for the replace-all button, the last of the three TextType button
    ''' captions in this region.
    ''' </summary>
    <Category("HTMLControl")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'HTML-Control - Alle ersetzen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_HTMLControl_ReplaceAll As TextType
        Get
            Return _btn_HTMLControl_ReplaceAll
        End Get
        Set(value As TextType)
            _btn_HTMLControl_ReplaceAll = value
        End Set
    End Property

    ''' <summary>
    ''' The Text-typed label captions start here. Their Description says "Überschrift" (headline)
    ''' for the symbol-selection panel's heading, which separates it from the search and image
    ''' headlines.
    ''' </summary>
    <Category("HTMLControl")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'HTML-Control - Überschrift - Symbol-Auswahl' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_HTMLControl_Symbol_Headline As Text
        Get
            Return _lbl_HTMLControl_Symbol_Headline
        End Get
        Set(value As Text)
            _lbl_HTMLControl_Symbol_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' This is the headline label of the search-and-replace panel. It is a different property from
    ''' the search label and the search text-box caption further down, even though all three concern
    ''' searching.
    ''' </summary>
    <Category("HTMLControl")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'HTML-Control - Überschrift - Suche und ersetzen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_HTMLControl_Search_Headline As Text
        Get
            Return _lbl_HTMLControl_Search_Headline
        End Get
        Set(value As Text)
            _lbl_HTMLControl_Search_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' This is the label next to the search field. The matching text-box caption is
    ''' txt_HTMLControl_Search_Search, so a translator may have to fill in both.
    ''' </summary>
    <Category("HTMLControl")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'HTML-Control - Suche' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_HTMLControl_Search_Search As Text
        Get
            Return _lbl_HTMLControl_Search_Search
        End Get
        Set(value As Text)
            _lbl_HTMLControl_Search_Search = value
        End Set
    End Property

    ''' <summary>
    ''' This is the label for the replace-with field. It is paired with
    ''' txt_HTMLControl_Search_Replace, which holds the text-box caption for the same field.
    ''' </summary>
    <Category("HTMLControl")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'HTML-Control - Suche - Ersetzen mit' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_HTMLControl_Search_Replace As Text
        Get
            Return _lbl_HTMLControl_Search_Replace
        End Get
        Set(value As Text)
            _lbl_HTMLControl_Search_Replace = value
        End Set
    End Property

    ''' <summary>
    ''' This is the label for the search-direction group. The radio-button caption for searching
    ''' upward is stored separately in rad_HTMLControl_Search_DirectionUp at the end of this region.
    ''' </summary>
    <Category("HTMLControl")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'HTML-Control - Suche - Richtung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_HTMLControl_Search_Direction As Text
        Get
            Return _lbl_HTMLControl_Search_Direction
        End Get
        Set(value As Text)
            _lbl_HTMLControl_Search_Direction = value
        End Set
    End Property

    ''' <summary>
    ''' This is the headline label of the image-selection panel. The image-related label, text-box
    ''' and checkbox captions that follow all belong to this panel.
    ''' </summary>
    <Category("HTMLControl")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'HTML-Control - Überschrift - Bild-Auswahl' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_HTMLControl_Image_Headline As Text
        Get
            Return _lbl_HTMLControl_Image_Headline
        End Get
        Set(value As Text)
            _lbl_HTMLControl_Image_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' This is the label for the image URL data source. Its text-box counterpart is
    ''' txt_HTMLControl_Image_URL.
    ''' </summary>
    <Category("HTMLControl")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'HTML-Control - Bild-Auswahl - URL-Datenquelle' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_HTMLControl_Image_URL As Text
        Get
            Return _lbl_HTMLControl_Image_URL
        End Get
        Set(value As Text)
            _lbl_HTMLControl_Image_URL = value
        End Set
    End Property

    ''' <summary>
    ''' This is the label for the image tooltip field. It is paired with
    ''' txt_HTMLControl_Image_ToolTip.
    ''' </summary>
    <Category("HTMLControl")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'HTML-Control - Bild-Auswahl - ToolTip' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_HTMLControl_Image_ToolTip As Text
        Get
            Return _lbl_HTMLControl_Image_ToolTip
        End Get
        Set(value As Text)
            _lbl_HTMLControl_Image_ToolTip = value
        End Set
    End Property

    ''' <summary>
    ''' This is the label for the image's alternative text. It is paired with
    ''' txt_HTMLControl_Image_AlternativeText.
    ''' </summary>
    <Category("HTMLControl")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'HTML-Control - Bild-Auswahl - Alternativ-Text' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_HTMLControl_Image_AlternativeText As Text
        Get
            Return _lbl_HTMLControl_Image_AlternativeText
        End Get
        Set(value As Text)
            _lbl_HTMLControl_Image_AlternativeText = value
        End Set
    End Property

    ''' <summary>
    ''' This is the label for the layout section of the image selection. The alignment and
    ''' border-thickness checkbox captions further down belong to the same section.
    ''' </summary>
    <Category("HTMLControl")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'HTML-Control - Bild-Auswahl - Layout' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_HTMLControl_Image_Layout As Text
        Get
            Return _lbl_HTMLControl_Image_Layout
        End Get
        Set(value As Text)
            _lbl_HTMLControl_Image_Layout = value
        End Set
    End Property

    ''' <summary>
    ''' This is the label for the size section. Its height and width entries are stored both as
    ''' text-box captions and as checkbox captions.
    ''' </summary>
    <Category("HTMLControl")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'HTML-Control - Bild-Auswahl - Größe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_HTMLControl_Image_Size As Text
        Get
            Return _lbl_HTMLControl_Image_Size
        End Get
        Set(value As Text)
            _lbl_HTMLControl_Image_Size = value
        End Set
    End Property

    ''' <summary>
    ''' This is the label for browsing the base folder. The value is only a caption, and no folder
    ''' path is stored or resolved here.
    ''' </summary>
    <Category("HTMLControl")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'HTML-Control - Bild-Auswahl - Duchsuche Basis-Verzeichnis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_HTMLControl_Image_BrowseBaseFolder As Text
        Get
            Return _lbl_HTMLControl_Image_BrowseBaseFolder
        End Get
        Set(value As Text)
            _lbl_HTMLControl_Image_BrowseBaseFolder = value
        End Set
    End Property

    ''' <summary>
    ''' This is the label for importing into the base folder. Like the browse label above, it holds
    ''' only display text.
    ''' </summary>
    <Category("HTMLControl")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'HTML-Control - Bild-Auswahl - Import zum Basis-Verzeichnis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_HTMLControl_Image_ImportToBaseFolder As Text
        Get
            Return _lbl_HTMLControl_Image_ImportToBaseFolder
        End Get
        Set(value As Text)
            _lbl_HTMLControl_Image_ImportToBaseFolder = value
        End Set
    End Property

    ''' <summary>
    ''' The text-box captions start here. Each mirrors a label above but is a separate property, so
    ''' changing a label does not change the matching text box.
    ''' </summary>
    <Category("HTMLControl")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'HTML-Control - Suche - Überschrift - Suche' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_HTMLControl_Search_Search As Text
        Get
            Return _txt_HTMLControl_Search_Search
        End Get
        Set(value As Text)
            _txt_HTMLControl_Search_Search = value
        End Set
    End Property

    <Category("HTMLControl")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'HTML-Control - Suche - Überschrift - Ersetzen mit' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_HTMLControl_Search_Replace As Text
        Get
            Return _txt_HTMLControl_Search_Replace
        End Get
        Set(value As Text)
            _txt_HTMLControl_Search_Replace = value
        End Set
    End Property

    ''' <summary>
    ''' This is the text-box caption for the image URL. It holds caption text only, not the URL the
    ''' user types.
    ''' </summary>
    <Category("HTMLControl")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'HTML-Control - Bild-Auswahl - URL-Datenquelle' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_HTMLControl_Image_URL As Text
        Get
            Return _txt_HTMLControl_Image_URL
        End Get
        Set(value As Text)
            _txt_HTMLControl_Image_URL = value
        End Set
    End Property

    <Category("HTMLControl")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'HTML-Control - Bild-Auswahl - ToolTip' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_HTMLControl_Image_ToolTip As Text
        Get
            Return _txt_HTMLControl_Image_ToolTip
        End Get
        Set(value As Text)
            _txt_HTMLControl_Image_ToolTip = value
        End Set
    End Property

    <Category("HTMLControl")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'HTML-Control - Bild-Auswahl - Alternativ-Text' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_HTMLControl_Image_AlternativeText As Text
        Get
            Return _txt_HTMLControl_Image_AlternativeText
        End Get
        Set(value As Text)
            _txt_HTMLControl_Image_AlternativeText = value
        End Set
    End Property

    ''' <summary>
    ''' This is the text-box caption for border thickness. A checkbox caption with the same
    ''' Description wording exists as chk_HTMLControl_Image_Layout_BorderThickness, and the two are
    ''' set independently.
    ''' </summary>
    <Category("HTMLControl")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'HTML-Control - Bild-Auswahl - Layout - Stärke der Umrandung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_HTMLControl_Image_Layout_BorderThickness As Text
        Get
            Return _txt_HTMLControl_Image_Layout_BorderThickness
        End Get
        Set(value As Text)
            _txt_HTMLControl_Image_Layout_BorderThickness = value
        End Set
    End Property

    ''' <summary>
    ''' This is the text-box caption for image height. It is distinct from the height checkbox
    ''' caption chk_HTMLControl_Image_Size_Height.
    ''' </summary>
    <Category("HTMLControl")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'HTML-Control - Bild-Auswahl - Größe - Höhe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_HTMLControl_Image_Size_Height As Text
        Get
            Return _txt_HTMLControl_Image_Size_Height
        End Get
        Set(value As Text)
            _txt_HTMLControl_Image_Size_Height = value
        End Set
    End Property

    <Category("HTMLControl")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'HTML-Control - Bild-Auswahl - Größe - Breite' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_HTMLControl_Image_Size_Width As Text
        Get
            Return _txt_HTMLControl_Image_Size_Width
        End Get
        Set(value As Text)
            _txt_HTMLControl_Image_Size_Width = value
        End Set
    End Property

    ''' <summary>
    ''' The checkbox captions start here. The first two belong to the search panel: match whole word
    ''' and match case.
    ''' </summary>
    <Category("HTMLControl")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'HTML-Control - Suche - nur ganze Wörter suchen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_HTMLControl_Search_MatchWholeWordOnly As Text
        Get
            Return _chk_HTMLControl_Search_MatchWholeWordOnly
        End Get
        Set(value As Text)
            _chk_HTMLControl_Search_MatchWholeWordOnly = value
        End Set
    End Property

    ''' <summary>
    ''' This is the caption for the case-sensitive search checkbox. It stores only the label text;
    ''' the checked state is not kept in this class.
    ''' </summary>
    <Category("HTMLControl")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'HTML-Control - Suche - Groß/Kleinschreibung beachten' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_HTMLControl_Search_MatchCase As Text
        Get
            Return _chk_HTMLControl_Search_MatchCase
        End Get
        Set(value As Text)
            _chk_HTMLControl_Search_MatchCase = value
        End Set
    End Property

    ''' <summary>
    ''' This is the checkbox caption for image alignment in the layout section.
    ''' </summary>
    <Category("HTMLControl")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'HTML-Control - Bild-Auswahl - Layout - Ausrichtung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_HTMLControl_Image_Layout_Alignment As Text
        Get
            Return _chk_HTMLControl_Image_Layout_Alignment
        End Get
        Set(value As Text)
            _chk_HTMLControl_Image_Layout_Alignment = value
        End Set
    End Property

    ''' <summary>
    ''' This is the checkbox caption for border thickness. It shares its Description wording with
    ''' the border-thickness text-box caption, so check the property name to tell which control a
    ''' value is for.
    ''' </summary>
    <Category("HTMLControl")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'HTML-Control - Bild-Auswahl - Layout - Stärke der Umrandung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_HTMLControl_Image_Layout_BorderThickness As Text
        Get
            Return _chk_HTMLControl_Image_Layout_BorderThickness
        End Get
        Set(value As Text)
            _chk_HTMLControl_Image_Layout_BorderThickness = value
        End Set
    End Property

    ''' <summary>
    ''' These are the checkbox captions for height and width, paired with the text-box captions for
    ''' the same dimensions.
    ''' </summary>
    <Category("HTMLControl")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'HTML-Control - Bild-Auswahl - Größe - Höhe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_HTMLControl_Image_Size_Height As Text
        Get
            Return _chk_HTMLControl_Image_Size_Height
        End Get
        Set(value As Text)
            _chk_HTMLControl_Image_Size_Height = value
        End Set
    End Property

    <Category("HTMLControl")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'HTML-Control - Bild-Auswahl - Größe - Breite' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_HTMLControl_Image_Size_Width As Text
        Get
            Return _chk_HTMLControl_Image_Size_Width
        End Get
        Set(value As Text)
            _chk_HTMLControl_Image_Size_Width = value
        End Set
    End Property

    ''' <summary>
    ''' This is the caption for the keep-aspect-ratio checkbox. It is stored as a plain Text value
    ''' like every other caption here, and no aspect-ratio logic exists in this class.
    ''' </summary>
    <Category("HTMLControl")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'HTML-Control - Bild-Auswahl - Bildformat beibehalten' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_HTMLControl_Image_LockAspectRatio As Text
        Get
            Return _chk_HTMLControl_Image_LockAspectRatio
        End Get
        Set(value As Text)
            _chk_HTMLControl_Image_LockAspectRatio = value
        End Set
    End Property

    ''' <summary>
    ''' This is the radio-button caption for searching upward. The Description places it under the
    ''' search direction group, whose label is lbl_HTMLControl_Search_Direction.
    ''' </summary>
    <Category("HTMLControl")>
    <Description("Hier geben Sie die Beschriftung eines RadioButton für 'HTML-Control - Suche - Suchrichtung - aufwärts' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_HTMLControl_Search_DirectionUp As Text
        Get
            Return _rad_HTMLControl_Search_DirectionUp
        End Get
        Set(value As Text)
            ' The setter overwrites the stored caption directly. As with every property in this
            ' file, it raises no event, so any control already showing the old text has to be
            ' refreshed by whoever changes the value.
            _rad_HTMLControl_Search_DirectionUp = value
        End Set
    End Property

#End Region 'HTMLControl
End Class
