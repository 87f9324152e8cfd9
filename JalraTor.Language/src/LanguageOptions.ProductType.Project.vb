Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Datenschutz-Information - Bereits Vorhanden' ein.
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <System.ComponentModel.Category("PrivacyInfo")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Datenschutz-Information - Bereits Vorhanden' ein." & vbNewLine &
                                       "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_PrivacyInfo_DoubleRecord As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Waren-Art' ein.
    ''' </summary>
    <System.ComponentModel.Category("ProductType")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Waren-Art' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_ProductType As TextType

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Waren-Art - Überschrift' ein.
    ''' </summary>
    <System.ComponentModel.Category("ProductType")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Waren-Art - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ProductType_Headline As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Waren-Art - Überschrift der Auflistung' ein.
    ''' </summary>
    <System.ComponentModel.Category("ProductType")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Waren-Art - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ProductType_Headline_Register As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Waren-Art - Überschrift der Auflistung' ein.
    ''' </summary>
    <System.ComponentModel.Category("ProductType")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Waren-Art - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ProductType_Headline_Search As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Waren-Art - Überschrift der Auswahl' ein.
    ''' </summary>
    <System.ComponentModel.Category("ProductType")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Waren-Art - Überschrift der Auswahl' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ProductType_Headline_Selection As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Waren-Art - Name' ein.
    ''' </summary>
    <System.ComponentModel.Category("ProductType")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Waren-Art - Name' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ProductType_Matchcode As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Waren-Art - Verkaufs-Art' ein.
    ''' </summary>
    <System.ComponentModel.Category("ProductType")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Waren-Art - Verkaufs-Art' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ProductType_SalesCharacter As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Waren-Art - Verkaufs-Art - Provision' ein.
    ''' </summary>
    <System.ComponentModel.Category("ProductType")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Waren-Art - Verkaufs-Art - Provision' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ProductType_SalesCharacter_ProvisionsAre As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Waren-Art - Verkaufs-Art - Fakturation' ein.
    ''' </summary>
    <System.ComponentModel.Category("ProductType")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Waren-Art - Verkaufs-Art - Fakturation' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ProductType_SalesCharacter_ArticleForSale As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Waren-Art - Lagerbewegung' ein.
    ''' </summary>
    <System.ComponentModel.Category("ProductType")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Waren-Art - Lagerbewegung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ProductType_StockMovement As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Waren-Art - Bestellartikel' ein.
    ''' </summary>
    <System.ComponentModel.Category("ProductType")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Waren-Art - Bestellartikel' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ProductType_StockOrderItem As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Waren-Art - Dokumente' ein.
    ''' </summary>
    <System.ComponentModel.Category("ProductType")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Waren-Art - Dokumente' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ProductType_Document As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Waren-Art - Name' ein.
    ''' </summary>
    <System.ComponentModel.Category("ProductType")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Waren-Art - Name' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_ProductType_Matchcode As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View für 'Waren-Art - Auflistung' ein.
    ''' </summary>
    <System.ComponentModel.Category("ProductType")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'Waren-Art - Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_ProductType As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Waren-Art - Matchcode' ein.
    ''' </summary>
    <System.ComponentModel.Category("ProductType")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Waren-Art - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_ProductType_Matchcode As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Waren-Art - Provisions-Ware' ein.
    ''' </summary>
    <System.ComponentModel.Category("ProductType")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Waren-Art - Provisions-Ware' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_ProductType_ProvisionsAre As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Waren-Art - Verkaufs-Ware' ein.
    ''' </summary>
    <System.ComponentModel.Category("ProductType")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Waren-Art - Verkaufs-Ware' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_ProductType_ArticleForSale As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Waren-Art - Lagerbewegung' ein.
    ''' </summary>
    <System.ComponentModel.Category("ProductType")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Waren-Art - Lagerbewegung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_ProductType_StockMovement As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Waren-Art - Bestellartikel' ein.
    ''' </summary>
    <System.ComponentModel.Category("ProductType")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Waren-Art - Bestellartikel' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_ProductType_OrderItem As String

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Waren-Art - Löschen' ein.
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <System.ComponentModel.Category("ProductType")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Waren-Art - Löschen' ein." & vbNewLine &
                                        "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_ProductType_Delete As String

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Waren-Art - Bereits Gelöscht' ein.
    ''' Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.
    ''' </summary>
    <System.ComponentModel.Category("ProductType")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Waren-Art - Bereits Gelöscht' ein." & vbNewLine &
                                        "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_ProductType_Killed As String

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Waren-Art - Bereits Vorhanden' ein.
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <System.ComponentModel.Category("ProductType")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Waren-Art - Bereits Vorhanden' ein." & vbNewLine &
                                        "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_ProductType_DoubleRecord As String

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Waren-Art - Keine Lagerbewegung' ein.
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <System.ComponentModel.Category("ProductType")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Waren-Art - Keine Lagerbewegung' ein." & vbNewLine &
                                       "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_ProductType_NoStock As String

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Waren-Art - Abfrage Änderung Lagerbewegung' ein.
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <System.ComponentModel.Category("ProductType")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Waren-Art - Abfrage Änderung Lagerbewegung' ein." & vbNewLine &
                                       "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_ProductType_MovementChanged As String

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Waren-Art - Änderung Waren-Art nicht möglich' ein.
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <System.ComponentModel.Category("ProductType")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Waren-Art - Änderung Waren-Art nicht möglich' ein." & vbNewLine &
                                        "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_ProductType_ProductType_SalesCharacterChanged As String

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Waren-Art - Transfer Waren-Art nicht möglich' ein.
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <System.ComponentModel.Category("ProductType")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Waren-Art - Transfer Waren-Art nicht möglich' ein." & vbNewLine &
                                        "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_ProductType_ProductType_SalesCharacterTransferNotPossible As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Projekt' ein.
    ''' </summary>
    <System.ComponentModel.Category("Project")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Projekt' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Project As TextType

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Projekt - Überschrift' ein.
    ''' </summary>
    <System.ComponentModel.Category("Project")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Projekt - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Project_Headline As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Projekt - Überschrift der Auflistung' ein.
    ''' </summary>
    <System.ComponentModel.Category("Project")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Projekt - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Project_Headline_Register As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Projekt - Überschrift der Auflistung' ein.
    ''' </summary>
    <System.ComponentModel.Category("Project")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Projekt - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Project_Headline_Search As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Projekt - Überschrift der Auflistung' ein.
    ''' </summary>
    <System.ComponentModel.Category("Project")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Projekt - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Project_Headline_Selection As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Projekt - Matchcode' ein.
    ''' </summary>
    <System.ComponentModel.Category("Project")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Projekt - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Project_Matchcode As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Projekt - Nummer' ein.
    ''' </summary>
    <System.ComponentModel.Category("Project")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Projekt - Nummer' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Project_Number As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Projekt - Start-Datum' ein.
    ''' </summary>
    <System.ComponentModel.Category("Project")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Projekt - Start-Datum' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Project_StartDate As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Projekt - End-Datum' ein.
    ''' </summary>
    <System.ComponentModel.Category("Project")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Projekt - End-Datum' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Project_EndDate As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Projekt - Info' ein.
    ''' </summary>
    <System.ComponentModel.Category("Project")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Projekt - Info' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Project_Info As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Projekt - Beendet' ein.
    ''' </summary>
    <System.ComponentModel.Category("Project")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Projekt - Beendet' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Project_Completed As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Projekt - Matchcode' ein.
    ''' </summary>
    <System.ComponentModel.Category("Project")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Projekt - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Project_Matchcode As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Projekt - Nummer' ein.
    ''' </summary>
    <System.ComponentModel.Category("Project")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Projekt - Nummer' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Project_Number As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Projekt - Start-Datum' ein.
    ''' </summary>
    <System.ComponentModel.Category("Project")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Projekt - Start-Datum' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Project_StartDate As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Projekt - End-Datum' ein.
    ''' </summary>
    <System.ComponentModel.Category("Project")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Projekt - End-Datum' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Project_EndDate As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Projekt - Info' ein.
    ''' </summary>
    <System.ComponentModel.Category("Project")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Projekt - Info' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Project_Info As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View für 'Projekt - Auflistung' ein.
    ''' </summary>
    <System.ComponentModel.Category("Project")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'Projekt - Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_Project As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Projekt - Matchcode' ein.
    ''' </summary>
    <System.ComponentModel.Category("Project")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Projekt - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Project_Matchcode As String

    ''' <summary>
    ''' Hier geben Sie einen Text für 'Projekt - gelöscht' an.
    ''' </summary>
    <System.ComponentModel.Category("Project")>
    <System.ComponentModel.Description("Hier geben Sie einen Text für 'Projekt - gelöscht' an.")>
    Public Overridable Property des_Project_Killed As String

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Projekt - Löschen' ein.
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <System.ComponentModel.Category("Project")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Projekt - Löschen' ein." & vbNewLine &
                                        "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Project_Delete As String

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Projekt - Bereits Gelöscht' ein.
    ''' Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.
    ''' </summary>
    <System.ComponentModel.Category("Project")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Projekt - Bereits Gelöscht' ein." & vbNewLine &
                                        "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Project_Killed As String

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Projekt - Bereits Vorhanden' ein.
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <System.ComponentModel.Category("Project")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Projekt - Bereits Vorhanden' ein." & vbNewLine &
                                        "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Project_DoubleRecord As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Wiedervorlage - Suche - Betreff (Titel)' ein.
    ''' </summary>
    <System.ComponentModel.Category("Event")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Wiedervorlage - Suche - Betreff (Titel)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Reminder_Search_Match As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Wiedervorlage - Datum/Uhrzeit' ein.
    ''' </summary>
    <System.ComponentModel.Category("Reminder")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Wiedervorlage - Datum/Uhrzeit' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Reminder_DateTime As Text

End Class
