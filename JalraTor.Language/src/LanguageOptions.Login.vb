Imports System.ComponentModel

Partial Public Class LanguageOptions
  Implements iLanguage_KanBan

#Region "Login"
  ''' <summary>
  ''' Every entry is Overridable, so a derived language class can replace one wording and inherit
  ''' the rest. All entries are auto-properties without initializers, so each holds Nothing until it
  ''' is assigned, and readers must cope with an unset value. The Category attribute groups the
  ''' entries under "Login" in a property grid. The Description appears in the grid's help pane and
  ''' is meant for the person editing the wording, not for the end user.
  ''' </summary>
  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Beschriftung des Labels für 'Login - Mandant (Lizenz)' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Login_Licence As Text

  ''' <summary>
  ''' Content visibility makes the designer serializer write out the members of the Text object
  ''' rather than assign a new object to this property. Only the Text-typed entries carry it; the
  ''' String entries further down are serialized as single values.
  ''' </summary>
  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Beschriftung des Labels für 'Login - Server' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Login_Server As Text
  ''' <summary>
  ''' None of these properties has an Implements clause, so under VB rules none of them is itself a
  ''' member of iLanguage_KanBan. Code that holds the object only through that interface cannot
  ''' reach them without a cast to LanguageOptions.
  ''' </summary>
  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Beschriftung des Labels für 'Login - Benutzer' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Login_Username As Text

  ''' <summary>
  ''' Reading a member of this entry while it is still Nothing throws a NullReferenceException. Code
  ''' that uses it must either assign every Text entry first or test for Nothing before going
  ''' through it.
  ''' </summary>
  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Beschriftung des Labels für 'Login - Lade letzte Einstellungen' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Login_LoadingDefaultsInfo As Text

  ''' <summary>
  ''' Category and Description take constant arguments, so the help-pane wording is fixed at compile
  ''' time. Changing it means editing this attribute and rebuilding, not assigning a value at run
  ''' time.
  ''' </summary>
  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Beschriftung des Labels für 'Verbindung konnte nicht hergestellt werden' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Login_ReconnectInfo As Text

  ''' <summary>
  ''' An override in a derived class must also be read-write and of type Text, because VB requires
  ''' an overriding property to match the base signature and its ReadOnly or WriteOnly modifiers.
  ''' </summary>
  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Beschriftung des Labels für 'Grund für VerbindungsFehler' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Login_CaptionReason As Text

  ''' <summary>
  ''' The text-field captions use the same Text type as the labels, so their content is also
  ''' serialized member by member.
  ''' </summary>
  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Login - Lizenz-Nummer' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Login_LicenceNumber As Text

  ''' <summary>
  ''' With alphabetical sorting inside the Login category, the groups appear by prefix regardless of
  ''' declaration order. For example, chk_ comes first, then des_, itm_, lbl_, msg_ and txt_, so
  ''' these txt_ entries end up last.
  ''' </summary>
  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Login - Passwort' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Login_Password As Text

  ''' <summary>
  ''' If a derived class overrides this with an auto-property of its own, every assignment through
  ''' any reference goes to the override's storage. The base storage then stays Nothing unless it is
  ''' set through MyBase.
  ''' </summary>
  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Login - IP' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Login_IP As Text

  ''' <summary>
  ''' Only the caption wording lives here. The type places no check on its content, so an empty
  ''' value or Nothing is accepted as it stands.
  ''' </summary>
  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Beschriftung des Textfeldes für 'Login - Port' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_Login_Port As Text

  ''' <summary>
  ''' The checkbox caption shares the Text type with the labels and fields. Only the chk_ prefix
  ''' marks it as belonging to a checkbox, and that prefix also decides its place in a sorted grid.
  ''' </summary>
  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Beschriftung der Checkbox für 'Login - Passwort speichern' ein."),
   DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
  Public Overridable Property chk_Login_PasswordSave As Text

  ''' <summary>
  ''' From here on the entries are plain strings without Content visibility. Each one is stored and
  ''' edited as one value, not as an object with its own members.
  ''' </summary>
  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Login - Lizenz auf diesem PC freischalten' an.")>
  Public Overridable Property itm_Login_LicenceActivate As String

  ''' <summary>
  ''' As a String, an unset entry compares equal to "" under the VB = operator. A test written as =
  ''' "" therefore treats Nothing and an empty string alike, whereas Is Nothing tells them apart.
  ''' </summary>
  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Login - Server hinzufügen' an.")>
  Public Overridable Property itm_Login_AddServer As String

  ''' <summary>
  ''' Strings cannot be changed in place. Giving this entry a different wording always replaces the
  ''' whole value by assignment, both in code and when it is edited in a grid.
  ''' </summary>
  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Login - Server bearbeiten' an.")>
  Public Overridable Property itm_Login_EditServer As String

  ''' <summary>
  ''' Reading a String entry that is still Nothing does not throw by itself, unlike member access on
  ''' a Text entry. Calling an instance member such as Length or Trim on it does throw, whereas Len
  ''' returns 0.
  ''' </summary>
  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Login - Server entfernen' an.")>
  Public Overridable Property itm_Login_RemoveServer As String

  ''' <summary>
  ''' In a categorized, alphabetically sorted property grid, an entry's place in the list comes from
  ''' its name, not from where it is declared. The shared name prefix therefore keeps related
  ''' entries together wherever a new one is added in this region.
  ''' </summary>
  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Nachricht für 'Login - Eine neuere Client-Version wird vom Remote-Server benötigt' ein")>
  Public Overridable Property msg_Login_UpdateRequired As String

  ''' <summary>
  ''' The remote-server messages for a required update and for an available update are separate
  ''' entries, so the two cases can be worded differently.
  ''' </summary>
  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Nachricht für 'Login - Eine neuere Client-Version ist auf dem Remote-Server verfügbar' ein")>
  Public Overridable Property msg_Login_UpdateAvailable As String

  ''' <summary>
  ''' A server state that cannot be determined and a server that is not available are separate
  ''' entries, so each case can carry its own message.
  ''' </summary>
  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Nachricht für 'Login - Serverstatus kann nicht ermittelt werden' ein")>
  Public Overridable Property msg_Login_ServerStateUnknown As String

  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Nachricht für 'Login - Server nicht verfügbar' ein")>
  Public Overridable Property msg_Login_ServerNotAvailable As String

  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Nachricht für 'Login - Ungültige Lizenzdatei' ein")>
  Public Overridable Property msg_Login_LicenceFileNotValid As String

  ''' <summary>
  ''' These SingleUser messages are separate from the remote-server update messages above. The
  ''' single-user path can word its update notices independently of the server one.
  ''' </summary>
  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Nachricht für 'Login - Eine neuere Version ist verfügbar' ein")>
  Public Overridable Property msg_Login_SingleUser_UpdateRequired As String

  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Nachricht für 'Login - Das Programm befindet sich auf dem aktuellen Stand' ein")>
  Public Overridable Property msg_Login_SingleUser_NoUpdateRequired As String

  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Nachricht für 'Login - Die Lizenz wurde erfolgreich angelegt' ein")>
  Public Overridable Property msg_Login_SingleUser_LicenseCreateSuccessful As String

  ''' <summary>
  ''' Database creation, procedure creation and data sync each have their own error message, so a
  ''' failure in any one of these steps can be reported with its own text.
  ''' </summary>
  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Nachricht für 'Login - Fehler beim Anlegen der Datenbank' ein")>
  Public Overridable Property msg_Login_SingleUser_Error_CreateDatabase As String

  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Nachricht für 'Login - Fehler beim Anlegen der Prozeduren' ein")>
  Public Overridable Property msg_Login_SingleUser_Error_CreateProcedures As String

  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Nachricht für 'Login - Fehler beim Datenabgleich' ein")>
  Public Overridable Property msg_Login_SingleUser_Error_DatabaseSync As String

  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Bezeichnung für 'Login - Sonst. Dateien untersch.' an.")>
  Public Overridable Property des_Login_AdditionalFilesNotEqual As String

  ''' <summary>
  ''' This is a display wording only. These declarations tie it to no account name or permission.
  ''' </summary>
  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Bezeichnung für 'Login - Benutzer Administrator' an.")>
  Public Overridable Property des_Login_UserNameAdmin As String

  ''' <summary>
  ''' In a sorted grid, every des_Login_SingleUserState_ entry appears before this one. After the
  ''' shared "des_Login_S", the next letters are "i" and "t", and "i" sorts first.
  ''' </summary>
  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Zustandbezeichnung 'Login - Bestimme Lizenzen' an.")>
  Public Overridable Property des_Login_State_GetLicenseList As String

  ''' <summary>
  ''' Each SingleUserState entry names one status. These declarations do not fix the order in which
  ''' the statuses are shown.
  ''' </summary>
  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Zustandbezeichnung 'Login - StrukturDatenbank anlegen' an.")>
  Public Overridable Property des_Login_SingleUserState_CreateStructDb As String

  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Zustandbezeichnung 'Login - StrukturDatenbank anlegen' an.")>
  Public Overridable Property des_Login_SingleUserState_UpdateProtocolDb As String

  ''' <summary>
  ''' The status wording for checking a licence is independent of msg_Login_LicenceFileNotValid. One
  ''' names a step and the other a message, and neither property reads the other.
  ''' </summary>
  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Zustandbezeichnung 'Login - Lizenz prüfen' an.")>
  Public Overridable Property des_Login_SingleUserState_CheckLicense As String

  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Zustandbezeichnung 'Login - Indizierungen löschen' an.")>
  Public Overridable Property des_Login_SingleUserState_DeleteIndices As String

  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Zustandbezeichnung 'Login - Prozeduren löschen' an.")>
  Public Overridable Property des_Login_SingleUserState_DeleteProcedures As String

  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Zustandbezeichnung 'Login - Trigger löschen' an.")>
  Public Overridable Property des_Login_SingleUserState_DeleteTriggers As String

  ''' <summary>
  ''' These declarations never read the Description texts at run time. Only a designer, or code that
  ''' queries the attributes (for example through TypeDescriptor), sees them.
  ''' </summary>
  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Zustandbezeichnung 'Login - Datenbank reorganisieren' an.")>
  Public Overridable Property des_Login_SingleUserState_ShrinkDatabase As String

  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Zustandbezeichnung 'Login - Datenbank abgleichen' an.")>
  Public Overridable Property des_Login_SingleUserState_SyncDatabase As String

  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Zustandbezeichnung 'Login - Prozeduren erzeugen' an.")>
  Public Overridable Property des_Login_SingleUserState_CreateProcedures As String

  ''' <summary>
  ''' The create entries mirror the delete entries above (Indices, Procedures and Triggers), so each
  ''' of these steps has both a delete wording and a create wording.
  ''' </summary>
  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Zustandbezeichnung 'Login - Trigger erzeugen' an.")>
  Public Overridable Property des_Login_SingleUserState_CreateTriggers As String

  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Zustandbezeichnung 'Login - Indizierungen erzeugen' an.")>
  Public Overridable Property des_Login_SingleUserState_CreateIndices As String

  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Zustandbezeichnung 'Login - Datenbankstruktur prüfen' an.")>
  Public Overridable Property des_Login_SingleUserState_CheckDatabase As String

  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Zustandbezeichnung 'Login - Abgleich abgeschlossen' an.")>
  Public Overridable Property des_Login_SingleUserState_StructSyncDone As String

  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Zustandbezeichnung 'Login - Snapshotmodell aktualisieren' an.")>
  Public Overridable Property des_Login_SingleUserState_SetSnapshotmodel As String

  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Zustandbezeichnung 'Login - Wiederherstellungsmodell setzen' an.")>
  Public Overridable Property des_Login_SingleUserState_SetRestoreMode As String

  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Zustandbezeichnung 'Login - Benötigte Dateien anlegen' an.")>
  Public Overridable Property des_Login_SingleUserState_CreateRequiredFiles As String

  ''' <summary>
  ''' The Description quotes a full sentence, but the property value is independent of it. What
  ''' users are shown is only what gets assigned to this entry.
  ''' </summary>
  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Bezeichnung für 'Login - Bitte haben Sie einen Augenblick Geduld, während eine Verbindung mit dem Server hergestellt wird.' an.")>
  Public Overridable Property des_Login_Reconnect_PleaseWait As String

  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Bezeichnung für 'Login - Starte Verbindunsaufbau' an.")>
  Public Overridable Property des_Login_Reconnect_StartConnect As String

  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Bezeichnung für 'Login - Verbinde mit Server' an.")>
  Public Overridable Property des_Login_Reconnect_ConnectCanceled As String

  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Bezeichnung für 'Login - Bitte haben Sie einen Augenblick Geduld, während die Software gestartet wird. Dieser Vorgang kann je nach System einige Zeit in Anspruch nehmen' an.")>
  Public Overridable Property des_Login_SingleUser_PleaseWait As String

  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Bezeichnung für 'Login - Bereite Programmstart vor' an.")>
  Public Overridable Property des_Login_SingleUser_StartConnect As String

  ''' <summary>
  ''' Three separate waiting texts exist: State_PleaseWait, Reconnect_PleaseWait and
  ''' SingleUser_PleaseWait. In a sorted grid the middle part of the name orders them as Reconnect_,
  ''' SingleUser_, State_, because "R" precedes "S" and "i" precedes "t".
  ''' </summary>
  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Bezeichnung für 'Login - Bitte warten' an.")>
  Public Overridable Property des_Login_State_PleaseWait As String

  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Bezeichnung für 'Login - Automatisch gefunden' an.")>
  Public Overridable Property des_Login_AutoDiscover As String

  ''' <summary>
  ''' Automatically found entries, manually entered entries and previous logins each have a separate
  ''' wording. Assigning one leaves the other two unchanged.
  ''' </summary>
  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Bezeichnung für 'Login - Manuell eingegeben' an.")>
  Public Overridable Property des_Login_ManualInput As String

  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Bezeichnung für 'Login - Vorherige Anmeldungen' an.")>
  Public Overridable Property des_Login_PreviousLogins As String

  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Bezeichnung für 'Login - Verbunden' an.")>
  Public Overridable Property des_Login_Reconnect_Successful As String

  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Bezeichnung für 'Login - Fehler beim Verbindungsaufbau' an.")>
  Public Overridable Property des_Login_Reconnect_KnownError As String

  ''' <summary>
  ''' KnownError, UnknownError and Exception are separate entries. The code that reads them decides
  ''' which wording appears for a given failure; these declarations make no such choice.
  ''' </summary>
  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Bezeichnung für 'Login - Unbekannter Fehler beim Verbindungsaufbau' an.")>
  Public Overridable Property des_Login_Reconnect_UnknownError As String

  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Bezeichnung für 'Login - Fehler beim Verbindungsaufbau' an.")>
  Public Overridable Property des_Login_Reconnect_Exception As String

  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Bezeichnung für 'Login - Der Server wird gerade gestartet.' an.")>
  Public Overridable Property des_Login_Reconnect_BootMode As String

  ''' <summary>
  ''' BootMode, NotAvailable, Reboot and SafeMode each have their own entry, and none of them falls
  ''' back to another. An unset one stays Nothing even when its neighbours are filled.
  ''' </summary>
  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Bezeichnung für Login - 'Der Server ist nicht aktiv oder es kann keine Netzwerkverbindung hergestellt werden.' an.")>
  Public Overridable Property des_Login_Reconnect_NotAvailable As String

  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Bezeichnung für Login - 'Der Server wird neu gestartet.' an.")>
  Public Overridable Property des_Login_Reconnect_Reboot As String

  <CategoryAttribute("Login"),
   Description("Hier geben Sie die Bezeichnung für 'Login - Der Server befindet sich im abgesicherten Modus.' an.")>
  Public Overridable Property des_Login_Reconnect_SafeMode As String
#End Region

End Class
