' Declares the caption texts for the article screen as properties of LanguageOptions, which also
' implements iLanguage_KanBan. Each property carries a Category and a Description from
' System.ComponentModel, so a PropertyGrid or designer groups it under 'Article' or
' 'Article_AdditionalInfoInternet' and shows the German help text when it is selected. The
' master-data captions are plain Strings, while the internet-extra captions are Text or TextType
' objects marked for content serialization. All are auto-implemented and Overridable, so each
' starts as Nothing until set and a derived class may replace any of them; no property depends on
' another and no call order is needed.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan


#Region "Artikel"

#Region "Stammdaten"

    ''' <summary>
    ''' Category and Description are read as metadata, so the Category string must match exactly for
    ''' a property grid to group this entry with the other master-data captions; a one-letter
    ''' difference would open a separate group.
    ''' </summary>
    <Category("Article")>
    <DescriptionAttribute("Hier geben Sie einen Text für 'Artikel - Artikel-Code' an.")>
    Public Overridable Property des_Article_ArticleCode As String

    ''' <summary>
    ''' Like every String caption here, this auto-property holds Nothing until it is assigned, so
    ''' code that displays it has to cope with Nothing or fill it first.
    ''' </summary>
    <Category("Article")>
    <DescriptionAttribute("Hier geben Sie einen Text für 'Artikel - Matchcode' an.")>
    Public Overridable Property des_Article_Matchcode As String

    ''' <summary>
    ''' The five numbered description captions are separate properties rather than an array; a sixth
    ''' would need a new property with its own attributes, and nothing here enforces the numbering.
    ''' </summary>
    <Category("Article")>
    <DescriptionAttribute("Hier geben Sie einen Text für 'Artikel - Bezeichnung 1' an.")>
    Public Overridable Property des_Article_Description1 As String

    <Category("Article")>
    <DescriptionAttribute("Hier geben Sie einen Text für 'Artikel - Bezeichnung 2' an.")>
    Public Overridable Property des_Article_Description2 As String

    <Category("Article")>
    <DescriptionAttribute("Hier geben Sie einen Text für 'Artikel - Bezeichnung 3' an.")>
    Public Overridable Property des_Article_Description3 As String

    <Category("Article")>
    <DescriptionAttribute("Hier geben Sie einen Text für 'Artikel - Bezeichnung 4' an.")>
    Public Overridable Property des_Article_Description4 As String

    <Category("Article")>
    <DescriptionAttribute("Hier geben Sie einen Text für 'Artikel - Bezeichnung 5' an.")>
    Public Overridable Property des_Article_Description5 As String

    ''' <summary>
    ''' Holds only the caption for the goods group; no link to actual material-group data exists in
    ''' this class.
    ''' </summary>
    <Category("Article")>
    <DescriptionAttribute("Hier geben Sie einen Text für 'Artikel - Warengruppe' an.")>
    Public Overridable Property des_Article_MaterialGroup As String

    ''' <summary>
    ''' The Description calls this the purchasing unit even though the property name says BaseUnit,
    ''' so use the Description to decide which screen field it labels.
    ''' </summary>
    <Category("Article")>
    <DescriptionAttribute("Hier geben Sie einen Text für 'Artikel - Einkaufseinheit' an.")>
    Public Overridable Property des_Article_BaseUnit As String

    <Category("Article")>
    <DescriptionAttribute("Hier geben Sie einen Text für 'Artikel - Verkaufseinheit' an.")>
    Public Overridable Property des_Article_SalesUnit As String

    ''' <summary>
    ''' Price, sales and quantity unit each get their own caption, so a language can word them
    ''' differently even where they show the same unit.
    ''' </summary>
    <Category("Article")>
    <DescriptionAttribute("Hier geben Sie einen Text für 'Artikel - PreisEinheit' an.")>
    Public Overridable Property des_Article_PriceUnit As String

    <Category("Article")>
    <DescriptionAttribute("Hier geben Sie einen Text für 'Artikel - Mengeneinheit' an.")>
    Public Overridable Property des_Article_QuantityUnit As String

    ''' <summary>
    ''' As with BaseUnit, the Description ties BasePrice to the net purchase price, while SalesPrice
    ''' and GrossPrice below split the selling price into net and gross captions.
    ''' </summary>
    <Category("Article")>
    <DescriptionAttribute("Hier geben Sie einen Text für 'Artikel - Einkaufspreis (Netto)' an.")>
    Public Overridable Property des_Article_BasePrice As String

    <Category("Article")>
    <DescriptionAttribute("Hier geben Sie einen Text für 'Artikel - Verkaufspreis (Netto)' an.")>
    Public Overridable Property des_Article_SalesPrice As String

    <Category("Article")>
    <DescriptionAttribute("Hier geben Sie einen Text für 'Artikel - Verkaufspreis (Brutto)' an.")>
    Public Overridable Property des_Article_GrossPrice As String

    ''' <summary>
    ''' Holds only the caption for the VAT rate, not a rate value or a net-to-gross formula.
    ''' </summary>
    <Category("Article")>
    <DescriptionAttribute("Hier geben Sie einen Text für 'Artikel - MwSt.-Satz' an.")>
    Public Overridable Property des_Article_SalesTax As String

    <Category("Article")>
    <DescriptionAttribute("Hier geben Sie einen Text für 'Artikel - Anfangsbestand' an.")>
    Public Overridable Property des_Article_OpeningBalance As String

    ''' <summary>
    ''' Last of the String captions; from the next region on, every property is a Text or TextType
    ''' object instead.
    ''' </summary>
    <Category("Article")>
    <DescriptionAttribute("Hier geben Sie einen Text für 'Artikel - Artikel-Art' an.")>
    Public Overridable Property des_Article_ArticleType As String

#End Region 'Stammdaten

#Region "Internet-Zusatzinformation"

    ''' <summary>
    ''' From here on the properties add DesignerSerializationVisibility.Content, so a designer
    ''' serializer writes the members of the referenced object rather than a new reference; this is
    ''' the only property typed TextType, and its Description says it labels a button.
    ''' </summary>
    <Category("Article_AdditionalInfoInternet")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel - Internetzusatz' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Article_AdditionalInfoInternet As TextType

    ''' <summary>
    ''' Content serialization writes the members of the object the property already holds instead of
    ''' assigning a new one, so a Text instance is expected to exist before its content is set.
    ''' </summary>
    <Category("Article_AdditionalInfoInternet")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Internet-Zusatzinformation - Überschrift' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_AdditionalInfoInternet_Headline As Text

    ''' <summary>
    ''' Caption for the flag that makes the article active in the shop; its Category keeps it in the
    ''' same property-grid group as every other internet-extra caption.
    ''' </summary>
    <Category("Article_AdditionalInfoInternet")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Internet-Zusatzinformation - Artikel für den Shop aktiv' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_AdditionalInfoInternet_ShopActive As Text

    ''' <summary>
    ''' ShopActiveDate, ShopActiveDateFrom and ShopActiveDateTill each have both an lbl_ and a txt_
    ''' property, with the txt_ ones at the end of this region, so renaming one of them calls for
    ''' checking its partner.
    ''' </summary>
    <Category("Article_AdditionalInfoInternet")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Internet-Zusatzinformation - Artikel eingestellt am (Datum)' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_AdditionalInfoInternet_ShopActiveDate As Text

    ''' <summary>
    ''' From and Till are separate captions so a language can phrase the start and the end of the
    ''' limited active period independently.
    ''' </summary>
    <Category("Article_AdditionalInfoInternet")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Internet-Zusatzinformation - Artikel begrenzt aktiv von (Datum)' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_AdditionalInfoInternet_ShopActiveDateFrom As Text

    <Category("Article_AdditionalInfoInternet")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Internet-Zusatzinformation - Artikel begrenzt aktiv bis (Datum)' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_AdditionalInfoInternet_ShopActiveDateTill As Text

    ''' <summary>
    ''' Shares its name suffix with
    ''' txt_Article_AdditionalInfoInternet_ShopArticleDescriptionAddWithMaterialGroup; per the
    ''' Description, it labels the option that extends the shop description with the goods group
    ''' from a given level.
    ''' </summary>
    <Category("Article_AdditionalInfoInternet")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Internet-Zusatzinformation - Shop Artikel Bezeichnung mit Warengruppe ab Level ergänzen' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_AdditionalInfoInternet_ShopArticleDescriptionAddWithMaterialGroup As Text

    ''' <summary>
    ''' The three ShopLadenzeile captions (active, category, cost per click) share one Category; in
    ''' the default alphabetical view a property grid orders them by name within that group, not by
    ''' this declaration order.
    ''' </summary>
    <Category("Article_AdditionalInfoInternet")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Internet-Zusatzinformation - Artikel für Ladenzeile.de aktiv' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_AdditionalInfoInternet_ShopLadenzeileActive As Text

    <Category("Article_AdditionalInfoInternet")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Internet-Zusatzinformation - Kategorie für Ladenzeile.de' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_AdditionalInfoInternet_ShopLadenzeileCategory As Text

    ''' <summary>
    ''' Holds only the caption for the cost per click; any amount entered next to it is not stored
    ''' in this class.
    ''' </summary>
    <Category("Article_AdditionalInfoInternet")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Internet-Zusatzinformation - Kosten per Klick für Ladenzeile.de' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_AdditionalInfoInternet_ShopLadenzeileCostPerClick As Text

    ''' <summary>
    ''' Together with the Google-Shop category caption below, this pair follows the same
    ''' active-plus-category pattern as the Ladenzeile captions above.
    ''' </summary>
    <Category("Article_AdditionalInfoInternet")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Internet-Zusatzinformation - Artikel für Google-Shop aktiv' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_AdditionalInfoInternet_ShopGoogleShopActive As Text

    <Category("Article_AdditionalInfoInternet")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Internet-Zusatzinformation - Google-Kategorie für Artikel' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_AdditionalInfoInternet_ShopGoogleShopCategory As Text

    ''' <summary>
    ''' ShowStockInShop and ShopShow differ mainly in word order; their Descriptions separate them
    ''' as stock display in the shop versus display in the shop.
    ''' </summary>
    <Category("Article_AdditionalInfoInternet")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Internet-Zusatzinformation - Bestand-Anzeige im Shop' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_AdditionalInfoInternet_ShowStockInShop As Text

    <Category("Article_AdditionalInfoInternet")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Internet-Zusatzinformation - Anzeige im Shop' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_AdditionalInfoInternet_ShopShow As Text

    ''' <summary>
    ''' ShowPrice and ShowPriceInfo form a caption-and-info pair, the same pattern used below for
    ''' Favourite with FavouriteIinfo and for AdditionalQuery with AdditionalQueryInfo.
    ''' </summary>
    <Category("Article_AdditionalInfoInternet")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Internet-Zusatzinformation - Preisanzeige im Shop mit Zusatz-Attribut' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_AdditionalInfoInternet_ShowPrice As Text

    <Category("Article_AdditionalInfoInternet")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Internet-Zusatzinformation - Preisanzeige im Shop mit Zusatz-Attribut - Info' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_AdditionalInfoInternet_ShowPriceInfo As Text

    ''' <summary>
    ''' Caption for the delivery window; only the wording lives here, not the start or end values of
    ''' the window.
    ''' </summary>
    <Category("Article_AdditionalInfoInternet")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Internet-Zusatzinformation - Lieferung zwischen' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_AdditionalInfoInternet_DeliveryBetween As Text

    ''' <summary>
    ''' DescriptionShort and DescriptionLong label the short and the full shop description as two
    ''' separate captions, so each can be translated on its own.
    ''' </summary>
    <Category("Article_AdditionalInfoInternet")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Internet-Zusatzinformation - Kurzbeschreibung des Artikels für den Shop' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_AdditionalInfoInternet_DescriptionShort As Text

    <Category("Article_AdditionalInfoInternet")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Internet-Zusatzinformation - Beschreibung des Artikels für den Shop' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_AdditionalInfoInternet_DescriptionLong As Text

    ''' <summary>
    ''' Caption for the Ebay category, kept next to the Google and Ladenzeile category captions
    ''' under the same Category.
    ''' </summary>
    <Category("Article_AdditionalInfoInternet")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Internet-Zusatzinformation - Ebay-Kategorie' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_AdditionalInfoInternet_EbayCategory As Text

    <Category("Article_AdditionalInfoInternet")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Internet-Zusatzinformation - Artikel als Favorit kennzeichnen' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_AdditionalInfoInternet_Favourite As Text

    ''' <summary>
    ''' Info caption paired with lbl_Article_AdditionalInfoInternet_Favourite; refer to it by
    ''' exactly this property name, since nothing maps alternative spellings.
    ''' </summary>
    <Category("Article_AdditionalInfoInternet")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Internet-Zusatzinformation - Artikel als Favorit kennzeichnen - Info' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_AdditionalInfoInternet_FavouriteIinfo As Text

    ''' <summary>
    ''' Starts a group of four AdditionalQuery captions: the main caption, its info text, a short
    ''' designation and a longer description.
    ''' </summary>
    <Category("Article_AdditionalInfoInternet")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Internet-Zus    atzinformation - Zusatzabfage' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_AdditionalInfoInternet_AdditionalQuery As Text

    <Category("Article_AdditionalInfoInternet")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Internet-Zusatzinformation - Zusatzabfage - Info' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_AdditionalInfoInternet_AdditionalQueryInfo As Text

    ''' <summary>
    ''' The Description and DescriptionLong suffixes here mirror the short and long shop
    ''' descriptions above, but they label the additional query rather than the article.
    ''' </summary>
    <Category("Article_AdditionalInfoInternet")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Internet-Zusatzinformation - Zusatzabfage - Bezeichnung' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_AdditionalInfoInternet_AdditionalQueryDescription As Text

    <Category("Article_AdditionalInfoInternet")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Artikel - Internet-Zusatzinformation - Zusatzabfage - Beschreibung' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_AdditionalInfoInternet_AdditionalQueryDescriptionLong As Text

    ''' <summary>
    ''' The txt_ properties hold text for text fields rather than labels; each repeats a label
    ''' suffix from above, so these four inputs get a label caption and a field text that are set
    ''' separately.
    ''' </summary>
    <Category("Article_AdditionalInfoInternet")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Internet-Zusatzinformation - Artikel eingestellt am (Datum)' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_AdditionalInfoInternet_ShopActiveDate As Text

    <Category("Article_AdditionalInfoInternet")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Internet-Zusatzinformation - Artikel begrenzt aktiv von (Datum)' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_AdditionalInfoInternet_ShopActiveDateFrom As Text

    <Category("Article_AdditionalInfoInternet")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Internet-Zusatzinformation - Artikel begrenzt aktiv bis (Datum)' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_AdditionalInfoInternet_ShopActiveDateTill As Text

    ''' <summary>
    ''' Last caption of the internet-extra region, the field counterpart of
    ''' lbl_Article_AdditionalInfoInternet_ShopArticleDescriptionAddWithMaterialGroup; it is
    ''' Overridable and starts as Nothing like the rest.
    ''' </summary>
    <Category("Article_AdditionalInfoInternet")>
    <DescriptionAttribute("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Internet-Zusatzinformation - Shop Artikel Bezeichnung mit Warengruppe ab Level ergänzen' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_AdditionalInfoInternet_ShopArticleDescriptionAddWithMaterialGroup As Text

#End Region 'Internet-Zusatzinformation

#End Region 'Artikel

End Class
