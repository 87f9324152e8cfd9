' Declares the editable captions and messages for the article offering-text, product-information
' and article-set screens, plus two inventory messages, as auto-implemented Overridable properties
' of the partial LanguageOptions class. Each property carries a Category that groups it in a
' property grid, a German Description shown to whoever edits the text, and
' DesignerSerializationVisibility.Content so a designer serializer writes out the object's
' contents rather than only a reference. Button captions use TextType, label and text-box captions
' use Text, and messages and list-view column headers are plain strings. None of the properties
' has logic or an initial value, so each stays Nothing until it is assigned or overridden in a
' derived class.
Imports System.ComponentModel
Imports CSDB
Imports CSStructures


Partial Public Class LanguageOptions
    Implements iLanguage_KanBan


#Region "Artikel"

#Region "Artikel_Methods"

    <Category("Article_Inventory")>
    <Description("Hier geben Sie die Nachricht für 'Artikel-Inventureingabe - Speicherung der Vorab-Inventur' ein.
Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_Inventory_AdvanceInventory_Confirmed As String

    <Category("Article_Inventory")>
    <Description("Hier geben Sie die Nachricht für 'Artikel-Inventureingabe - Vorab-Inventur - Eintrag löschen' ein.
Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_Inventory_AdvanceInventory_DeleteEntry As String

    ''' <summary>
    ''' Button captions use TextType while the label and text-box captions around them use Text, so
    ''' code that reads them for one screen must handle two different types.
    ''' </summary>
    <Category("Article_OfferingText")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel - Angebot-Text' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Article_OfferingText As TextType

    ''' <summary>
    ''' A property grid groups entries by comparing Category strings, so every property of this
    ''' screen must spell "Article_OfferingText" exactly alike or it lands in a separate group.
    ''' </summary>
    <Category("Article_OfferingText")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Angebot-Text - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_OfferingText_Headline As Text

    ''' <summary>
    ''' The Register suffix is the only thing that separates this headline from
    ''' lbl_Article_OfferingText_Headline in the editor, because both sit in the same category.
    ''' </summary>
    <Category("Article_OfferingText")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Katalogbeschreibung - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_OfferingTextRegister_Headline As Text

    ''' <summary>
    ''' Holds the caption of the label next to the offering-text field, not the offering text
    ''' itself.
    ''' </summary>
    <Category("Article_OfferingText")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Angebot-Text' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_OfferingText As Text

    ''' <summary>
    ''' According to its Description this is the caption configured for the text box, not the
    ''' article's offering text typed into it, even though the txt_ prefix suggests field content.
    ''' </summary>
    <Category("Article_OfferingText")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Angebot-Text' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_OfferingText As Text

    <Category("Article_OfferingText")>
    <Description("Hier geben Sie die Frage für 'Artikel - Angebot-Text - Löschen der Angebot-Text' ein.
Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_OfferingText_Delete As String

    <Category("Article_OfferingText")>
    <Description("Hier geben Sie die Nachricht für 'Artikel -  Angebot-Text - Bereits Gelöscht' ein.
Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_OfferingText_Killed As String

    <Category("Article_OfferingText")>
    <Description("Hier geben Sie die Nachricht für 'Artikel -  Angebot-Text -  Angebot-Text Langtext' ein.
Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_OfferingText_DoubleRecord As String

    ''' <summary>
    ''' The product-information group has the same eight members as the offering-text group: a
    ''' button, two headline labels, a field label, a text-box caption and three messages, with the
    ''' same types in the same order. Its deleted-record message documents the placeholders #return#
    ''' for a line break, #Zeit# for the deletion date and time and #Benutzer# for the deleting
    ''' user; none of these is replaced in this class.
    ''' </summary>
    <Category("Article_ProductInfo")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel - Produkt-Information' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Article_ProductInfo As TextType

    ''' <summary>
    ''' Headline caption of the product-information screen; it shares its category with the rest of
    ''' the group so it appears beside them in the grid.
    ''' </summary>
    <Category("Article_ProductInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Produkt-Information - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_ProductInfo_Headline As Text

    ''' <summary>
    ''' The Register suffix distinguishes this second headline from
    ''' lbl_Article_ProductInfo_Headline; its Description names the catalogue description.
    ''' </summary>
    <Category("Article_ProductInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Katalogbeschreibung - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_ProductInfoRegister_Headline As Text

    ''' <summary>
    ''' Caption of the label next to the product-information field.
    ''' </summary>
    <Category("Article_ProductInfo")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Produkt-Information' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_ProductInfo As Text

    ''' <summary>
    ''' As with txt_Article_OfferingText, this is the caption configured for the text box and not
    ''' the stored product information.
    ''' </summary>
    <Category("Article_ProductInfo")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Produkt-Information' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_ProductInfo As Text

    <Category("Article_ProductInfo")>
    <Description("Hier geben Sie die Frage für 'Artikel - Produkt-Information - Löschen der Produkt-Information' ein.
Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_ProductInfo_Delete As String

    <Category("Article_ProductInfo")>
    <Description("Hier geben Sie die Nachricht für 'Artikel - Produkt-Information - Bereits Gelöscht' ein.
Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_ProductInfo_Killed As String


    <Category("Article_ProductInfo")>
    <Description("Hier geben Sie die Nachricht für 'Artikel - Produkt-Information - Doppelte Produkt-Information' ein.
Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_ProductInfo_DoubleRecord As String


    ''' <summary>
    ''' Starts the article-set group, in this order: the button, headline labels, four field labels,
    ''' the totals labels, the stock-booking labels, four text-box captions, and finally the
    ''' list-view column headers.
    ''' </summary>
    <Category("Article_Set")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel-Set' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Article_Set As TextType

    ''' <summary>
    ''' Headline caption of the article-set screen.
    ''' </summary>
    <Category("Article_Set")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Set - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_Set_Headline As Text

    ''' <summary>
    ''' This property has the same Description as lbl_Article_Set_Headline, so in the editor only
    ''' the property name tells the two apart.
    ''' </summary>
    <Category("Article_Set")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Set - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_Set_Register As Text


    ''' <summary>
    ''' Each of the four field labels Article, Lot, Sort and Info has a txt_ counterpart further
    ''' down, so a field added here normally needs both a lbl_ and a txt_ property.
    ''' </summary>
    <Category("Article_Set")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Set - Zugehöriger Artikel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_Set_Article As Text

    ''' <summary>
    ''' Lot is the quantity of the component article inside the set, per the Description.
    ''' </summary>
    <Category("Article_Set")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Set - Menge des zugehörigen Artikels' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_Set_Lot As Text

    ''' <summary>
    ''' Labels the position of the component article within the set.
    ''' </summary>
    <Category("Article_Set")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Set - Sortierung des zugehörigen Artikels im Set' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_Set_Sort As Text

    ''' <summary>
    ''' Labels free information attached to the component article.
    ''' </summary>
    <Category("Article_Set")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Set - Information des zugehörigen Artikels' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_Set_Info As Text


    ''' <summary>
    ''' Heading above the totals block; the five labels that follow cover quantity, sales-price sum,
    ''' purchase-price sum, weight and volume.
    ''' </summary>
    <Category("Article_Set")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Set - Überschrift der Summen des Artikel-Set' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_Set_SumHeadline As Text

    ''' <summary>
    ''' Labels the total quantity of the set.
    ''' </summary>
    <Category("Article_Set")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Set - Summe des Artikel-Set - Menge' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_Set_SumLot As Text

    ''' <summary>
    ''' SalesSum labels the sum of sales prices.
    ''' </summary>
    <Category("Article_Set")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Set - Summe des Artikel-Set - Summe der Verkaufspreise' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_Set_SumSalesSum As Text


    ''' <summary>
    ''' BaseSum labels the sum of purchase prices, as the Description says; the name alone does not
    ''' show this.
    ''' </summary>
    <Category("Article_Set")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Set - Summe des Artikel-Set - Summe der Einkaufspreise' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_Set_SumBaseSum As Text

    ''' <summary>
    ''' Labels the summed weight of the set.
    ''' </summary>
    <Category("Article_Set")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Set - Summe des Artikel-Set - Gewicht' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_Set_SumWeight As Text


    ''' <summary>
    ''' Labels the summed volume of the set.
    ''' </summary>
    <Category("Article_Set")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Set - Summe des Artikel-Set - Volumen' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_Set_SumVolume As Text


    ''' <summary>
    ''' Labels the setting that decides whether a stock booking is triggered when a set is produced.
    ''' </summary>
    <Category("Article_Set")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Set - Angabe ob Lagerbuchung bei SET-Produktion ausgelöst werden soll' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_Set_AutoBookingBySetProduction As Text

    ''' <summary>
    ''' The _Info companion shares its Description with lbl_Article_Set_AutoBookingBySetProduction,
    ''' so only the suffix separates the two entries in the editor.
    ''' </summary>
    <Category("Article_Set")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Set - Angabe ob Lagerbuchung bei SET-Produktion ausgelöst werden soll' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_Set_AutoBookingBySetProduction_Info As Text

    ''' <summary>
    ''' Text-box caption paired with lbl_Article_Set_Article.
    ''' </summary>
    <Category("Article_Set")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Set - Zugehöriger Artikel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_Set_Article As Text

    ''' <summary>
    ''' Text-box caption paired with lbl_Article_Set_Lot, the component quantity.
    ''' </summary>
    <Category("Article_Set")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Set - Menge des zugehörigen Artikels' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_Set_Lot As Text

    ''' <summary>
    ''' Text-box caption paired with lbl_Article_Set_Sort.
    ''' </summary>
    <Category("Article_Set")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Set - Sortierung des zugehörigen Artikels im Set' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_Set_Sort As Text

    ''' <summary>
    ''' Text-box caption paired with lbl_Article_Set_Info.
    ''' </summary>
    <Category("Article_Set")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Set - Information des zugehörigen Artikels' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_Set_Info As Text


    ''' <summary>
    ''' List-view column headers are plain String properties, unlike the Text-typed labels above, so
    ''' they are read as raw text without going through a Text value.
    ''' </summary>
    <Category("Article_Set")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Set - Artikel-Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Set_ArticleMatchcode As String

    ''' <summary>
    ''' Columns for article descriptions 1 to 5 follow one after another; each numbered description
    ''' needs its own header property.
    ''' </summary>
    <Category("Article_Set")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Set - Artikel-Beschreibung 1' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Set_ArticleDescription1 As String

    ''' <summary>
    ''' Header for the second description column.
    ''' </summary>
    <Category("Article_Set")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Set - Artikel-Beschreibung 2' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Set_ArticleDescription2 As String

    ''' <summary>
    ''' Header for the third description column.
    ''' </summary>
    <Category("Article_Set")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Set - Artikel-Beschreibung 3' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Set_ArticleDescription3 As String

    ''' <summary>
    ''' Header for the fourth description column.
    ''' </summary>
    <Category("Article_Set")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Set - Artikel-Beschreibung 4' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Set_ArticleDescription4 As String

    ''' <summary>
    ''' Header for the fifth and last description column.
    ''' </summary>
    <Category("Article_Set")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Set - Artikel-Beschreibung 5' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Set_ArticleDescription5 As String

    ''' <summary>
    ''' Header for the column that shows the article number.
    ''' </summary>
    <Category("Article_Set")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Set - Artikel-Nummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Set_ArticleNumber As String


    ''' <summary>
    ''' Header for the column that shows the supplier's own article number, kept apart from the
    ''' internal number above.
    ''' </summary>
    <Category("Article_Set")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Set - Artikel-Nummer des Lieferanten' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Set_ArticleNumberDistributor As String


    ''' <summary>
    ''' Header for the column that shows the article code.
    ''' </summary>
    <Category("Article_Set")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Set - Artikel-Code' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Set_ArticleCode As String


    ''' <summary>
    ''' Header for the EAN (European Article Number) column, the last column header in the
    ''' article-set group.
    ''' </summary>
    <Category("Article_Set")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Set - EAN (European Article Number)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Set_EAN As String



#End Region

#End Region


End Class
