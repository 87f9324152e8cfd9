Imports System.ComponentModel

Partial Public Class LanguageOptions_English
    Inherits LanguageOptions

#Region "Article_Stock"

    ' Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Artikel - Lagerbestand - Beschriftung - Bestand in / Anzahl' ein.
    <System.ComponentModel.Category("Article_Stock")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Artikel - Lagerbestand - Beschriftung - Bestand in / Anzahl' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property cell_Article_Stock_Global As String

    ' Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Artikel - Lagerbestand - Beschriftung - Anfangsbestand' ein.
    <System.ComponentModel.Category("Article_Stock")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Artikel - Lagerbestand - Beschriftung - Anfangsbestand' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property cell_Article_Stock_OpeningStock As String

    ' Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Artikel - Lagerbestand - Beschriftung - Differenz-Bestand' ein.
    <System.ComponentModel.Category("Article_Stock")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Artikel - Lagerbestand - Beschriftung - Differenz-Bestand' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property cell_Article_Stock_DifferenceStock As String

    ' Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Artikel - Lagerbestand - Beschriftung - Fertigung' ein.
    <System.ComponentModel.Category("Article_Stock")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Artikel - Lagerbestand - Beschriftung - Fertigung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property cell_Article_Stock_DifferenceStockProduce As String

    ' Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Artikel - Lagerbestand - Beschriftung - Bestellung' ein.
    <System.ComponentModel.Category("Article_Stock")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Artikel - Lagerbestand - Beschriftung - Bestellung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property cell_Article_Stock_Booking As String

    ' Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Artikel - Lagerbestand - Beschriftung - Warenzugang' ein.
    <System.ComponentModel.Category("Article_Stock")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Artikel - Lagerbestand - Beschriftung - Warenzugang' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property cell_Article_Stock_InwardGoodsMovement As String

    ' Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Artikel - Lagerbestand - Beschriftung - Auftrag' ein.
    <System.ComponentModel.Category("Article_Stock")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Artikel - Lagerbestand - Beschriftung - Auftrag' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property cell_Article_Stock_Order As String

    ' Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Artikel - Lagerbestand - Beschriftung - Lieferschein' ein.
    <System.ComponentModel.Category("Article_Stock")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Artikel - Lagerbestand - Beschriftung - Lieferschein' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property cell_Article_Stock_Delivery As String

    ' Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Artikel - Lagerbestand - Beschriftung - Fakturiert' ein.
    <System.ComponentModel.Category("Article_Stock")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Artikel - Lagerbestand - Beschriftung - Fakturiert' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property cell_Article_Stock_Billing As String

    ' Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Artikel - Lagerbestand - Beschriftung - Gutschrift' ein.
    <System.ComponentModel.Category("Article_Stock")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Artikel - Lagerbestand - Beschriftung - Gutschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property cell_Article_Stock_Credit As String

    ' Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Artikel - Lagerbestand - Beschriftung - IST-Bestand' ein.
    <System.ComponentModel.Category("Article_Stock")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Artikel - Lagerbestand - Beschriftung - IST-Bestand' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property cell_Article_Stock_ActualStock As String

    ' Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Artikel - Lagerbestand - Beschriftung - Verfügbarer Bestand' ein.
    <System.ComponentModel.Category("Article_Stock")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung einer Tabellen-Zelle für 'Artikel - Lagerbestand - Beschriftung - Verfügbarer Bestand' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property cell_Article_Stock_AvailableStock As String

    ' Hier geben Sie die Nachricht für 'Artikel - Lagerbestand - Bestätigung für Einbuchung von Artikel in Fertigung' ein.
    ' Platzhalter #return# - für Umbruch
    <System.ComponentModel.Category("Article_Stock")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - Lagerbestand - Bestätigung für Einbuchung von Artikel in Fertigung' ein." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Article_Stock_StockMovementConfirmed As String

#End Region
#Region "Article_StockInfo"

    ' Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel - Lagerinformation' ein.
    <System.ComponentModel.Category("Article_StockInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel - Lagerinformation' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_Article_StockInfo As TextType

    ' Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerinformation - Überschrift' ein.
    <System.ComponentModel.Category("Article_StockInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerinformation - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_StockInfo_Headline As Text

    ' Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerinformation - Auflistung - Überschrift' ein.
    <System.ComponentModel.Category("Article_StockInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerinformation - Auflistung - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_StockInfo_Headline_Register As Text

    ' Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerinformation - Überschrift der Auflistung' ein.
    <System.ComponentModel.Category("Article_StockInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerinformation - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_StockInfo_Headline_Search As Text

    ' Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerinformation - Lieferzeit' ein.
    <System.ComponentModel.Category("Article_StockInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerinformation - Lieferzeit' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_StockInfo_DeliveryTime As Text

    ' Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerinformation - Lieferzeit' ein.
    <System.ComponentModel.Category("Article_StockInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerinformation - Lieferzeit' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_StockInfo_ReorderLevel As Text

    ' Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerinformation - Anfangsbestand' ein.
    <System.ComponentModel.Category("Article_StockInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerinformation - Anfangsbestand' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_StockInfo_OpeningStock As Text

    ' Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerinformation - Bevorzugte Bestellmenge' ein.
    <System.ComponentModel.Category("Article_StockInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerinformation - Bevorzugte Bestellmenge' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_StockInfo_PreferentialOrderSize As Text

    ' Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerinformation - Maximalbestand' ein.
    <System.ComponentModel.Category("Article_StockInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerinformation - Maximalbestand' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_StockInfo_MaximalInventory As Text

    ' Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerinformation - Lagerplatz-Halle' ein.
    <System.ComponentModel.Category("Article_StockInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerinformation - Lagerplatz-Halle' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_StockInfo_GroundHall As Text

    ' Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerinformation - Lagerplatz-Gang' ein.
    <System.ComponentModel.Category("Article_StockInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerinformation - Lagerplatz-Gang' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_StockInfo_GroundCorridor As Text

    ' Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerinformation - Regalplatz' ein.
    <System.ComponentModel.Category("Article_StockInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerinformation - Regalplatz' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Article_StockInfo_ShelfSpace As Text

    ' Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Lagerinformation - Lieferzeit' ein.
    <System.ComponentModel.Category("Article_StockInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Lagerinformation - Lieferzeit' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_StockInfo_DeliveryTime As Text

    ' Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Lagerinformation - Lieferzeit' ein.
    <System.ComponentModel.Category("Article_StockInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Lagerinformation - Lieferzeit' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_StockInfo_ReorderLevel As Text

    ' Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Lagerinformation - Anfangsbestand' ein.
    <System.ComponentModel.Category("Article_StockInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Lagerinformation - Anfangsbestand' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_StockInfo_OpeningStock As Text

    ' Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Lagerinformation - Bevorzugte Bestellmenge' ein.
    <System.ComponentModel.Category("Article_StockInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Lagerinformation - Bevorzugte Bestellmenge' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_StockInfo_PreferentialOrderSize As Text

    ' Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Lagerinformation - Maximalbestand' ein.
    <System.ComponentModel.Category("Article_StockInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Lagerinformation - Maximalbestand' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_StockInfo_MaximalInventory As Text

    ' Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Lagerinformation - Lagerplatz-Halle' ein.
    <System.ComponentModel.Category("Article_StockInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Lagerinformation - Lagerplatz-Halle' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_StockInfo_GroundHall As Text

    ' Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Lagerinformation - Lagerplatz-Gang' ein.
    <System.ComponentModel.Category("Article_StockInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Lagerinformation - Lagerplatz-Gang' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_StockInfo_GroundCorridor As Text

    ' Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Lagerinformation - Regalplatz' ein.
    <System.ComponentModel.Category("Article_StockInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Lagerinformation - Regalplatz' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Article_StockInfo_ShelfSpace As Text

    ' Hier geben Sie die Beschriftung für das Menü 'Artikel - Lagerinformation - Lager für diesen Artikel als Standard definieren' an.
    <System.ComponentModel.Category("Article_StockInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Artikel - Lagerinformation - Lager für diesen Artikel als Standard definieren' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Article_StockInfo_Standard As Menu

    ' Hier geben Sie die Beschriftung für das Menü 'Artikel - Lagerinformation - Lager auf ein anderes Lager umbuchen' an.
    <System.ComponentModel.Category("Article_StockInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Artikel - Lagerinformation - Lager auf ein anderes Lager umbuchen' an.")>
    <System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property mnu_Article_StockInfo_StockTransfer As Menu

    ' Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Lagerinformation - Lager' ein.
    <System.ComponentModel.Category("Article_StockInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Lagerinformation - Lager' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_StockInfo_Stock As String

    ' Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Lagerinformation - Bestand verfügbar' ein.
    <System.ComponentModel.Category("Article_StockInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Lagerinformation - Bestand verfügbar' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_StockInfo_StockAviable As String

    ' Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Lagerinformation - Ist-Bestand' ein.
    <System.ComponentModel.Category("Article_StockInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Lagerinformation - Ist-Bestand' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_StockInfo_ActualStock As String

    ' Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Lagerinformation - Anfangsbestand' ein.
    <System.ComponentModel.Category("Article_StockInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Lagerinformation - Anfangsbestand' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_StockInfo_OpeningStock As String

    ' Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Lagerinformation - Meldebestand' ein.
    <System.ComponentModel.Category("Article_StockInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Lagerinformation - Meldebestand' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_StockInfo_ReorderLevel As String

    ' Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Lagerinformation - Lieferzeit' ein.
    <System.ComponentModel.Category("Article_StockInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Lagerinformation - Lieferzeit' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_StockInfo_DeliveryTime As String

    ' Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Lagerinformation - bevorzugte Bestellmenge' ein.
    <System.ComponentModel.Category("Article_StockInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Lagerinformation - bevorzugte Bestellmenge' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_StockInfo_PreferentialOrderSize As String

    ' Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Lagerinformation - Maximalbestand' ein.
    <System.ComponentModel.Category("Article_StockInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Lagerinformation - Maximalbestand' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_StockInfo_MaximalInventory As String

    ' Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Lagerinformation - Halle' ein.
    <System.ComponentModel.Category("Article_StockInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Lagerinformation - Halle' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_StockInfo_GroundHall As String

    ' Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Lagerinformation - Gang' ein.
    <System.ComponentModel.Category("Article_StockInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Lagerinformation - Gang' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_StockInfo_GroundCorridor As String

    ' Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Lagerinformation - Maximalbestand' ein.
    <System.ComponentModel.Category("Article_StockInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel - Lagerinformation - Maximalbestand' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Article_StockInfo_ShelfSpace As String

#End Region

End Class
