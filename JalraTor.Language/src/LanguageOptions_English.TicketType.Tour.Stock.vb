Option Explicit On
Option Infer Off
Option Strict On

Imports JalraTor.Help
Imports System.Xml.Serialization
Imports System.ComponentModel
Imports System.ComponentModel.Design

Partial Public Class LanguageOptions_English
    Inherits LanguageOptions

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Selektion - Bereits Vorhanden' ein.
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <Category("Selection")>
    <Description("Hier geben Sie die Nachricht für 'Selektion - Bereits Vorhanden' ein." & vbCrLf & "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Selection_DoubleRecord As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Lager' ein.
    ''' </summary>
    <Category("Stock")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Lager' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_Stock As TextType

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Lager - Überschrift' ein.
    ''' </summary>
    <Category("Stock")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Lager - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Stock_Headline As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Lager - Überschrift der Auflistung' ein.
    ''' </summary>
    <Category("Stock")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Lager - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Stock_Headline_Register As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Lager - Überschrift der Auflistung' ein.
    ''' </summary>
    <Category("Stock")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Lager - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Stock_Headline_Search As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Lager - Überschrift der Auflistung' ein.
    ''' </summary>
    <Category("Stock")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Lager - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Stock_Headline_Selection As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Lager - Matchcode' ein.
    ''' </summary>
    <Category("Stock")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Lager - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Stock_Matchcode As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Lager - Matchcode' ein.
    ''' </summary>
    <Category("Stock")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Lager - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Stock_Matchcode As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View für 'Lager - Auflistung' ein.
    ''' </summary>
    <Category("Stock")>
    <Description("Hier geben Sie die Beschriftung des List-View für 'Lager - Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_Stock As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Lager - Matchcode' ein.
    ''' </summary>
    <Category("StockInfo")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Lager - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Stock_Matchcode As String


    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Lager - Löschen' ein.
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <Category("Stock")>
    <Description("Hier geben Sie die Nachricht für 'Lager - Löschen' ein." & vbCrLf & "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Stock_Delete As String

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Lager - Bereits Gelöscht' ein.
    ''' Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.
    ''' </summary>
    <Category("Stock")>
    <Description("Hier geben Sie die Nachricht für 'Lager - Bereits Gelöscht' ein." & vbCrLf & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Stock_Killed As String

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Lager - Bereits Vorhanden' ein.
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <Category("Stock")>
    <Description("Hier geben Sie die Nachricht für 'Lager - Bereits Vorhanden' ein." & vbCrLf & "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Stock_DoubleRecord As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Ticket-Art' ein.
    ''' </summary>
    <Category("TicketType")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Ticket-Art' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_TicketType As TextType

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Ticket-Art - Überschrift' ein.
    ''' </summary>
    <Category("TicketType")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Ticket-Art - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_TicketType_Headline As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Ticket-Art - Überschrift der Auflistung' ein.
    ''' </summary>
    <Category("TicketType")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Ticket-Art - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_TicketType_Headline_Register As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Ticket-Art - Überschrift der Auflistung' ein.
    ''' </summary>
    <Category("TicketType")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Ticket-Art - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_TicketType_Headline_Search As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Ticket-Art - Überschrift der Auflistung' ein.
    ''' </summary>
    <Category("TicketType")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Ticket-Art - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_TicketType_Headline_Selection As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Ticket-Art - Ticket - Abweichende Mailvorlagen - Überschrift' ein.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Ticket-Art - Ticket - Abweichende Mailvorlagen - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_TicketType_MailTemplate_Headline As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Ticket-Art - Matchcode' ein.
    ''' </summary>
    <Category("TicketType")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Ticket-Art - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_TicketType_Matchcode As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Ticket-Art - Priorität' ein.
    ''' </summary>
    <Category("TicketType")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Ticket-Art - Priorität' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_TicketType_Priority As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Ticket-Art - Reaktionszeit' ein.
    ''' </summary>
    <Category("TicketType")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Ticket-Art - Reaktionszeit' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_TicketType_ReactionPeriod As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Ticket-Art - Tage bis automatischer Schließung' ein.
    ''' </summary>
    <Category("TicketType")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Ticket-Art - Tage bis automatischer Schließung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_TicketType_DaysToAutoClose As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Ticket-Art - Matchcode' ein.
    ''' </summary>
    <Category("TicketType")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ticket-Art - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_TicketType_Matchcode As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Ticket-Art - Reaktionszeit' ein.
    ''' </summary>
    <Category("TicketType")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ticket-Art - Reaktionszeit' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_TicketType_ReactionPeriod As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Ticket-Art - Tage bis automatischer Schließung' ein.
    ''' </summary>
    <Category("TicketType")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ticket-Art - Tage bis automatischer Schließung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_TicketType_DaysToAutoClose As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View für 'Ticket-Art - Auflistung' ein.
    ''' </summary>
    <Category("TicketType")>
    <Description("Hier geben Sie die Beschriftung des List-View für 'Ticket-Art - Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_TicketType As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Ticket-Art - Matchcode' ein.
    ''' </summary>
    <Category("TicketType")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Ticket-Art - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_TicketType_Matchcode As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Ticket-Art - Priorität' ein.
    ''' </summary>
    <Category("TicketType")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Ticket-Art - Priorität' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_TicketType_Priority As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Ticket-Art - Reaktionszeit' ein.
    ''' </summary>
    <Category("TicketType")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Ticket-Art - Reaktionszeit' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_TicketType_ReactionPeriod As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Ticket-Art - Tage bis autom. Schließung des Tickets' ein.
    ''' </summary>
    <Category("TicketType")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Ticket-Art - Tage bis autom. Schließung des Tickets' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_TicketType_DaysToAutoClose As String

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Ticket-Art - Löschen' ein.
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <Category("TicketType")>
    <Description("Hier geben Sie die Nachricht für 'Ticket-Art - Löschen' ein." & vbCrLf & "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_TicketType_Delete As String

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Ticket-Art - Bereits Gelöscht' ein.
    ''' Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.
    ''' </summary>
    <Category("TicketType")>
    <Description("Hier geben Sie die Nachricht für 'Ticket-Art - Bereits Gelöscht' ein." & vbCrLf & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_TicketType_Killed As String

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Ticket-Art - Bereits Vorhanden' ein.
    ''' Platzhalter #return# - für Umbruch
    ''' </summary>
    <Category("TicketType")>
    <Description("Hier geben Sie die Nachricht für 'Ticket-Art - Bereits Vorhanden' ein." & vbCrLf & "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_TicketType_DoubleRecord As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Tour' ein.
    ''' </summary>
    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Tour' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_Tour As TextType

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Tour - Überschrift' ein.
    ''' </summary>
    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Tour - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Tour_Headline As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Tour - Überschrift der Auflistung' ein.
    ''' </summary>
    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Tour - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Tour_Headline_Register As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Tour - Überschrift der Auflistung' ein.
    ''' </summary>
    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Tour - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Tour_Headline_Search As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Tour - Überschrift der Auflistung' ein.
    ''' </summary>
    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Tour - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Tour_Headline_Selection As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Tour - Matchcode' ein.
    ''' </summary>
    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Tour - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Tour_Matchcode As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Tour - Nummer' ein.
    ''' </summary>
    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Tour - Nummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Tour_Number As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Tour - Zweck' ein.
    ''' </summary>
    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Tour - Zweck' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Tour_Function As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Tour - Abfahrt-Ort' ein.
    ''' </summary>
    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Tour - Abfahrt-Ort' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Tour_Departure As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Tour - Ziel-Ort' ein.
    ''' </summary>
    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Tour - Ziel-Ort' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Tour_Destination As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Tour - Information' ein.
    ''' </summary>
    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Tour - Information' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Tour_Info As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Tour - Dauer' ein.
    ''' </summary>
    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Tour - Dauer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Tour_Length As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Tour - Distanz' ein.
    ''' </summary>
    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Tour - Distanz' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Tour_Distance As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Tour - Matchcode' ein.
    ''' </summary>
    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Tour - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Tour_Matchcode As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Tour - Nummer' ein.
    ''' </summary>
    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Tour - Nummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Tour_Number As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Tour - Zweck' ein.
    ''' </summary>
    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Tour - Zweck' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Tour_Function As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Tour - Abfahrt-Ort' ein.
    ''' </summary>
    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Tour - Abfahrt-Ort' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Tour_Departure As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Tour - Ziel-Ort' ein.
    ''' </summary>
    <Category("Tour")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Tour - Ziel-Ort' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Tour_Destination As Text

End Class
