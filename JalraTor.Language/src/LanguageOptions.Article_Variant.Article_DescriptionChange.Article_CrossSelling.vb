Imports System.ComponentModel
Imports JalraTor.Language.MyEnum

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Text Items Property"

#Region "Article_Variant"
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Artikelverwaltung' ein.
    ''' </summary>
    <Category("Article_Variant"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Variante - V.K.-Einstand' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_Variant_SalesPrice As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Artikelverwaltung' ein.
    ''' </summary>
    <Category("Article_Variant"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Variante - V.K.-Brutto' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_Variant_GrossPrice As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Artikelverwaltung' ein.
    ''' </summary>
    <Category("Article_Variant"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Variante - Unverbindliche Preisempfehlung (Netto)' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_Variant_RecommendedRetailPrice As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Artikelverwaltung' ein.
    ''' </summary>
    <Category("Article_Variant"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Variante - Unverbindliche Preisempfehlung (Brutto)' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_Variant_RecommendedRetailGrossPrice As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Artikelverwaltung' ein.
    ''' </summary>
    <Category("Article_Variant"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Variante - Bildname' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_Variant_ImageName As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des MenueItems für 'Artikel - Variante - Menü Varianten' ein.
    ''' </summary>
    <Category("Article_Variant"), Description("Hier geben Sie die ToolTip Beschriftung eines Context-Menüs für 'Artikel - Variante - Variantensatz nach oben verschieben' an.")>
    Public Overridable Property mnu_Article_Variant_Type_Up As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des MenueItems für 'Artikel - Variante - Menü Varianten' ein.
    ''' </summary>
    <Category("Article_Variant"), Description("Hier geben Sie die ToolTip Beschriftung eines Context-Menüs für 'Artikel - Variante - Variantensatz nach unten verschieben' an.")>
    Public Overridable Property mnu_Article_Variant_Type_Down As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des MenueItems für 'Artikel - Variante - Menü Varianten' ein.
    ''' </summary>
    <Category("Article_Variant"), Description("Hier geben Sie die ToolTip Beschriftung eines Context-Menüs für 'Artikel - Variante - Variantensatz entfernen' an.")>
    Public Overridable Property mnu_Article_Variant_Type_Delete As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Verwaltung' ein.
    ''' </summary>
    <Category("Article_Variant"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Variante - MatchCode' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Variant_Matchcode As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Verwaltung' ein.
    ''' </summary>
    <Category("Article_Variant"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Variante - Bezeichnung' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Variant_Description As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Verwaltung' ein.
    ''' </summary>
    <Category("Article_Variant"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Variante - Artikel-Nummer' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Variant_ArticleNumber As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Verwaltung' ein.
    ''' </summary>
    <Category("Article_Variant"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Variante - Artikel-Nummer des Lieferanten' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Variant_ArticleNumberDistributor As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Verwaltung' ein.
    ''' </summary>
    <Category("Article_Variant"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Variante - Artikel-Code' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Variant_ArticleCode As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Verwaltung' ein.
    ''' </summary>
    <Category("Article_Variant"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Variante - E.K.-Netto' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Variant_BasePriceNet As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Verwaltung' ein.
    ''' </summary>
    <Category("Article_Variant"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Variante - E.K.-Einstand' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Variant_BasePrice As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Verwaltung' ein.
    ''' </summary>
    <Category("Article_Variant"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Variante - V.K.-Netto' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Variant_SalesPrice As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Verwaltung' ein.
    ''' </summary>
    <Category("Article_Variant"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Variante - V.K.-Brutto' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Variant_GrossPrice As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Verwaltung' ein.
    ''' </summary>
    <Category("Article_Variant"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Variante - U.V.P.-Netto' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Variant_RecommendedRetailPrice As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Verwaltung' ein.
    ''' </summary>
    <Category("Article_Variant"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Variante - U.V.P.-Brutto' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Variant_RecommendedRetailGrossPrice As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Verwaltung' ein.
    ''' </summary>
    <Category("Article_Variant"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Variante - Aktiv' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_Variant_Active As String

    ''' <summary>
    ''' Hier geben Sie einen Text für 'Artikel - Variante...' an.
    ''' </summary>
    <Category("Article_Variant"), Description("Hier geben Sie einen Text für 'Artikel - Variante - Anzahl der Varianten' an.")>
    Public Overridable Property des_Article_Variant_Count As String

    ''' <summary>
    ''' Hier geben Sie die Frage für 'Artikel - Variante' ein.
    ''' </summary>
    <Category("Article_Variant"), Description("Hier geben Sie die Frage für 'Artikel - Variante - Löschen der ausgewähten Artikel-Variante' ein." & vbNewLine &
                                               "Platzhalter #return# - für Umbruch"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_Variant_Delete As String

    ''' <summary>
    ''' Hier geben Sie die Frage für 'Artikel - Variante' ein.
    ''' </summary>
    <Category("Article_Variant"), Description("Hier geben Sie die Frage für 'Artikel - Variante - ungültige Auswahl von Variant-Arten' ein." & vbNewLine &
                                               "Platzhalter #return# - für Umbruch"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_Variant_NoValidSelection As String

#End Region

#Region "Article_DescriptionChange"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Ändern der Artikel-Bezeichnungen' ein.
    ''' </summary>
    <Category("Article_DescriptionChange"), Description("Hier geben Sie die Beschriftung des Labels für 'Ändern der Artikel-Bezeichnungen - Überschrift' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_DescriptionChange_Headline As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Ändern der Artikel-Bezeichnungen' ein.
    ''' </summary>
    <Category("Article_DescriptionChange"), Description("Hier geben Sie die Beschriftung des Labels für 'Ändern der Artikel-Bezeichnungen - Artikelbezeichnung 1' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_DescriptionChange_Description1 As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Ändern der Artikel-Bezeichnungen' ein.
    ''' </summary>
    <Category("Article_DescriptionChange"), Description("Hier geben Sie die Beschriftung des Labels für 'Ändern der Artikel-Bezeichnungen - Artikelbezeichnung 2' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_DescriptionChange_Description2 As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Ändern der Artikel-Bezeichnungen' ein.
    ''' </summary>
    <Category("Article_DescriptionChange"), Description("Hier geben Sie die Beschriftung des Labels für 'Ändern der Artikel-Bezeichnungen - Artikelbezeichnung 3' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_DescriptionChange_Description3 As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Ändern der Artikel-Bezeichnungen' ein.
    ''' </summary>
    <Category("Article_DescriptionChange"), Description("Hier geben Sie die Beschriftung des Labels für 'Ändern der Artikel-Bezeichnungen - Artikelbezeichnung 4' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_DescriptionChange_Description4 As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Ändern der Artikel-Bezeichnungen' ein.
    ''' </summary>
    <Category("Article_DescriptionChange"), Description("Hier geben Sie die Beschriftung des Labels für 'Ändern der Artikel-Bezeichnungen - Artikelbezeichnung 5' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_DescriptionChange_Description5 As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Ändern der Artikel-Bezeichnungen' ein.
    ''' </summary>
    <Category("Article_DescriptionChange"), Description("Hier geben Sie die Beschriftung des Labels für 'Ändern der Artikel-Bezeichnungen - Beleg -Langtext' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_DescriptionChange_LongText As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Ändern der Artikel-Bezeichnungen' ein.
    ''' </summary>
    <Category("Article_DescriptionChange"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ändern der Artikel-Bezeichnungen - Artikel-Bezeichnung 1' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_DescriptionChange_Description1 As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Ändern der Artikel-Bezeichnungen' ein.
    ''' </summary>
    <Category("Article_DescriptionChange"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ändern der Artikel-Bezeichnungen - Artikel-Bezeichnung 2' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_DescriptionChange_Description2 As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Ändern der Artikel-Bezeichnungen' ein.
    ''' </summary>
    <Category("Article_DescriptionChange"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ändern der Artikel-Bezeichnungen - Artikel-Bezeichnung 3' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_DescriptionChange_Description3 As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Ändern der Artikel-Bezeichnungen' ein.
    ''' </summary>
    <Category("Article_DescriptionChange"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ändern der Artikel-Bezeichnungen - Artikel-Bezeichnung 4' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_DescriptionChange_Description4 As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Ändern der Artikel-Bezeichnungen' ein.
    ''' </summary>
    <Category("Article_DescriptionChange"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ändern der Artikel-Bezeichnungen - Artikel-Bezeichnung 5' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_DescriptionChange_Description5 As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Ändern der Artikel-Bezeichnungen' ein.
    ''' </summary>
    <Category("Article_DescriptionChange"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ändern der Artikel-Bezeichnungen - Artikel-Langtext' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_DescriptionChange_Longtext As Text

#End Region

#Region "Article_CrossSelling"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel - Cross-Selling' ein.
    ''' </summary>
    <Category("Article_CrossSelling"), Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel - Cross-Selling' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Article_CrossSelling As TextType

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel - Cross-Selling' ein.
    ''' </summary>
    <Category("Article_CrossSelling"), Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Cross-Selling - Überschrift' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_CrossSelling_Headline As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel - Cross-Selling' ein.
    ''' </summary>
    <Category("Article_CrossSelling"), Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Cross-Selling - Überschrift der Auflistung' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_CrossSellingRegister_Headline As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel - Cross-Selling' ein.
    ''' </summary>
    <Category("Article_CrossSelling"), Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Cross-Selling - Artikel' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_CrossSellingArticle As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel - Cross-Selling' ein.
    ''' </summary>
    <Category("Article_CrossSelling"), Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Cross-Selling - Information' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_CrossSellingInfo As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel - Cross-Selling' ein.
    ''' </summary>
    <Category("Article_CrossSelling"), Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Cross-Selling - Sortierung' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_CrossSellingOrder As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Cross-Selling' ein.
    ''' </summary>
    <Category("Article_CrossSelling"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Cross-Selling - Artikel' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_CrossSellingArticle As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Cross-Selling' ein.
    ''' </summary>
    <Category("Article_CrossSelling"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Cross-Selling - Information' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_CrossSellingInfo As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Cross-Selling' ein.
    ''' </summary>
    <Category("Article_CrossSelling"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Cross-Selling - Sortierung' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_CrossSellingOrder As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Cross-Selling' ein.
    ''' </summary>
    <Category("Article_CrossSelling"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Cross-Selling - Verknüpfter Artikel' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_CrossSellingArticle As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Cross-Selling' ein.
    ''' </summary>
    <Category("Article_CrossSelling"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Cross-Selling - Information' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_CrossSellingInfo As String

#End Region

#End Region

End Class
