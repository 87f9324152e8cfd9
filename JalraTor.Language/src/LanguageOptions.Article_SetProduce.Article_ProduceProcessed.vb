Option Explicit On
Option Infer Off
Imports System.ComponentModel

Partial Public Class LanguageOptions : Implements iLanguage_KanBan
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Produktionsinformation - Beschreibung' ein.
    ''' </summary>
    <Category("Article_ProductionInfo"),
         Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Produktionsinformation - Beschreibung' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_ProductionInfo_Description() As Language.Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Produktionsinformation - Mitarbeiter-Gruppe' ein.
    ''' </summary>
    <Category("Article_ProductionInfo"),
         Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Produktionsinformation - Mitarbeiter-Gruppe' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_ProductionInfo_UserGroup() As Language.Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Produktionsinformation - benötigte Zeit' ein.
    ''' </summary>
    <Category("Article_ProductionInfo"),
         Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Produktionsinformation - benötigte Zeit' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_ProductionInfo_TimeSpan() As String
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Produktionsinformation - Schrittfolge' ein.
    ''' </summary>
    <Category("Article_ProductionInfo"),
         Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Produktionsinformation - Schrittfolge' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_ProductionInfo_StepOrder() As String
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Produktionsinformation - Beschreibung' ein.
    ''' </summary>
    <Category("Article_ProductionInfo"),
         Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Produktionsinformation - Beschreibung' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_ProductionInfo_Description() As String
    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Artikel-Produktionsinformation - Löschen' ein.
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <Category("Article_ProductionInfo"),
         Description("Hier geben Sie die Nachricht für 'Artikel-Produktionsinformation - Löschen' ein." & vbNewLine &
                     "Platzhalter #return# - für Umbruch"),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_ProductionInfo_Delete() As String
    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Artikel-Produktionsinformation - Bereits Gelöscht' ein.
    ''' Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.
    ''' </summary>
    <Category("Article_ProductionInfo"),
         Description("Hier geben Sie die Nachricht für 'Artikel-Produktionsinformation - Bereits Gelöscht' ein." & vbNewLine &
                     "Platzhalter #return# - für Umbruch, " &
                     "#Zeit# - für Löschdatum und Zeit, " &
                     "#Benutzer# für den Benutzer, der den Datensatz gelöscht hat."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_ProductionInfo_Killed() As String
    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Artikel-Produktionsinformation - Kopierte Datensätze einfügen' ein.
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <Category("Article_ProductionInfo"),
         Description("Hier geben Sie die Nachricht für 'Artikel-Produktionsinformation - Kopierte Datensätze einfügen' ein." & vbNewLine &
                     "Platzhalter #return# - für Umbruch"),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_ProductionInfo_Copy() As String
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel-Set Produktion abschließen - Überschrift' ein.
    ''' </summary>
    <Category("Article_ProduceProcessed"),
         Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Set Produktion abschließen - Überschrift' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_ProduceProcessedArticle_Set_Headline() As Language.Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel-Set Produktion abschließen - Info' ein.
    ''' </summary>
    <Category("Article_ProduceProcessed"),
         Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Set Produktion abschließen - Info' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_ProduceProcessed_InfoShow() As Language.Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel-Set Produktion abschließen - Datum' ein.
    ''' </summary>
    <Category("Article_ProduceProcessed"),
         Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Set Produktion abschließen - Datum' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_ProduceProcessed_Date() As Language.Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel-Set Produktion abschließen - Zu fertigende Menge' ein.
    ''' </summary>
    <Category("Article_ProduceProcessed"),
         Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Set Produktion abschließen - Zu fertigende Menge' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_ProduceProcessed_Lot() As Language.Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel-Set Produktion abschließen - Fertigstellung ins Lager einbuchen' ein.
    ''' </summary>
    <Category("Article_ProduceProcessed"),
         Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Set Produktion abschließen - Fertigstellung ins Lager einbuchen' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_ProduceProcessed_booking() As Language.Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel-Set Produktion abschließen - Buchen in Lager' ein.
    ''' </summary>
    <Category("Article_ProduceProcessed"),
         Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Set Produktion abschließen - Buchen in Lager' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_ProduceProcessed_InStock() As Language.Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel-Set Produktion abschließen - Buchung-Information' ein.
    ''' </summary>
    <Category("Article_ProduceProcessed"),
         Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Set Produktion abschließen - Buchung-Information' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_ProduceProcessed_Number() As Language.Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel-Set Produktion abschließen - Information' ein.
    ''' </summary>
    <Category("Article_ProduceProcessed"),
         Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Set Produktion abschließen - Information' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_ProduceProcessed_Info() As Language.Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel-Set Produktion abschließen - Zugehörige Artikel' ein.
    ''' </summary>
    <Category("Article_ProduceProcessed"),
         Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Set Produktion abschließen - Zugehörige Artikel' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_ProduceProcessed_ArticleHeadline() As Language.Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Set Produktion abschließen - Datum der Fertigstellung' ein.
    ''' </summary>
    <Category("Article_ProduceProcessed"),
         Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Set Produktion abschließen - Datum der Fertigstellung' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_ProduceProcessed_Date() As Language.Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Set Produktion abschließen - Menge der Fertigstellung' ein.
    ''' </summary>
    <Category("Article_ProduceProcessed"),
         Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Set Produktion abschließen - Menge der Fertigstellung' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_ProduceProcessed_Lot() As Language.Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Set Produktion abschließen - Buchen in Lager' ein.
    ''' </summary>
    <Category("Article_ProduceProcessed"),
         Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Set Produktion abschließen - Buchen in Lager' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_ProduceProcessed_InStock() As Language.Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Set Produktion abschließen - Buchung-Nummer' ein.
    ''' </summary>
    <Category("Article_ProduceProcessed"),
         Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Set Produktion abschließen - Buchung-Nummer' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_ProduceProcessed_Number() As Language.Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Set Produktion abschließen - Information' ein.
    ''' </summary>
    <Category("Article_ProduceProcessed"),
         Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Set Produktion abschließen - Information' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_ProduceProcessed_Info() As Language.Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Set Produktion abschließen - Buchungs-Nummer' ein.
    ''' </summary>
    <Category("Article_ProduceProcessed"),
         Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Set Produktion abschließen - Buchungs-Nummer' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_ProduceProcessed_Number() As String
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Set Produktion abschließen - Information' ein.
    ''' </summary>
    <Category("Article_ProduceProcessed"),
         Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Set Produktion abschließen - Information' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_ProduceProcessed_Info() As String
    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel-Set Buchung - Artikel aus Zubehör produzieren (Lagerumbuchung)' ein.
    ''' </summary>
    <Category("Article_SetProduce"),
         Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Artikel-Set Buchung - Artikel aus Zubehör produzieren (Lagerumbuchung)' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Article_SetProduce() As TextType
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel-Set Buchung - Überschrift' ein.
    ''' </summary>
    <Category("Article_SetProduce"),
         Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Set Buchung - Überschrift' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_SetProduceArticle_Set_Headline() As Language.Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel-Set Buchung - Info' ein.
    ''' </summary>
    <Category("Article_SetProduce"),
         Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Set Buchung - Info' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_SetProduce_InfoShow() As Language.Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel-Set Buchung - Fertigungsstart-Datum' ein.
    ''' </summary>
    <Category("Article_SetProduce"),
         Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Set Buchung - Fertigungsstart-Datum' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_SetProduce_Date() As Language.Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel-Set Buchung - Zu fertigende Menge' ein.
    ''' </summary>
    <Category("Article_SetProduce"),
         Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Set Buchung - Zu fertigende Menge' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_SetProduce_Lot() As Language.Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel-Set Buchung - Buchen in Lager' ein.
    ''' </summary>
    <Category("Article_SetProduce"),
         Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Set Buchung - Buchen in Lager' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_SetProduce_InStock() As Language.Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel-Set Buchung - Fertigstellung zu sofort' ein.
    ''' </summary>
    <Category("Article_SetProduce"),
         Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Set Buchung - Fertigstellung zu sofort' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_SetProduce_CompletionNow() As Language.Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel-Set Buchung - Fertigstellung verzögert zum' ein.
    ''' </summary>
    <Category("Article_SetProduce"),
         Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Set Buchung - Fertigstellung verzögert zum' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_SetProduce_CompletionDate() As Language.Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel-Set Buchung - Keine Lagerbuchung' ein.
    ''' </summary>
    <Category("Article_SetProduce"),
         Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Set Buchung - Keine Lagerbuchung' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_SetProduce_StockMovementNone() As Language.Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel-Set Buchung - Buchung-Information' ein.
    ''' </summary>
    <Category("Article_SetProduce"),
         Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Set Buchung - Buchung-Information' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_SetProduce_Number() As Language.Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel-Set Buchung - Information' ein.
    ''' </summary>
    <Category("Article_SetProduce"),
         Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Set Buchung - Information' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_SetProduce_Info() As Language.Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Artikel-Set Buchung - Zugehörige Artikel' ein.
    ''' </summary>
    <Category("Article_SetProduce"),
         Description("Hier geben Sie die Beschriftung des Labels für 'Artikel-Set Buchung - Zugehörige Artikel' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Article_SetProduce_ArticleHeadline() As Language.Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Set Buchung - Fertigungsstart-Datum' ein.
    ''' </summary>
    <Category("Article_SetProduce"),
         Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Set Buchung - Fertigungsstart-Datum' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_SetProduce_Date() As Language.Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Set Buchung - Zu fertigende Menge' ein.
    ''' </summary>
    <Category("Article_SetProduce"),
         Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Set Buchung - Zu fertigende Menge' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_SetProduce_Lot() As Language.Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Set Buchung - Buchen in Lager' ein.
    ''' </summary>
    <Category("Article_SetProduce"),
         Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Set Buchung - Buchen in Lager' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_SetProduce_InStock() As Language.Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Set Buchung - Fertigstellung verzögert zum' ein.
    ''' </summary>
    <Category("Article_SetProduce"),
         Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Set Buchung - Fertigstellung verzögert zum' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_SetProduce_StockMovementDate() As Language.Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Set Buchung - Buchung-Nummer' ein.
    ''' </summary>
    <Category("Article_SetProduce"),
         Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Set Buchung - Buchung-Nummer' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_SetProduce_Number() As Language.Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Set Buchung - Information' ein.
    ''' </summary>
    <Category("Article_SetProduce"),
         Description("Hier geben Sie die Beschriftung des Textfeldes für 'Artikel-Set Buchung - Information' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Article_SetProduce_Info() As Language.Text
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Set Buchung - Benötigte Menge' ein.
    ''' </summary>
    <Category("Article_SetProduce"),
         Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Set Buchung - Benötigte Menge' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_SetProduce_RequiredLot() As String
    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Set Buchung - Bestellte Menge' ein.
    ''' </summary>
    <Category("Article_SetProduce"),
         Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Artikel-Set Buchung - Bestellte Menge' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Article_SetProduce_BookingLot() As String
    ''' <summary>
    ''' Hier geben Sie die Beschriftung für das Menü 'Artikel-Set Buchung - Lagerauswahl' an.
    ''' </summary>
    <Category("Menu"),
         Description("Hier geben Sie die Beschriftung für das Menü 'Artikel-Set Buchung - Lagerauswahl' an."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Article_SetProduce_ArticleStockChange() As Menu
    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Artikel-Set Buchung - Artikellager fehlt' ein.
    ''' Platzhalter #return# - für Umbruch | #articleshow# - für Auflistung der Artikel
    ''' </summary>
    <Category("Article_SetProduce"),
         Description("Hier geben Sie die Nachricht für 'Artikel-Set Buchung - Artikellager fehlt' ein." & vbNewLine &
                     "Platzhalter #return# - für Umbruch " &
                     "| #articleshow# - für Auflistung der Artikel"),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Article_SetProduce_NotArticleStock() As String
End Class
