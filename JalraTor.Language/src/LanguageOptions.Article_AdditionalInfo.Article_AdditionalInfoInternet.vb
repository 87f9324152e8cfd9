' Holds the caption texts for article-related controls, one group for the internet add-on section
' and one for the additional-info section, as overridable auto-implemented properties that a
' property-grid style editor can fill in. Each property carries three attributes. Category places
' it under one of two headings in the grid, Description supplies the German help text the grid
' shows for the selected entry, and DesignerSerializationVisibility.Content tells the designer
' serializer to write out the value's own contents instead of assigning a new reference. No
' property has an initializer or a custom accessor, so every value comes only from whoever assigns
' it. The class also declares that it implements iLanguage_KanBan.
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Article - Internet-Zusatzinformation"
    ''' <summary>
    ''' The grid builds one group per distinct Category string, so this exact spelling must match
    ''' every sibling up to msg_Article_AdditionalInfoInternet_Delete, or the entry lands in a group
    ''' of its own. Per its Description, this is the caption of the text box for a shopping portal's
    ''' category.
    ''' </summary>
    <System.ComponentModel.Category("Article_AdditionalInfoInternet"), _
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Internet-Zusatzinformation - Kategorie für Ladenzeile.de' ein."), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Article_AdditionalInfoInternet_ShopLadenzeileCategory() As Text

    ''' <summary>
    ''' Caption of the text box for the same portal's cost per click. Like every entry here it is
    ''' Overridable, so a derived language class can replace the getter and setter without changing
    ''' the callers.
    ''' </summary>
    <System.ComponentModel.Category("Article_AdditionalInfoInternet"), _
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Internet-Zusatzinformation - Kosten per Klick für Ladenzeile.de' ein."), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Article_AdditionalInfoInternet_ShopLadenzeileCostPerClick() As Text

    ''' <summary>
    ''' Caption of the text box for the article's Google category. The grid's help pane shows the
    ''' Description string, not the property name, so wording for translators belongs there.
    ''' </summary>
    <System.ComponentModel.Category("Article_AdditionalInfoInternet"), _
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Internet-Zusatzinformation - Google-Kategorie für Artikel' ein."), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Article_AdditionalInfoInternet_ShopGoogleShopCategory() As Text

    ''' <summary>
    ''' This entry and the next form a pair: the names end in Short and Long, while the Descriptions
    ''' tell them apart as "Kurzbeschreibung" and "Beschreibung" of the article for the shop.
    ''' </summary>
    <System.ComponentModel.Category("Article_AdditionalInfoInternet"), _
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Internet-Zusatzinformation - Kurzbeschreibung des Artikels für den Shop' ein."), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Article_AdditionalInfoInternet_DescriptionShort() As Text

    ''' <summary>
    ''' Caption of the text box for the long shop description. Designer-generated code refers to
    ''' these properties by name, so renaming one breaks every generated assignment that uses it.
    ''' </summary>
    <System.ComponentModel.Category("Article_AdditionalInfoInternet"), _
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Internet-Zusatzinformation - Beschreibung des Artikels für den Shop' ein."), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Article_AdditionalInfoInternet_DescriptionLong() As Text

    ''' <summary>
    ''' Caption of the text box for the eBay category. It is the last of the marketplace-specific
    ''' captions in this group.
    ''' </summary>
    <System.ComponentModel.Category("Article_AdditionalInfoInternet"), _
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Internet-Zusatzinformation - Ebay-Kategorie' ein."), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Article_AdditionalInfoInternet_EbayCategory() As Text

    ''' <summary>
    ''' This entry and the next are the minimum and maximum delivery time in working days. They
    ''' store captions only, so nothing here keeps the minimum below the maximum.
    ''' </summary>
    <System.ComponentModel.Category("Article_AdditionalInfoInternet"), _
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Internet-Zusatzinformation - Mindest - Lieferzeit in Werktage' ein."), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Article_AdditionalInfoInternet_Delivery_WorkingDays_Min() As Text

    ''' <summary>
    ''' Caption of the text box for the maximum delivery time in working days. It pairs with the
    ''' minimum entry just above.
    ''' </summary>
    <System.ComponentModel.Category("Article_AdditionalInfoInternet"), _
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Internet-Zusatzinformation - Maximal - Lieferzeit in Werktage' ein."), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Article_AdditionalInfoInternet_Delivery_WorkingDays_Max() As Text

    ''' <summary>
    ''' Caption of the text box for the name of an additional query. The Description spells the word
    ''' "Zusatzabfage" as it stands.
    ''' </summary>
    <System.ComponentModel.Category("Article_AdditionalInfoInternet"), _
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Internet-Zusatzinformation - Zusatzabfage - Bezeichnung' ein."), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Article_AdditionalInfoInternet_AdditionalQueryDescription() As Text

    ''' <summary>
    ''' Caption of the text box for the additional query's description. The name ends in
    ''' DescriptionLong although the Description only says "Beschreibung", so searching by either
    ''' wording finds only half.
    ''' </summary>
    <System.ComponentModel.Category("Article_AdditionalInfoInternet"), _
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Internet-Zusatzinformation - Zusatzabfage - Beschreibung' ein."), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Article_AdditionalInfoInternet_AdditionalQueryDescriptionLong() As Text

    ''' <summary>
    ''' This entry and the next two are the captions of the price-attribute radio buttons: none,
    ''' price from, and UVP. Only the labels live here; which button is checked is held elsewhere.
    ''' </summary>
    <System.ComponentModel.Category("Article_AdditionalInfoInternet"), _
     System.ComponentModel.Description("Hier geben Sie die Beschriftung der RadioButton für 'Artikel - Internet-Zusatzinformation - Preis-Attribut - Kein' ein."), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property rad_Article_AdditionalInfoInternet_PriceAttribute_None() As Text

    ''' <summary>
    ''' Caption of the "price from" radio button. Like the rest, it is declared as Text, so the grid
    ''' edits its contents in place because of the Content serialization setting.
    ''' </summary>
    <System.ComponentModel.Category("Article_AdditionalInfoInternet"), _
     System.ComponentModel.Description("Hier geben Sie die Beschriftung der RadioButton für 'Artikel - Internet-Zusatzinformation - Preis-Attribut - Preis ab' ein."), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property rad_Article_AdditionalInfoInternet_PriceAttribute_PriceFrom() As Text

    ''' <summary>
    ''' Caption of the UVP radio button, the third and last choice of the price-attribute group.
    ''' </summary>
    <System.ComponentModel.Category("Article_AdditionalInfoInternet"), _
     System.ComponentModel.Description("Hier geben Sie die Beschriftung der RadioButton für 'Artikel - Internet-Zusatzinformation - Preis-Attribut - U.V.P.' ein."), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property rad_Article_AdditionalInfoInternet_PriceAttribute_UVP() As Text

    ''' <summary>
    ''' Unlike its neighbours, this is a plain String, so it starts as Nothing until assigned. The
    ''' Description joins two literals with vbNewLine, which puts the #return# note on its own line
    ''' in the help pane. The question text keeps #return# as typed; this class never replaces it.
    ''' </summary>
    <System.ComponentModel.Category("Article_AdditionalInfoInternet"), _
     System.ComponentModel.Description("Hier geben Sie die Frage für 'Artikel - Internet-Zusatzinformation - Löschen der Internet-Zusatzinformation' ein." & vbNewLine & _
                                        "Platzhalter #return# - für Umbruch"), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property msg_Article_AdditionalInfoInternet_Delete() As String

#End Region

#Region "Article - Zusatzinformation"
    ''' <summary>
    ''' Starts the second Category group, which runs to the end of the class. This is the only
    ''' caption typed TextType rather than Text, so code that handles all captions as Text must
    ''' treat this button label separately.
    ''' </summary>
    <System.ComponentModel.Category("Article_AdditionalInfo"), _
     System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel - Zusatzinformation' ein."), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property btn_Article_AdditionalInfo() As TextType
    ''' <summary>
    ''' Label caption for the headline of the additional-info section. It is the first of the label
    ''' entries, which are all typed Text.
    ''' </summary>
    <System.ComponentModel.Category("Article_AdditionalInfo"), _
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Überschrift' ein."), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_AdditionalInfo_Headline() As Text
    ''' <summary>
    ''' Label caption for the article category field. Like every entry, it shows in the grid under
    ''' the Article_AdditionalInfo heading.
    ''' </summary>
    <System.ComponentModel.Category("Article_AdditionalInfo"), _
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Kategorie' ein."), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_AdditionalInfo_Category() As Text
    ''' <summary>
    ''' Label caption for the date since which the article has existed.
    ''' </summary>
    <System.ComponentModel.Category("Article_AdditionalInfo"), _
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Artikel seit' ein."), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_AdditionalInfo_ArticleSince() As Text
    ''' <summary>
    ''' Label caption for the VAT rate field. Only the wording is stored here; no rate value passes
    ''' through this class.
    ''' </summary>
    <System.ComponentModel.Category("Article_AdditionalInfo"), _
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - MwSt-Satz' ein."), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_AdditionalInfo_SalesTax() As Text
    ''' <summary>
    ''' Label caption for the quantity unit.
    ''' </summary>
    <System.ComponentModel.Category("Article_AdditionalInfo"), _
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Mengeneinheit' ein."), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_AdditionalInfo_QuantityUnit() As Text
    ''' <summary>
    ''' This entry and the next are the delivery surcharge labels, net and gross. They are
    ''' independent strings, so a translation must keep the two consistent by hand.
    ''' </summary>
    <System.ComponentModel.Category("Article_AdditionalInfo"), _
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Liefer-Zuschlag (Netto)' ein."), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_AdditionalInfo_DeliverySurchargeNet() As Text
    ''' <summary>
    ''' Label caption for the gross delivery surcharge, the counterpart of the net entry above.
    ''' </summary>
    <System.ComponentModel.Category("Article_AdditionalInfo"), _
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Liefer-Zuschlag (Brutto)' ein."), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_AdditionalInfo_DeliverySurchargeGross() As Text
    ''' <summary>
    ''' Label caption for the shipping type. Per its Description, that is parcel goods or freight
    ''' goods.
    ''' </summary>
    <System.ComponentModel.Category("Article_AdditionalInfo"), _
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Versand-Art (Paket- oder Speditionsware)' ein."), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_AdditionalInfo_DeliveryService() As Text
    ''' <summary>
    ''' Label caption for whether the article allows a cash discount ("Skontofähig").
    ''' </summary>
    <System.ComponentModel.Category("Article_AdditionalInfo"), _
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Skontofähig' ein."), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_AdditionalInfo_Discountable() As Text
    ''' <summary>
    ''' Per its Description, this is the label for "Abschlagfähig". Keep the name TeeCapable as it
    ''' stands, since designer-generated code refers to it.
    ''' </summary>
    <System.ComponentModel.Category("Article_AdditionalInfo"), _
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Abschlagfähig' ein."), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_AdditionalInfo_TeeCapable() As Text
    ''' <summary>
    ''' Label caption for whether a surcharge may be applied to the article.
    ''' </summary>
    <System.ComponentModel.Category("Article_AdditionalInfo"), _
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Zuschlagfähig' ein."), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_AdditionalInfo_SurchargeCapable() As Text
    ''' <summary>
    ''' Label caption for the favourite flag.
    ''' </summary>
    <System.ComponentModel.Category("Article_AdditionalInfo"), _
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Favorit' ein."), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_AdditionalInfo_Favorite() As Text
    ''' <summary>
    ''' Label caption for the flag requiring a quality check on incoming goods. Its Description text
    ''' is the longest label wording in this group.
    ''' </summary>
    <System.ComponentModel.Category("Article_AdditionalInfo"), _
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - QS Qualitätssicherung bei Warenzugang erforderlich' ein."), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_AdditionalInfo_QSInwardGoodsMovement() As Text
    ''' <summary>
    ''' Label caption for the financial accounting accounts.
    ''' </summary>
    <System.ComponentModel.Category("Article_AdditionalInfo"), _
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - FiBu-Konten' ein."), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_AdditionalInfo_FAAccount() As Text
    ''' <summary>
    ''' Label caption for whether the article is used in the shop.
    ''' </summary>
    <System.ComponentModel.Category("Article_AdditionalInfo"), _
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Shop-Verwendung' ein."), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_AdditionalInfo_ShopActive() As Text
    ''' <summary>
    ''' Label caption for the cost centre.
    ''' </summary>
    <System.ComponentModel.Category("Article_AdditionalInfo"), _
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Kostenstelle' ein."), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_AdditionalInfo_CostCentre() As Text
    ''' <summary>
    ''' Label caption for the customs tariff number.
    ''' </summary>
    <System.ComponentModel.Category("Article_AdditionalInfo"), _
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Zolltarifnummer' ein."), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_AdditionalInfo_CustomsTariffNumber() As Text
    ''' <summary>
    ''' This entry and the next are the labels for the producer or brand and for the country of
    ''' manufacture.
    ''' </summary>
    <System.ComponentModel.Category("Article_AdditionalInfo"), _
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Hersteller (Marke)' ein."), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_AdditionalInfo_Producer() As Text
    ''' <summary>
    ''' Label caption for the country of manufacture. The name says ProducerState, while the
    ''' Description says "Land der Herstellung".
    ''' </summary>
    <System.ComponentModel.Category("Article_AdditionalInfo"), _
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Land der Herstellung' ein."), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_AdditionalInfo_ProducerState() As Text
    ''' <summary>
    ''' Label caption for the price-increase surcharge ("Teuerung-Zuschlag"). The percent suffix
    ''' appears only in the property name, not in the Description.
    ''' </summary>
    <System.ComponentModel.Category("Article_AdditionalInfo"), _
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Teuerung-Zuschlag' ein."), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_AdditionalInfo_SurchargePercent() As Text
    ''' <summary>
    ''' Label caption for the article variant.
    ''' </summary>
    <System.ComponentModel.Category("Article_AdditionalInfo"), _
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Artikel-Variante' ein."), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_AdditionalInfo_ArticleVariante() As Text
    ''' <summary>
    ''' This entry starts three set-article labels: the set flag itself, showing its member
    ''' positions, and posting stock after completion.
    ''' </summary>
    <System.ComponentModel.Category("Article_AdditionalInfo"), _
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Set-Artikel' ein."), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_AdditionalInfo_SetArticle() As Text
    ''' <summary>
    ''' Label caption for showing the set's member positions as well. The name speaks of
    ''' SetOwnArticleAsNormalPosition, while the Description describes showing the positions.
    ''' </summary>
    <System.ComponentModel.Category("Article_AdditionalInfo"), _
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Set-Artikel - Zugehörige Positionen mit anzeigen' ein."), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_AdditionalInfo_SetOwnArticleAsNormalPosition() As Text
    ''' <summary>
    ''' Label caption for posting the stock movement only after the set is completed.
    ''' </summary>
    <System.ComponentModel.Category("Article_AdditionalInfo"), _
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Set-Artikel - Lagerbuchung ausführen nach Fertigstellung' ein."), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_AdditionalInfo_MovementByCompletion() As Text
    ''' <summary>
    ''' This entry and the next are the password-query label and its accompanying info text. They
    ''' are separate properties, so each must be translated on its own.
    ''' </summary>
    <System.ComponentModel.Category("Article_AdditionalInfo"), _
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Passwortabfrage' ein."), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_AdditionalInfo_PasswordQuery() As Text
    ''' <summary>
    ''' Label caption for the info text shown with the password query.
    ''' </summary>
    <System.ComponentModel.Category("Article_AdditionalInfo"), _
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Passwortabfrage Info' ein."), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_AdditionalInfo_PasswordQueryInfo() As Text
    ''' <summary>
    ''' Label caption for serial-number management, the last entry in the additional-info group and
    ''' in the class.
    ''' </summary>
    <System.ComponentModel.Category("Article_AdditionalInfo"), _
     System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Seriennummer-Verwaltung' ein."), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_AdditionalInfo_SerialNumberManagement() As Text

#End Region

End Class
