' Supplies the English language set's overrides for the Dashboard and Login captions, messages and
' state names, each as an auto-implemented property replacing a same-named overridable member of
' LanguageOptions. No member holds logic: each property keeps whatever is assigned to it and
' returns Nothing until then, so the values come from whatever code fills the object. Category
' groups the entries under Dashboard and Login headings when an instance is shown in a property
' grid, and Description supplies the help text shown for the selected entry.
' DesignerSerializationVisibility appears only on some entries and controls how the designer
' serializer persists them.
Imports System.ComponentModel
Imports JalraTor.Language.LanguageOptions
Imports JalraTor.Language.LanguageHandlerEnumeration
Partial Public Class LanguageOptions_English
   Inherits LanguageOptions

#Region "Dashboard"
   ''' <summary>
   ''' The four Dashboard entries are plain String context-menu captions. Because each is
   ''' auto-implemented, the compiler supplies a hidden backing field, and reading a caption before
   ''' it is assigned yields Nothing.
   ''' </summary>
   <Category("Dashboard")>
   <Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Gehe zum Ticket' ein.")>
   <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overrides Property cmnu_Dashboard_GoToTicket As String

   ''' <summary>
   ''' The Description text, not the property name, is what a property-grid user sees as help for
   ''' this entry. Renaming the property does not change that text.
   ''' </summary>
   <Category("Dashboard")>
   <Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Ticket seperat aufrufen' ein.")>
   <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overrides Property cmnu_Dashboard_GoToTicketSeperate As String

   <Category("Dashboard")>
   <Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Ticket in Bearbeitung übernehmen' ein.")>
   <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overrides Property cmnu_Dashboard_TicketBeginToEdit As String

   ''' <summary>
   ''' This is the last Dashboard entry. Category is a plain string, so a misspelled heading would
   ''' silently form a separate group in the grid.
   ''' </summary>
   <Category("Dashboard")>
   <Description("Hier geben Sie die Beschriftung des Kontextmenüs für 'Dashboard - Als erledigt kennzeichen' ein.")>
   <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overrides Property cmnu_Dashboard_MarkAsDone As String

#End Region

#Region "Login"
   ''' <summary>
   ''' Button captions use TextType instead of String. With DesignerSerializationVisibility.Content,
   ''' the designer serializer writes out the members of the TextType object returned by the getter
   ''' rather than assigning a new object to the property.
   ''' </summary>
   <Category("Login")>
   <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Login - anmelden' ein.")>
   <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overrides Property btn_Login As TextType
   ''' <summary>
   ''' Each of the six button entries must keep the type TextType, because Overrides requires the
   ''' name and type to match the base declaration exactly. Changing either here alone stops the
   ''' class compiling.
   ''' </summary>
   <Category("Login")>
   <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Login - Updateprüfung' ein.")>
   <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overrides Property btn_Login_Update As TextType
   <Category("Login")>
   <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Login -  Lizenz hinzufügen' ein.")>
   <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overrides Property btn_Login_AddLicence As TextType
   <Category("Login")>
   <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Login - Versionsinfo' ein.")>
   <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overrides Property btn_Login_UpdateInfo As TextType
   ''' <summary>
   ''' The cancel-reconnect button follows the same TextType pattern as the other buttons.
   ''' </summary>
   <Category("Login")>
   <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Login - Login - Verbindungsaufbau abbrechen' ein.")>
   <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overrides Property btn_Login_CancelReconnect As TextType
   ''' <summary>
   ''' This is the last button entry. The label entries that follow switch to a different type.
   ''' </summary>
   <Category("Login")>
   <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Login - Server wechseln' ein.")>
   <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overrides Property btn_Login_ChangeServer As TextType

   ''' <summary>
   ''' From here, the labels, text fields and the checkbox use Text rather than TextType, and are
   ''' still serialized by content.
   ''' </summary>
   <Category("Login")>
   <Description("Hier geben Sie die Beschriftung des Labels für 'Login - Lizenz freischalten - Überschrift' ein.")>
   <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overrides Property lbl_Login_LicenceActivate_Headline As Text
   ''' <summary>
   ''' This headline and lbl_Login_ReconnectInfo and lbl_Login_CaptionReason further down are
   ''' separate properties, so each can carry its own text for the same failed-connection situation.
   ''' </summary>
   <Category("Login")>
   <Description("Hier geben Sie die Beschriftung des Labels für 'Login - Verbindung fehlgeschlagen - Überschrift' ein.")>
   <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overrides Property lbl_Login_Reconnect_Headline As Text
   <Category("Login")>
   <Description("Hier geben Sie die Beschriftung des Labels für 'Login - Update wird benötigt - Überschrift' ein.")>
   <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overrides Property lbl_Login_UpdateRequired_Headline As Text
   ''' <summary>
   ''' The single-user update headline is kept apart from the update-required headline above, so the
   ''' two cases can show different wording.
   ''' </summary>
   <Category("Login")>
   <Description("Hier geben Sie die Beschriftung des Labels für 'Login - Update verfügbar (Einzelplatz) - Überschrift' ein.")>
   <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overrides Property lbl_Login_UpdateAvailable_Headline As Text
   <Category("Login")>
   <Description("Hier geben Sie die Beschriftung des Labels für 'Login - Updateinfo - Überschrift' ein.")>
   <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overrides Property lbl_Login_UpdateInfo_Headline As Text
   ''' <summary>
   ''' The data-sync headline pairs with msg_Login_SingleUser_Error_DatabaseSync and
   ''' des_Login_SingleUserState_SyncDatabase below. Each is an independent property and nothing
   ''' here keeps them consistent.
   ''' </summary>
   <Category("Login")>
   <Description("Hier geben Sie die Beschriftung des Labels für 'Login - Datenabgleich - Überschrift' ein.")>
   <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overrides Property lbl_Login_SyncDatabase_Headline As Text

   ''' <summary>
   ''' Label captions for licence number and password. The txt_ entries for the same items follow
   ''' further down, so a label and its text field are distinct properties with their own values.
   ''' </summary>
   <Category("Login")>
   <Description("Hier geben Sie die Beschriftung des Labels für 'Login - Lizenz-Nummer' ein.")>
   <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overrides Property lbl_Login_LicenceNumber As Text
   <Category("Login")>
   <Description("Hier geben Sie die Beschriftung des Labels für 'Login - Passwort' ein.")>
   <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overrides Property lbl_Login_Password As Text

   ''' <summary>
   ''' The local-version and server-version labels form a pair. Their properties and descriptions do
   ''' not share wording, but both describe the same comparison.
   ''' </summary>
   <Category("Login")>
   <Description("Hier geben Sie die Beschriftung des Labels für 'Login - Lokale Version' ein.")>
   <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overrides Property lbl_Login_LocalVersion As Text
   <Category("Login")>
   <Description("Hier geben Sie die Beschriftung des Labels für 'Login - Neue Version' ein.")>
   <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overrides Property lbl_Login_ServerVersion As Text

   ''' <summary>
   ''' The licence, server and user labels are the three selection captions of the login form, all
   ''' of type Text.
   ''' </summary>
   <Category("Login")>
   <Description("Hier geben Sie die Beschriftung des Labels für 'Login - Mandant (Lizenz)' ein.")>
   <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overrides Property lbl_Login_Licence As Text
   <Category("Login")>
   <Description("Hier geben Sie die Beschriftung des Labels für 'Login - Server' ein.")>
   <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overrides Property lbl_Login_Server As Text
   <Category("Login")>
   <Description("Hier geben Sie die Beschriftung des Labels für 'Login - Benutzer' ein.")>
   <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overrides Property lbl_Login_Username As Text

   ''' <summary>
   ''' The three informational labels that follow are serialized by content like the other Text
   ''' entries.
   ''' </summary>
   <Category("Login")>
   <Description("Hier geben Sie die Beschriftung des Labels für 'Login - Lade letzte Einstellungen' ein.")>
   <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overrides Property lbl_Login_LoadingDefaultsInfo As Text
   <Category("Login")>
   <Description("Hier geben Sie die Beschriftung des Labels für 'Verbindung konnte nicht hergestellt werden' ein.")>
   <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overrides Property lbl_Login_ReconnectInfo As Text
   <Category("Login")>
   <Description("Hier geben Sie die Beschriftung des Labels für 'Grund für VerbindungsFehler' ein.")>
   <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overrides Property lbl_Login_CaptionReason As Text

   ''' <summary>
   ''' Text-field entries reuse the Text type of the labels. Their descriptions call them field
   ''' captions, distinct from the lbl_ captions of the same items.
   ''' </summary>
   <Category("Login")>
   <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Login - Lizenz-Nummer' ein.")>
   <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overrides Property txt_Login_LicenceNumber As Text
   <Category("Login")>
   <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Login - Passwort' ein.")>
   <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overrides Property txt_Login_Password As Text
   ''' <summary>
   ''' The IP and port fields are two separate entries, so the address and the port can carry
   ''' different text.
   ''' </summary>
   <Category("Login")>
   <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Login - IP' ein.")>
   <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overrides Property txt_Login_IP As Text
   <Category("Login")>
   <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Login - Port' ein.")>
   <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overrides Property txt_Login_Port As Text

   ''' <summary>
   ''' This is the only checkbox entry. It is still Text and serialized by content, and it is the
   ''' last entry with that attribute.
   ''' </summary>
   <Category("Login")>
   <Description("Hier geben Sie die Beschriftung der Checkbox für 'Login - Passwort speichern' ein.")>
   <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
   Public Overrides Property chk_Login_PasswordSave As Text

   ''' <summary>
   ''' The list-view item labels go back to plain String and carry no
   ''' DesignerSerializationVisibility attribute, so the default visibility applies and the value
   ''' itself is persisted.
   ''' </summary>
   <Category("Login")>
   <Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Login - Lizenz auf diesem PC freischalten' an.")>
   Public Overrides Property itm_Login_LicenceActivate As String
   <Category("Login")>
   <Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Login - Server hinzufügen' an.")>
   Public Overrides Property itm_Login_AddServer As String
   <Category("Login")>
   <Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Login - Server bearbeiten' an.")>
   Public Overrides Property itm_Login_EditServer As String
   ''' <summary>
   ''' This is the last of the four item labels, which cover activate licence and add, edit and
   ''' remove server.
   ''' </summary>
   <Category("Login")>
   <Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Login - Server entfernen' an.")>
   Public Overrides Property itm_Login_RemoveServer As String

   ''' <summary>
   ''' Message texts for the login flow are plain Strings with default serialization visibility,
   ''' like the item labels.
   ''' </summary>
   <Category("Login")>
   <Description("Hier geben Sie die Nachricht für 'Login - Eine neuere Client-Version wird vom Remote-Server benötigt' ein")>
   Public Overrides Property msg_Login_UpdateRequired As String
   <Category("Login")>
   <Description("Hier geben Sie die Nachricht für 'Login - Eine neuere Client-Version ist auf dem Remote-Server verfügbar' ein")>
   Public Overrides Property msg_Login_UpdateAvailable As String
   <Category("Login")>
   <Description("Hier geben Sie die Nachricht für 'Login - Serverstatus kann nicht ermittelt werden' ein")>
   Public Overrides Property msg_Login_ServerStateUnknown As String
   <Category("Login")>
   <Description("Hier geben Sie die Nachricht für 'Login - Server nicht verfügbar' ein")>
   Public Overrides Property msg_Login_ServerNotAvailable As String
   <Category("Login")>
   <Description("Hier geben Sie die Nachricht für 'Login - Ungültige Lizenzdatei' ein")>
   Public Overrides Property msg_Login_LicenceFileNotValid As String
   ''' <summary>
   ''' The SingleUser messages split the update case into update required and no update required. A
   ''' caller needs both to report either result.
   ''' </summary>
   <Category("Login")>
   <Description("Hier geben Sie die Nachricht für 'Login - Eine neuere Version ist verfügbar' ein")>
   Public Overrides Property msg_Login_SingleUser_UpdateRequired As String
   <Category("Login")>
   <Description("Hier geben Sie die Nachricht für 'Login - Das Programm befindet sich auf dem aktuellen Stand' ein")>
   Public Overrides Property msg_Login_SingleUser_NoUpdateRequired As String
   <Category("Login")>
   <Description("Hier geben Sie die Nachricht für 'Login - Die Lizenz wurde erfolgreich angelegt' ein")>
   Public Overrides Property msg_Login_SingleUser_LicenseCreateSuccessful As String
   ''' <summary>
   ''' The error messages name separate failures for creating the database, creating procedures and
   ''' syncing data, so each failing step can show its own text.
   ''' </summary>
   <Category("Login")>
   <Description("Hier geben Sie die Nachricht für 'Login - Fehler beim Anlegen der Datenbank' ein")>
   Public Overrides Property msg_Login_SingleUser_Error_CreateDatabase As String
   <Category("Login")>
   <Description("Hier geben Sie die Nachricht für 'Login - Fehler beim Anlegen der Prozeduren' ein")>
   Public Overrides Property msg_Login_SingleUser_Error_CreateProcedures As String
   <Category("Login")>
   <Description("Hier geben Sie die Nachricht für 'Login - Fehler beim Datenabgleich' ein")>
   Public Overrides Property msg_Login_SingleUser_Error_DatabaseSync As String

   ''' <summary>
   ''' des_ entries hold single designations rather than captions or messages. They share the Login
   ''' category, so they sit with the other login entries in the grid.
   ''' </summary>
   <Category("Login")>
   <Description("Hier geben Sie die Bezeichnung für 'Login - Sonst. Dateien untersch.' an.")>
   Public Overrides Property des_Login_AdditionalFilesNotEqual As String

   <Category("Login")>
   <Description("Hier geben Sie die Bezeichnung für 'Login - Benutzer Administrator' an.")>
   Public Overrides Property des_Login_UserNameAdmin As String

   ''' <summary>
   ''' The state designations start here. This one stands alone, and the rest carry the
   ''' SingleUserState prefix.
   ''' </summary>
   <Category("Login")>
   <Description("Hier geben Sie die Zustandbezeichnung 'Login - Bestimme Lizenzen' an.")>
   Public Overrides Property des_Login_State_GetLicenseList As String

   ''' <summary>
   ''' The SingleUserState entries name steps of the single-user setup. Their order here is only
   ''' declaration order and says nothing about the order in which the steps run.
   ''' </summary>
   <Category("Login")>
   <Description("Hier geben Sie die Zustandbezeichnung 'Login - StrukturDatenbank anlegen' an.")>
   Public Overrides Property des_Login_SingleUserState_CreateStructDb As String

   <Category("Login")>
   <Description("Hier geben Sie die Zustandbezeichnung 'Login - StrukturDatenbank anlegen' an.")>
   Public Overrides Property des_Login_SingleUserState_UpdateProtocolDb As String

   <Category("Login")>
   <Description("Hier geben Sie die Zustandbezeichnung 'Login - Lizenz prüfen' an.")>
   Public Overrides Property des_Login_SingleUserState_CheckLicense As String

   ''' <summary>
   ''' The three delete entries cover indices, procedures and triggers. Each is its own String.
   ''' </summary>
   <Category("Login")>
   <Description("Hier geben Sie die Zustandbezeichnung 'Login - Indizierungen löschen' an.")>
   Public Overrides Property des_Login_SingleUserState_DeleteIndices As String

   <Category("Login")>
   <Description("Hier geben Sie die Zustandbezeichnung 'Login - Prozeduren löschen' an.")>
   Public Overrides Property des_Login_SingleUserState_DeleteProcedures As String

   <Category("Login")>
   <Description("Hier geben Sie die Zustandbezeichnung 'Login - Trigger löschen' an.")>
   Public Overrides Property des_Login_SingleUserState_DeleteTriggers As String

   <Category("Login")>
   <Description("Hier geben Sie die Zustandbezeichnung 'Login - Datenbank reorganisieren' an.")>
   Public Overrides Property des_Login_SingleUserState_ShrinkDatabase As String

   ''' <summary>
   ''' The sync state sits beside the reorganise state, and both are plain Strings with default
   ''' serialization.
   ''' </summary>
   <Category("Login")>
   <Description("Hier geben Sie die Zustandbezeichnung 'Login - Datenbank abgleichen' an.")>
   Public Overrides Property des_Login_SingleUserState_SyncDatabase As String

   ''' <summary>
   ''' This is the final state entry and the last member of the class. Any new entry here must also
   ''' exist as an overridable member of LanguageOptions for Overrides to compile.
   ''' </summary>
   <Category("Login")>
   <Description("Hier geben Sie die Zustandbezeichnung 'Login - Prozeduren erzeugen' an.")>
   Public Overrides Property des_Login_SingleUserState_CreateProcedures As String

#End Region

End Class
