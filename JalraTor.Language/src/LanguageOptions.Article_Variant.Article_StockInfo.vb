' Declares the translatable captions for the article stock-information and article-variant screens
' as auto-implemented, Overridable properties of LanguageOptions. Each property is one menu entry,
' list-view column header, message, label or text box. Three attributes on each property matter
' only to a designer or property grid. Category sorts it into the Article_StockInfo or
' Article_Variant group, Description supplies the German editing hint, and
' DesignerSerializationVisibility.Content makes the designer write out the member's contents
' rather than a reference to it. No property has an initializer or accessor logic, so each value
' is Nothing until something assigns it.
Imports System.ComponentModel

Partial Public Class LanguageOptions
  Implements iLanguage_KanBan

#Region "KanBan"

#Region "Article_StockInfo"

  ''' <summary>
  ''' Menu-typed captions hold an object rather than a bare string, which is where Content
  ''' serialization counts: the designer persists the object's own members, so edits to them survive
  ''' a save. Overridable lets a class derived from LanguageOptions replace the getter and setter of
  ''' any caption without touching this part of the class.
  ''' </summary>
  <Category("Article_StockInfo")>
  <Description("Hier geben Sie die Beschriftung für das Menü 'Artikel - Lagerinformation - Lager für diesen Artikel als Standard definieren' an.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_Article_StockInfo_Standard As Menu

  <Category("Article_StockInfo")>
  <Description("Hier geben Sie die Beschriftung für das Menü 'Artikel - Lagerinformation - Lager auf ein anderes Lager umbuchen' an.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_Article_StockInfo_StockTransfer As Menu

  ''' <summary>
  ''' The Description, not the property name, is what the property grid shows to whoever fills in
  ''' the captions. Renaming a property changes the key under which designer-serialized values are
  ''' written, so existing translations would no longer bind to it.
  ''' </summary>
  <Category("Article_StockInfo")>
  <Description("Hier geben Sie die Beschriftung für das Menü 'Artikel - Lagerinformation - Fertigung bearbeiten' an.")>
  <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_Article_StockInfo_StockProductionEdit As Menu

  ''' <summary>
  ''' From here on the attribute is spelled DesignerSerializationVisibilityAttribute. It is the same
  ''' class as the shorter form above, because Visual Basic lets the Attribute suffix be dropped, so
  ''' the two spellings behave identically.
  ''' </summary>
  <Category("Article_StockInfo")>
  <Description("Hier geben Sie die Beschriftung für das Menü 'Artikel - Lagerinformation - Fertigung abschließen' an.")>
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_Article_StockInfo_StockMovementConfirmed As Menu

  <Category("Article_StockInfo")>
  <Description("Hier geben Sie die Beschriftung für das Menü 'Artikel - Lagerinformation - Qualitätsmanagement' an.")>
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_Article_StockInfo_QM As Menu

  ''' <summary>
  ''' The Category groups this entry under Article_StockInfo even though its name carries an
  ''' Article_Produce prefix. It is listed among the stock-info members in the property grid, and a
  ''' search by name prefix would miss it.
  ''' </summary>
  <Category("Article_StockInfo")>
  <Description("Hier geben Sie die Beschriftung für das Menü 'Artikel - Lagerinformation - Fertigungs-Stückliste drucken' an.")>
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_Article_Produce_ArticleReport As Menu

  ''' <summary>
  ''' The stock-info column headers are plain String properties rather than objects, so each one is
  ''' the full header text. An unset header stays Nothing, not an empty string, and whatever builds
  ''' the list-view columns receives that Nothing as is.
  ''' </summary>
  <Category("Article_StockInfo")>
  <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Lagerinformation - Lager' ein.")>
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_Article_StockInfo_Stock As String

  <Category("Article_StockInfo")>
  <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Lagerinformation - Bestand verfügbar' ein.")>
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_Article_StockInfo_StockAviable As String

  <Category("Article_StockInfo")>
  <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Lagerinformation - Ist-Bestand' ein.")>
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_Article_StockInfo_ActualStock As String

  <Category("Article_StockInfo")>
  <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Lagerinformation - Anfangsbestand' ein.")>
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_Article_StockInfo_OpeningStock As String

  ''' <summary>
  ''' Reorder level, delivery time, preferred order size and maximum inventory are four separate
  ''' header properties. Each can be translated or left unset independently of the others.
  ''' </summary>
  <Category("Article_StockInfo")>
  <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Lagerinformation - Meldebestand' ein.")>
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_Article_StockInfo_ReorderLevel As String

  <Category("Article_StockInfo")>
  <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Lagerinformation - Lieferzeit' ein.")>
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_Article_StockInfo_DeliveryTime As String

  <Category("Article_StockInfo")>
  <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Lagerinformation - bevorzugte Bestellmenge' ein.")>
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_Article_StockInfo_PreferentialOrderSize As String

  <Category("Article_StockInfo")>
  <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Lagerinformation - Maximalbestand' ein.")>
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_Article_StockInfo_MaximalInventory As String

  ''' <summary>
  ''' Hall, corridor and shelf space are separate headers for the parts of a storage location. Each
  ''' is translated on its own and may be left Nothing on its own.
  ''' </summary>
  <Category("Article_StockInfo")>
  <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Lagerinformation - Halle' ein.")>
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_Article_StockInfo_GroundHall As String

  <Category("Article_StockInfo")>
  <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Lagerinformation - Gang' ein.")>
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_Article_StockInfo_GroundCorridor As String

  <Category("Article_StockInfo")>
  <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Lagerinformation - Regalplatz' ein.")>
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_Article_StockInfo_ShelfSpace As String

  <Category("Article_StockInfo")>
  <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Lagerinformation - Umschlag' ein.")>
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_Article_StockInfo_HandlingOfGoods As String

  ''' <summary>
  ''' The Description argument is built with &amp; vbCrLf &amp;, which Visual Basic accepts in an
  ''' attribute because the whole expression is a constant. In the property grid the placeholder
  ''' hint appears on a second line below the question text. The hint names #return# as the token to
  ''' write where a line break is wanted.
  ''' </summary>
  <Category("Article_StockInfo")>
  <Description("Hier geben Sie die Frage für 'Artikel - Lagerinformation - Löschen der ausgewähten E.K.-Preis(e)' ein." & vbCrLf _
               & "Platzhalter #return# - für Umbruch")>
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_Article_StockInfo_Delete As String ' Löschfrage

  ''' <summary>
  ''' This message lists three placeholder tokens in its Description: #return#, #Zeit# for the
  ''' deletion date and time, and #Benutzer# for the user who deleted the record. A translation
  ''' should keep these tokens spelled exactly as listed, since only the surrounding words are meant
  ''' to change.
  ''' </summary>
  <Category("Article_StockInfo")>
  <Description("Hier geben Sie die Nachricht für 'Artikel - Lagerinformation - Bereits Gelöscht' ein." & vbCrLf _
               & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_Article_StockInfo_Killed As String ' Bereits gelöscht

  ''' <summary>
  ''' Only the #return# token is offered for the duplicate-record message. Unlike the deleted-record
  ''' message, it names no time or user.
  ''' </summary>
  <Category("Article_StockInfo")>
  <Description("Hier geben Sie die Nachricht für 'Artikel - Lagerinformation - Bereits Vorhanden' ein." & vbCrLf _
               & "Platzhalter #return# - für Umbruch")>
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_Article_StockInfo_DoubleRecord As String ' Bereits vorhanden

#End Region

#Region "Article_Variant"

  ''' <summary>
  ''' This button caption is typed TextType, while every other Article_Variant member below is typed
  ''' Text. Assigning a Text value here compiles only if a conversion exists between the two types.
  ''' </summary>
  <Category("Article_Variant")>
  <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel - Variante' ein.")>
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property btn_Article_Variant As TextType

  ''' <summary>
  ''' The variant screen has its own headline, separate from the headline for the variant listing on
  ''' the next property.
  ''' </summary>
  <Category("Article_Variant")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Variante - Überschrift' ein.")>
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Article_Variant_Headline As Text

  <Category("Article_Variant")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Variante - Auflistung - Überschrift' ein.")>
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Article_Variant_Headline_Register As Text

  ''' <summary>
  ''' These two headlines belong to a pair of lists: one for the variant sets already chosen and one
  ''' for the sets still available to choose from.
  ''' </summary>
  <Category("Article_Variant")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Variante - Überschrift - Ausgewählte Variantensätze' ein.")>
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Article_Variant_Type_Headline As Text

  <Category("Article_Variant")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Variante - Überschrift - zur Verfügung stehende Variantensätze' ein.")>
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Article_Variant_Type_Selection_Headline As Text

  ''' <summary>
  ''' The caption for the information shown when an article has no variants is held as a label
  ''' caption, like the headlines, rather than as a message string.
  ''' </summary>
  <Category("Article_Variant")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Variante - Info - keine Artikel-Varianten angelegt' ein.")>
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Article_Variant_NoVariant_Info As Text

  ''' <summary>
  ''' The label captions from Matchcode to ImageName name the fields of a single variant. Each is
  ''' its own Text property, so every label can be translated without affecting any other.
  ''' </summary>
  <Category("Article_Variant")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Variante - Matchcode' ein.")>
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Article_Variant_Matchcode As Text

  <Category("Article_Variant")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Variante - Artikelbezeichnung' ein.")>
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Article_Variant_Description As Text

  <Category("Article_Variant")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Variante - Artikel-Nummer' ein.")>
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Article_Variant_ArticleNumber As Text

  <Category("Article_Variant")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Variante - Artikelnummer des Lieferanten' ein.")>
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Article_Variant_ArticleNumberDistributor As Text

  <Category("Article_Variant")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Variante - Artikel-Code' ein.")>
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Article_Variant_ArticleCode As Text

  ''' <summary>
  ''' The net purchase price and the landed purchase price get two separate labels. The BasePriceNet
  ''' name marks the net figure, and the plain BasePrice name marks the landed one.
  ''' </summary>
  <Category("Article_Variant")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Variante - E.K.-Netto' ein.")>
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Article_Variant_BasePriceNet As Text

  <Category("Article_Variant")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Variante - E.K.-Einstand' ein.")>
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Article_Variant_BasePrice As Text

  ''' <summary>
  ''' The Description for SalesPrice reads as a landed selling price, while GrossPrice on the next
  ''' property is the gross selling price. The property grid shows the Description text, not the
  ''' name.
  ''' </summary>
  <Category("Article_Variant")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Variante - V.K.-Einstand' ein.")>
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Article_Variant_SalesPrice As Text

  <Category("Article_Variant")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Variante - V.K.-Brutto' ein.")>
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Article_Variant_GrossPrice As Text

  ''' <summary>
  ''' The recommended retail price is split into net and gross labels. Each needs its own
  ''' translation, including the bracketed net or gross hint.
  ''' </summary>
  <Category("Article_Variant")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Variante - Unverbindliche Preisempfehlung (Netto)' ein.")>
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Article_Variant_RecommendedRetailPrice As Text

  <Category("Article_Variant")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Variante - Unverbindliche Preisempfehlung (Brutto)' ein.")>
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Article_Variant_RecommendedRetailGrossPrice As Text

  ''' <summary>
  ''' The captions for the active flag and the image name are labels only. They have no matching
  ''' text-box caption further down.
  ''' </summary>
  <Category("Article_Variant")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Variante - Aktiv' ein.")>
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Article_Variant_Active As Text

  <Category("Article_Variant")>
  <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Variante - Bildname' ein.")>
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Article_Variant_ImageName As Text

  ''' <summary>
  ''' The text-box captions mirror the label names, with txt_ in place of lbl_, from Matchcode
  ''' through BasePrice. The labels for sales price, gross price, the retail prices, active flag and
  ''' image name have no text-box counterpart in this class.
  ''' </summary>
  <Category("Article_Variant")>
  <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Variante - Matchcode' ein.")>
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Article_Variant_Matchcode As Text

  <Category("Article_Variant")>
  <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Variante - Artikelbezeichnung' ein.")>
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Article_Variant_Description As Text

  <Category("Article_Variant")>
  <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Variante - Artikel-Nummer' ein.")>
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Article_Variant_ArticleNumber As Text

  <Category("Article_Variant")>
  <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Variante - Artikelnummer des Lieferanten' ein.")>
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Article_Variant_ArticleNumberDistributor As Text

  <Category("Article_Variant")>
  <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Variante - Artikel-Code' ein.")>
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Article_Variant_ArticleCode As Text

  ''' <summary>
  ''' As with the labels, the net and landed purchase prices each get their own text-box caption, so
  ''' the two fields can carry different texts.
  ''' </summary>
  <Category("Article_Variant")>
  <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Variante - E.K.-Netto' ein.")>
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Article_Variant_BasePriceNet As Text

  ''' <summary>
  ''' BasePrice is the last Article_Variant member. Its text-box caption closes both the
  ''' Article_Variant region and the enclosing KanBan region.
  ''' </summary>
  <Category("Article_Variant")>
  <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Variante - E.K.-Einstand' ein.")>
  <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Article_Variant_BasePrice As Text

#End Region

#End Region

End Class
