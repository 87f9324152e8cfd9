Imports System.ComponentModel
Imports JalraTor.Language.Enumerate

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

    ''' <summary>
    ''' Returns or sets the "Caption" for "ListView-ColumnHeader" for "Article - Stock - Stock movement - QM".
    ''' </summary>
    ''' <returns>System.String</returns>
    ''' <value>Value to be assigned</value>
    <Category("Article_Stock")> _
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Lagerbestand - Lagerbewegung - QM benötigt' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lsv_clm_Article_Stock_Movement_QM As String

    ''' <summary>
    ''' Returns or sets the "Caption" for "ListView-ColumnHeader" for "Article - Stock - Stock movement - QM origin lot".
    ''' </summary>
    ''' <returns>System.String</returns>
    ''' <value>Value to be assigned</value>
    <Category("Article_Stock")> _
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Lagerbestand - Lagerbewegung - QM Ursprüngliche Zugangsmenge' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lsv_clm_Article_Stock_Movement_QM_LotOrigin As String

    ''' <summary>
    ''' Returns or sets the "Caption" for "ListView-ColumnHeader" for "Article - Stock - Stock movement - QM execute".
    ''' </summary>
    ''' <returns>System.String</returns>
    ''' <value>Value to be assigned</value>
    <Category("Article_Stock")> _
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Lagerbestand - Lagerbewegung - QM durchgeführt' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lsv_clm_Article_Stock_Movement_QM_Execute As String

    ''' <summary>
    ''' Returns or sets the "Caption" for "ListView-ColumnHeader" for "Article - Stock - Stock movement - QM article in claim".
    ''' </summary>
    ''' <returns>System.String</returns>
    ''' <value>Value to be assigned</value>
    <Category("Article_Stock")> _
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Lagerbestand - Lagerbewegung - QM Artikel beanstandet' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lsv_clm_Article_Stock_Movement_QM_ArticleInClaim As String

    ''' <summary>
    ''' Returns or sets the "Caption" for "ListView-ColumnHeader" for "Article - Stock - Stock movement - QM in stock".
    ''' </summary>
    ''' <returns>System.String</returns>
    ''' <value>Value to be assigned</value>
    <Category("Article_Stock")> _
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Lagerbestand - Lagerbewegung - QM Lagerzuführung' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lsv_clm_Article_Stock_Movement_QM_InStock As String

    ''' <summary>
    ''' Returns or sets the "Caption" for "ListView-ColumnHeader" for "Article - Stock - Stock movement - Article in stock and claimed (QM)".
    ''' </summary>
    ''' <returns>System.String</returns>
    ''' <value>Value to be assigned</value>
    <Category("Article_Stock")> _
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Lagerbestand - Lagerbewegung - QM Beanstandete Artikel in Lager' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lsv_clm_Article_Stock_Movement_QM_ArticleInStock As String

    ''' <summary>
    ''' Returns or sets the "Caption" for "ListView-ColumnHeader" for "Article - Stock - Stock movement - QM image count".
    ''' </summary>
    ''' <returns>System.String</returns>
    ''' <value>Value to be assigned</value>
    <Category("Article_Stock")> _
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Lagerbestand - Lagerbewegung - Anzahl der in QM hinterlegten Bilder' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lsv_clm_Article_Stock_Movement_QM_ImageCount As String


    ''' <summary>
    ''' Returns or sets the "Caption" for "ListView-ColumnHeader" for "Article - Stock - Stock movement - EstimatedDeliveryDate".
    ''' </summary>
    ''' <returns>System.String</returns>
    ''' <value>Value to be assigned</value>
    <Category("Article_Stock")> _
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Lagerbestand - Lagerbewegung - voraussichtliches Lieferdatum' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lsv_clm_Article_Movement_EstimatedDeliveryDate As String

    ''' <summary>
    ''' Returns or sets the "Caption" for "RadioButton" for "Article - Stock - Show - All Store".
    ''' </summary>
    ''' <returns>Language.Text</returns>
    ''' <value>Value to be assigned</value>
    <Category("Article_Stock")> _
    <Description("Hier geben Sie die Beschriftung der RadioButton für 'Artikel - Lagerbestand - Anzeige - Alle Lager' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property rad_Article_Stock_Show_All As Language.Text

    ''' <summary>
    ''' Returns or sets the "Caption" for "RadioButton" for "Article - Stock - Show - All Store with Stock".
    ''' </summary>
    ''' <returns>Language.Text</returns>
    ''' <value>Value to be assigned</value>
    <Category("Article_Stock")> _
    <Description("Hier geben Sie die Beschriftung der RadioButton für 'Artikel - Lagerbestand - Anzeige - Alle Lager mit Bestand' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property rad_Article_Stock_Show_WithStock As Language.Text

    ''' <summary>
    ''' Returns or sets the "Caption" for "Cell" for "Article - Stock - Description - Lot".
    ''' </summary>
    ''' <returns>System.String</returns>
    ''' <value>Value to be assigned</value>
    <Category("Article_Stock")> _
    <Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Artikel - Lagerbestand - Beschriftung - Menge' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property cell_Article_Stock_Lot As String

    ''' <summary>
    ''' Returns or sets the "Caption" for "Cell" for "Article - Stock - Description - Sum".
    ''' </summary>
    ''' <returns>System.String</returns>
    ''' <value>Value to be assigned</value>
    <Category("Article_Stock")> _
    <Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Artikel - Lagerbestand - Beschriftung - Summe' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property cell_Article_Stock_Sum As String

    ''' <summary>
    ''' Returns or sets the "Caption" for "Cell" for "Article - Stock - Description - Global".
    ''' </summary>
    ''' <returns>System.String</returns>
    ''' <value>Value to be assigned</value>
    <Category("Article_Stock")> _
    <Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Artikel - Lagerbestand - Beschriftung - Bestand in / Anzahl' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property cell_Article_Stock_Global As String

    ''' <summary>
    ''' Returns or sets the "Caption" for "Cell" for "Article - Stock - Description - OpeningStock".
    ''' </summary>
    ''' <returns>System.String</returns>
    ''' <value>Value to be assigned</value>
    <Category("Article_Stock")> _
    <Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Artikel - Lagerbestand - Beschriftung - Anfangsbestand' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property cell_Article_Stock_OpeningStock As String

    ''' <summary>
    ''' Returns or sets the "Caption" for "Cell" for "Article - Stock - Description - Difference".
    ''' </summary>
    ''' <returns>System.String</returns>
    ''' <value>Value to be assigned</value>
    <Category("Article_Stock")> _
    <Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Artikel - Lagerbestand - Beschriftung - Differenz-Bestand' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property cell_Article_Stock_DifferenceStock As String

    ''' <summary>
    ''' Returns or sets the "Caption" for "Cell" for "Article - Stock - Description - DifferenceStockProduce".
    ''' </summary>
    ''' <returns>System.String</returns>
    ''' <value>Value to be assigned</value>
    <Category("Article_Stock")> _
    <Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Artikel - Lagerbestand - Beschriftung - Fertigung' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property cell_Article_Stock_DifferenceStockProduce As String

    ''' <summary>
    ''' Returns or sets the "Caption" for "Cell" for "Article - Stock - Description - Booking".
    ''' </summary>
    ''' <returns>System.String</returns>
    ''' <value>Value to be assigned</value>
    <Category("Article_Stock")> _
    <Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Artikel - Lagerbestand - Beschriftung - Bestellung' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property cell_Article_Stock_Booking As String

    ''' <summary>
    ''' Returns or sets the "Caption" for "Cell" for "Article - Stock - Description - InwardGoods".
    ''' </summary>
    ''' <returns>System.String</returns>
    ''' <value>Value to be assigned</value>
    <Category("Article_Stock")> _
    <Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Artikel - Lagerbestand - Beschriftung - Warenzugang' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property cell_Article_Stock_InwardGoodsMovement As String

    ''' <summary>
    ''' Returns or sets the "Caption" for "Cell" for "Article - Stock - Description - Order".
    ''' </summary>
    ''' <returns>System.String</returns>
    ''' <value>Value to be assigned</value>
    <Category("Article_Stock")> _
    <Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Artikel - Lagerbestand - Beschriftung - Auftrag' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property cell_Article_Stock_Order As String

    ''' <summary>
    ''' Returns or sets the "Caption" for "Cell" for "Article - Stock - Description - Delivery".
    ''' </summary>
    ''' <returns>System.String</returns>
    ''' <value>Value to be assigned</value>
    <Category("Article_Stock")> _
    <Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Artikel - Lagerbestand - Beschriftung - Lieferschein' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property cell_Article_Stock_Delivery As String

    ''' <summary>
    ''' Returns or sets the "Caption" for "Cell" for "Article - Stock - Description - Billing".
    ''' </summary>
    ''' <returns>System.String</returns>
    ''' <value>Value to be assigned</value>
    <Category("Article_Stock")> _
    <Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Artikel - Lagerbestand - Beschriftung - Fakturiert' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property cell_Article_Stock_Billing As String

    ''' <summary>
    ''' Returns or sets the "Caption" for "Cell" for "Article - Stock - Description - Credit".
    ''' </summary>
    ''' <returns>System.String</returns>
    ''' <value>Value to be assigned</value>
    <Category("Article_Stock")> _
    <Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Artikel - Lagerbestand - Beschriftung - Gutschrift' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property cell_Article_Stock_Credit As String

    ''' <summary>
    ''' Returns or sets the "Caption" for "Cell" for "Article - Stock - Description - ActualStock".
    ''' </summary>
    ''' <returns>System.String</returns>
    ''' <value>Value to be assigned</value>
    <Category("Article_Stock")> _
    <Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Artikel - Lagerbestand - Beschriftung - IST-Bestand' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property cell_Article_Stock_ActualStock As String

    ''' <summary>
    ''' Returns or sets the "Caption" for "Cell" for "Article - Stock - Description - AvailableStock".
    ''' </summary>
    ''' <returns>System.String</returns>
    ''' <value>Value to be assigned</value>
    <Category("Article_Stock")> _
    <Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Artikel - Lagerbestand - Beschriftung - Verfügbarer Bestand' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property cell_Article_Stock_AvailableStock As String

    ''' <summary>
    ''' Returns or sets the "Message" for "Article - Stock - Confirm of stock movement".
    ''' </summary>
    ''' <returns>System.String</returns>
    ''' <value>Value to be assigned</value>
    <Category("Article_Stock")> _
    <Description("Hier geben Sie die Nachricht für 'Artikel - Lagerbestand - Bestätigung für Erledigung der Fertigung' ein." & vbCrLf & "Platzhalter #return# - für Umbruch")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property msg_Article_Stock_StockMovementConfirmed As String

    ''' <summary>
    ''' Returns or sets the "Caption" for "Button" for "Article - StockInfo".
    ''' </summary>
    ''' <returns>TextType</returns>
    ''' <value>Value to be assigned</value>
    <Category("Article_StockInfo")> _
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel - Lagerinformation' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property btn_Article_StockInfo As TextType

    ''' <summary>
    ''' Returns or sets the "Caption" for "Label" for "Article - StockInfo - Headline".
    ''' </summary>
    ''' <returns>Language.Text</returns>
    ''' <value>Value to be assigned</value>
    <Category("Article_StockInfo")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerinformation - Überschrift' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_StockInfo_Headline As Language.Text

    ''' <summary>
    ''' Returns or sets the "Caption" for "Label" for "Article - StockInfo - Headline - Register".
    ''' </summary>
    ''' <returns>Language.Text</returns>
    ''' <value>Value to be assigned</value>
    <Category("Article_StockInfo")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerinformation - Auflistung - Überschrift' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_StockInfo_Headline_Register As Language.Text

    ''' <summary>
    ''' Returns or sets the "Caption" for "Label" for "Article - StockInfo - Headline - Search".
    ''' </summary>
    ''' <returns>Language.Text</returns>
    ''' <value>Value to be assigned</value>
    <Category("Article_StockInfo")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerinformation - Überschrift der Auflistung' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_StockInfo_Headline_Search As Language.Text

    ''' <summary>
    ''' Returns or sets the "Caption" for "Label" for "Article - StockInfo - DeliveryTime".
    ''' </summary>
    ''' <returns>Language.Text</returns>
    ''' <value>Value to be assigned</value>
    <Category("Article_StockInfo")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerinformation - Lieferzeit' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_StockInfo_DeliveryTime As Language.Text

    ''' <summary>
    ''' Returns or sets the "Caption" for "Label" for "Article - StockInfo - ReorderLevel".
    ''' </summary>
    ''' <returns>Language.Text</returns>
    ''' <value>Value to be assigned</value>
    <Category("Article_StockInfo")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerinformation - Meldebestand' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_StockInfo_ReorderLevel As Language.Text

    ''' <summary>
    ''' Returns or sets the "Caption" for "Label" for "Article - StockInfo - OpeningStock".
    ''' </summary>
    ''' <returns>Language.Text</returns>
    ''' <value>Value to be assigned</value>
    <Category("Article_StockInfo")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerinformation - Anfangsbestand' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_StockInfo_OpeningStock As Language.Text

    ''' <summary>
    ''' Returns or sets the "Caption" for "Label" for "Article - StockInfo - PreferentialOrderSize".
    ''' </summary>
    ''' <returns>Language.Text</returns>
    ''' <value>Value to be assigned</value>
    <Category("Article_StockInfo")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerinformation - Bevorzugte Bestellmenge' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_StockInfo_PreferentialOrderSize As Language.Text

    ''' <summary>
    ''' Returns or sets the "Caption" for "Label" for "Article - StockInfo - MaximalInventory".
    ''' </summary>
    ''' <returns>Language.Text</returns>
    ''' <value>Value to be assigned</value>
    <Category("Article_StockInfo")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerinformation - Maximalbestand' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_StockInfo_MaximalInventory As Language.Text

    ''' <summary>
    ''' Returns or sets the "Caption" for "Label" for "Article - StockInfo - Ground - Hall".
    ''' </summary>
    ''' <returns>Language.Text</returns>
    ''' <value>Value to be assigned</value>
    <Category("Article_StockInfo")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerinformation - Lagerplatz-Halle' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_StockInfo_GroundHall As Language.Text

    ''' <summary>
    ''' Returns or sets the "Caption" for "Label" for "Article - StockInfo - Ground - Corridor".
    ''' </summary>
    ''' <returns>Language.Text</returns>
    ''' <value>Value to be assigned</value>
    <Category("Article_StockInfo")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerinformation - Lagerplatz-Gang' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_StockInfo_GroundCorridor As Language.Text

    ''' <summary>
    ''' Returns or sets the "Caption" for "Label" for "Article - StockInfo - ShelfSpace".
    ''' </summary>
    ''' <returns>Language.Text</returns>
    ''' <value>Value to be assigned</value>
    <Category("Article_StockInfo")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerinformation - Regalplatz' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_StockInfo_ShelfSpace As Language.Text

    ''' <summary>
    ''' Returns or sets the "Caption" for "Label" for "Article - StockInfo - Variant".
    ''' </summary>
    ''' <returns>Language.Text</returns>
    ''' <value>Value to be assigned</value>
    <Category("Stock")> _
    <Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Lager-Info - Artikel-Variante' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Article_StockInfo_ArticleVariant As Language.Text

    ''' <summary>
    ''' Returns or sets the "Caption" for "Textbox" for "Article - StockInfo - DeliveryTime".
    ''' </summary>
    ''' <returns>Language.Text</returns>
    ''' <value>Value to be assigned</value>
    <Category("Article_StockInfo")> _
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Lagerinformation - Lieferzeit' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Article_StockInfo_DeliveryTime As Language.Text

    ''' <summary>
    ''' Returns or sets the "Caption" for "Textbox" for "Article - StockInfo - ReorderLevel".
    ''' </summary>
    ''' <returns>Language.Text</returns>
    ''' <value>Value to be assigned</value>
    <Category("Article_StockInfo")> _
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Lagerinformation - Lieferzeit' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Article_StockInfo_ReorderLevel As Language.Text

    ''' <summary>
    ''' Returns or sets the "Caption" for "Textbox" for "Article - StockInfo - OpeningStock".
    ''' </summary>
    ''' <returns>Language.Text</returns>
    ''' <value>Value to be assigned</value>
    <Category("Article_StockInfo")> _
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Lagerinformation - Anfangsbestand' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Article_StockInfo_OpeningStock As Language.Text

    ''' <summary>
    ''' Returns or sets the "Caption" for "Textbox" for "Article - StockInfo - PreferentialOrderSize".
    ''' </summary>
    ''' <returns>Language.Text</returns>
    ''' <value>Value to be assigned</value>
    <Category("Article_StockInfo")> _
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Lagerinformation - Bevorzugte Bestellmenge' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Article_StockInfo_PreferentialOrderSize As Language.Text

    ''' <summary>
    ''' Returns or sets the "Caption" for "Textbox" for "Article - StockInfo - MaximalInventory".
    ''' </summary>
    ''' <returns>Language.Text</returns>
    ''' <value>Value to be assigned</value>
    <Category("Article_StockInfo")> _
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Lagerinformation - Maximalbestand' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Article_StockInfo_MaximalInventory As Language.Text

    ''' <summary>
    ''' Returns or sets the "Caption" for "Textbox" for "Article - StockInfo - Ground - Hall".
    ''' </summary>
    ''' <returns>Language.Text</returns>
    ''' <value>Value to be assigned</value>
    <Category("Article_StockInfo")> _
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Lagerinformation - Lagerplatz-Halle' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Article_StockInfo_GroundHall As Language.Text

    ''' <summary>
    ''' Returns or sets the "Caption" for "Textbox" for "Article - StockInfo - Ground - Corridor".
    ''' </summary>
    ''' <returns>Language.Text</returns>
    ''' <value>Value to be assigned</value>
    <Category("Article_StockInfo")> _
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Lagerinformation - Lagerplatz-Gang' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Article_StockInfo_GroundCorridor As Language.Text

    ''' <summary>
    ''' Returns or sets the "Caption" for "Textbox" for "Article - StockInfo - ShelfSpace".
    ''' </summary>
    ''' <returns>Language.Text</returns>
    ''' <value>Value to be assigned</value>
    <Category("Article_StockInfo")> _
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Lagerinformation - Regalplatz' ein.")> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
    Public Overridable Property txt_Article_StockInfo_ShelfSpace As Language.Text

End Class
