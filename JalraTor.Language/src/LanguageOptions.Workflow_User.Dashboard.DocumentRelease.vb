Imports JalraTor.DatabaseAccess
Imports JalraTor.Extensions
Imports System.ComponentModel

''' <summary>
''' Language Options Configuration
''' </summary>
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

    ''' <summary>
    ''' Workflow_User -> Dashboard
    ''' </summary>
    <Category("Workflow_User"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Anzeige der letzten Vorgänge - Rechnungslauf - Anzeige - Warnung nach (Tagen)' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_LastProcess_WarningDays As Text
    ''' <summary>
    ''' Workflow_User -> Dashboard
    ''' </summary>
    <Category("Workflow_User"),
    Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Hintergrundfarbe - Überschrift' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Color_Headline As Text
    ''' <summary>
    ''' Workflow_User -> Dashboard
    ''' </summary>
    <Category("Workflow_User"),
    Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Klärungsfälle - Überschrift' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_ClearingCase_Headline As Text
    ''' <summary>
    ''' Workflow_User -> Dashboard
    ''' </summary>
    <Category("Workflow_User"),
    Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Prüfung der Bankverbindung - Überschrift' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_CheckBankConnection_Headline As Text
    ''' <summary>
    ''' Workflow_User -> Dashboard
    ''' </summary>
    <Category("Workflow_User"),
    Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Prüfung der Bankverbindung - ab Anzahl' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_CheckBankConnection_FromCount As Text
    ''' <summary>
    ''' Workflow_User -> Dashboard
    ''' </summary>
    <Category("Workflow_User"),
    Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Gutschriften zur Freigabe - Überschrift' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_DocumentRelease_Headline As Text
    ''' <summary>
    ''' Workflow_User -> Dashboard
    ''' </summary>
    <Category("Workflow_User"),
    Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Freigegebene Gutschriften zur Zahlung - Überschrift' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_DocumentApproved_Headline As Text
    ''' <summary>
    ''' Workflow_User -> Dashboard
    ''' </summary>
    <Category("Workflow_User"),
    Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Freigegebene Gutschriften zur Zahlung - Hintergrundfarbe - Offene Gutschriften' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_DocumentApproved_DocumentOpen As Text
    ''' <summary>
    ''' Workflow_User -> Dashboard
    ''' </summary>
    <Category("Workflow_User"),
    Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Freigegebene Gutschriften zur Zahlung - Hintergrundfarbe - gezahlte Gutschriften' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_DocumentApproved_DocumentPayed As Text
    ''' <summary>
    ''' Workflow_User -> Dashboard
    ''' </summary>
    <Category("Workflow_User"),
    Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Provisionsstop' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_ProvisionStop_Headline As Text
    ''' <summary>
    ''' Workflow_User -> Dashboard
    ''' </summary>
    <Category("Workflow_User"),
    Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - ProvisionsStorno' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_ProvisionStorno_Headline As Text
    ''' <summary>
    ''' Workflow_User -> Dashboard
    ''' </summary>
    <Category("Workflow_User"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Anzeige - Farbe' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Color As Text
    ''' <summary>
    ''' Workflow_User -> Dashboard
    ''' </summary>
    <Category("Workflow_User"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Sortierung' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Sort As Text
    ''' <summary>
    ''' Workflow_User -> Dashboard
    ''' </summary>
    <Category("Workflow_User"),
    Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - User - Dashboard - Nachlauf' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Trailing As Text
    ''' <summary>
    ''' Workflow_User -> Dashboard
    ''' </summary>
    <Category("Workflow_User"),
    Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Tagesaufträge mit Übergabe an Versand - nein' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_DailyOrder_Transfer_No_Headline As Text
    ''' <summary>
    ''' Workflow_User -> Dashboard
    ''' </summary>
    <Category("Workflow_User"),
    Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Tagesaufträge mit Übergabe an Versand - ja' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_DailyOrder_Transfer_Yes_Headline As Text
    ''' <summary>
    ''' Workflow_User -> Dashboard
    ''' </summary>
    <Category("Workflow_User"),
    Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Tagesaufträge – Lieferung überfällig' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_DailyOrder_OverDat_Headline As Text
    ''' <summary>
    ''' Workflow_User -> Dashboard
    ''' </summary>
    <Category("Workflow_User"),
    Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Kommissionsaufträge  – Lieferterminanfrage – nein' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_DeliveryDate_Request_Headline As Text
    ''' <summary>
    ''' Workflow_User -> Dashboard
    ''' </summary>
    <Category("Workflow_User"),
    Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Kommissionsaufträge  – Lieferterminanfrage – ja' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_DeliveryDate_InProgress_Headline As Text
    ''' <summary>
    ''' Workflow_User -> Dashboard
    ''' </summary>
    <Category("Workflow_User"),
    Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Kommissionsaufträge  – Übergabe an Versand - ja' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Transfer_Yes_Headline As Text
    ''' <summary>
    ''' Workflow_User -> Dashboard
    ''' </summary>
    <Category("Workflow_User"),
    Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Kommissionsaufträge  – Lieferung überfällig' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_Overdue_Headline As Text
    ''' <summary>
    ''' Workflow_User -> Dashboard
    ''' </summary>
    <Category("Workflow_User"),
    Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Anstehende Lieferscheine' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_ReadyToShip_Headline As Text
    ''' <summary>
    ''' Workflow_User -> Dashboard
    ''' </summary>
    <Category("Workflow_User"),
    Description("Hier geben Sie die Beschriftung (Überschrift) des Labels für 'Workflow - User - Dashboard - Aufträge in Produktion' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_User_Dashboard_InProduction_Headline As Text

    ''' <summary>
    ''' Workflow_User -> Dashboard -> Einstellungen
    ''' </summary>
    <Category("Workflow_User"),
    Description("Hier geben Sie die Beschriftung für das Tab-Page Label für 'Workflow - User - Dashboard Einstellungen - Allgemein' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property tab_Workflow_User_Dashboard_General As String
    ''' <summary>
    ''' Workflow_User -> Dashboard -> Einstellungen
    ''' </summary>
    <Category("Workflow_User"),
     Description("Hier geben Sie die Beschriftung für das Tab-Page Label für 'Workflow - User - Dashboard Einstellungen - Vertragsdaten' ein."),
      DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property tab_Workflow_User_Dashboard_Agreement As String
    ''' <summary>
    ''' Workflow_User -> Dashboard -> Einstellungen
    ''' </summary>
    <Category("Workflow_User"),
     Description("Hier geben Sie die Beschriftung für das Tab-Page Label für 'Workflow - User - Dashboard Einstellungen - Sonstige' ein."),
      DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property tab_Workflow_User_Dashboard_Other As String
    ''' <summary>
    ''' Workflow_User -> Dashboard -> Einstellungen
    ''' </summary>
    <Category("Workflow_User"),
     Description("Hier geben Sie die Beschriftung für das Tab-Page Label für 'Workflow - User - Dashboard Einstellungen - Sonstige 2' ein."),
      DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property tab_Workflow_User_Dashboard_Other2 As String
    ''' <summary>
    ''' Workflow_User -> Dashboard -> Einstellungen
    ''' </summary>
    <Category("Workflow_User"),
     Description("Hier geben Sie die Beschriftung für das Tab-Page Label für 'Workflow - User - Dashboard Einstellungen - Sonstige 3' ein."),
      DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property tab_Workflow_User_Dashboard_Other3 As String
    ''' <summary>
    ''' Workflow_User -> Dashboard -> Einstellungen
    ''' </summary>
    <Category("Workflow_User"),
     Description("Hier geben Sie die Beschriftung für das Tab-Page Label für 'Workflow - User - Dashboard Einstellungen - Sonstige 4' ein."),
      DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property tab_Workflow_User_Dashboard_Other4 As String
    ''' <summary>
    ''' Workflow_User -> Dashboard -> Einstellungen
    ''' </summary>
    <Category("Workflow_User"),
     Description("Hier geben Sie die Beschriftung für das Tab-Page Label für 'Workflow - User - Dashboard Einstellungen - Ticketsystem' ein."),
      DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property tab_Workflow_User_Dashboard_Ticket As String
    ''' <summary>
    ''' Workflow_User -> Dashboard -> Einstellungen
    ''' </summary>
    <Category("Workflow_User"),
     Description("Hier geben Sie die Beschriftung für das Tab-Page Label für 'Workflow - User - Dashboard Einstellungen - Artikel-Preisänderung' ein."),
      DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property tab_Workflow_User_Dashboard_ArticlePriceEdit As String

    ''' <summary>
    ''' Workflow_User -> Dashboard -> Einstellungen
    ''' </summary>
    <Category("Workflow_User"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - User - Dashboard - Anzeige - Nachlauf (Tage)' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_User_Dashboard_Backlash As Text
    ''' <summary>
    ''' Workflow_User -> Dashboard -> Einstellungen
    ''' </summary>
    <Category("Workflow_User"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - User - Dashboard - Anzeige - Vorlauf (Tage)' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_User_Dashboard_Leader As Text
    ''' <summary>
    ''' Workflow_User -> Dashboard -> Einstellungen
    ''' </summary>
    <Category("Workflow_User"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - User - Dashboard - Ticket - Nachlauf der Anzeige für abgeschlossene Tickets' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_User_Dashboard_Ticket_ShowBacklash As Text
    ''' <summary>
    ''' Workflow_User -> Dashboard -> Einstellungen
    ''' </summary>
    <Category("Workflow_User"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - User - Dashboard - Warenzugänge in QS - Anzeige - Nachlauf' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_User_Dashboard_InwardGoodsMovementInQS_Backlash As Text
    ''' <summary>
    ''' Workflow_User -> Dashboard -> Einstellungen
    ''' </summary>
    <Category("Workflow_User"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - User - Dashboard - Fehlerhafte QS - Anzeige - Nachlauf' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_User_Dashboard_QSFailed_Backlash As Text
    ''' <summary>
    ''' Workflow_User -> Dashboard -> Einstellungen
    ''' </summary>
    <Category("Workflow_User"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - User - Dashboard - Artikelfertigung - Anzeige - Vorlauf offen' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_User_Dashboard_ArticleProduce_Foreshots As Text
    ''' <summary>
    ''' Workflow_User -> Dashboard -> Einstellungen
    ''' </summary>
    <Category("Workflow_User"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - User - Dashboard - Artikelfertigung - Anzeige - Nachlauf' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_User_Dashboard_ArticleProduce_Backlash As Text
    ''' <summary>
    ''' Workflow_User -> Dashboard -> Einstellungen
    ''' </summary>
    <Category("Workflow_User"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - User - Dashboard - Artikel-Preisänderung - Anzeige - Vorlauf fällige' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_User_Dashboard_ArticlePriceEdit_Foreshots As Text
    ''' <summary>
    ''' Workflow_User -> Dashboard -> Einstellungen
    ''' </summary>
    <Category("Workflow_User"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - User - Dashboard - Artikel-Preisänderung - Anzeige - Nachlauf durchlaufene' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_User_Dashboard_ArticlePriceEdit_Backlash As Text

    ''' <summary>
    ''' Workflow_User -> Dashboard
    ''' </summary>
    <Category("Workflow_User"),
    Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - User - Dashboard - Anzeige der letzten Vorgänge - Rechnungslauf - Anzeige - Warnung nach (Tagen)' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Workflow_User_Dashboard_LastProcess_WarningDays As Text


End Class
