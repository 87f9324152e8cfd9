Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Sprachschlüssel (Language-KeyItems)"
    ''' <summary>
    ''' Beschriftung des Labels für 'Ticket-Art - Matchcode'
    ''' </summary>
    <System.ComponentModel.Category("TicketType")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ticket-Art - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_TicketType_Matchcode As Text
    ''' <summary>
    ''' Beschriftung des Labels für 'Ticket-Art - Priorität'
    ''' </summary>
    <System.ComponentModel.Category("TicketType")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ticket-Art - Priorität' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_TicketType_Priority As Text
    ''' <summary>
    ''' Beschriftung des Labels für 'Ticket-Art - Reaktionszeit'
    ''' </summary>
    <System.ComponentModel.Category("TicketType")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ticket-Art - Reaktionszeit' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_TicketType_ReactionPeriod As Text
    ''' <summary>
    ''' Beschriftung des Labels für 'Ticket-Art - Tage bis automatischer Schließung'
    ''' </summary>
    <System.ComponentModel.Category("TicketType")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ticket-Art - Tage bis automatischer Schließung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_TicketType_DaysToAutoClose As Text
    ''' <summary>
    ''' Beschriftung des Labels für 'Ticket-Art - Ticket ist eine Reklamation'
    ''' </summary>
    <System.ComponentModel.Category("TicketType")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ticket-Art - Ticket ist eine Reklamation' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_TicketType_Claim As Text
    ''' <summary>
    ''' Beschriftung des Labels für 'Ticket-Art - Ticket benötigt Upload (Bilder o.a.)'
    ''' </summary>
    <System.ComponentModel.Category("TicketType")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ticket-Art - Ticket benötigt Upload (Bilder o.a.)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_TicketType_UploadRequired As Text
    ''' <summary>
    ''' Beschriftung des Labels für 'Ticket-Art - Information'
    ''' </summary>
    <System.ComponentModel.Category("TicketType")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ticket-Art - Information' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_TicketType_Info As Text
    ''' <summary>
    ''' Beschriftung des Textfeldes für 'Ticket-Art - Matchcode'
    ''' </summary>
    <System.ComponentModel.Category("TicketType")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ticket-Art - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TicketType_Matchcode As Text
    ''' <summary>
    ''' Beschriftung des Textfeldes für 'Ticket-Art - Reaktionszeit'
    ''' </summary>
    <System.ComponentModel.Category("TicketType")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ticket-Art - Reaktionszeit' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TicketType_ReactionPeriod As Text
    ''' <summary>
    ''' Beschriftung des Textfeldes für 'Ticket-Art - Tage bis automatischer Schließung'
    ''' </summary>
    <System.ComponentModel.Category("TicketType")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ticket-Art - Tage bis automatischer Schließung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TicketType_DaysToAutoClose As Text
    ''' <summary>
    ''' Beschriftung des Textfeldes für 'Ticket-Art - Information'
    ''' </summary>
    <System.ComponentModel.Category("TicketType")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ticket-Art - Information' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_TicketType_Info As Text
    ''' <summary>
    ''' Beschriftung des List-View für 'Ticket-Art - Auflistung'
    ''' </summary>
    <System.ComponentModel.Category("TicketType")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'Ticket-Art - Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_TicketType As Text
    ''' <summary>
    ''' Beschriftung des List-View-Columns für 'Ticket-Art - Matchcode'
    ''' </summary>
    <System.ComponentModel.Category("TicketType")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Ticket-Art - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_TicketType_Matchcode As String
    ''' <summary>
    ''' Beschriftung des List-View-Columns für 'Ticket-Art - Priorität'
    ''' </summary>
    <System.ComponentModel.Category("TicketType")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Ticket-Art - Priorität' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_TicketType_Priority As String
    ''' <summary>
    ''' Beschriftung des List-View-Columns für 'Ticket-Art - Reaktionszeit'
    ''' </summary>
    <System.ComponentModel.Category("TicketType")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Ticket-Art - Reaktionszeit' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_TicketType_ReactionPeriod As String
    ''' <summary>
    ''' Beschriftung des List-View-Columns für 'Ticket-Art - Tage bis autom. Schließung des Tickets'
    ''' </summary>
    <System.ComponentModel.Category("TicketType")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Ticket-Art - Tage bis autom. Schließung des Tickets' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_TicketType_DaysToAutoClose As String
    ''' <summary>
    ''' Beschriftung des List-View-Columns für 'Ticket-Art - Reklamation-Ticket'
    ''' </summary>
    <System.ComponentModel.Category("TicketType")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Ticket-Art - Reklamation-Ticket' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_TicketType_Claim As String
    ''' <summary>
    ''' Beschriftung des List-View-Columns für 'Ticket-Art - Upload benötigt'
    ''' </summary>
    <System.ComponentModel.Category("TicketType")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Ticket-Art - Upload benötigt' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_TicketType_UploadRequired As String
    ''' <summary>
    ''' Nachricht für 'Ticket-Art - Löschen'
    ''' </summary>
    <System.ComponentModel.Category("TicketType")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Ticket-Art - Löschen' ein." + ControlChars.NewLine +
                    "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_TicketType_Delete As String
    ''' <summary>
    ''' Nachricht für 'Ticket-Art - Bereits Gelöscht'
    ''' </summary>
    <System.ComponentModel.Category("TicketType")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Ticket-Art - Bereits Gelöscht' ein." + ControlChars.NewLine +
                    "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_TicketType_Killed As String
    ''' <summary>
    ''' Nachricht für 'Ticket-Art - Bereits Vorhanden'
    ''' </summary>
    <System.ComponentModel.Category("TicketType")>
    <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Ticket-Art - Bereits Vorhanden' ein." + ControlChars.NewLine +
                    "Platzhalter #return# - für Umbruch")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_TicketType_DoubleRecord As String
    ''' <summary>
    ''' Beschriftung für die Schaltfläche 'Ticket - Zugehörigen Beleg anzeigen'
    ''' </summary>
    <System.ComponentModel.Category("Ticket")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Ticket - Zugehörigen Beleg anzeigen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Ticket_ShowDocument As TextType
    ''' <summary>
    ''' Beschriftung des Labels für 'Ticket - Überschrift'
    ''' </summary>
    <System.ComponentModel.Category("Ticket")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ticket - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Ticket_Headline As Text
    ''' <summary>
    ''' Beschriftung des Labels für 'Ticket - Überschrift der Auflistung'
    ''' </summary>
    <System.ComponentModel.Category("Ticket")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ticket - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Ticket_Headline_Register As Text
    ''' <summary>
    ''' Beschriftung des Labels für 'Ticket - Überschrift der Auflistung'
    ''' </summary>
    <System.ComponentModel.Category("Ticket")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ticket - Überschrift der Auflistung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Ticket_Headline_Search As Text
    ''' <summary>
    ''' Beschriftung des Labels für 'Ticket - Übergreifende Eingabe - Überschrift'
    ''' </summary>
    <System.ComponentModel.Category("Main")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ticket - Übergreifende Eingabe - Überschrift' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Ticket_Headline_Processing As Text
    ''' <summary>
    ''' Beschriftung des Labels für 'Ticket - Eröffnet (Startdatum und Zeit der Eröffnung)'
    ''' </summary>
    <System.ComponentModel.Category("Ticket")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ticket - Eröffnet (Startdatum und Zeit der Eröffnung)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Ticket_Opened As Text
    ''' <summary>
    ''' Beschriftung des Labels für 'Ticket - Titel'
    ''' </summary>
    <System.ComponentModel.Category("Ticket")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ticket - Titel' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Ticket_Title As Text
    ''' <summary>
    ''' Beschriftung des Labels für 'Ticket - gemeldet von (Ansprechpartner)'
    ''' </summary>
    <System.ComponentModel.Category("Ticket")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ticket - gemeldet von (Ansprechpartner)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Ticket_ReportedBy As Text
    ''' <summary>
    ''' Beschriftung des Labels für 'Ticket - Ticket-Art'
    ''' </summary>
    <System.ComponentModel.Category("Ticket")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ticket - Ticket-Art' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Ticket_TicketType As Text
    ''' <summary>
    ''' Beschriftung des Labels für 'Ticket - Status'
    ''' </summary>
    <System.ComponentModel.Category("Ticket")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ticket - Status' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Ticket_State As Text
    ''' <summary>
    ''' Beschriftung des Labels für 'Ticket - Bearbeiter'
    ''' </summary>
    <System.ComponentModel.Category("Ticket")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ticket - Bearbeiter' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Ticket_Admin As Text
    ''' <summary>
    ''' Beschriftung des Labels für 'Ticket - Ticket Reklamationsart'
    ''' </summary>
    <System.ComponentModel.Category("Ticket")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ticket - Ticket Reklamationsart' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Ticket_TypeInfo_Document As Text
    ''' <summary>
    ''' Beschriftung des Labels für 'Ticket - Ticket Reklamationsart'
    ''' </summary>
    <System.ComponentModel.Category("Ticket")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ticket - Ticket Reklamationsart' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Ticket_TypeInfo_DocumentPosition As Text
    ''' <summary>
    ''' Beschriftung des Labels für 'Ticket - Eröffnet-Datum'
    ''' </summary>
    <System.ComponentModel.Category("Ticket")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ticket - Eröffnet-Datum' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Ticket_OpenedDate As Text
    ''' <summary>
    ''' Beschriftung des Labels für 'Ticket - Eröffnet-Zeit)'
    ''' </summary>
    <System.ComponentModel.Category("Ticket")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Ticket - Eröffnet-Zeit)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Ticket_OpenedTime As Text
    ''' <summary>
    ''' Beschriftung des Textfeldes für 'Ticket - Titel'
    ''' </summary>
    <System.ComponentModel.Category("Ticket")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ticket - Titel' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Ticket_Title As Text
    ''' <summary>
    ''' Beschriftung des Textfeldes für 'Ticket - gemeldet von (Ansprechpartner)'
    ''' </summary>
    <System.ComponentModel.Category("Ticket")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ticket - gemeldet von (Ansprechpartner)' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Ticket_ReportedBy As Text
    ''' <summary>
    ''' Beschriftung des Textfeldes für 'Ticket - Ticket-Art'
    ''' </summary>
    <System.ComponentModel.Category("Ticket")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ticket - Ticket-Art' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Ticket_TicketType As Text
    ''' <summary>
    ''' Beschriftung des Textfeldes für 'Ticket - Interner Bearbeiter des Vorgangs'
    ''' </summary>
    <System.ComponentModel.Category("Ticket")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ticket - Interner Bearbeiter des Vorgangs' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Ticket_Admin As Text
    ''' <summary>
    ''' Beschriftung eines RadioButton für 'Ticket - Status - eröffnet'
    ''' </summary>
    <System.ComponentModel.Category("Ticket")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Ticket - Status - eröffnet' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Ticket_State_Opened As Text
    ''' <summary>
    ''' Beschriftung eines RadioButton für 'Ticket - Status - Intern wartet auf Info'
    ''' </summary>
    <System.ComponentModel.Category("Ticket")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Ticket - Status - Intern wartet auf Info' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Ticket_State_InternIsWaiting As Text
    ''' <summary>
    ''' Beschriftung eines RadioButton für 'Ticket - Status - in Bearbeitung'
    ''' </summary>
    <System.ComponentModel.Category("Ticket")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Ticket - Status - in Bearbeitung' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Ticket_State_InProcess As Text
    ''' <summary>
    ''' Beschriftung eines RadioButton für 'Ticket - Status - geschlossen'
    ''' </summary>
    <System.ComponentModel.Category("Ticket")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Ticket - Status - geschlossen' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Ticket_State_Closed As Text
    ''' <summary>
    ''' Beschriftung eines RadioButton für 'Ticket - Status - geschlossen - automatisch'
    ''' </summary>
    <System.ComponentModel.Category("Ticket")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Ticket - Status - geschlossen - automatisch' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Ticket_State_Closed_Automatic As Text
    ''' <summary>
    ''' Beschriftung des List-View-Columns für 'Ticket - Matchcode'
    ''' </summary>
    <System.ComponentModel.Category("Ticket")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Ticket - Matchcode' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Ticket_Matchcode As String
    ''' <summary>
    ''' Beschriftung des List-View-Columns für 'Ticket - Eröffnet am'
    ''' </summary>
    <System.ComponentModel.Category("Ticket")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Ticket - Eröffnet am' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Ticket_StartDate As String
    ''' <summary>
    ''' Beschriftung des List-View-Columns für 'Ticket - Partner / gemeldet von'
    ''' </summary>
    <System.ComponentModel.Category("Ticket")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Ticket - Partner / gemeldet von' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Ticket_ContactPerson As String
    ''' <summary>
    ''' Beschriftung des List-View-Columns für 'Ticket - Titel'
    ''' </summary>
    <System.ComponentModel.Category("Ticket")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Ticket - Titel' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Ticket_Title As String
    ''' <summary>
    ''' Beschriftung des List-View-Columns für 'Ticket - Bearbeiter'
    ''' </summary>
    <System.ComponentModel.Category("Ticket")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Ticket - Bearbeiter' ein.")>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Ticket_Admin As String
#End Region

End Class
