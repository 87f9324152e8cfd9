' Holds the English texts for the article screens as overrides of LanguageOptions properties, in
' sections for base price, briefcase, catalog description, cross-selling, description change,
' detail info and fast input. Each member is an auto-implemented override, so it only stores what
' is assigned to it; nothing here sets defaults or reads values back. The attributes on each
' member serve design-time tooling: Category groups members in a property grid, Description
' supplies the German help text shown for the selected member, and Content visibility tells the
' designer serializer to write out the member's contents. Because the class is Partial, any other
' Partial declaration of it compiles into this same type, must not redeclare these members, and
' may only repeat Inherits with the same base.
Partial Class LanguageOptions_English
    Inherits LanguageOptions
#Region " Article "
#Region " Article - BasePrice "

    ''' <summary>
    ''' This override is marked Public explicitly, but VB properties are Public by default, so its
    ''' access matches the others. The Description argument is a constant expression: the &amp;
    ''' pieces and vbNewLine fold at compile time into one string, so the help text has two lines.
    ''' The second line names the #return# token, which by that description stands for a line break
    ''' in the stored message.
    ''' </summary>
    <System.ComponentModel.Category("Article_BasePrice")>
    <System.ComponentModel.Description("Hier geben Sie die Frage für 'Artikel - E.K.-Preise" & " - Widerspruch in der Auswahl des " &
                                     "Beleg-Merkmals' ein." & vbNewLine &
                                     "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Article_BasePrice_InvalidDocumentNoteSelection As String

#End Region
#Region " Article - BriefCase "

    ''' <summary>
    ''' Button captions are typed TextType, while labels and text fields use Text. An override must
    ''' keep the type declared in the base class, so changing the type here alone will not compile.
    ''' The Category string is the grouping key, so a misspelt category shows the member under its
    ''' own separate heading in the grid.
    ''' </summary>
    <System.ComponentModel.Category("Article_BriefCase")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die " &
                                     "Schaltfläche 'Artikel - Aktenkoffer' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property btn_Article_BriefCase As TextType

#End Region
#Region " Article - CatalogDescription "

    ''' <summary>
    ''' Every member in this section uses the Category string "Article_CatalogDescription", which
    ''' keeps them together under one heading in a categorized property grid.
    ''' </summary>
    <System.ComponentModel.Category("Article_CatalogDescription")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die " &
                                     "Schaltfläche 'Artikel - Katalogbeschreibung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property btn_Article_CatalogDescription As TextType

    ''' <summary>
    ''' The second string literal starts at the left margin. VB's implicit line continuation after
    ''' &amp; ignores indentation, so the help text reads "...des Labels für 'Artikel -
    ''' Katalogbeschreibung - Überschrift' ein." with one space between the pieces.
    ''' </summary>
    <System.ComponentModel.Category("Article_CatalogDescription")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels " &
    "für 'Artikel - Katalogbeschreibung - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property lbl_Article_CatalogDescription_Headline As Text


    ''' <summary>
    ''' Per its description, this is the headline of the listing, as opposed to the screen headline
    ''' above. The two are separate Text overrides and can hold different values.
    ''' </summary>
    <System.ComponentModel.Category("Article_CatalogDescription")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels " &
    "für 'Artikel - Katalogbeschreibung - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property lbl_Article_CatalogDescriptionRegister_Headline As Text


    ''' <summary>
    ''' The lbl_ member and the txt_ member below describe the same catalog-description concept. By
    ''' their descriptions, one is a label caption and the other is the text field's text.
    ''' </summary>
    <System.ComponentModel.Category("Article_CatalogDescription")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels " &
    "für 'Artikel - Katalogbeschreibung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property lbl_Article_CatalogDescription As Text

    ''' <summary>
    ''' This is the text-field counterpart of the label above. It shares the same category and type,
    ''' and only the description wording says which control it belongs to.
    ''' </summary>
    <System.ComponentModel.Category("Article_CatalogDescription")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes " &
    "für 'Artikel - Katalogbeschreibung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property txt_Article_CatalogDescription As Text

    ''' <summary>
    ''' Question texts are plain String, not Text. The description's concatenation puts "Platzhalter
    ''' #return# - für Umbruch" on a second line, which lists the line-break token allowed in this
    ''' message.
    ''' </summary>
    <System.ComponentModel.Category("Article_CatalogDescription")>
    <System.ComponentModel.Description("Hier geben Sie die Frage für 'Artikel - Katalogbeschreibung" & " - Löschen der Katalogbeschreibung' ein." & vbNewLine &
                                     "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property msg_Article_CatalogDescription_Delete As String

    ''' <summary>
    ''' This help text names the most tokens in this section. Traced through the concatenation, the
    ''' second line becomes "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit,
    ''' #Benutzer# für den Benutzer, der den Datensatz gelöscht hat." The separate "#Zeit#", " " and
    ''' "- für" pieces join into "#Zeit# - für".
    ''' </summary>
    <System.ComponentModel.Category("Article_CatalogDescription")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für " &
                                     "'Artikel - Katalogbeschreibung - Bereits Gelöscht' ein." & vbNewLine &
                                     "Platzhalter #return# - für Umbruch" & ", " & "#Zeit#" & " " &
                                     "- für Löschdatum und Zeit, " & "#Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property msg_Article_CatalogDescription_Killed As String

    ''' <summary>
    ''' The duplicate-record message lists only #return# in its help text, unlike the
    ''' already-deleted message above, which also names #Zeit# and #Benutzer#.
    ''' </summary>
    <System.ComponentModel.Category("Article_CatalogDescription")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für " &
                                     "'Artikel - Katalogbeschreibung - Doppelte Katalogbeschreibung' ein." & vbNewLine &
                                     "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property msg_Article_CatalogDescription_DoubleRecord As String

#End Region
#Region " Article - CrossSelling " 

    ''' <summary>
    ''' The cross-selling section follows the catalog-description layout: a TextType button, Text
    ''' labels and fields, String list-view column headers, and String messages. Every member in it
    ''' is grouped by the Category "Article_CrossSelling".
    ''' </summary>
    <System.ComponentModel.Category("Article_CrossSelling")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die " &
                                     "Schaltfläche 'Artikel - Cross-Selling' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property btn_Article_CrossSelling As TextType

    ''' <summary>
    ''' Screen headline for cross-selling. It is kept apart from the listing headline that follows
    ''' by its name and its description only.
    ''' </summary>
    <System.ComponentModel.Category("Article_CrossSelling")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels " &
    "für 'Artikel - Cross-Selling - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property lbl_Article_CrossSelling_Headline As Text

    ''' <summary>
    ''' Listing headline, the counterpart of the catalog description's Register headline.
    ''' </summary>
    <System.ComponentModel.Category("Article_CrossSelling")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels " &
    "für 'Artikel - Cross-Selling - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property lbl_Article_CrossSellingRegister_Headline As Text

    ''' <summary>
    ''' Label caption for the linked article. Its txt_ counterpart further down shares the
    ''' CrossSellingArticle name stem.
    ''' </summary>
    <System.ComponentModel.Category("Article_CrossSelling")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels " &
    "für 'Artikel - Cross-Selling - Artikel' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property lbl_Article_CrossSellingArticle As Text

    ''' <summary>
    ''' Label caption for the cross-selling information entry, paired with
    ''' txt_Article_CrossSellingInfo.
    ''' </summary>
    <System.ComponentModel.Category("Article_CrossSelling")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels " &
    "für 'Artikel - Cross-Selling - Information' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property lbl_Article_CrossSellingInfo As Text


    ''' <summary>
    ''' Text-field text for the cross-selling article. The description calls it the text field's
    ''' caption, and it is the same Text type as the labels.
    ''' </summary>
    <System.ComponentModel.Category("Article_CrossSelling")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes " &
    "für 'Artikel - Cross-Selling - Artikel' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property txt_Article_CrossSellingArticle As Text


    ''' <summary>
    ''' Text-field counterpart of lbl_Article_CrossSellingInfo.
    ''' </summary>
    <System.ComponentModel.Category("Article_CrossSelling")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes " &
    "für 'Artikel - Cross-Selling - Information' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property txt_Article_CrossSellingInfo As Text

    ''' <summary>
    ''' List-view column headers are typed String, unlike the Text labels, so they hold a single
    ''' plain caption each.
    ''' </summary>
    <System.ComponentModel.Category("Article_CrossSelling")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns " &
    "für 'Artikel - Cross-Selling - Verknüpfter Artikel' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property lsv_clm_Article_CrossSellingArticle As String


    ''' <summary>
    ''' Column header for the information column. It shares its name suffix with the label and field
    ''' for the same data.
    ''' </summary>
    <System.ComponentModel.Category("Article_CrossSelling")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns " &
    "für 'Artikel - Cross-Selling - Information' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property lsv_clm_Article_CrossSellingInfo As String


    ''' <summary>
    ''' The delete question's help text is built from a concatenation whose pieces fold into
    ''' "...Löschen der Cross-Selling Informationen' ein.", then a line break and the #return# hint.
    ''' </summary>
    <System.ComponentModel.Category("Article_CrossSelling")>
    <System.ComponentModel.Description("Hier geben Sie die Frage für 'Artikel - Cross-Selling" & " - Löschen der Cross-Selling Informationen' ein." & vbNewLine &
                                     "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property msg_Article_CrossSelling_Delete As String


    ''' <summary>
    ''' Same token set as the catalog-description already-deleted message. Here the pieces are
    ''' joined with ", ", which yields "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum
    ''' und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."
    ''' </summary>
    <System.ComponentModel.Category("Article_CrossSelling")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für " &
                                     "'Artikel - Cross-Selling - Bereits Gelöscht' ein." & vbNewLine &
                                     "Platzhalter #return# - für Umbruch" & ", " & "#Zeit# - für Löschdatum und Zeit" & ", " & "#Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property msg_Article_CrossSelling_Killed As String

    ''' <summary>
    ''' The duplicate cross-selling message names only the #return# token.
    ''' </summary>
    <System.ComponentModel.Category("Article_CrossSelling")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - Cross-Selling" & " - Doppelte Cross-Selling Information' ein." & vbNewLine &
                                     "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property msg_Article_CrossSelling_DoubleRecord As String

#End Region
#Region " Article - DescriptionChange "

    ''' <summary>
    ''' The description-change section has no button or messages, only a headline, label and field
    ''' texts for five numbered descriptions, and a long text.
    ''' </summary>
    <System.ComponentModel.Category("Article_DescriptionChange")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels " &
    "für 'Ändern der Artikel-Bezeichnungen - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property lbl_Article_DescriptionChange_Headline As Text


    ''' <summary>
    ''' Labels 1 to 5 differ only in the trailing number of the name and the description. Each is an
    ''' independent Text override, so every number needs its own value.
    ''' </summary>
    <System.ComponentModel.Category("Article_DescriptionChange")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels " &
    "für 'Ändern der Artikel-Bezeichnungen - Artikelbezeichnung 1' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property lbl_Article_DescriptionChange_Description1 As Text

    ''' <summary>
    ''' Second of the five numbered description labels.
    ''' </summary>
    <System.ComponentModel.Category("Article_DescriptionChange")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels " &
    "für 'Ändern der Artikel-Bezeichnungen - Artikelbezeichnung 2' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property lbl_Article_DescriptionChange_Description2 As Text


    ''' <summary>
    ''' Third numbered description label. Its text field is
    ''' txt_Article_DescriptionChange_Description3.
    ''' </summary>
    <System.ComponentModel.Category("Article_DescriptionChange")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels " &
    "für 'Ändern der Artikel-Bezeichnungen - Artikelbezeichnung 3' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property lbl_Article_DescriptionChange_Description3 As Text

    ''' <summary>
    ''' Fourth numbered description label.
    ''' </summary>
    <System.ComponentModel.Category("Article_DescriptionChange")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels " &
    "für 'Ändern der Artikel-Bezeichnungen - Artikelbezeichnung 4' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property lbl_Article_DescriptionChange_Description4 As Text

    ''' <summary>
    ''' Fifth and last numbered description label. No sixth member exists in this section.
    ''' </summary>
    <System.ComponentModel.Category("Article_DescriptionChange")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels " &
    "für 'Ändern der Artikel-Bezeichnungen - Artikelbezeichnung 5' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property lbl_Article_DescriptionChange_Description5 As Text

    ''' <summary>
    ''' Label for the long text. Its description calls it "Beleg -Langtext", while the matching
    ''' field's description calls it "Artikel-Langtext".
    ''' </summary>
    <System.ComponentModel.Category("Article_DescriptionChange")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels " &
    "für 'Ändern der Artikel-Bezeichnungen - Beleg -Langtext' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property lbl_Article_DescriptionChange_LongText As Text

    ''' <summary>
    ''' Text fields 1 to 5 mirror the labels above one to one, with the same numbering in the member
    ''' names.
    ''' </summary>
    <System.ComponentModel.Category("Article_DescriptionChange")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes " &
    "für 'Ändern der Artikel-Bezeichnungen - Artikel-Bezeichnung 1' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property txt_Article_DescriptionChange_Description1 As Text

    ''' <summary>
    ''' Text field for description 2.
    ''' </summary>
    <System.ComponentModel.Category("Article_DescriptionChange")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes " &
    "für 'Ändern der Artikel-Bezeichnungen - Artikel-Bezeichnung 2' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property txt_Article_DescriptionChange_Description2 As Text

    ''' <summary>
    ''' Text field for description 3.
    ''' </summary>
    <System.ComponentModel.Category("Article_DescriptionChange")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes " &
    "für 'Ändern der Artikel-Bezeichnungen - Artikel-Bezeichnung 3' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property txt_Article_DescriptionChange_Description3 As Text

    ''' <summary>
    ''' Text field for description 4.
    ''' </summary>
    <System.ComponentModel.Category("Article_DescriptionChange")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes " &
    "für 'Ändern der Artikel-Bezeichnungen - Artikel-Bezeichnung 4' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property txt_Article_DescriptionChange_Description4 As Text

    ''' <summary>
    ''' Text field for description 5.
    ''' </summary>
    <System.ComponentModel.Category("Article_DescriptionChange")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes " &
    "für 'Ändern der Artikel-Bezeichnungen - Artikel-Bezeichnung 5' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property txt_Article_DescriptionChange_Description5 As Text

    ''' <summary>
    ''' VB identifiers are case-insensitive, so this name ending "Longtext" matches a base member
    ''' spelt "LongText" when overriding or when referenced.
    ''' </summary>
    <System.ComponentModel.Category("Article_DescriptionChange")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes " &
    "für 'Ändern der Artikel-Bezeichnungen - Artikel-Langtext' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property txt_Article_DescriptionChange_Longtext As Text

#End Region
#Region " Article - DetailInfo "

    ''' <summary>
    ''' The detail-info section repeats the catalog-description pattern, with a TextType button,
    ''' Text headlines, label and field, and String delete, already-deleted and duplicate messages.
    ''' </summary>
    <System.ComponentModel.Category("Article_DetailInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die " &
                                     "Schaltfläche 'Artikel - Detail-Information' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property btn_Article_DetailInfo As TextType

    ''' <summary>
    ''' Screen headline for the detail information.
    ''' </summary>
    <System.ComponentModel.Category("Article_DetailInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels " &
    "für 'Artikel - Detail-Information - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property lbl_Article_DetailInfo_Headline As Text


    ''' <summary>
    ''' Listing headline for detail information. It is grouped by Category "Article_DetailInfo"
    ''' whatever its description says.
    ''' </summary>
    <System.ComponentModel.Category("Article_DetailInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels " &
    "für 'Artikel - Katalogbeschreibung - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property lbl_Article_DetailInfoRegister_Headline As Text


    ''' <summary>
    ''' Label caption for the detail information, paired with txt_Article_DetailInfo.
    ''' </summary>
    <System.ComponentModel.Category("Article_DetailInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels " &
    "für 'Artikel - Detail-Information' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property lbl_Article_DetailInfo As Text

    ''' <summary>
    ''' Text-field counterpart of the detail-information label.
    ''' </summary>
    <System.ComponentModel.Category("Article_DetailInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes " &
    "für 'Artikel - Detail-Information' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property txt_Article_DetailInfo As Text

    ''' <summary>
    ''' Delete question. Its help text lists #return# as the line-break token.
    ''' </summary>
    <System.ComponentModel.Category("Article_DetailInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Frage für 'Artikel - Detail-Information" & " - Löschen der Detail-Information' ein." & vbNewLine &
                                     "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property msg_Article_DetailInfo_Delete As String

    ''' <summary>
    ''' Already-deleted message. Its help text names #return#, #Zeit# for the deletion date and
    ''' time, and #Benutzer# for the user who deleted the record.
    ''' </summary>
    <System.ComponentModel.Category("Article_DetailInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für " &
                                     "'Artikel - Detail-Information - Bereits Gelöscht' ein." & vbNewLine &
                                     "Platzhalter #return# - für Umbruch" & ", " & "#Zeit# - für Löschdatum und Zeit" & ", " & "#Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property msg_Article_DetailInfo_Killed As String

    ''' <summary>
    ''' Duplicate-record message. The concatenated pieces fold into "...Detail-Information -
    ''' Doppelte Detail-Information' ein." followed by the #return# hint.
    ''' </summary>
    <System.ComponentModel.Category("Article_DetailInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für " &
                                     "'Artikel - Detail-Information" & " - Doppelte Detail-Information' ein." & vbNewLine &
                                     "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property msg_Article_DetailInfo_DoubleRecord As String

#End Region
#Region " Article - FastInput "

    ''' <summary>
    ''' The fast-input section holds only a headline and two description labels, all typed Text and
    ''' grouped under "Article_FastInput".
    ''' </summary>
    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels " &
    "für 'Artikel-Kurzeingabe - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property lbl_Article_FastInput_Headline As Text

    ''' <summary>
    ''' First fast-input description label. Unlike the description-change section, it has no
    ''' matching txt_ member.
    ''' </summary>
    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels " &
    "für 'Artikel-Kurzeingabe - Artikel-Bezeichnung 1' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property lbl_Article_FastInput_Description1 As Text

    ''' <summary>
    ''' Second and last fast-input description label.
    ''' </summary>
    <System.ComponentModel.Category("Article_FastInput")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels " &
    "für 'Artikel-Kurzeingabe - Artikel-Bezeichnung 2' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Overrides Property lbl_Article_FastInput_Description2 As Text

#End Region
#End Region

End Class
