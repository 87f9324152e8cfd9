Imports JalraTor.Language.Data

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Eigenschaften"

#Region "Main_AccountStatement"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Beleg - Auftragsauszug (Handelsvertretung)' ein.
    ''' </summary>
    <System.ComponentModel.Category("Main_AccountStatement")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Beleg - Auftragsauszug (Handelsvertretung)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Main_OrderOutput_CommercialAgency As TextType

#End Region

#Region "ReportSearch_ArticleStock"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Lager - Überschrift' ein.
    ''' </summary>
    <System.ComponentModel.Category("ReportSearch_ArticleStock")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Lager - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_Article_Stock_SearchFilter_Headline As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Lager - IST-Bestand exakt am (Datum)' ein.
    ''' </summary>
    <System.ComponentModel.Category("ReportSearch_ArticleStock")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Lager - IST-Bestand exakt am (Datum)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_Article_Stock_SearchFilter_DayExactStock As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Lager - Anfangsbestand' ein.
    ''' </summary>
    <System.ComponentModel.Category("ReportSearch_ArticleStock")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Lager - Anfangsbestand' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_Article_Stock_SearchFilter_OpeningStock As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Lager - Lieferzeit' ein.
    ''' </summary>
    <System.ComponentModel.Category("ReportSearch_ArticleStock")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Lager - Lieferzeit' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_Article_Stock_SearchFilter_DeliveryTime As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Lager - Meldebestand' ein.
    ''' </summary>
    <System.ComponentModel.Category("ReportSearch_ArticleStock")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Lager - Meldebestand' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_Article_Stock_SearchFilter_ReorderLevel As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Lager - Maximalbestand' ein.
    ''' </summary>
    <System.ComponentModel.Category("ReportSearch_ArticleStock")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Lager - Maximalbestand' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_Article_Stock_SearchFilter_MaximalInventory As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Lager - Bevorzugte Bestellmenge' ein.
    ''' </summary>
    <System.ComponentModel.Category("ReportSearch_ArticleStock")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Lager - Bevorzugte Bestellmenge' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_Article_Stock_SearchFilter_PreferentialOrderSize As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Lager - Lagerplatz Halle' ein.
    ''' </summary>
    <System.ComponentModel.Category("ReportSearch_ArticleStock")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Lager - Lagerplatz Halle' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_Article_Stock_SearchFilter_StockGroundHall As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Lager - Lagerplatz Gang' ein.
    ''' </summary>
    <System.ComponentModel.Category("ReportSearch_ArticleStock")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Lager - Lagerplatz Gang' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_Article_Stock_SearchFilter_StockGroundCorridor As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Lager - Regalplatz' ein.
    ''' </summary>
    <System.ComponentModel.Category("ReportSearch_ArticleStock")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Lager - Regalplatz' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Report_Article_Stock_SearchFilter_ShelfSpace As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Lager - IST-Bestand exakt am (Datum)' ein.
    ''' </summary>
    <System.ComponentModel.Category("ReportSearch_ArticleStock")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Lager - IST-Bestand exakt am (Datum)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_Article_Stock_SearchFilter_DayExactStock As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Lager - Anfangsbestand von' ein.
    ''' </summary>
    <System.ComponentModel.Category("ReportSearch_ArticleStock")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Lager - Anfangsbestand von' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_Article_Stock_SearchFilter_OpeningStockFrom As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Lager - Anfangsbestand bis' ein.
    ''' </summary>
    <System.ComponentModel.Category("ReportSearch_ArticleStock")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Lager - Anfangsbestand bis' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_Article_Stock_SearchFilter_OpeningStockTo As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Lager - Lieferzeit von' ein.
    ''' </summary>
    <System.ComponentModel.Category("ReportSearch_ArticleStock")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Lager - Lieferzeit von' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_Article_Stock_SearchFilter_DeliveryTimeFrom As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Lager - Lieferzeit bis' ein.
    ''' </summary>
    <System.ComponentModel.Category("ReportSearch_ArticleStock")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Lager - Lieferzeit bis' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_Article_Stock_SearchFilter_DeliveryTimeTo As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Lager - Meldebestand von' ein.
    ''' </summary>
    <System.ComponentModel.Category("ReportSearch_ArticleStock")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Lager - Meldebestand von' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_Article_Stock_SearchFilter_ReorderLevelFrom As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Lager - Meldebestand bis' ein.
    ''' </summary>
    <System.ComponentModel.Category("ReportSearch_ArticleStock")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Lager - Meldebestand bis' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_Article_Stock_SearchFilter_ReorderLevelTo As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Lager - Maximalbestand von' ein.
    ''' </summary>
    <System.ComponentModel.Category("ReportSearch_ArticleStock")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Lager - Maximalbestand von' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_Article_Stock_SearchFilter_MaximalInventoryFrom As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Lager - Maximalbestand bis' ein.
    ''' </summary>
    <System.ComponentModel.Category("ReportSearch_ArticleStock")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Lager - Maximalbestand bis' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_Article_Stock_SearchFilter_MaximalInventoryTo As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Lager - Bevorzugte Bestellmenge von' ein.
    ''' </summary>
    <System.ComponentModel.Category("ReportSearch_ArticleStock")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Lager - Bevorzugte Bestellmenge von' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_Article_Stock_SearchFilter_PreferentialOrderSizeFrom As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Lager - Bevorzugte Bestellmenge bis' ein.
    ''' </summary>
    <System.ComponentModel.Category("ReportSearch_ArticleStock")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Lager - Bevorzugte Bestellmenge bis' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_Article_Stock_SearchFilter_PreferentialOrderSizeTo As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Lager - Lagerplatz Halle von' ein.
    ''' </summary>
    <System.ComponentModel.Category("ReportSearch_ArticleStock")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Lager - Lagerplatz Halle von' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_Article_Stock_SearchFilter_StockGroundHall As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Lager - Lagerplatz Gang von' ein.
    ''' </summary>
    <System.ComponentModel.Category("ReportSearch_ArticleStock")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Lager - Lagerplatz Gang von' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_Article_Stock_SearchFilter_StockGroundCorridor As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Lager - Regalplatz von' ein.
    ''' </summary>
    <System.ComponentModel.Category("ReportSearch_ArticleStock")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Lager - Regalplatz von' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Report_Article_Stock_SearchFilter_ShelfSpace As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung der Checkbox für 'Report - Suchauswahl - Lager - Suche nach Anfangsbestand aktivieren' ein.
    ''' </summary>
    <System.ComponentModel.Category("ReportSearch_ArticleStock")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Report - Suchauswahl - Lager - Suche nach Anfangsbestand aktivieren' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Report_Article_Stock_SearchFilter_OpeningStock As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung der Checkbox für 'Report - Suchauswahl - Lager - Suche nach Lieferzeit aktivieren' ein.
    ''' </summary>
    <System.ComponentModel.Category("ReportSearch_ArticleStock")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Report - Suchauswahl - Lager - Suche nach Lieferzeit aktivieren' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Report_Article_Stock_SearchFilter_DeliveryTime As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung der Checkbox für 'Report - Suchauswahl - Lager - Suche nach Meldebestand aktivieren' ein.
    ''' </summary>
    <System.ComponentModel.Category("ReportSearch_ArticleStock")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Report - Suchauswahl - Lager - Suche nach Meldebestand aktivieren' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Report_Article_Stock_SearchFilter_ReorderLevel As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung der Checkbox für 'Report - Suchauswahl - Lager - Suche nach Maximalbestand aktivieren' ein.
    ''' </summary>
    <System.ComponentModel.Category("ReportSearch_ArticleStock")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Report - Suchauswahl - Lager - Suche nach Maximalbestand aktivieren' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Report_Article_Stock_SearchFilter_MaximalInventory As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung der Checkbox für 'Report - Suchauswahl - Lager - Suche nach bevorzugte Bestellmenge aktivieren' ein.
    ''' </summary>
    <System.ComponentModel.Category("ReportSearch_ArticleStock")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Report - Suchauswahl - Lager - Suche nach bevorzugte Bestellmenge aktivieren' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Report_Article_Stock_SearchFilter_PreferentialOrderSize As Text

#End Region

#Region "ArticleStockTransfer"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerumbuchung - Überschrift' ein.
    ''' </summary>
    <System.ComponentModel.Category("ArticleStockTransfer")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerumbuchung - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ArticleStockTransfer_Headline As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerumbuchung - Lager' ein.
    ''' </summary>
    <System.ComponentModel.Category("ArticleStockTransfer")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerumbuchung - Lager' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ArticleStockTransfer_Stock As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerumbuchung - Info' ein.
    ''' Platzhalter #return# - für Umbruch | #lageralt# - für Lager-Alt
    ''' </summary>
    <System.ComponentModel.Category("ArticleStockTransfer")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Artikel - Lagerumbuchung - Info' ein." & vbNewLine &
                                       "Platzhalter #return# - für Umbruch | #lageralt# - für Lager-Alt")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ArticleStockTransfer_Info As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Lagerumbuchung - Lager' ein.
    ''' </summary>
    <System.ComponentModel.Category("ArticleStockTransfer")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel - Lagerumbuchung - Lager' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_ArticleStockTransfer_Stock As Text

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Artikel - Lagerumbuchung - Lager' ein.
    ''' Platzhalter #return# - für Umbruch | #lageralt# - für Lager-Alt | #lagerneu# - für Lager-Neu
    ''' </summary>
    <System.ComponentModel.Category("ArticleStockTransfer")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - Lagerumbuchung - Lager' ein." & vbNewLine &
                                       "Platzhalter #return# - für Umbruch | #lageralt# - für Lager-Alt | #lagerneu# - für Lager-Neu")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_ArticleStockTransfer_Info As String

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Artikel - Lagerumbuchung - Lager' ein.
    ''' Platzhalter #return# - für Umbruch | #lageralt# - für Lager-Alt | #lagerneu# - für Lager-Neu | #anzartikel# - für Anzahl der betroffenen Artikel
    ''' </summary>
    <System.ComponentModel.Category("ArticleStockTransfer")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - Lagerumbuchung - Lager' ein." & vbNewLine &
                                       "Platzhalter #return# - für Umbruch | #lageralt# - für Lager-Alt | #lagerneu# - für Lager-Neu | #anzartikel# - für Anzahl der betroffenen Artikel")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_ArticleStockTransfer_InfoAllArticle As String

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Artikel - Lagerumbuchung - Lager - Auswahl ohne Änderung' ein.
    ''' Platzhalter #return# - für Umbruch | #lageralt# - für Lager-Alt | #lagerneu# - für Lager-Neu
    ''' </summary>
    <System.ComponentModel.Category("ArticleStockTransfer")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel - Lagerumbuchung - Lager - Auswahl ohne Änderung' ein." & vbNewLine &
                                       "Platzhalter #return# - für Umbruch | #lageralt# - für Lager-Alt | #lagerneu# - für Lager-Neu")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_ArticleStockTransfer_NewStockSameAsOldStock As String

#End Region

#Region "RunningChanges_Article"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'System - Änderungen Fortlaufend - Artikel - Skontofähig - Überschrift' ein.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_Article")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'System - Änderungen Fortlaufend - Artikel - Skontofähig - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_Article_AllowedForCashDiscount_Headline As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'System - Änderungen Fortlaufend - Artikel - Skontofähig - Skontofähig' ein.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_Article")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'System - Änderungen Fortlaufend - Artikel - Skontofähig - Skontofähig' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_Article_AllowedForCashDiscount As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'System - Änderungen Fortlaufend - Artikel - Abschlagfähig - Überschrift' ein.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_Article")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'System - Änderungen Fortlaufend - Artikel - Abschlagfähig - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_Article_AllowedForReduction_Headline As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'System - Änderungen Fortlaufend - Artikel - Abschlagfähig - Abschlagfähig' ein.
    ''' </summary>
    <System.ComponentModel.Category("RunningChanges_Article")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'System - Änderungen Fortlaufend - Artikel - Skontofähig - Abschlagfähig' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_RunningChanges_Article_AllowedForReduction As Text

#End Region

#End Region

End Class
