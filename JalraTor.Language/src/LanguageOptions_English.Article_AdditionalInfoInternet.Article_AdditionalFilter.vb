Partial Public Class LanguageOptions_English
    Inherits LanguageOptions

#Region "Artikel"

    ''' <summary>
    ''' Hier geben Sie einen Text für 'Artikel - Anfangsbestand' an.
    ''' </summary>
    <ComponentModel.Category("Article"), ComponentModel.Description("Hier geben Sie einen Text für 'Artikel - Anfangsbestand' an.")> Public Overrides Property des_Article_OpeningBalance As String

    ''' <summary>
    ''' Hier geben Sie einen Text für 'Artikel - Artikel-Art' an.
    ''' </summary>
    <ComponentModel.Category("Article"), ComponentModel.Description("Hier geben Sie einen Text für 'Artikel - Artikel-Art' an.")> Public Overrides Property des_Article_ArticleType As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel - Internetzusatz' ein.
    ''' </summary>
    <ComponentModel.Category("Article_AdditionalInfoInternet"), ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel - Internetzusatz' ein."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property btn_Article_AdditionalInfoInternet As TextType

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel - Internet-Zusatzinformation - Überschrift' ein.
    ''' </summary>
    <ComponentModel.Category("Article_AdditionalInfoInternet"), ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Internet-Zusatzinformation - Überschrift' ein."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lbl_Article_AdditionalInfoInternet_Headline As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel - Internet-Zusatzinformation - Artikel für den Shop aktiv' ein.
    ''' </summary>
    <ComponentModel.Category("Article_AdditionalInfoInternet"), ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Internet-Zusatzinformation - Artikel für den Shop aktiv' ein."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lbl_Article_AdditionalInfoInternet_ShopActive As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel - Internet-Zusatzinformation - Artikel eingestellt am (Datum)' ein.
    ''' </summary>
    <ComponentModel.Category("Article_AdditionalInfoInternet"), ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Internet-Zusatzinformation - Artikel eingestellt am (Datum)' ein."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lbl_Article_AdditionalInfoInternet_ShopActiveDate As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel - Internet-Zusatzinformation - Artikel begrenzt aktiv von (Datum)' ein.
    ''' </summary>
    <ComponentModel.Category("Article_AdditionalInfoInternet"), ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Internet-Zusatzinformation - Artikel begrenzt aktiv von (Datum)' ein."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lbl_Article_AdditionalInfoInternet_ShopActiveDateFrom As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel - Internet-Zusatzinformation - Artikel begrenzt aktiv bis (Datum)' ein.
    ''' </summary>
    <ComponentModel.Category("Article_AdditionalInfoInternet"), ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Internet-Zusatzinformation - Artikel begrenzt aktiv bis (Datum)' ein."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lbl_Article_AdditionalInfoInternet_ShopActiveDateTill As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel - Internet-Zusatzinformation - Shop Artikel Bezeichnung mit Warengruppe ab Level ergänzen' ein.
    ''' </summary>
    <ComponentModel.Category("Article_AdditionalInfoInternet"), ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Internet-Zusatzinformation - Shop Artikel Bezeichnung mit Warengruppe ab Level ergänzen' ein."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lbl_Article_AdditionalInfoInternet_ShopArticleDescriptionAddWithMaterialGroup As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel - Internet-Zusatzinformation - Artikel für Ladenzeile.de aktiv' ein.
    ''' </summary>
    <ComponentModel.Category("Article_AdditionalInfoInternet"), ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Internet-Zusatzinformation - Artikel für Ladenzeile.de aktiv' ein."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lbl_Article_AdditionalInfoInternet_ShopLadenzeileActive As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel - Internet-Zusatzinformation - Kategorie für Ladenzeile.de' ein.
    ''' </summary>
    <ComponentModel.Category("Article_AdditionalInfoInternet"), ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Internet-Zusatzinformation - Kategorie für Ladenzeile.de' ein."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lbl_Article_AdditionalInfoInternet_ShopLadenzeileCategory As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel - Internet-Zusatzinformation - Kosten per Klick für Ladenzeile.de' ein.
    ''' </summary>
    <ComponentModel.Category("Article_AdditionalInfoInternet"), ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Internet-Zusatzinformation - Kosten per Klick für Ladenzeile.de' ein."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lbl_Article_AdditionalInfoInternet_ShopLadenzeileCostPerClick As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel - Internet-Zusatzinformation - Artikel für Google-Shop aktiv' ein.
    ''' </summary>
    <ComponentModel.Category("Article_AdditionalInfoInternet"), ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Internet-Zusatzinformation - Artikel für Google-Shop aktiv' ein."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lbl_Article_AdditionalInfoInternet_ShopGoogleShopActive As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel - Internet-Zusatzinformation - Google-Kategorie für Artikel' ein.
    ''' </summary>
    <ComponentModel.Category("Article_AdditionalInfoInternet"), ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Internet-Zusatzinformation - Google-Kategorie für Artikel' ein."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lbl_Article_AdditionalInfoInternet_ShopGoogleShopCategory As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel - Internet-Zusatzinformation - Bestand-Anzeige im Shop' ein.
    ''' </summary>
    <ComponentModel.Category("Article_AdditionalInfoInternet"), ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Internet-Zusatzinformation - Bestand-Anzeige im Shop' ein."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lbl_Article_AdditionalInfoInternet_ShowStockInShop As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel - Internet-Zusatzinformation - Kurzbeschreibung des Artikels für den Shop' ein.
    ''' </summary>
    <ComponentModel.Category("Article_AdditionalInfoInternet"), ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Internet-Zusatzinformation - Kurzbeschreibung des Artikels für den Shop' ein."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lbl_Article_AdditionalInfoInternet_DescriptionShort As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel - Internet-Zusatzinformation - Beschreibung des Artikels für den Shop' ein.
    ''' </summary>
    <ComponentModel.Category("Article_AdditionalInfoInternet"), ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Internet-Zusatzinformation - Beschreibung des Artikels für den Shop' ein."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lbl_Article_AdditionalInfoInternet_DescriptionLong As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel - Internet-Zusatzinformation - Ebay-Kategorie' ein.
    ''' </summary>
    <ComponentModel.Category("Article_AdditionalInfoInternet"), ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Internet-Zusatzinformation - Ebay-Kategorie' ein."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lbl_Article_AdditionalInfoInternet_EbayCategory As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Internet-Zusatzinformation - Artikel eingestellt am (Datum)' ein.
    ''' </summary>
    <ComponentModel.Category("Article_AdditionalInfoInternet"), ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Internet-Zusatzinformation - Artikel eingestellt am (Datum)' ein."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property txt_Article_AdditionalInfoInternet_ShopActiveDate As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Internet-Zusatzinformation - Artikel begrenzt aktiv von (Datum)' ein.
    ''' </summary>
    <ComponentModel.Category("Article_AdditionalInfoInternet"), ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Internet-Zusatzinformation - Artikel begrenzt aktiv von (Datum)' ein."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property txt_Article_AdditionalInfoInternet_ShopActiveDateFrom As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Internet-Zusatzinformation - Artikel begrenzt aktiv bis (Datum)' ein.
    ''' </summary>
    <ComponentModel.Category("Article_AdditionalInfoInternet"), ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Internet-Zusatzinformation - Artikel begrenzt aktiv bis (Datum)' ein."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property txt_Article_AdditionalInfoInternet_ShopActiveDateTill As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Internet-Zusatzinformation - Shop Artikel Bezeichnung mit Warengruppe ab Level ergänzen' ein.
    ''' </summary>
    <ComponentModel.Category("Article_AdditionalInfoInternet"), ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Internet-Zusatzinformation - Shop Artikel Bezeichnung mit Warengruppe ab Level ergänzen' ein."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property txt_Article_AdditionalInfoInternet_ShopArticleDescriptionAddWithMaterialGroup As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Internet-Zusatzinformation - Kategorie für Ladenzeile.de' ein.
    ''' </summary>
    <ComponentModel.Category("Article_AdditionalInfoInternet"), ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Internet-Zusatzinformation - Kategorie für Ladenzeile.de' ein."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property txt_Article_AdditionalInfoInternet_ShopLadenzeileCategory As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Internet-Zusatzinformation - Kosten per Klick für Ladenzeile.de' ein.
    ''' </summary>
    <ComponentModel.Category("Article_AdditionalInfoInternet"), ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Internet-Zusatzinformation - Kosten per Klick für Ladenzeile.de' ein."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property txt_Article_AdditionalInfoInternet_ShopLadenzeileCostPerClick As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Internet-Zusatzinformation - Google-Kategorie für Artikel' ein.
    ''' </summary>
    <ComponentModel.Category("Article_AdditionalInfoInternet"), ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Internet-Zusatzinformation - Google-Kategorie für Artikel' ein."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property txt_Article_AdditionalInfoInternet_ShopGoogleShopCategory As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Internet-Zusatzinformation - Kurzbeschreibung des Artikels für den Shop' ein.
    ''' </summary>
    <ComponentModel.Category("Article_AdditionalInfoInternet"), ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Internet-Zusatzinformation - Kurzbeschreibung des Artikels für den Shop' ein."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property txt_Article_AdditionalInfoInternet_DescriptionShort As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Internet-Zusatzinformation - Beschreibung des Artikels für den Shop' ein.
    ''' </summary>
    <ComponentModel.Category("Article_AdditionalInfoInternet"), ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Internet-Zusatzinformation - Beschreibung des Artikels für den Shop' ein."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property txt_Article_AdditionalInfoInternet_DescriptionLong As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Internet-Zusatzinformation - Ebay-Kategorie' ein.
    ''' </summary>
    <ComponentModel.Category("Article_AdditionalInfoInternet"), ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Internet-Zusatzinformation - Ebay-Kategorie' ein."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property txt_Article_AdditionalInfoInternet_EbayCategory As Text

    ''' <summary>
    ''' Hier geben Sie die Frage für 'Artikel - Internet-Zusatzinformation - Löschen der Internet-Zusatzinformation' ein.
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <ComponentModel.Category("Article_AdditionalInfoInternet"), ComponentModel.Description("Hier geben Sie die Frage für 'Artikel - Internet-Zusatzinformation - Löschen der Internet-Zusatzinformation' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property msg_Article_AdditionalInfoInternet_Delete As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel - Zusatz-Filter (Shop)' ein.
    ''' </summary>
    <ComponentModel.Category("Article_AdditionalFilter"), ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel - Zusatz-Filter (Shop)' ein."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property btn_Article_AdditionalFilter As TextType

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatz-Filter (Shop) - Überschrift' ein.
    ''' </summary>
    <ComponentModel.Category("Article_AdditionalFilter"), ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatz-Filter (Shop) - Überschrift' ein."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lbl_Article_AdditionalFilter_Headline As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatz-Filter (Shop) - Überschrift' ein.
    ''' </summary>
    <ComponentModel.Category("Article_AdditionalFilter"), ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatz-Filter (Shop) - Überschrift' ein."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lbl_Article_AdditionalFilter_Register As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatz-Filter (Shop) - Text' ein.
    ''' </summary>
    <ComponentModel.Category("Article_AdditionalFilter"), ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatz-Filter (Shop) - Text' ein."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lbl_Article_AdditionalFilter_Text As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Zusatz-Filter (Shop) - Text' ein.
    ''' </summary>
    <ComponentModel.Category("Article_AdditionalFilter"), ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Zusatz-Filter (Shop) - Text' ein."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property txt_Article_AdditionalFilter_Text As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Zusatz-Filter (Shop) - Text' ein.
    ''' </summary>
    <ComponentModel.Category("Article_AdditionalFilter"), ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Zusatz-Filter (Shop) - Text' ein."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lsv_clm_Article_AdditionalFilter_Text As String

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Artikel - Zusatz-Filter (Shop) - Löschen' ein.
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <ComponentModel.Category("Article_AdditionalFilter"), ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - Zusatz-Filter (Shop) - Löschen' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property msg_Article_AdditionalFilter_Delete As String

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Artikel - Zusatz-Filter (Shop) - Bereits Gelöscht' ein.
    ''' Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.
    ''' </summary>
    <ComponentModel.Category("Article_AdditionalFilter"), ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - Zusatz-Filter (Shop) - Bereits Gelöscht' ein." & vbNewLine & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property msg_Article_AdditionalFilter_Killed As String

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Artikel - Zusatz-Filter (Shop) - Doppelter Zusatz-Filter' ein.
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <ComponentModel.Category("Article_AdditionalFilter"), ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - Zusatz-Filter (Shop) - Doppelter Zusatz-Filter' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property msg_Article_AdditionalFilter_DoubleRecord As String

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Artikel - Zusatz-Filter (Shop) - Fortlaufende Erstellung - Korrekt ausgeführt' ein.
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <ComponentModel.Category("Article_AdditionalFilter"), ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - Zusatz-Filter (Shop) - Fortlaufende Erstellung - Korrekt ausgeführt' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property msg_Article_AdditionalFilter_Automatic_OK As String

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Artikel - Zusatz-Filter (Shop) - Fortlaufende Erstellung - Fehlgeschlagen' ein.
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <ComponentModel.Category("Article_AdditionalFilter"), ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - Zusatz-Filter (Shop) - Fortlaufende Erstellung - Fehlgeschlagen' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property msg_Article_AdditionalFilter_Automatic_Failed As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel - Zusatzinformation' ein.
    ''' </summary>
    <ComponentModel.Category("Article_AdditionalInfo"), ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel - Zusatzinformation' ein."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property btn_Article_AdditionalInfo As TextType

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Überschrift' ein.
    ''' </summary>
    <ComponentModel.Category("Article_AdditionalInfo"), ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Zusatzinformation - Überschrift' ein."), ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overrides Property lbl_Article_AdditionalInfo_Headline As Text

#End Region

End Class
