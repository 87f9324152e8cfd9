Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Image"
#Region "Properties"
    ''' <summary>
    ''' Every entry in this file follows the same pattern. Category picks the group it appears under
    ''' in the property grid, and Description is the help text shown for it there. Content
    ''' visibility makes the designer serializer write the members of the held object rather than a
    ''' reference to it. The property is Overridable so a derived language class can supply its own
    ''' caption.
    ''' </summary>
    <Category("Article_Image")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Bilder - Bildname' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_ImageName As Text
        Get
            ' The getter and setter do no checking or substitution: whatever was last assigned,
            ' including Nothing, is exactly what is read back.
            Return _txt_Article_ImageName
        End Get
        Set(value As Text)
            ' The setter raises no change event, so a form that already shows this caption keeps
            ' its old wording until it reads the property again.
            _txt_Article_ImageName = value
        End Set
    End Property

    ''' <summary>
    ''' The Description text is a compile-time constant written in German, so the help pane shows
    ''' the same German text whichever language's captions an instance holds; only the property
    ''' value changes per language.
    ''' </summary>
    <Category("Article_Image")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Bilder - Bildbeschreibung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_ImageDescription As Text
        Get
            ' Reading the property has no side effect, so the grid and any form may call it as
            ' often as they like; each call returns the same value until the setter runs again.
            Return _txt_Article_ImageDescription
        End Get
        Set(value As Text)
            ' A derived class that overrides this property without calling MyBase keeps its value
            ' somewhere else, and for that class this backing field then stays unused.
            _txt_Article_ImageDescription = value
        End Set
    End Property

    ''' <summary>
    ''' Visual Basic requires an overriding property to keep the read-write form of the property it
    ''' overrides, so a derived language class that replaces this caption must supply both Get and
    ''' Set.
    ''' </summary>
    <Category("Article_Image")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Bilder - Anzeige-Reihenfolge' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_ImageOrder As Text
        Get
            ' Callers should read the caption through this property rather than through the
            ' backing field, so that an override in a derived language class takes effect.
            Return _txt_Article_ImageOrder
        End Get
        Set(value As Text)
            _txt_Article_ImageOrder = value
        End Set
    End Property

    ''' <summary>
    ''' Its Description names a checkbox caption, yet the type is the same Text used for the
    ''' text-field captions above, so checkbox entries and field entries are edited the same way in
    ''' the grid.
    ''' </summary>
    <Category("Article_Image")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'Artikel - Bilder - Shop aktiv' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Article_ImageShopActive As Text
        Get
            ' This entry and the next three checkbox entries each read their own backing field, so
            ' changing one checkbox caption never alters the other three.
            Return _chk_Article_ImageShopActive
        End Get
        Set(value As Text)
            ' With the grid's default alphabetical sorting, entries inside a group are ordered by
            ' name and not by declaration, so in Article_Image the chk_ captions come before the
            ' msg_ entries and the txt_ captions come last.
            _chk_Article_ImageShopActive = value
        End Set
    End Property

    ''' <summary>
    ''' Each entry carries the same three attributes, and the order in which they are written on the
    ''' property has no effect on how the grid or the serializer reads them.
    ''' </summary>
    <Category("Article_Image")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'Artikel - Bilder - Bild im Shop als Icon' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Article_ImageShopIcon As Text
        Get
            Return _chk_Article_ImageShopIcon
        End Get
        Set(value As Text)
            _chk_Article_ImageShopIcon = value
        End Set
    End Property

    ''' <summary>
    ''' The #Region blocks around these entries only fold code in the editor and group nothing in
    ''' the property grid; grouping there comes from Category alone.
    ''' </summary>
    <Category("Article_Image")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'Artikel - Bilder - Bild im Shop als Galerie-Bild' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Article_ImageShopGallery As Text
        Get
            Return _chk_Article_ImageShopGallery
        End Get
        Set(value As Text)
            _chk_Article_ImageShopGallery = value
        End Set
    End Property

    ''' <summary>
    ''' This is the last checkbox caption in the Image group, which holds twelve entries in all:
    ''' three text-field captions, four checkbox captions and five messages. The messages after this
    ''' one switch from Text to String.
    ''' </summary>
    <Category("Article_Image")>
    <Description("Hier geben Sie die Beschriftung der Checkbox für 'Artikel - Bilder - Bild im Shop als Druck-Bild' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Article_ImageShopPrint As Text
        Get
            Return _chk_Article_ImageShopPrint
        End Get
        Set(value As Text)
            _chk_Article_ImageShopPrint = value
        End Set
    End Property

    ''' <summary>
    ''' The Description argument must be a constant expression. vbNewLine is a constant, so this
    ''' concatenation is allowed inside the attribute, and it puts the placeholder hint on its own
    ''' line in the grid's help pane.
    ''' </summary>
    <Category("Article_Image")>
    <Description("Hier geben Sie die Frage für 'Artikel - Bilder - Löschen der Bilder Informationen' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_Image_Delete As String
        Get
            ' The getter hands back the stored message with #return# still as literal text. No
            ' replacement happens in this class, so turning the token into a line break rests with
            ' the code that displays the message.
            Return _msg_Article_Image_Delete
        End Get
        Set(value As String)
            ' The setter does not check for the #return# token, so a misspelled token such as
            ' #Return#, or a message with no token at all, is stored unchanged.
            _msg_Article_Image_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' This message lists three placeholders: #return# for a line break, #Zeit# for the deletion
    ''' date and time, and #Benutzer# for the deleting user. Whoever edits the text only learns from
    ''' this help text which tokens to keep, so the Description must list every token the message
    ''' may carry.
    ''' </summary>
    <Category("Article_Image")>
    <Description("Hier geben Sie die Nachricht für 'Artikel - Bilder - Bereits Gelöscht' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch, " &
                 "#Zeit# - für Löschdatum und Zeit, " &
                 "#Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_Image_Killed As String
        Get
            ' This Description joins four literals with a single vbNewLine after the first, so the
            ' help pane shows two lines: the request sentence, then all three placeholders on one
            ' comma-separated line.
            Return _msg_Article_Image_Killed
        End Get
        Set(value As String)
            ' As with the other messages, nothing here checks which of #return#, #Zeit# and
            ' #Benutzer# the stored text contains, so each token is optional as far as this
            ' property is concerned.
            _msg_Article_Image_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' The duplicate-record message offers only the #return# placeholder. An editor will not be
    ''' told of any other token here.
    ''' </summary>
    <Category("Article_Image")>
    <Description("Hier geben Sie die Nachricht für 'Artikel - Bilder - Doppelte Bilder Information' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_Image_DoubleRecord As String
        Get
            Return _msg_Article_Image_DoubleRecord
        End Get
        Set(value As String)
            _msg_Article_Image_DoubleRecord = value
        End Set
    End Property

    ''' <summary>
    ''' Message entries are plain String rather than Text, so each one holds only the message
    ''' wording itself.
    ''' </summary>
    <Category("Article_Image")>
    <Description("Hier geben Sie die Frage für 'Artikel - Bild - Kein Bild angegeben' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_Image_NoImage As String
        Get
            ' This message and the invalid-file message after it both mention only #return# in
            ' their help text, and each is stored separately, so each can be worded on its own.
            Return _msg_Article_Image_NoImage
        End Get
        Set(value As String)
            _msg_Article_Image_NoImage = value
        End Set
    End Property

    ''' <summary>
    ''' Attribute arguments must be constants, so this two-line help text cannot come from a
    ''' resource or a runtime value; changing it means editing the literal in place.
    ''' </summary>
    <Category("Article_Image")>
    <Description("Hier geben Sie die Frage für 'Artikel - Bild - ungültige Bilddatei' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_Image_NoImageFile As String
        Get
            ' The getter returns the last assigned text even when it is Nothing or empty, and it
            ' supplies no fallback wording when no message was entered.
            Return _msg_Article_Image_NoImageFile
        End Get
        Set(value As String)
            _msg_Article_Image_NoImageFile = value
        End Set
    End Property
#End Region
#End Region

#Region "Longtext"
#Region "Properties"
    ''' <summary>
    ''' The button captions in this file are the only entries typed TextType; labels, text fields
    ''' and checkboxes use Text. A new button entry should keep TextType to match its siblings.
    ''' </summary>
    <Category("Article_Longtext")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel - Langtext' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Article_Longtext As TextType
        Get
            ' With the grid's default alphabetical sorting, this button entry is listed first in
            ' the Article_Longtext group, ahead of the lbl_, msg_ and txt_ entries, because names
            ' starting with btn sort before the others.
            Return _btn_Article_Longtext
        End Get
        Set(value As TextType)
            ' Visual Basic compares member names without regard to case, so a new entry named
            ' BTN_Article_Longtext would clash with this one instead of adding a second property.
            _btn_Article_Longtext = value
        End Set
    End Property

    ''' <summary>
    ''' By their Descriptions, this label and the next both carry headline captions, one for the
    ''' long-text view and one for its listing. Each has its own backing field, so the two can
    ''' differ.
    ''' </summary>
    <Category("Article_Longtext")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Langtext - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_Longtext_Headline As Text
        Get
            Return _lbl_Article_Longtext_Headline
        End Get
        Set(value As Text)
            _lbl_Article_Longtext_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' This listing headline and the view headline above share the Article_Longtext Category and
    ''' the Text type, but nothing in this class links their values, so setting one leaves the other
    ''' as it was.
    ''' </summary>
    <Category("Article_Longtext")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Langtext - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_LongtextRegister_Headline As Text
        Get
            Return _lbl_Article_LongtextRegister_Headline
        End Get
        Set(value As Text)
            _lbl_Article_LongtextRegister_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' The Descriptions separate this label caption from the text-field caption in
    ''' txt_Article_Longtext that follows, so a form showing both needs each one set.
    ''' </summary>
    <Category("Article_Longtext")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Langtext' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_Longtext As Text
        Get
            Return _lbl_Article_Longtext
        End Get
        Set(value As Text)
            _lbl_Article_Longtext = value
        End Set
    End Property

    ''' <summary>
    ''' txt_Article_Longtext is the only text-field caption in the Longtext group; the other three
    ''' Text entries here are labels.
    ''' </summary>
    <Category("Article_Longtext")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Langtext' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_Longtext As Text
        Get
            Return _txt_Article_Longtext
        End Get
        Set(value As Text)
            _txt_Article_Longtext = value
        End Set
    End Property

    ''' <summary>
    ''' The long-text deletion question offers only #return#, unlike the already-deleted message
    ''' below, which also lists #Zeit# and #Benutzer#.
    ''' </summary>
    <Category("Article_Longtext")>
    <Description("Hier geben Sie die Frage für 'Artikel - Langtext - Löschen der Langtext' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_Longtext_Delete As String
        Get
            Return _msg_Article_Longtext_Delete
        End Get
        Set(value As String)
            _msg_Article_Longtext_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' This entry uses the same three placeholders as the image deletion message, #return#, #Zeit#
    ''' and #Benutzer#. Keep both descriptions in step if the token set changes.
    ''' </summary>
    <Category("Article_Longtext")>
    <Description("Hier geben Sie die Nachricht für 'Artikel - Langtext - Bereits Gelöscht' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch, " &
                 "#Zeit# - für Löschdatum und Zeit, " &
                 "#Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_Longtext_Killed As String
        Get
            ' A translated version of this message should keep #Zeit# and #Benutzer# spelled
            ' exactly as the help text gives them, since that spelling is all an editor is told
            ' about the tokens.
            Return _msg_Article_Longtext_Killed
        End Get
        Set(value As String)
            _msg_Article_Longtext_Killed = value
        End Set
    End Property

    ''' <summary>
    ''' The long-text duplicate message mirrors the image one, with the same single #return#
    ''' placeholder, but it is a separate property so its wording can differ from the image message.
    ''' </summary>
    <Category("Article_Longtext")>
    <Description("Hier geben Sie die Nachricht für 'Artikel - Langtext - Doppelter Langtext' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_Longtext_DoubleRecord As String
        Get
            Return _msg_Article_Longtext_DoubleRecord
        End Get
        Set(value As String)
            _msg_Article_Longtext_DoubleRecord = value
        End Set
    End Property
#End Region
#End Region

#Region "MaterialGroup"
#Region "Properties"
    ''' <summary>
    ''' The grid groups entries by the exact Category string. A change in spelling or case here
    ''' moves the entry into a separate group instead of joining the others.
    ''' </summary>
    <Category("Article_MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel - Warengruppe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Article_MaterialGroup As TextType
        Get
            ' In the grid's categorized view the groups are sorted by name, so Article_Image,
            ' Article_Longtext, Article_MaterialGroup and Article_SalesInfo appear in that order
            ' because of their names, not because of their order in this class.
            Return _btn_Article_MaterialGroup
        End Get
        Set(value As TextType)
            _btn_Article_MaterialGroup = value
        End Set
    End Property

    ''' <summary>
    ''' With the grid's default alphabetical sorting, Article_MaterialGroup lists btn_ first, then
    ''' cmnu_, then the lbl_ entries, then the lsv_clm_ columns and finally msg_, since lbl sorts
    ''' before lsv.
    ''' </summary>
    <Category("Article_MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Warengruppe - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_MaterialGroup_Headline As Text
        Get
            Return _lbl_Article_MaterialGroup_Headline
        End Get
        Set(value As Text)
            _lbl_Article_MaterialGroup_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' lbl_Article_MaterialGroup_Headline_Register keeps its own backing field, so it can be
    ''' captioned differently from lbl_Article_MaterialGroup_Headline above.
    ''' </summary>
    <Category("Article_MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Warengruppe - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_MaterialGroup_Headline_Register As Text
        Get
            Return _lbl_Article_MaterialGroup_Headline_Register
        End Get
        Set(value As Text)
            _lbl_Article_MaterialGroup_Headline_Register = value
        End Set
    End Property

    ''' <summary>
    ''' By its Description, this label is the notice shown when no material groups have been created
    ''' yet, so its caption is text for that empty state rather than a heading.
    ''' </summary>
    <Category("Article_MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Warengruppe - Info - keine Warengruppen angelegt' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_MaterialGroup_NoMaterialGroup_Info As Text
        Get
            Return _lbl_Article_MaterialGroup_NoMaterialGroup_Info
        End Get
        Set(value As Text)
            _lbl_Article_MaterialGroup_NoMaterialGroup_Info = value
        End Set
    End Property

    ''' <summary>
    ''' This headline and the next differ only by Selection versus Select in their names. By their
    ''' Descriptions, this one heads the groups still available and the next heads those already
    ''' chosen, so mixing them up swaps the two headings.
    ''' </summary>
    <Category("Article_MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Warengruppe - Zur Verfügung stehende Warengruppen - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_MaterialGroup_MaterialGroupSelection_Headline As Text
        Get
            Return _lbl_Article_MaterialGroup_MaterialGroupSelection_Headline
        End Get
        Set(value As Text)
            _lbl_Article_MaterialGroup_MaterialGroupSelection_Headline = value
        End Set
    End Property

    <Category("Article_MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Warengruppe - Bereits ausgewählte Warengruppen - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_MaterialGroup_MaterialGroupSelect_Headline As Text
        Get
            Return _lbl_Article_MaterialGroup_MaterialGroupSelect_Headline
        End Get
        Set(value As Text)
            _lbl_Article_MaterialGroup_MaterialGroupSelect_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' Context-menu and list-view column captions are plain String, unlike the labels, so they
    ''' carry only the caption itself.
    ''' </summary>
    <Category("Article_MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Artikel - Warengruppe - Entfernen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property cmnu_Article_MaterialGroup_Delete As String
        Get
            ' Unlike the message entries, the help text for this menu caption lists no
            ' placeholders, and this property passes any #return# typed here through as literal
            ' text.
            Return _cmnu_Article_MaterialGroup_Delete
        End Get
        Set(value As String)
            _cmnu_Article_MaterialGroup_Delete = value
        End Set
    End Property

    ''' <summary>
    ''' The four list-view column entries that follow are separate properties. Adding a column means
    ''' adding another String property to this group under the same Category.
    ''' </summary>
    <Category("Article_MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Warengruppe - Nummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_MaterialGroup_Number As String
        Get
            ' Each column entry holds only its header text as a String; no width, position or
            ' alignment is stored here.
            Return _lsv_clm_Article_MaterialGroup_Number
        End Get
        Set(value As String)
            _lsv_clm_Article_MaterialGroup_Number = value
        End Set
    End Property

    <Category("Article_MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Warengruppe - MatchCode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_MaterialGroup_MatchCode As String
        Get
            Return _lsv_clm_Article_MaterialGroup_MatchCode
        End Get
        Set(value As String)
            _lsv_clm_Article_MaterialGroup_MatchCode = value
        End Set
    End Property

    ''' <summary>
    ''' lsv_clm_Article_MaterialGroupHierarchy keeps its own backing field, so the hierarchy column
    ''' header can be reworded without touching the number or MatchCode headers.
    ''' </summary>
    <Category("Article_MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Warengruppe - Hierarchie' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_MaterialGroupHierarchy As String
        Get
            Return _lsv_clm_Article_MaterialGroupHierarchy
        End Get
        Set(value As String)
            _lsv_clm_Article_MaterialGroupHierarchy = value
        End Set
    End Property

    <Category("Article_MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Warengruppe - Shop' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_MaterialGroupShop As String
        Get
            Return _lsv_clm_Article_MaterialGroupShop
        End Get
        Set(value As String)
            _lsv_clm_Article_MaterialGroupShop = value
        End Set
    End Property

    ''' <summary>
    ''' lsv_clm_Article_MaterialGroupShop and lsv_clm_Article_MaterialGroupShopShow each keep their
    ''' own backing field, so one header can change without touching the other.
    ''' </summary>
    <Category("Article_MaterialGroup")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Warengruppe - Shop-Anzeige' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_MaterialGroupShopShow As String
        Get
            Return _lsv_clm_Article_MaterialGroupShopShow
        End Get
        Set(value As String)
            _lsv_clm_Article_MaterialGroupShopShow = value
        End Set
    End Property

    ''' <summary>
    ''' This message names only the #return# placeholder in its help text.
    ''' </summary>
    <Category("Article_MaterialGroup")>
    <Description("Hier geben Sie die Nachricht für 'Artikel - Warengruppe - Löschen' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_MaterialGroup_Delete As String
        Get
            ' This is the only message in the MaterialGroup group; unlike the Image and Longtext
            ' groups, it has no already-deleted or duplicate-record message.
            Return _msg_Article_MaterialGroup_Delete
        End Get
        Set(value As String)
            _msg_Article_MaterialGroup_Delete = value
        End Set
    End Property

#End Region
#End Region

#Region "SalesInfo"
#Region "Properties"
    ''' <summary>
    ''' The SalesInfo group starts here. All its entries share the Category "Article_SalesInfo", so
    ''' they appear together in the grid regardless of their order in the file.
    ''' </summary>
    <Category("Article_SalesInfo")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel - V.K.-Information' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Article_SalesInfo As TextType
        Get
            ' btn_Article_SalesInfo sorts ahead of every lbl_ entry in the grid's default
            ' alphabetical view, so it is listed first among the fourteen Article_SalesInfo
            ' entries.
            Return _btn_Article_SalesInfo
        End Get
        Set(value As TextType)
            _btn_Article_SalesInfo = value
        End Set
    End Property

    <Category("Article_SalesInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Information - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_SalesInfo_Headline As Text
        Get
            Return _lbl_Article_SalesInfo_Headline
        End Get
        Set(value As Text)
            _lbl_Article_SalesInfo_Headline = value
        End Set
    End Property

    <Category("Article_SalesInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Information - Einstand-Preis' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_SalesInfo_CostPrice As Text
        Get
            Return _lbl_Article_SalesInfo_CostPrice
        End Get
        Set(value As Text)
            _lbl_Article_SalesInfo_CostPrice = value
        End Set
    End Property

    ''' <summary>
    ''' By its Description, this label names the gross price input, while the label above names the
    ''' cost price. Each has its own property, so either can be reworded alone.
    ''' </summary>
    <Category("Article_SalesInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Information - Brutto-Preis Eingabe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_SalesInfo_GrossPrice As Text
        Get
            Return _lbl_Article_SalesInfo_GrossPrice
        End Get
        Set(value As Text)
            _lbl_Article_SalesInfo_GrossPrice = value
        End Set
    End Property

    ''' <summary>
    ''' The sales-unit, per-unit and per-article captions are independent properties and none is
    ''' computed from another, so a language class has to assign each one itself.
    ''' </summary>
    <Category("Article_SalesInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Information - Verkaufsgröße' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_SalesInfo_SalesUnit As Text
        Get
            Return _lbl_Article_SalesInfo_SalesUnit
        End Get
        Set(value As Text)
            _lbl_Article_SalesInfo_SalesUnit = value
        End Set
    End Property

    <Category("Article_SalesInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Information - Menge per Verpackungseinheit' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_SalesInfo_LotPerUnit As Text
        Get
            Return _lbl_Article_SalesInfo_LotPerUnit
        End Get
        Set(value As Text)
            _lbl_Article_SalesInfo_LotPerUnit = value
        End Set
    End Property

    <Category("Article_SalesInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Information - Menge per Verpackungseinheit' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_SalesInfo_WeightPerUnit As Text
        Get
            Return _lbl_Article_SalesInfo_WeightPerUnit
        End Get
        Set(value As Text)
            _lbl_Article_SalesInfo_WeightPerUnit = value
        End Set
    End Property

    <Category("Article_SalesInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Information - Menge per Artikel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_SalesInfo_WeightPerArticle As Text
        Get
            Return _lbl_Article_SalesInfo_WeightPerArticle
        End Get
        Set(value As Text)
            _lbl_Article_SalesInfo_WeightPerArticle = value
        End Set
    End Property

    ''' <summary>
    ''' The volume entries, per packaging unit and per article, parallel the weight entries above.
    ''' Each has its own property, so each can be captioned independently.
    ''' </summary>
    <Category("Article_SalesInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Information - Volumen per Verpackungseinheit' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_SalesInfo_VolumePerUnit As Text
        Get
            Return _lbl_Article_SalesInfo_VolumePerUnit
        End Get
        Set(value As Text)
            _lbl_Article_SalesInfo_VolumePerUnit = value
        End Set
    End Property

    <Category("Article_SalesInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Information - Volumen per Artikel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_SalesInfo_VolumePerArticle As Text
        Get
            Return _lbl_Article_SalesInfo_VolumePerArticle
        End Get
        Set(value As Text)
            _lbl_Article_SalesInfo_VolumePerArticle = value
        End Set
    End Property

    ''' <summary>
    ''' The dimensions unit and the length / width / height caption are separate entries, one for
    ''' the unit and one for the measured values.
    ''' </summary>
    <Category("Article_SalesInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Information - Abmaße - Einheit' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_SalesInfo_DimensionsAttribute As Text
        Get
            Return _lbl_Article_SalesInfo_DimensionsAttribute
        End Get
        Set(value As Text)
            _lbl_Article_SalesInfo_DimensionsAttribute = value
        End Set
    End Property

    ''' <summary>
    ''' The Description gives the three measures in the order length / width / height, so a
    ''' translated caption should keep that order.
    ''' </summary>
    <Category("Article_SalesInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Information - Abmaße des Artikels in Länge / Breite / Höhe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_SalesInfo_Dimensions As Text
        Get
            Return _lbl_Article_SalesInfo_Dimensions
        End Get
        Set(value As Text)
            _lbl_Article_SalesInfo_Dimensions = value
        End Set
    End Property

    <Category("Article_SalesInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Information - Preis-Einheit' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_SalesInfo_PriceUnit As Text
        Get
            Return _lbl_Article_SalesInfo_PriceUnit
        End Get
        Set(value As Text)
            _lbl_Article_SalesInfo_PriceUnit = value
        End Set
    End Property

    ''' <summary>
    ''' The recommended retail price caption is the last entry in the SalesInfo group. The
    ''' Description states that the price is a net figure, so a translation should keep that
    ''' qualifier in the caption.
    ''' </summary>
    <Category("Article_SalesInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - V.K.-Information - Unverbindliche Preisempfehlung (Netto)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_SalesInfo_RecommendedRetailPrice As Text
        Get
            Return _lbl_Article_SalesInfo_RecommendedRetailPrice
        End Get
        Set(value As Text)
            ' A new SalesInfo entry only needs the same three attributes with Category
            ' "Article_SalesInfo" to join this group in the grid, wherever in the class it is
            ' declared.
            _lbl_Article_SalesInfo_RecommendedRetailPrice = value
        End Set
    End Property
#End Region
#End Region

End Class
