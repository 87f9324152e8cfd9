' Declares localizable user-interface strings for the main screen. They cover tooltips for ACD
' server availability, weekday abbreviations, logo captions, server- and license-state labels,
' connection-loss texts and progress texts for stock-trigger and cost-allocation runs. Each entry
' is an auto-implemented, Overridable String property with no logic of its own, so its value is
' whatever a caller assigns or a derived class returns, and Nothing until then. The Category and
' Description attributes from System.ComponentModel let designer tools such as a PropertyGrid
' group every entry under "Main" and show the German hint beside it. No property reads another, so
' there is no required order for setting them.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Dim"

#End Region

#Region "Konstrukt"

#End Region

#Region "Code"

#Region "Main"

    ''' <summary>
    ''' The two ACD tooltip texts are independent strings. Nothing here chooses between them, so the
    ''' code that checks availability decides which one is shown. A value left unset stays Nothing
    ''' rather than an empty string, and readers must allow for that.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Info für den Tooltip 'ACD Server verfügbar' an.")>
    Public Overridable Property Main_InfoACDAvailable As String

    ''' <summary>
    ''' The Category string has to match "Main" exactly on every entry for a PropertyGrid to place
    ''' them in one group. A differently spelled category would appear as a separate group, although
    ''' the property would still work at runtime.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Info für den Tooltip 'ACD Server nicht verfügbar' an.")>
    Public Overridable Property Main_InfoACDNotAvailable As String

    ''' <summary>
    ''' The weekday abbreviations are seven separate properties rather than an array. Nothing here
    ''' ties them to DayOfWeek numbering or limits their length, so code mapping a date to a short
    ''' name has to pick the matching property itself.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Kurzform für 'Montag' an.")>
    Public Overridable Property Main_AbbreviationWeekdayMonday As String

    <Category("Main")>
    <Description("Hier geben Sie die Kurzform für 'Dienstag' an.")>
    Public Overridable Property Main_AbbreviationWeekdayTuesday As String

    <Category("Main")>
    <Description("Hier geben Sie die Kurzform für 'Mittwoch' an.")>
    Public Overridable Property Main_AbbreviationWeekdayWednesday As String

    <Category("Main")>
    <Description("Hier geben Sie die Kurzform für 'Donnerstag' an.")>
    Public Overridable Property Main_AbbreviationWeekdayThursday As String

    <Category("Main")>
    <Description("Hier geben Sie die Kurzform für 'Freitag' an.")>
    Public Overridable Property Main_AbbreviationWeekdayFriday As String

    ''' <summary>
    ''' A Description attribute is metadata read by reflection in designers. Its text never becomes
    ''' the property value, so the Saturday abbreviation comes only from assignment or an override.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die KSazform für 'Samstag' an.")>
    Public Overridable Property Main_AbbreviationWeekdaySaturday As String

    <Category("Main")>
    <Description("Hier geben Sie die Kurzform für 'Sonntag' an.")>
    Public Overridable Property Main_AbbreviationWeekdaySunday As String

    ''' <summary>
    ''' These three captions label the server, license and version fields of the main logo area.
    ''' They hold only the caption words, and any server name, license data or version number shown
    ''' next to them has to come from elsewhere.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung im Hauptbildschirm 'Server' an.")>
    Public Overridable Property Main_CaptionMainLogo_Server As String

    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung im Hauptbildschirm 'Lizenz' an.")>
    Public Overridable Property Main_CaptionMainLogo_License As String

    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung im Hauptbildschirm 'Version' an.")>
    Public Overridable Property Main_CaptionMainLogo_Version As String

    ''' <summary>
    ''' Main_CaptionServerState is the heading text. The next nine properties, from Active through
    ''' Unknown, are the labels for individual server states.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für 'Server-Status' an.")>
    Public Overridable Property Main_CaptionServerState As String

    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für den Server-Status 'Active' an.")>
    Public Overridable Property Main_ServerState_Active As String

    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für den Server-Status 'Active (Tasks)' an.")>
    Public Overridable Property Main_ServerState_WorkTasks As String

    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für den Server-Status 'Reorganisieren' an.")>
    Public Overridable Property Main_ServerState_Shrink As String

    ''' <summary>
    ''' Each server-state label is a plain string with no link to an enumeration. Adding a new
    ''' server state therefore needs both a new property here and matching selection logic wherever
    ''' the labels are chosen.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für den Server-Status 'BootMode' an.")>
    Public Overridable Property Main_ServerState_BootMode As String

    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für den Server-Status 'NotActive' an.")>
    Public Overridable Property Main_ServerState_NotActive As String

    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für den Server-Status 'Shutdown' an.")>
    Public Overridable Property Main_ServerState_Shutdown As String

    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für den Server-Status 'Restart' an.")>
    Public Overridable Property Main_ServerState_Restart As String

    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für den Server-Status 'Abgesicherter Modus' an.")>
    Public Overridable Property Main_ServerState_SafeMode As String

    ''' <summary>
    ''' The Unknown label is a fallback only by convention. No code here maps a state to a label, so
    ''' whatever performs that mapping decides when this text appears.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für den Server-Status 'Unbekannt' an.")>
    Public Overridable Property Main_ServerState_Unknown As String

    ''' <summary>
    ''' Main_CaptionLicenseState is the heading. The properties that follow, from Active down to
    ''' MoreSync, are labels for individual license states, each stored and overridden on its own.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für 'License-Status' an.")>
    Public Overridable Property Main_CaptionLicenseState As String

    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für den License-Status 'Active' an.")>
    Public Overridable Property Main_LicenseState_Active As String

    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für den License-Status 'Backup' an.")>
    Public Overridable Property Main_LicenseState_Backup As String

    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für den License-Status 'Restore' an.")>
    Public Overridable Property Main_LicenseState_Restore As String

    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für den License-Status 'CheckIntegrity' an.")>
    Public Overridable Property Main_LicenseState_CheckIntegrity As String

    ''' <summary>
    ''' Main_LicenseState_Shrink and Main_ServerState_Shrink are separate properties. The same state
    ''' word can therefore read differently in the two lists, and setting one leaves the other
    ''' unchanged.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für den License-Status 'Shrink' an.")>
    Public Overridable Property Main_LicenseState_Shrink As String

    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für den License-Status 'Updating' an.")>
    Public Overridable Property Main_LicenseState_Updating As String

    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für den License-Status 'Removing' an.")>
    Public Overridable Property Main_LicenseState_Removing As String

    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für den License-Status 'Not Active' an.")>
    Public Overridable Property Main_LicenseState_NotActive As String

    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für den License-Status 'Datenabgleich' an.")>
    Public Overridable Property Main_LicenseState_DatabaseSync As String

    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für den License-Status 'Warte auf Datenabgleich' an.")>
    Public Overridable Property Main_LicenseState_WaitingForSync As String

    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für den License-Status 'Newsletter' an.")>
    Public Overridable Property Main_LicenseState_Newsletter As String

    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für den License-Status 'Artikel-Bestandsinfo Versand' an.")>
    Public Overridable Property Main_LicenseState_ArticleStockInfoSend As String

    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für den License-Status 'Artikel-EK-Preis Anpassung' an.")>
    Public Overridable Property Main_LicenseState_ArticleBasePriceChange As String

    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für den License-Status 'Ticket-System' an.")>
    Public Overridable Property Main_LicenseState_TicketSystem As String

    ''' <summary>
    ''' Property names are the lookup key for code and for designers, so they are used exactly as
    ''' spelled. Renaming one breaks every caller and every override that refers to it, even though
    ''' the displayed hint text would stay the same.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für den License-Status 'Vertragsverlängerung(ELTADEX)' an.")>
    Public Overridable Property Main_LicenseState_RefreashAgreements As String

    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für den License-Status '2-Fakt. Auth.' an.")>
    Public Overridable Property Main_LicenseState_TwoFactAuth As String

    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für den License-Status 'Automatischer E-Mail Versand' an.")>
    Public Overridable Property Main_LicenseState_AutoMailSend As String

    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für den License-Status 'Automatische Passworterneuerung' an.")>
    Public Overridable Property Main_LicenseState_AutoPasswortReset As String

    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für den License-Status 'Standort-Pflege' an.")>
    Public Overridable Property Main_LicenseState_ObjectSetEndDate As String

    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für den License-Status 'Automatischer Datentransfer' an.")>
    Public Overridable Property Main_LicenseState_Datatransfer As String

    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für den License-Status 'Postdaten-Import' an.")>
    Public Overridable Property Main_LicenseState_DatatransferZip As String

    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für den License-Status 'MORE-Termin Export' an.")>
    Public Overridable Property Main_LicenseState_DatatransferMore As String

    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für den License-Status 'Beleg Import' an.")>
    Public Overridable Property Main_LicenseState_ImportDocuments As String

    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für den License-Status 'Postdaten-Import' an.")>
    Public Overridable Property Main_LicenseState_EvrevoSync As String

    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für den License-Status 'Postdaten-Import' an.")>
    Public Overridable Property Main_LicenseState_AutoMailForDocument As String

    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für den License-Status 'Postdaten-Import' an.")>
    Public Overridable Property Main_LicenseState_AutoMailForEdiDocument As String

    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für den License-Status 'Postdaten-Import' an.")>
    Public Overridable Property Main_LicenseState_CalendarRepeatMeetingSeries As String

    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für den License-Status 'Kal. Sync.' an.")>
    Public Overridable Property Main_LicenseState_CalendarChangesFromCustomerDeliverInfo As String

    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für den License-Status 'Automatische Datenübertragung' an.")>
    Public Overridable Property Main_LicenseState_ReflexDataTransfer As String

    ''' <summary>
    ''' Unknown is declared between other license labels rather than last. Declaration order has no
    ''' effect here, because the properties are reached by name, and a PropertyGrid sorts them
    ''' alphabetically within the category by default.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für den License-Status 'Unbekannt' an.")>
    Public Overridable Property Main_LicenseState_Unknown As String

    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für den License-Status 'MORE-Protokoll Versand' an.")>
    Public Overridable Property Main_LicenseState_MoreSendProtocoll As String

    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für den License-Status 'MORE-Protokoll Versand' an.")>
    Public Overridable Property Main_LicenseState_MoreProtocolSendToDeliveryman As String

    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für den License-Status 'MORE-Abgleich' an.")>
    Public Overridable Property Main_LicenseState_MoreSync As String

    ''' <summary>
    ''' The property only stores the text and does no formatting. If the displayed message is to
    ''' contain a number of seconds, the code that reads this string has to insert it, for example
    ''' with String.Format, if the text contains a placeholder.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für 'Nächster Versuch in X Sekunden' an.")>
    Public Overridable Property Main_ConnLostState_NextTryInSeconds As String

    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für 'Verbindung wird hergestellt' an.")>
    Public Overridable Property Main_ConnLostState_TryingToConnect As String

    ''' <summary>
    ''' The connection-loss texts separate a missing TCP connection, an unavailable server and an
    ''' unavailable license into three distinct strings. A caller can therefore report which layer
    ''' failed instead of showing one generic message.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für 'Verbindung zum Server nicht verfügbar' an.")>
    Public Overridable Property Main_ConnLostState_TCPConnectionNotAvailable As String

    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für 'Server nicht verfügbar' an.")>
    Public Overridable Property Main_ConnLostState_ServerNotAvailable As String

    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für 'Lizenz nicht verfügbar' an.")>
    Public Overridable Property Main_ConnLostState_LicenceNotAvailable As String

    ''' <summary>
    ''' The stock-trigger texts come in pairs. Per their descriptions, the State properties are
    ''' short labels and the Msg properties are longer messages for the same outcome, so filling
    ''' StateDone does not fill MsgDone.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für 'Wird vorbereitet' an.")>
    Public Overridable Property Main_StockTrigger_StatePreparing As String

    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für 'Vorgang abgeschlossen' an.")>
    Public Overridable Property Main_StockTrigger_StateDone As String

    <Category("Main")>
    <Description("Hier geben Sie die Meldung für 'Vorgang abgeschlossen' an.")>
    Public Overridable Property Main_StockTrigger_MsgDone As String

    ''' <summary>
    ''' StateError and MsgError follow the same label-and-message split as the done pair. Both stay
    ''' Nothing until assigned, so any error display that reads them has to handle a missing value.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für 'Fehler' an.")>
    Public Overridable Property Main_StockTrigger_StateError As String

    <Category("Main")>
    <Description("Hier geben Sie die Meldung für 'Fehler' an.")>
    Public Overridable Property Main_StockTrigger_MsgError As String

    ''' <summary>
    ''' The cost-allocation texts repeat the stock-trigger wording in their own properties. This
    ''' lets the two operations show different text for the same phase. This block declares only a
    ''' preparing label and a done label.
    ''' </summary>
    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für 'Wird vorbereitet' an.")>
    Public Overridable Property Main_SetCostAllocation_StatePreparing As String

    <Category("Main")>
    <Description("Hier geben Sie die Bezeichnung für 'Vorgang abgeschlossen' an.")>
    Public Overridable Property Main_SetCostAllocation_StateDone As String

#End Region

#End Region

End Class
