' Holds the captions and message texts for several article screens: purchase price tiers,
' briefcase, catalog description, detail information and fast input. Each item is an Overridable
' property backed by one private field, which the property reads and writes directly. The
' attributes only inform a designer or property grid: Category groups entries by screen section,
' and Description tells whoever fills in the text what it labels and which placeholders, such as
' #return#, it may contain. Nothing here validates, replaces placeholders or raises change
' notifications, so a getter returns whatever was last assigned. The class implements
' Language.iLanguage_KanBan, but no property in this part carries an Implements clause.
Partial Public Class LanguageOptions
    Implements Language.iLanguage_KanBan

#Region "Article_BasePrice"

    ''' <summary>
    ''' Backing field for the caption of the tier information text box. It has no initializer, so it
    ''' holds Nothing until a setter call or other code assigns it.
    ''' </summary>
    Private _txt_Article_BasePrice_Info As Text

    ''' <summary>
    ''' The Category string must match the other Article_BasePrice entries exactly, because a
    ''' property grid groups entries by the literal text; a misspelling would put this entry under a
    ''' heading of its own. The Description is only a hint shown while editing and has no effect at
    ''' run time.
    ''' </summary>
    <System.ComponentModel.Category("Article_BasePrice")>
    <System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K. Staffel-Preise - " &
        "Information für die Preis-Staffel' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_BasePrice_Info() As Text
        Get
            ' Returns the field with no null check or fallback. A caption that was never assigned
            ' comes back as Nothing, and the consumer has to cope with that.
            Return Me._txt_Article_BasePrice_Info
        End Get
        Set(ByVal value As Text)
            ' Stores the value exactly as given and accepts Nothing, which clears the caption.
            ' This setter raises no event, so anything already showing the old caption learns
            ' nothing from the assignment.
            Me._txt_Article_BasePrice_Info = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the caption of the price category text box in the tier editor. Like its
    ''' neighbours it starts as Nothing.
    ''' </summary>
    Private _txt_Article_BasePrice_PriceCategory As Text

    ''' <summary>
    ''' Grouped under Article_BasePrice with the other tier captions. Because the property is
    ''' Overridable, a derived class may replace the getter and setter, and this backing field would
    ''' then stop being used.
    ''' </summary>
    <System.ComponentModel.Category("Article_BasePrice")>
    <System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K. Staffel-Preise - " &
        "Preis-Kategorie der Preis-Staffel' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_BasePrice_PriceCategory() As Text
        Get
            ' Plain pass-through of the stored caption object.
            Return Me._txt_Article_BasePrice_PriceCategory
        End Get
        Set(ByVal value As Text)
            ' No comparison with the old value and no validation: assigning the same object again,
            ' or a different one, has the same effect.
            Me._txt_Article_BasePrice_PriceCategory = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the caption of the document note text box of a tier.
    ''' </summary>
    Private _txt_Article_BasePrice_DocumentNote As Text

    ''' <summary>
    ''' Same pattern as the price category caption. Only the Description wording differs, naming the
    ''' document note of the tier.
    ''' </summary>
    <System.ComponentModel.Category("Article_BasePrice")>
    <System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K. Staffel-Preise - " &
        "Beleg-Merkmal der Preis-Staffel' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_BasePrice_DocumentNote() As Text
        Get
            ' Returns the stored caption unchanged.
            Return Me._txt_Article_BasePrice_DocumentNote
        End Get
        Set(ByVal value As Text)
            ' Overwrites the previous caption; the earlier value is not kept anywhere here.
            Me._txt_Article_BasePrice_DocumentNote = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the caption of the net price text box, the price used when no tiering
    ''' applies according to the description.
    ''' </summary>
    Private _txt_Article_BasePrice_PriceNet As Text

    ''' <summary>
    ''' The Description separates this untiered net price from the tier-specific prices, so whoever
    ''' writes the caption should make that distinction visible.
    ''' </summary>
    <System.ComponentModel.Category("Article_BasePrice")>
    <System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - E.K. Staffel-Preise - " &
        "Artikel-Preis (Netto) der Preis-Staffel ohne Staffelung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_BasePrice_PriceNet() As Text
        Get
            ' Returns Nothing if no caption has been assigned yet.
            Return Me._txt_Article_BasePrice_PriceNet
        End Get
        Set(ByVal value As Text)
            ' Accepts any Text value, including Nothing.
            Me._txt_Article_BasePrice_PriceNet = value
        End Set
    End Property

    ''' <summary>
    ''' The list-view column captions in this region are typed String rather than Text, so each
    ''' stores a single string instead of a caption object. Starts as Nothing.
    ''' </summary>
    Private _lsv_clm_Article_BasePrice_ValidFrom As String

    ''' <summary>
    ''' Column header text for the date from which a tier price is valid. Grouped with the text box
    ''' captions of the same region.
    ''' </summary>
    <System.ComponentModel.Category("Article_BasePrice")>
    <System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - E.K. Staffel-Preise - " &
        "Preis gültig seit' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_BasePrice_ValidFrom() As String
        Get
            ' Returns the raw string. An unset header comes back as Nothing rather than an empty
            ' string.
            Return Me._lsv_clm_Article_BasePrice_ValidFrom
        End Get
        Set(ByVal value As String)
            ' Stores the header text as given. An empty string and Nothing are both kept as they
            ' are, without normalisation.
            Me._lsv_clm_Article_BasePrice_ValidFrom = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the header of the price information column, the list counterpart of the
    ''' tier information text box caption.
    ''' </summary>
    Private _lsv_clm_Article_BasePrice_Info As String

    ''' <summary>
    ''' Shares its Description prefix with the other tier columns, so in a property grid the entries
    ''' differ only in the closing phrase.
    ''' </summary>
    <System.ComponentModel.Category("Article_BasePrice")>
    <System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - E.K. Staffel-Preise - " &
        "Preis-Information' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_BasePrice_Info() As String
        Get
            ' Plain return of the stored header string.
            Return Me._lsv_clm_Article_BasePrice_Info
        End Get
        Set(ByVal value As String)
            ' Plain assignment; there is no trimming and no length limit.
            Me._lsv_clm_Article_BasePrice_Info = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the header of the price category column.
    ''' </summary>
    Private _lsv_clm_Article_BasePrice_PriceCategory As String

    ''' <summary>
    ''' Paired with txt_Article_BasePrice_PriceCategory: one labels the editor field and this one
    ''' labels the list column for the same data.
    ''' </summary>
    <System.ComponentModel.Category("Article_BasePrice")>
    <System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - E.K. Staffel-Preise - " &
        "Preis-Kategorie' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_BasePrice_PriceCategory() As String
        Get
            ' Returns the column header unchanged.
            Return Me._lsv_clm_Article_BasePrice_PriceCategory
        End Get
        Set(ByVal value As String)
            ' Stores the column header unchanged.
            Me._lsv_clm_Article_BasePrice_PriceCategory = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the header of the document note column.
    ''' </summary>
    Private _lsv_clm_Article_BasePrice_DocumentNote As String

    ''' <summary>
    ''' List counterpart of the document note text box caption, grouped under the same category.
    ''' </summary>
    <System.ComponentModel.Category("Article_BasePrice")>
    <System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - E.K. Staffel-Preise - " &
        "Beleg-Merkmal' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_BasePrice_DocumentNote() As String
        Get
            ' Returns the stored header.
            Return Me._lsv_clm_Article_BasePrice_DocumentNote
        End Get
        Set(ByVal value As String)
            ' Stores the new header, replacing the old one.
            Me._lsv_clm_Article_BasePrice_DocumentNote = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the header of the column showing the net price without tiers.
    ''' </summary>
    Private _lsv_clm_Article_BasePrice_PriceNet As String

    ''' <summary>
    ''' The wording here is shorter than in the matching text box caption, but both describe the
    ''' same untiered net price.
    ''' </summary>
    <System.ComponentModel.Category("Article_BasePrice")>
    <System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - E.K. Staffel-Preise - " &
        "Netto-Preis (ohne Staffel)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_BasePrice_PriceNet() As String
        Get
            ' Returns the header string as stored.
            Return Me._lsv_clm_Article_BasePrice_PriceNet
        End Get
        Set(ByVal value As String)
            ' Assigns the header string as given.
            Me._lsv_clm_Article_BasePrice_PriceNet = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the context menu entry that marks a selected tier price as the standard
    ''' price.
    ''' </summary>
    Private _cmnu_Article_BasePrice_Standard As String

    ''' <summary>
    ''' Typed String, like the column headers, so the menu entry holds just one piece of text.
    ''' </summary>
    <System.ComponentModel.Category("Article_BasePrice")>
    <System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Kontextmenüs für 'Artikel - E.K. Staffel-Preise - " &
        "Als Standard-Preis definieren' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Article_BasePrice_Standard() As String
        Get
            ' Returns the menu caption. It is Nothing if never set.
            Return Me._cmnu_Article_BasePrice_Standard
        End Get
        Set(ByVal value As String)
            ' Stores the menu caption without validation.
            Me._cmnu_Article_BasePrice_Standard = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the confirmation question asked before the selected purchase prices are
    ''' deleted. The text may contain the #return# placeholder.
    ''' </summary>
    Private _msg_Article_BasePrice_Delete As String

    ''' <summary>
    ''' The Description is built by concatenating literals with vbNewLine. This is still a constant
    ''' expression, which attribute arguments require, and it places the placeholder note on its own
    ''' line in the hint.
    ''' </summary>
    <System.ComponentModel.Category("Article_BasePrice")>
    <System.ComponentModel.Description(
        "Hier geben Sie die Frage für 'Artikel - E.K. Staffel-Preise - " &
        "Löschen der ausgewähten E.K.-Preis(e)' ein." &
        vbNewLine &
        "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_BasePrice_Delete() As String
        Get
            ' Returns the question with its placeholders untouched. For example,
            ' "Delete?#return#Continue?" comes back with #return# still in it, so whatever
            ' displays the question must turn it into a line break itself.
            Return Me._msg_Article_BasePrice_Delete
        End Get
        Set(ByVal value As String)
            ' Stores the raw question text. No placeholder is checked or replaced on assignment.
            Me._msg_Article_BasePrice_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the text shown when the price category selection is contradictory. Its
    ''' Description allows #return#.
    ''' </summary>
    Private _msg_Article_BasePrice_InvalidPriceCategorySelection As String

    ''' <summary>
    ''' Uses the same Description layout as the delete question: the main hint, a line break, then
    ''' the placeholder note.
    ''' </summary>
    <System.ComponentModel.Category("Article_BasePrice")>
    <System.ComponentModel.Description(
        "Hier geben Sie die Frage für 'Artikel - E.K. Staffel-Preise - " &
        "Widerspruch in der Auswahl der Preis-Kategorie' ein." &
        vbNewLine &
        "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_BasePrice_InvalidPriceCategorySelection() As String
        Get
            ' Returns the stored text, including any #return# markers.
            Return Me._msg_Article_BasePrice_InvalidPriceCategorySelection
        End Get
        Set(ByVal value As String)
            ' Stores the text as given; placeholders are kept literally.
            Me._msg_Article_BasePrice_InvalidPriceCategorySelection = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the text shown when the document note selection is contradictory.
    ''' </summary>
    Private _msg_Article_BasePrice_InvalidDocumentNoteSelection As String

    ''' <summary>
    ''' Mirrors the price category contradiction entry but refers to the document note. It supports
    ''' the same single placeholder.
    ''' </summary>
    <System.ComponentModel.Category("Article_BasePrice")>
    <System.ComponentModel.Description(
        "Hier geben Sie die Frage für 'Artikel - E.K. Staffel-Preise - " &
        "Widerspruch in der Auswahl des Beleg-Merkmals' ein." &
        vbNewLine &
        "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_BasePrice_InvalidDocumentNoteSelection() As String
        Get
            ' Returns the stored text unchanged.
            Return Me._msg_Article_BasePrice_InvalidDocumentNoteSelection
        End Get
        Set(ByVal value As String)
            ' Stores the text unchanged.
            Me._msg_Article_BasePrice_InvalidDocumentNoteSelection = value
        End Set
    End Property
#End Region

#Region "Article_BriefCase"
    ''' <summary>
    ''' Backing field for the briefcase button caption. Button captions here are typed TextType
    ''' rather than Text or String.
    ''' </summary>
    Private _btn_Article_BriefCase As TextType

    ''' <summary>
    ''' Gets or Sets Article_BriefCase - BriefCase
    ''' </summary>
    <System.ComponentModel.Category("Article_BriefCase")>
    <System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel - Aktenkoffer' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Article_BriefCase() As TextType
        Get
            ' Returns the TextType object as stored, with no default substituted when it is
            ' Nothing.
            Return Me._btn_Article_BriefCase
        End Get
        Set(ByVal value As TextType)
            ' Replaces the stored TextType object. This is the only place in this part where the
            ' briefcase button caption is written.
            Me._btn_Article_BriefCase = value
        End Set
    End Property
#End Region

#Region "Article_CatalogDescription"
    ''' <summary>
    ''' Backing field for the catalog description button caption, typed TextType like the briefcase
    ''' button.
    ''' </summary>
    Private _btn_Article_CatalogDescription As TextType

    ''' <summary>
    ''' Gets or Sets Article_CatalogDescription - Katalogbeschreibung
    ''' </summary>
    <System.ComponentModel.Category("Article_CatalogDescription")>
    <System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel - Katalogbeschreibung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Article_CatalogDescription() As TextType
        Get
            ' Returns the stored button caption.
            Return Me._btn_Article_CatalogDescription
        End Get
        Set(ByVal value As TextType)
            ' Stores the button caption as given.
            Me._btn_Article_CatalogDescription = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the headline label of the catalog description view.
    ''' </summary>
    Private _lbl_Article_CatalogDescription_Headline As Text

    ''' <summary>
    ''' This headline is distinct from the listing headline that follows. The two share a category
    ''' but have separate properties, so each can be translated differently.
    ''' </summary>
    <System.ComponentModel.Category("Article_CatalogDescription")>
    <System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Labels für " &
        "'Artikel - Katalogbeschreibung - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_CatalogDescription_Headline() As Text
        Get
            ' Returns the headline caption, or Nothing if unset.
            Return Me._lbl_Article_CatalogDescription_Headline
        End Get
        Set(ByVal value As Text)
            ' Stores the headline caption.
            Me._lbl_Article_CatalogDescription_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the headline above the listing of catalog descriptions. The "Register"
    ''' part of the name marks the listing variant.
    ''' </summary>
    Private _lbl_Article_CatalogDescriptionRegister_Headline As Text

    ''' <summary>
    ''' Its Description adds "der Auflistung" to set it apart from the plain headline entry just
    ''' above.
    ''' </summary>
    <System.ComponentModel.Category("Article_CatalogDescription")>
    <System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Labels für " &
        "'Artikel - Katalogbeschreibung - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_CatalogDescriptionRegister_Headline() As Text
        Get
            ' Returns the listing headline.
            Return Me._lbl_Article_CatalogDescriptionRegister_Headline
        End Get
        Set(ByVal value As Text)
            ' Stores the listing headline.
            Me._lbl_Article_CatalogDescriptionRegister_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the label placed next to the catalog description input.
    ''' </summary>
    Private _lbl_Article_CatalogDescription As Text

    ''' <summary>
    ''' The label caption and the text box caption below are separate properties with near-identical
    ''' Descriptions; only "Labels" versus "Textfeldes" tells them apart.
    ''' </summary>
    <System.ComponentModel.Category("Article_CatalogDescription")>
    <System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Labels für " &
        "'Artikel - Katalogbeschreibung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_CatalogDescription() As Text
        Get
            ' Returns the label caption.
            Return Me._lbl_Article_CatalogDescription
        End Get
        Set(ByVal value As Text)
            ' Stores the label caption.
            Me._lbl_Article_CatalogDescription = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the caption of the catalog description text box.
    ''' </summary>
    Private _txt_Article_CatalogDescription As Text

    <System.ComponentModel.Category("Article_CatalogDescription")>
    <System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Textfeldes für " &
        "'Artikel - Katalogbeschreibung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_CatalogDescription() As Text
        Get
            ' Returns the text box caption.
            Return Me._txt_Article_CatalogDescription
        End Get
        Set(ByVal value As Text)
            ' Stores the text box caption.
            Me._txt_Article_CatalogDescription = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the question asked before a catalog description is deleted. It supports
    ''' #return#.
    ''' </summary>
    Private _msg_Article_CatalogDescription_Delete As String

    <System.ComponentModel.Category("Article_CatalogDescription")>
    <System.ComponentModel.Description(
        "Hier geben Sie die Frage für " &
        "'Artikel - Katalogbeschreibung - Löschen der Katalogbeschreibung' ein." &
        vbNewLine &
        "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_CatalogDescription_Delete() As String
        Get
            ' Returns the raw question, leaving #return# for the display code to handle.
            Return Me._msg_Article_CatalogDescription_Delete
        End Get
        Set(ByVal value As String)
            ' Stores the question without processing placeholders.
            Me._msg_Article_CatalogDescription_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the message shown when the catalog description has already been deleted.
    ''' It supports #return#, #Zeit# for the deletion date and time, and #Benutzer# for the deleting
    ''' user.
    ''' </summary>
    Private _msg_Article_CatalogDescription_Killed As String

    ''' <summary>
    ''' This Description documents three placeholders, more than the other messages. A text such as
    ''' "Deleted at #Zeit# by #Benutzer#" is stored literally, and the substitution must happen
    ''' wherever the message is shown.
    ''' </summary>
    <System.ComponentModel.Category("Article_CatalogDescription")>
    <System.ComponentModel.Description(
        "Hier geben Sie die Nachricht für " &
        "'Artikel - Katalogbeschreibung - Bereits Gelöscht' ein." &
        vbNewLine &
        "Platzhalter #return# - für Umbruch, " &
        "#Zeit# - für Löschdatum und Zeit, " &
        "#Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_CatalogDescription_Killed() As String
        Get
            ' Returns the template with all three placeholders still in place.
            Return Me._msg_Article_CatalogDescription_Killed
        End Get
        Set(ByVal value As String)
            ' Stores the template as given. A translated text that leaves out #Zeit# or #Benutzer#
            ' is accepted without complaint.
            Me._msg_Article_CatalogDescription_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the message shown when a catalog description would be duplicated. It
    ''' supports #return#.
    ''' </summary>
    Private _msg_Article_CatalogDescription_DoubleRecord As String

    ''' <summary>
    ''' Uses the same Description layout as the delete question, with only the #return# placeholder.
    ''' </summary>
    <System.ComponentModel.Category("Article_CatalogDescription")>
    <System.ComponentModel.Description(
        "Hier geben Sie die Nachricht für " &
        "'Artikel - Katalogbeschreibung - Doppelte Katalogbeschreibung' ein." &
        vbNewLine &
        "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_CatalogDescription_DoubleRecord() As String
        Get
            ' Returns the duplicate message unchanged.
            Return Me._msg_Article_CatalogDescription_DoubleRecord
        End Get
        Set(ByVal value As String)
            ' Stores the duplicate message unchanged.
            Me._msg_Article_CatalogDescription_DoubleRecord = value
        End Set
    End Property
#End Region

#Region "Article_DetailInfo"
    ''' <summary>
    ''' Backing field for the detail information button caption. From here, the region repeats the
    ''' catalog description layout member for member: button, headline, listing headline, label,
    ''' text box and three messages.
    ''' </summary>
    Private _btn_Article_DetailInfo As TextType

    ''' <summary>
    ''' Gets or Sets Article_DetailInfo - DetailInfo
    ''' </summary>
    <System.ComponentModel.Category("Article_DetailInfo")>
    <System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel - Detail-Information' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Article_DetailInfo() As TextType
        Get
            ' Returns the stored TextType caption.
            Return Me._btn_Article_DetailInfo
        End Get
        Set(ByVal value As TextType)
            ' Stores the TextType caption.
            Me._btn_Article_DetailInfo = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the headline label of the detail information view.
    ''' </summary>
    Private _lbl_Article_DetailInfo_Headline As Text

    <System.ComponentModel.Category("Article_DetailInfo")>
    <System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Labels für " &
        "'Artikel - Detail-Information - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_DetailInfo_Headline() As Text
        Get
            ' Returns the headline caption.
            Return Me._lbl_Article_DetailInfo_Headline
        End Get
        Set(ByVal value As Text)
            ' Stores the headline caption.
            Me._lbl_Article_DetailInfo_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the listing headline of the detail information section.
    ''' </summary>
    Private _lbl_Article_DetailInfoRegister_Headline As Text

    <System.ComponentModel.Category("Article_DetailInfo")>
    <System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Labels für " &
        "'Artikel - Katalogbeschreibung - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_DetailInfoRegister_Headline() As Text
        Get
            ' Returns the listing headline.
            Return Me._lbl_Article_DetailInfoRegister_Headline
        End Get
        Set(ByVal value As Text)
            ' Stores the listing headline.
            Me._lbl_Article_DetailInfoRegister_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the label next to the detail information input.
    ''' </summary>
    Private _lbl_Article_DetailInfo As Text

    <System.ComponentModel.Category("Article_DetailInfo")>
    <System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Labels für " &
        "'Artikel - Detail-Information' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_DetailInfo() As Text
        Get
            ' Returns the label caption.
            Return Me._lbl_Article_DetailInfo
        End Get
        Set(ByVal value As Text)
            ' Stores the label caption.
            Me._lbl_Article_DetailInfo = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the caption of the detail information text box.
    ''' </summary>
    Private _txt_Article_DetailInfo As Text

    <System.ComponentModel.Category("Article_DetailInfo")>
    <System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Textfeldes für " &
        "'Artikel - Detail-Information' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_DetailInfo() As Text
        Get
            ' Returns the text box caption.
            Return Me._txt_Article_DetailInfo
        End Get
        Set(ByVal value As Text)
            ' Stores the text box caption.
            Me._txt_Article_DetailInfo = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the question asked before detail information is deleted. It supports
    ''' #return#.
    ''' </summary>
    Private _msg_Article_DetailInfo_Delete As String

    <System.ComponentModel.Category("Article_DetailInfo")>
    <System.ComponentModel.Description(
        "Hier geben Sie die Frage für " &
        "'Artikel - Detail-Information - Löschen der Detail-Information' ein." &
        vbNewLine &
        "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_DetailInfo_Delete() As String
        Get
            ' Returns the raw question, including any placeholder.
            Return Me._msg_Article_DetailInfo_Delete
        End Get
        Set(ByVal value As String)
            ' Stores the raw question.
            Me._msg_Article_DetailInfo_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the message shown when detail information was already deleted. It supports
    ''' #return#, #Zeit# and #Benutzer#, as the catalog description counterpart does.
    ''' </summary>
    Private _msg_Article_DetailInfo_Killed As String

    <System.ComponentModel.Category("Article_DetailInfo")>
    <System.ComponentModel.Description(
        "Hier geben Sie die Nachricht für " &
        "'Artikel - Detail-Information - Bereits Gelöscht' ein." &
        vbNewLine &
        "Platzhalter #return# - für Umbruch, " &
        "#Zeit# - für Löschdatum und Zeit, " &
        "#Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_DetailInfo_Killed() As String
        Get
            ' Returns the template without filling in time or user.
            Return Me._msg_Article_DetailInfo_Killed
        End Get
        Set(ByVal value As String)
            ' Stores the template as given.
            Me._msg_Article_DetailInfo_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the message shown when detail information would be duplicated.
    ''' </summary>
    Private _msg_Article_DetailInfo_DoubleRecord As String

    <System.ComponentModel.Category("Article_DetailInfo")>
    <System.ComponentModel.Description(
        "Hier geben Sie die Nachricht für " &
        "'Artikel - Detail-Information - Doppelte Detail-Information' ein." &
        vbNewLine &
        "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_DetailInfo_DoubleRecord() As String
        Get
            ' Returns the duplicate message.
            Return Me._msg_Article_DetailInfo_DoubleRecord
        End Get
        Set(ByVal value As String)
            ' Stores the duplicate message.
            Me._msg_Article_DetailInfo_DoubleRecord = value
        End Set
    End Property
#End Region

#Region "Article_FastInput"
    ''' <summary>
    ''' Backing field for the headline of the first image slot in fast input, described as the
    ''' standard image. The five image headlines are separate numbered properties rather than a
    ''' collection, so adding a sixth slot means adding a new field and property pair.
    ''' </summary>
    Private _lbl_Article_FastInput_Image1_Headline As Text

    ''' <summary>
    ''' Only the slot number and the "(Standard)" note in the Description distinguish this entry
    ''' from images 2 to 5.
    ''' </summary>
    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Labels für " &
        "'Artikel-Schnelleingabe - Artikelbilder - Bild 1 (Standard) - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_FastInput_Image1_Headline() As Text
        Get
            ' Returns the headline for image slot 1.
            Return Me._lbl_Article_FastInput_Image1_Headline
        End Get
        Set(ByVal value As Text)
            ' Stores the headline for image slot 1.
            Me._lbl_Article_FastInput_Image1_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the headline of image slot 2.
    ''' </summary>
    Private _lbl_Article_FastInput_Image2_Headline As Text

    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Labels für " &
        "'Artikel-Schnelleingabe - Artikelbilder - Bild 2 - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_FastInput_Image2_Headline() As Text
        Get
            ' Returns the headline for image slot 2.
            Return Me._lbl_Article_FastInput_Image2_Headline
        End Get
        Set(ByVal value As Text)
            ' Stores the headline for image slot 2.
            Me._lbl_Article_FastInput_Image2_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the headline of image slot 3.
    ''' </summary>
    Private _lbl_Article_FastInput_Image3_Headline As Text

    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Labels für " &
        "'Artikel-Schnelleingabe - Artikelbilder - Bild 3 - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_FastInput_Image3_Headline() As Text
        Get
            ' Returns the headline for image slot 3.
            Return Me._lbl_Article_FastInput_Image3_Headline
        End Get
        Set(ByVal value As Text)
            ' Stores the headline for image slot 3.
            Me._lbl_Article_FastInput_Image3_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the headline of image slot 4.
    ''' </summary>
    Private _lbl_Article_FastInput_Image4_Headline As Text

    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Labels für " &
        "'Artikel-Schnelleingabe - Artikelbilder - Bild 4 - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_FastInput_Image4_Headline() As Text
        Get
            ' Returns the headline for image slot 4.
            Return Me._lbl_Article_FastInput_Image4_Headline
        End Get
        Set(ByVal value As Text)
            ' Stores the headline for image slot 4.
            Me._lbl_Article_FastInput_Image4_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the headline of image slot 5, the last numbered image slot here.
    ''' </summary>
    Private _lbl_Article_FastInput_Image5_Headline As Text

    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Labels für " &
        "'Artikel-Schnelleingabe - Artikelbilder - Bild 5 - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_FastInput_Image5_Headline() As Text
        Get
            ' Returns the headline for image slot 5.
            Return Me._lbl_Article_FastInput_Image5_Headline
        End Get
        Set(ByVal value As Text)
            ' Stores the headline for image slot 5.
            Me._lbl_Article_FastInput_Image5_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the headline of document slot 1. The five document slots use the "Paper"
    ''' naming but follow the same numbered pattern as the images.
    ''' </summary>
    Private _lbl_Article_FastInput_Paper1_Headline As Text

    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Labels für " &
        "'Artikel-Schnelleingabe - Artikeldokumente - Dokument 1 - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_FastInput_Paper1_Headline() As Text
        Get
            ' Returns the headline for document slot 1.
            Return Me._lbl_Article_FastInput_Paper1_Headline
        End Get
        Set(ByVal value As Text)
            ' Stores the headline for document slot 1.
            Me._lbl_Article_FastInput_Paper1_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the headline of document slot 2.
    ''' </summary>
    Private _lbl_Article_FastInput_Paper2_Headline As Text

    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Labels für " &
        "'Artikel-Schnelleingabe - Artikeldokumente - Dokument 2 - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_FastInput_Paper2_Headline() As Text
        Get
            ' Returns the headline for document slot 2.
            Return Me._lbl_Article_FastInput_Paper2_Headline
        End Get
        Set(ByVal value As Text)
            ' Stores the headline for document slot 2.
            Me._lbl_Article_FastInput_Paper2_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the headline of document slot 3.
    ''' </summary>
    Private _lbl_Article_FastInput_Paper3_Headline As Text

    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Labels für " &
        "'Artikel-Schnelleingabe - Artikeldokumente - Dokument 3 - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_FastInput_Paper3_Headline() As Text
        Get
            ' Returns the headline for document slot 3.
            Return Me._lbl_Article_FastInput_Paper3_Headline
        End Get
        Set(ByVal value As Text)
            ' Stores the headline for document slot 3.
            Me._lbl_Article_FastInput_Paper3_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the headline of document slot 4.
    ''' </summary>
    Private _lbl_Article_FastInput_Paper4_Headline As Text

    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Labels für " &
        "'Artikel-Schnelleingabe - Artikeldokumente - Dokument 4 - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_FastInput_Paper4_Headline() As Text
        Get
            ' Returns the headline for document slot 4.
            Return Me._lbl_Article_FastInput_Paper4_Headline
        End Get
        Set(ByVal value As Text)
            ' Stores the headline for document slot 4.
            Me._lbl_Article_FastInput_Paper4_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the headline of document slot 5, the last numbered document slot here.
    ''' </summary>
    Private _lbl_Article_FastInput_Paper5_Headline As Text

    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Labels für " &
        "'Artikel-Schnelleingabe - Artikeldokumente - Dokument 5 - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_FastInput_Paper5_Headline() As Text
        Get
            ' Returns the headline for document slot 5.
            Return Me._lbl_Article_FastInput_Paper5_Headline
        End Get
        Set(ByVal value As Text)
            ' Stores the headline for document slot 5.
            Me._lbl_Article_FastInput_Paper5_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the overall headline of the fast input form. Its Description says
    ''' "Kurzeingabe" while the slot entries above say "Schnelleingabe", but all of them share the
    ''' Article_FastInput category.
    ''' </summary>
    Private _lbl_Article_FastInput_Headline As Text

    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Labels für " &
        "'Artikel-Kurzeingabe - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_FastInput_Headline() As Text
        Get
            ' Returns the form headline.
            Return Me._lbl_Article_FastInput_Headline
        End Get
        Set(ByVal value As Text)
            ' Stores the form headline.
            Me._lbl_Article_FastInput_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Backing field for the label of the first of four article description lines. Like the slots,
    ''' the four lines are separate numbered properties.
    ''' </summary>
    Private _lbl_Article_FastInput_Description1 As Text

    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Labels für " &
        "'Artikel-Kurzeingabe - Artikel-Bezeichnung 1' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_FastInput_Description1() As Text
        Get
            Return Me._lbl_Article_FastInput_Description1
        End Get
        Set(ByVal value As Text)
            Me._lbl_Article_FastInput_Description1 = value
        End Set
    End Property

    Private _lbl_Article_FastInput_Description2 As Text

    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Labels für " &
        "'Artikel-Kurzeingabe - Artikel-Bezeichnung 2' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_FastInput_Description2() As Text
        Get
            Return Me._lbl_Article_FastInput_Description2
        End Get
        Set(ByVal value As Text)
            Me._lbl_Article_FastInput_Description2 = value
        End Set
    End Property

    Private _lbl_Article_FastInput_Description3 As Text

    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Labels für " &
        "'Artikel-Kurzeingabe - Artikel-Bezeichnung 3' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_FastInput_Description3() As Text
        Get
            Return Me._lbl_Article_FastInput_Description3
        End Get
        Set(ByVal value As Text)
            Me._lbl_Article_FastInput_Description3 = value
        End Set
    End Property

    Private _lbl_Article_FastInput_Description4 As Text

    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description(
        "Hier geben Sie die Beschriftung des Labels für " &
        "'Artikel-Kurzeingabe - Artikel-Bezeichnung 4' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_FastInput_Description4() As Text
        Get
            Return Me._lbl_Article_FastInput_Description4
        End Get
        Set(ByVal value As Text)
            Me._lbl_Article_FastInput_Description4 = value
        End Set
    End Property
#End Region
End Class
