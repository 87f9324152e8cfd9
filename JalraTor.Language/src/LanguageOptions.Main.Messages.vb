Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Constructor"
#End Region

#Region "Definitions"
#End Region

#Region "delegates"
#End Region

#Region "Properties"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Suchoption - Objekt - Matchcode' ein.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Suchoption - Objekt - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Object_Matchcode As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Suchoption - Software-Benutzer - Matchcode' ein.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Suchoption - Software-Benutzer - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_SoftwareUser_Matchcode As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Suchoption - Sachbearbeiter für Wiedervorlage - Matchcode' ein.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Suchoption - Sachbearbeiter für Wiedervorlage - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_ReminderAdministrator_Matchcode As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Suchoption - Sachbearbeiter für Wiedervorlage - Kennung - Mitarbeiter' ein.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Suchoption - Sachbearbeiter für Wiedervorlage - Kennung - Mitarbeiter' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_ReminderAdministrator_isUser As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Suchoption - Sachbearbeiter für Wiedervorlage - Kennung - Vertreter' ein.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Suchoption - Sachbearbeiter für Wiedervorlage - Kennung - Vertreter' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_ReminderAdministrator_isAgent As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Suchoption - Kunde - Lieferant-Kundennummer' ein.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Suchoption - Kunde - Lieferant-Kundennummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_DistributorNumber As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Suchoption - Kunde - Kundennummer' ein.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Suchoption - Kunde - Kundennummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_Number As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Suchoption - Kunde - Debitornummer' ein.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Suchoption - Kunde - Debitornummer' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Main_Customer_DebitorNumber As String

    ''' <summary>
    ''' Backing store for ListViewHeadline_MainUserMatchCode_1Normal. It holds Nothing until the
    ''' setter runs, so code that reads the heading before any language text is assigned gets
    ''' Nothing, not an empty string. Because the field is Private, a derived class that
    ''' overrides the property cannot reach it and must go through MyBase to read or keep the
    ''' stored text.
    ''' </summary>
    Private ListViewHeadline_MainUserMatchCode_1Normal_Private As String

    ''' <summary>
    ''' Category and Description come from System.ComponentModel. The property grid lists this
    ''' entry under "Main" and shows the German description as its help text. Unlike the
    ''' auto-properties above, this property carries no DesignerSerializationVisibility
    ''' attribute, so the default designer serialization applies.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Mitarbeiter-Matchcode' an.")>
    Public Overridable Property ListViewHeadline_MainUserMatchCode_1Normal() As String
        Get
            ' Returns the stored text unchanged. That may be Nothing or an empty string, so
            ' callers that place it into a list view heading must accept either.
            Return ListViewHeadline_MainUserMatchCode_1Normal_Private
        End Get
        Set(ByVal Value As String)
            ' The setter does no validation, trimming or change notification. The last
            ' assigned value wins, and assigning the same text again changes nothing.
            ListViewHeadline_MainUserMatchCode_1Normal_Private = Value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Matchcode' ein.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Matchcode As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Matchcode' ein.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Main_Customer_Matchcode As Text

#Region "TableLayoutMain Objekt"


#End Region

#Region "Main CheckBoxen"

    ''' <summary>
    ''' Backing store for the marking check box caption. The same rules apply as for the list
    ''' view heading field: it is Nothing until assigned and cannot be reached from derived
    ''' classes.
    ''' </summary>
    Private CheckBox_MainMarking_1Normal_Private As String

    ''' <summary>
    ''' The property grid groups entries by the Category string alone. This check box caption
    ''' therefore appears under "Main" together with the list view and message texts.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Haupt-Stammsatz Markierung' an.")>
    Public Overridable Property CheckBox_MainMarking_1Normal() As String
        Get
            ' Returns Nothing if no caption was ever assigned. No default text is supplied
            ' here.
            Return CheckBox_MainMarking_1Normal_Private
        End Get
        Set(ByVal Value As String)
            ' Stored exactly as given. An empty string is kept as it is and is not replaced by
            ' a default.
            CheckBox_MainMarking_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' Separate from the caption field above, so the tool tip text and the check box caption
    ''' can differ. Setting one never changes the other.
    ''' </summary>
    Private CheckBox_MainMarking_3ToolTipNormal_Private As String

    ''' <summary>
    ''' Same "Main" category as the caption, so in the property grid the two check box texts are
    ''' told apart only by name and description.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Haupt-Stammsatz Markierung' an.")>
    Public Overridable Property CheckBox_MainMarking_3ToolTipNormal() As String
        Get
            ' Returns Nothing until a tool tip text has been assigned.
            Return CheckBox_MainMarking_3ToolTipNormal_Private
        End Get
        Set(ByVal Value As String)
            ' Kept unchanged with no length or content check. Line breaks or long text pass
            ' through to whatever displays the tool tip.
            CheckBox_MainMarking_3ToolTipNormal_Private = Value
        End Set
    End Property
#End Region

#Region "MessageBox"

    ''' <summary>
    ''' Backing store for the delete confirmation text. It is Nothing until a language text is
    ''' assigned.
    ''' </summary>
    Private MessageBox_MainDelete_Private As String

    ''' <summary>
    ''' A full property with its own field, unlike the other message texts in this region, but
    ''' it behaves the same way as an auto-property: plain read and write with no extra logic.
    ''' Being Overridable, a derived language class can replace both accessors, and the field
    ''' then holds only what MyBase stores.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Nachricht für das Löschen von HauptDaten ein.")>
    Public Overridable Property MessageBox_MainDelete() As String
        Get
            ' Returns the stored message as is, with no fallback text when nothing has been
            ' assigned.
            Return MessageBox_MainDelete_Private
        End Get
        Set(ByVal Value As String)
            ' No check for Nothing or an empty string. Whatever is assigned replaces the
            ' previous message completely.
            MessageBox_MainDelete_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Info - Support - Teamviewer nicht vorhanden' ein.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Nachricht für 'Info - Support - Teamviewer nicht vorhanden' ein.")>
    Public Overridable Property MessageBox_Info_Support_NoTeamviewerProg As String

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Info - Vorabspeicherung der Benutzer-Einstellungen wurde korrekt ausgeführt' ein.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Nachricht für 'Info - Vorabspeicherung der Benutzer-Einstellungen wurde korrekt ausgeführt' ein.")>
    Public Overridable Property msg_Info_ConstantSaveOk As String

#Region "BackupData"
    ''' <summary>
    ''' Hier geben Sie die Nachricht bei einem InstallationsFehler des SQL Native Client ein.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Nachricht bei einem InstallationsFehler des SQL Native Client ein.")>
    Public Overridable Property MessageBox_MainSQLNativeSetupError As String

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Datensicherung erfolgreich' ein.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Nachricht für 'Datensicherung erfolgreich' ein.")>
    Public Overridable Property MessageBox_BackupData_Success As String

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Datensicherung Fehlerhaft' ein.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Nachricht für 'Datensicherung Fehlerhaft' ein.")>
    Public Overridable Property MessageBox_BackupData_Error As String

#End Region

#Region "Restore"

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Datensicherung Fehlerhaft' ein.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Nachricht für 'Datensicherung Fehlerhaft' ein.")>
    Public Overridable Property MessageBox_RestoreData_NoRestorePrg As String

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Datensicherung wird eingespielt' ein.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Nachricht für 'Datensicherung wird eingespielt' ein.")>
    Public Overridable Property MessageBox_RestoreData_Warning As String
#End Region

#Region "ShrinkData"

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Reorganisation erfolgreich' ein.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Nachricht für 'Reorganisation erfolgreich' ein.")>
    Public Overridable Property MessageBox_ShrinkData_Success As String

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Reorganisation Fehlerhaft' ein.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Nachricht für 'Reorganisation Fehlerhaft' ein.")>
    Public Overridable Property MessageBox_ShrinkData_Error As String

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Lizenzaktualisierung erfolgreich' ein.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Nachricht für 'Lizenzaktualisierung erfolgreich' ein.")>
    Public Overridable Property MessageBox_LicenseUpdate_Success As String

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Lizenzaktualisierung Fehlerhaft' ein.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Nachricht für 'Lizenzaktualisierung Fehlerhaft' ein.")>
    Public Overridable Property MessageBox_LicenseUpdate_Error As String

    ''' <summary>
    ''' Hier geben Sie die Nachricht für einen Fehler beim Erstellen einer Lizenzdatei ein.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Nachricht für einen Fehler beim Erstellen einer Lizenzdatei ein.")>
    Public Overridable Property MessageBox_LicenseFileCreate_Error As String


#End Region

#Region "CheckSoftwareRelease"
    ''' <summary>
    ''' Hier geben Sie die Nachricht für die Benachrichtigung 'Version aktuell' ein.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Nachricht für die Benachrichtigung 'Version aktuell' ein.")>
    Public Overridable Property MessageBox_CurrentVersion_Ok As String

    ''' <summary>
    ''' Hier geben Sie die Nachricht für die Benachrichtigung 'Neue Version verfügbar - Update?' ein.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Nachricht für die Benachrichtigung 'Neue Version verfügbar - Update?' ein.")>
    Public Overridable Property MessageBox_CurrentVersion_OutOfDate As String

#End Region

#Region "NewVersionAvailable"
    ''' <summary>
    ''' Hier geben Sie die Nachricht für die Benachrichtigung 'Neue Version verfügbar' ein.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Nachricht für die Benachrichtigung 'Neue Version verfügbar' ein.")>
    Public Overridable Property MessageBox_NewVersionAvailable As String

#End Region

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Möchten Sie sich auch von der ACD abmelden?' ein.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Nachricht für 'Möchten Sie sich auch von der ACD abmelden?' ein.")>
    Public Overridable Property MessageBox_LogoutFromAcdOnPrgClose As String

    ''' <summary>
    ''' Hier geben Sie die Nachricht für 'Möchten Sie sich auch von der ACD abmelden?' ein.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Nachricht für 'Möchten Sie sich auch von der ACD abmelden?' ein.")>
    Public Overridable Property MessageBox_TimeRecordingWorkEndOnPrgClose As String

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung eines Context-Menüs für 'Artikel anzeigen' an.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Context-Menüs für 'Artikel anzeigen' an.")>
    Public Overridable Property ContextMenu_Main_ShowArticle As String

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung eines Context-Menüs für 'Kunde anzeigen' an.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Context-Menüs für 'Kunde anzeigen' an.")>
    Public Overridable Property ContextMenu_Main_ShowCustomer As String

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung eines Context-Menüs für 'Vertreter anzeigen' an.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Context-Menüs für 'Vertreter anzeigen' an.")>
    Public Overridable Property ContextMenu_Main_ShowAgent As String

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung eines Context-Menüs für 'Objekt anzeigen' an.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Context-Menüs für 'Objekt anzeigen' an.")>
    Public Overridable Property ContextMenu_Main_ShowObject As String

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung eines Context-Menüs für 'Objekt einem neuen Kunde zuweisen' an.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Context-Menüs für 'Objekt einem neuen Kunde zuweisen' an.")>
    Public Overridable Property ContextMenu_Main_NewObjectToCustomer As String


    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung eines Context-Menüs für 'Beleg anzeigen' an.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Context-Menüs für 'Beleg anzeigen' an.")>
    Public Overridable Property ContextMenu_Main_ShowDocument As String

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung eines Context-Menüs für 'Ereignis anzeigen' an.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die ToolTip Beschriftung eines Context-Menüs für 'Ereignis anzeigen' an.")>
    Public Overridable Property ContextMenu_Main_ShowEvent As String

#Region "StatusLeiste"

    ''' <summary>
    ''' Hier geben Sie die Kurzbezeichnung in der Statusleiste für das VoIP-Server Status-Feld an.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Kurzbezeichnung in der Statusleiste für das VoIP-Server Status-Feld an.")>
    Public Overridable Property Main_CaptionShortInfoVoIPState As String

    ''' <summary>
    ''' Hier geben Sie die Kurzbezeichnung in der Statusleiste für das ACD-Server Status-Feld an.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Kurzbezeichnung in der Statusleiste für das ACD-Server Status-Feld an.")>
    Public Overridable Property Main_CaptionShortInfoAcdState As String

    ''' <summary>
    ''' Hier geben Sie die Kurzbezeichnung in der Statusleiste für das Cti-Server Status-Feld an.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Kurzbezeichnung in der Statusleiste für das Cti-Server Status-Feld an.")>
    Public Overridable Property Main_CaptionShortInfoCtiState As String


    ''' <summary>
    ''' Hier geben Sie die Kurzbezeichnung in der Statusleiste für das Lizenz Status-Feld an.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Kurzbezeichnung in der Statusleiste für das Lizenz Status-Feld an.")>
    Public Overridable Property Main_CaptionShortInfoLicenceState As String

    ''' <summary>
    ''' Hier geben Sie die Kurzbezeichnung in der Statusleiste für das Server-Server Status-Feld an.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Kurzbezeichnung in der Statusleiste für das Server-Server Status-Feld an.")>
    Public Overridable Property Main_CaptionShortInfoServerState As String

    ''' <summary>
    ''' Hier geben Sie die Kurzbezeichnung in der Statusleiste für das Server-Server Status-Feld an.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Kurzbezeichnung in der Statusleiste für das Server-Server Status-Feld an.")>
    Public Overridable Property Main_CaptionRemoteShutDown As String

    ''' <summary>
    ''' Hier geben Sie die Kurzbezeichnung in der Statusleiste für das Server-Server Status-Feld an.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Kurzbezeichnung in der Statusleiste für das Server-Server Status-Feld an.")>
    Public Overridable Property Main_CaptionRemoteRestore As String

    ''' <summary>
    ''' Hier geben Sie die Kurzbezeichnung in der Statusleiste für das Server-Server Status-Feld an.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Kurzbezeichnung in der Statusleiste für das Server-Server Status-Feld an.")>
    Public Overridable Property Main_CaptionRemoteByUser As String

#End Region

#Region "FileBoxFilter"

    ''' <summary>
    ''' Hier geben Sie die Bezeichnung für Datenbanksicherungen in den Dialogboxen an.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für Datenbanksicherungen in den Dialogboxen an.")>
    Public Overridable Property FileBoxFilterCaption_Backup As String

    ''' <summary>
    ''' Hier geben Sie die Bezeichnung für Lizenzdateien in den Dialogboxen an.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für Lizenzdateien in den Dialogboxen an.")>
    Public Overridable Property FileBoxFilterCaption_License As String

#End Region

    ''' <summary>
    ''' Hier geben Sie die Bezeichnung für den Ballontext 'neuer eingehender Anruf' an.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für den Ballontext 'neuer eingehender Anruf' an.")>
    Public Overridable Property Main_CallNotificationInbound As String

    ''' <summary>
    ''' Hier geben Sie die Bezeichnung für den Ballontext 'neuer ausgehender Anruf' an.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für den Ballontext 'neuer ausgehender Anruf' an.")>
    Public Overridable Property Main_CallNotificationOutbound As String

    ''' <summary>
    ''' Hier geben Sie die Bezeichnung für den Ballontext 'neuer sonstiger Anruf' an.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für den Ballontext 'neuer sonstiger Anruf' an.")>
    Public Overridable Property Main_CallNotificationUnknown As String


    ''' <summary>
    ''' Hier geben Sie die Bezeichnung für den Ballontext 'Gesperrt' an.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für den Ballontext 'Gesperrt' an.")>
    Public Overridable Property Main_CallNotificationLockedInfo As String

    ''' <summary>
    ''' Hier geben Sie die Bezeichnung für den Ballontext 'VoIP Server nicht mehr verfügbar' an.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für den Ballontext 'VoIP Server nicht mehr verfügbar' an.")>
    Public Overridable Property Main_CaptionVoIPWarningNotification As String

    ''' <summary>
    ''' Hier geben Sie die Info für den Ballontext 'VoIP Server nicht mehr verfügbar' an.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Info für den Ballontext 'VoIP Server nicht mehr verfügbar' an.")>
    Public Overridable Property Main_InfoVoIPWarningNotification As String


    ''' <summary>
    ''' Hier geben Sie die Bezeichnung für den Ballontext 'ACD Server nicht mehr verfügbar' an.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für den Ballontext 'ACD Server nicht mehr verfügbar' an.")>
    Public Overridable Property Main_CaptionACDWarningNotification As String

    ''' <summary>
    ''' Hier geben Sie die Info für den Ballontext 'ACD Server nicht mehr verfügbar' an.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Info für den Ballontext 'ACD Server nicht mehr verfügbar' an.")>
    Public Overridable Property Main_InfoACDWarningNotification As String

    ''' <summary>
    ''' Hier geben Sie die Bezeichnung für den Ballontext 'CTI Server nicht mehr verfügbar' an.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für den Ballontext 'CTI Server nicht mehr verfügbar' an.")>
    Public Overridable Property Main_CaptionCTIWarningNotification As String

    ''' <summary>
    ''' Hier geben Sie die Info für den Ballontext 'CTI Server nicht mehr verfügbar' an.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Info für den Ballontext 'CTI Server nicht mehr verfügbar' an.")>
    Public Overridable Property Main_InfoCTIWarningNotification As String

    ''' <summary>
    ''' Hier geben Sie die Info für den Tooltip 'CTI Server verfügbar' an.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Info für den Tooltip 'CTI Server verfügbar' an.")>
    Public Overridable Property Main_InfoCTIAvailable As String

    ''' <summary>
    ''' Hier geben Sie die Info für den Tooltip 'CTI Server nicht verfügbar' an.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Info für den Tooltip 'CTI Server nicht verfügbar' an.")>
    Public Overridable Property Main_InfoCTINotAvailable As String

    ''' <summary>
    ''' Hier geben Sie die Info für den Tooltip 'VoIP Server verfügbar' an.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Info für den Tooltip 'VoIP Server verfügbar' an.")>
    Public Overridable Property Main_InfoVoIPAvailable As String

    ''' <summary>
    ''' Hier geben Sie die Info für den Tooltip 'VoIP Server nicht verfügbar' an.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Info für den Tooltip 'VoIP Server nicht verfügbar' an.")>
    Public Overridable Property Main_InfoVoIPNotAvailable As String

#End Region

#End Region


End Class
