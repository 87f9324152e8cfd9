' Holds localized captions and messages as auto-implemented Overridable properties with no logic
' of their own, so a derived language class can override any entry, and each String stays Nothing
' until it is assigned. System.ComponentModel attributes give every entry a Category for grouping
' and a Description that a PropertyGrid-style editor shows as help text. The entries cover a
' progress dialog, a password prompt, a shop customer login, backup messages, a new-mail dialog
' and releasing the bonds of constants. Many control captions use the Text, TextType or Menu
' types. Where DesignerSerializationVisibility.Content is set, a designer serializer persists the
' object's contents rather than the reference.
Partial Public Class LanguageOptions
  Implements iLanguage_KanBan

#Region "Lng-Data Running - Processing - Documents"
  ' Hinzugefügt von Kanban 0001456: Fortschrittsdialog - Dialog in verschiedene Status teilen 14.02.2020
  <System.ComponentModel.Category("RunningProcessing_Documents")>
  <System.ComponentModel.Description("Hier geben Sie die Beschreibung für den Status 'Berechne' an.")>
  Public Overridable Property Other_RunningProcessing_ProgressState_Calculating As String

  ' Hinzugefügt von Kanban 0001456: Fortschrittsdialog - Dialog in verschiedene Status teilen 14.02.2020
  <System.ComponentModel.Category("RunningProcessing_Documents")>
  <System.ComponentModel.Description("Hier geben Sie die Beschreibung für den Status 'Übertrage' an.")>
  Public Overridable Property Other_RunningProcessing_ProgressState_InsertInList As String
#End Region

#Region "Lng-Data User Form Password Query"

  ' Hinzugefügt von Kanban 0001839: Diverse Datenobjekt - Prüfroutine beim Passwort abfragen 07.04.2020
  <System.ComponentModel.Category("PasswordQuery")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Passwort-Abfrage - Überschrift' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_PasswordQuery_Headline() As Text

  ' Hinzugefügt von Kanban 0001839: Diverse Datenobjekt - Prüfroutine beim Passwort abfragen 07.04.2020
  <System.ComponentModel.Category("PasswordQuery")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Passwort-Abfrage - Passwort' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_PasswordQuery_Password() As Text

  ''' <summary>
  ''' Caption for the password input box of the password query. It is typed as Text, like the
  ''' headline and label entries before it, so all three are handled the same way. Its Category
  ''' 'PasswordQuery' also holds the three article messages that follow, so a categorized grid lists
  ''' all six together. With Content serialization, a designer writes out the values inside the Text
  ''' object held here instead of replacing the object with a new instance.
  ''' </summary>
  <System.ComponentModel.Category("PasswordQuery")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Passwort-Abfrage - Passwort' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_PasswordQuery_Password() As Text

  ' Hinzugefügt von Kanban - 5013: Prüfung auf Sperrung von Preisen nach Kennzeichnung im Auftragskopf 28.02.2022
  <System.ComponentModel.Category("PasswordQuery")>
  <System.ComponentModel.Description("Hier geben Sie die Information für die 'Passwortabfrage eines gekennzeichneten Artikels' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property msgPasswordQuery_Article() As String

  ' Hinzugefügt von Kanban - 5013: Prüfung auf Sperrung von Preisen nach Kennzeichnung im Auftragskopf 28.02.2022
  <System.ComponentModel.Category("PasswordQuery")>
  <System.ComponentModel.Description("Hier geben Sie die Information für die 'Passwortabfrage eines gekennzeichneten Artikels - fehlgeschlagen' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property msgPasswordQuery_Article_Failed() As String

  ' Hinzugefügt von Kanban - 5013: Prüfung auf Sperrung von Preisen nach Kennzeichnung im Auftragskopf 28.02.2022
  <System.ComponentModel.Category("PasswordQuery")>
  <System.ComponentModel.Description("Hier geben Sie die Information für die 'Passwortabfrage eines gekennzeichneten Artikels - abgebrochen' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property msgPasswordQuery_Article_Cancel() As String

#End Region

#Region "Lng-Data Shop CustomerLogin"

  ' Hinzugefügt von Kanban - 4504: Überarbeitung der Startansicht der digitalen Lizenz 05.12.2021
  <System.ComponentModel.Category("Shop_CustomerLogin")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Shop - Kunden Login - Überschrift' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_Shop_CustomerLogin_Headline() As Text

  ' Hinzugefügt von Kanban - 4504: Überarbeitung der Startansicht der digitalen Lizenz 05.12.2021
  <System.ComponentModel.Category("Shop_CustomerLogin")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Shop - Kunden Login - Freigegeben - Ja' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property chk_Shop_CustomerLogin_ShopConnection_Yes() As Text

  ' Hinzugefügt von Kanban - 4504: Überarbeitung der Startansicht der digitalen Lizenz 05.12.2021
  <System.ComponentModel.Category("Shop_CustomerLogin")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Shop - Kunden Login - Freigegeben - Nein' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property chk_Shop_CustomerLogin_ShopConnection_No() As Text

  ' Hinzugefügt von Kanban - 4504: Überarbeitung der Startansicht der digitalen Lizenz 05.12.2021
  <System.ComponentModel.Category("Shop_CustomerLogin")>
  <System.ComponentModel.Description("Hier geben Sie die Beschreibung eines Forms für 'Shop - Kunden Login' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property frm_Shop_CustomerLogin() As String

#End Region

#Region "Lng-Data Shop_Start_Template"

  ' Hinzugefügt von Kanban - 4505: Anpassung des Hinweises für das Einlesen von Backups 05.12.2021
  <System.ComponentModel.Category("ShopStartTemplate")>
  <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box für das erfolgreiche Einspielen eines Backups ein.")>
  Public Overridable Property Message_SingleUserBackup_Successful As String

  ' Hinzugefügt von Kanban - 4505: Anpassung des Hinweises für das Einlesen von Backups 05.12.2021
  <System.ComponentModel.Category("ShopStartTemplate")>
  <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box für das Fehlerhafte Einspielen eines Backups ein.")>
  Public Overridable Property Message_SingleUserBackup_Error As String

  ' Hinzugefügt von Kanban - 4505: Anpassung des Hinweises für das Einlesen von Backups 05.12.2021
  <System.ComponentModel.Category("ShopStartTemplate")>
  <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box für das Fehlen von Parametern.")>
  Public Overridable Property Message_SingleUserBackup_InvalidParameter As String

  ' Hinzugefügt von Kanban - 4505: Anpassung des Hinweises für das Einlesen von Backups 05.12.2021
  <System.ComponentModel.Category("ShopStartTemplate")>
  <System.ComponentModel.Description("Hier geben Sie die Nachricht einer Message-Box für das Fehlen des Programms.")>
  Public Overridable Property Message_SingleUserBackup_NoFile As String

#End Region

#Region "Lng-Data Dialog - MailNew"

  ' Hinzugefügt von Kanban - 4934: Überarbeitung der Fehlermeldung für das Smtp-Client 11.10.2022
  <System.ComponentModel.Category("MailNew")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Neue E-Mail' an.")>
  Public Overridable Property LabelHeadline_MailNew() As Text

  ' Hinzugefügt von Kanban - 4934: Überarbeitung der Fehlermeldung für das Smtp-Client 11.10.2022
  <System.ComponentModel.Category("MailNew")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Neue E-Mail' an.")>
  Public Overridable Property LabelHeader_MailNew_SenderAddress() As Text

  ' Hinzugefügt von Kanban - 4934: Überarbeitung der Fehlermeldung für das Smtp-Client 11.10.2022
  <System.ComponentModel.Category("MailNew")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Neue E-Mail' an.")>
  Public Overridable Property LabelHeader_MailNew_Recipient() As Text

  ' Hinzugefügt von Kanban - 4934: Überarbeitung der Fehlermeldung für das Smtp-Client 11.10.2022
  <System.ComponentModel.Category("MailNew")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Neue E-Mail' an.")>
  Public Overridable Property LabelHeader_MailNew_Title() As Text

  ' Hinzugefügt von Kanban - 4934: Überarbeitung der Fehlermeldung für das Smtp-Client 11.10.2022
  <System.ComponentModel.Category("MailNew")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Neue E-Mail' an.")>
  Public Overridable Property LabelHeader_MailNew_Message() As Text

  ' Hinzugefügt von Kanban - 4934: Überarbeitung der Fehlermeldung für das Smtp-Client 11.10.2022
  <System.ComponentModel.Category("MailNew")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Neue E-Mail' an.")>
  Public Overridable Property LabelHeader_MailNew_Attachment() As Text

  ' Hinzugefügt von Kanban - 4934: Überarbeitung der Fehlermeldung für das Smtp-Client 11.10.2022
  <System.ComponentModel.Category("MailNew")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Neue E-Mail' an.")>
  Public Overridable Property LabelHeader_MailNew_Others() As Text

  ' Hinzugefügt von Kanban - 4934: Überarbeitung der Fehlermeldung für das Smtp-Client 11.10.2022
  <System.ComponentModel.Category("MailNew")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Neue E-Mail' an.")>
  Public Overridable Property LabelCaption_MailNew_Notification() As Text

  ' Hinzugefügt von Kanban - 4934: Überarbeitung der Fehlermeldung für das Smtp-Client 11.10.2022
  <System.ComponentModel.Category("MailNew")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Neue E-Mail' an.")>
  Public Overridable Property LabelCaption_MailNew_Priority() As Text

  ' Hinzugefügt von Kanban - 4934: Überarbeitung der Fehlermeldung für das Smtp-Client 11.10.2022
  <System.ComponentModel.Category("MailNew")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Nachrichten - Schließen' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property btn_MailNew_Send() As TextType

  ''' <summary>
  ''' Caption for the second button of the new-mail dialog, paired with btn_MailNew_Send. Like that
  ''' button it is typed as TextType, not as the Text used by the labels and check box around it.
  ''' Both buttons carry the same Description, so a property grid shows identical help text for
  ''' them, and only the property name tells them apart when editing. Content serialization applies
  ''' here as it does on the send button.
  ''' </summary>
  <System.ComponentModel.Category("MailNew")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Nachrichten - Schließen' ein.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property btn_MailNew_End() As TextType

  ' Hinzugefügt von Kanban - 4934: Überarbeitung der Fehlermeldung für das Smtp-Client 11.10.2022
  <System.ComponentModel.Category("MailNew")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Neue E-Mail' an.")>
  Public Overridable Property Checkbox_MailNew_IsHtml() As Text

  ' Hinzugefügt von Kanban - 4934: Überarbeitung der Fehlermeldung für das Smtp-Client 11.10.2022
  <System.ComponentModel.Category("MailNew")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Neue E-Mail' an.")>
  Public Overridable Property MailNew_Priority_Low() As String

  ' Hinzugefügt von Kanban - 4934: Überarbeitung der Fehlermeldung für das Smtp-Client 11.10.2022
  <System.ComponentModel.Category("MailNew")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das SmtpClient Popup-Menü 'Datei löschen' an.")>
  Public Overridable Property ContextMenu_MailNewFileDelete_1Normal() As String

  ' Hinzugefügt von Kanban - 4934: Überarbeitung der Fehlermeldung für das Smtp-Client 11.10.2022
  <System.ComponentModel.Category("MailNew")>
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für das SmtpClient Popup-Menü 'Datei löschen' an.")>
  Public Overridable Property ContextMenu_MailNewFileDelete_3ToolTipNormal() As String

  ' Hinzugefügt von Kanban - 4934: Überarbeitung der Fehlermeldung für das Smtp-Client 11.10.2022
  <System.ComponentModel.Category("MailNew")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das SmtpClient Popup-Menü 'Neue Datei' an.")>
  Public Overridable Property ContextMenu_MailNewFileNew_1Normal() As String

  ' Hinzugefügt von Kanban 4934: Überarbeitung der Fehlermeldung für das Smtp-Client 11.10.2022
  <System.ComponentModel.Category("MailNew")>
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für das SmtpClient Popup-Menü 'Neue Datei' an.")>
  Public Overridable Property ContextMenu_MailNewFileNew_3ToolTipNormal() As String

  ' Hinzugefügt von Kanban 4934: Überarbeitung der Fehlermeldung für das Smtp-Client 11.10.2022
  <System.ComponentModel.Category("MailNew")>
  <System.ComponentModel.Description("Hier geben Sie die Nachricht für einen Ereignis-speicherFehler im SmtpClient ein.")>
  Public Overridable Property Message_MailNew_SendFinished() As String

  ' Hinzugefügt von Kanban - 4934: Überarbeitung der Fehlermeldung für das Smtp-Client 11.10.2022
  <System.ComponentModel.Category("MailNew")>
  <System.ComponentModel.Description("Hier geben Sie die Nachricht für einen ÜbermittlungsFehler im SmtpClient ein.")>
  Public Overridable Property Message_MailNew_SendError() As String

  ' Hinzugefügt von Kanban - 4934: Überarbeitung der Fehlermeldung für das Smtp-Client 11.10.2022
  <System.ComponentModel.Category("MailNew")>
  <System.ComponentModel.Description("Hier geben Sie die Nachricht für einen Ereignis-speicherFehler im SmtpClient ein.")>
  Public Overridable Property Message_MailNew_SaveEventError() As String

#End Region

#Region "Lng-Data Dialog - ReleaseBond"

  ' Hinzugefügt von Kanban 4392: AddIn-Unterstützung für kaufmännischen Datenkopf 22.03.2022
  <System.ComponentModel.Category("ReleaseBond")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Datensatz - Bindungen lösen' an.")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property mnu_ReleaseBond_Start() As Menu

  ''' <summary>
  ''' Message for when the bonds of a constant cannot be released. Its Description lists only the
  ''' #return# placeholder for a line break, unlike the ShowBonds messages below, which also take a
  ''' record or count token. The Description is built with &amp; vbNewLine &amp;, which is allowed
  ''' in an attribute argument because vbNewLine is a constant, so the placeholder hint appears on
  ''' its own line in the help pane.
  ''' </summary>
  <System.ComponentModel.Category("ReleaseBond")>
  <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Konstanten - Bindungen lösen - nicht möglich' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_ReleaseBond_Constant_NoType() As String

  ''' <summary>
  ''' Opening text of the bond listing for a constant. Besides #return#, its Description names #ds#
  ''' for the data record. A translated value such as 'Bonds of #ds#:#return#' must keep both tokens
  ''' spelled exactly as listed, including the surrounding # signs. The per-table messages that
  ''' follow each add one count token, so this entry identifies the record rather than counting
  ''' links.
  ''' </summary>
  <System.ComponentModel.Category("ReleaseBond")>
  <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Konstanten - Bindungen lösen - Anzeige der Bindungen - Start' ein." & vbNewLine & "Platzhalter #return# - für Umbruch | #ds# für Datensatz")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_ReleaseBond_Constant_ShowBonds_Start() As String

  ''' <summary>
  ''' Listing line that reports links from the workflow program. Its Description offers
  ''' #WorkflowProgramRecords# for the number of links and #return# for a break. For example, the
  ''' value 'Workflow program: #WorkflowProgramRecords##return#' puts the count first and the break
  ''' after it, which per the Description moves the next listing line onto a new row. Each entry
  ''' below follows the same pattern with its own count token.
  ''' </summary>
  <System.ComponentModel.Category("ReleaseBond")>
  <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Konstanten - Bindungen lösen - Anzeige der Bindungen - Verbindungen zu Workflow-Programm' ein." & vbNewLine & "Platzhalter #return# - für Umbruch | #WorkflowProgramRecords# für Anzahl der Verknüpfungen in Workflow-Programm")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_ReleaseBond_Constant_ShowBonds_WorkflowProgramRecords() As String

  ''' <summary>
  ''' Counterpart for the workflow shop, with #WorkflowShopRecords# as its count token. The token
  ''' names differ from entry to entry, so a value copied from a neighbouring message must have its
  ''' token renamed. A #WorkflowProgramRecords# token left in this value is not among the
  ''' placeholders its Description lists.
  ''' </summary>
  <System.ComponentModel.Category("ReleaseBond")>
  <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Konstanten - Bindungen lösen - Anzeige der Bindungen - Verbindungen zu Workflow-Shop' ein." & vbNewLine & "Platzhalter #return# - für Umbruch | #WorkflowShopRecords# für Anzahl der Verknüpfungen in Workflow-Shop")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_ReleaseBond_Constant_ShowBonds_WorkflowShopRecords() As String

  ''' <summary>
  ''' Listing line for links from workflow employees, called Mitarbeiter in the German Description,
  ''' with #WorkflowUserRecords# as its count token. The property name says User where the
  ''' Description says Mitarbeiter, so a search for the German term finds the Description but not
  ''' the property name.
  ''' </summary>
  <System.ComponentModel.Category("ReleaseBond")>
  <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Konstanten - Bindungen lösen - Anzeige der Bindungen - Verbindungen zu Workflow-Mitarbeiter' ein." & vbNewLine & "Platzhalter #return# - für Umbruch | #WorkflowUserRecords# für Anzahl der Verknüpfungen in Workflow-Mitarbeiter")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_ReleaseBond_Constant_ShowBonds_WorkflowUserRecords() As String

  ''' <summary>
  ''' Listing line for links from workflow computers, with #WorkflowComputerRecords# as its count
  ''' token. Like every ShowBonds entry, it is a plain String auto-property with no initializer.
  ''' Until a value is assigned or the property is overridden, it is Nothing rather than an empty
  ''' string.
  ''' </summary>
  <System.ComponentModel.Category("ReleaseBond")>
  <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Konstanten - Bindungen lösen - Anzeige der Bindungen - Verbindungen zu Workflow-Computer' ein." & vbNewLine & "Platzhalter #return# - für Umbruch | #WorkflowComputerRecords# für Anzahl der Verknüpfungen in Workflow-Computer")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_ReleaseBond_Constant_ShowBonds_WorkflowComputerRecords() As String

  ''' <summary>
  ''' Listing line for links to other constants, using #ConstantRecords# for the count. Per its
  ''' Description, these are records of the same kind as the constant named by the start message, so
  ''' this count refers to constants and not to another table.
  ''' </summary>
  <System.ComponentModel.Category("ReleaseBond")>
  <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Konstanten - Bindungen lösen - Anzeige der Bindungen - Verbindungen zu Sonstige Konstanten' ein." & vbNewLine & "Platzhalter #return# - für Umbruch | #ConstantRecords# für Anzahl der Verknüpfungen in Sonstige Konstanten")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_ReleaseBond_Constant_ShowBonds_ConstantRecords() As String

  ''' <summary>
  ''' Listing line for links from contract data, called Vertragsdaten in the Description, with
  ''' #AgreementRecords# as its count token. The property name uses Agreement for what the
  ''' Description calls contracts. All ShowBonds entries share the Category 'ReleaseBond', so a
  ''' categorized grid sorts them alphabetically by name within that group, not in the order written
  ''' here.
  ''' </summary>
  <System.ComponentModel.Category("ReleaseBond")>
  <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Konstanten - Bindungen lösen - Anzeige der Bindungen - Verbindungen zu Vertragsdaten' ein." & vbNewLine & "Platzhalter #return# - für Umbruch | #AgreementRecords# für Anzahl der Verknüpfungen in Vertragsdaten")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_ReleaseBond_Constant_ShowBonds_AgreementRecords() As String

  ''' <summary>
  ''' Listing line for links from financial accounting accounts, called FiBu-Konten in the
  ''' Description, with #FASAccountRecords# as its count token. In every ShowBonds entry after the
  ''' start message, the token equals the property-name suffix after ShowBonds_ wrapped in # signs,
  ''' with the same capitalisation. Deriving a token from the name therefore works here and for the
  ''' entries around it.
  ''' </summary>
  <System.ComponentModel.Category("ReleaseBond")>
  <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Konstanten - Bindungen lösen - Anzeige der Bindungen - Verbindungen zu FiBu-Konten' ein." & vbNewLine & "Platzhalter #return# - für Umbruch | #FASAccountRecords# für Anzahl der Verknüpfungen in FiBu-Konten")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_ReleaseBond_Constant_ShowBonds_FASAccountRecords() As String

  ''' <summary>
  ''' Listing line for links from countries, called Länder in the Description, with #StateRecords#
  ''' as its count token. The property name uses State where the German term means country. For
  ''' example, the value 'Countries: #StateRecords#' with ten links would read 'Countries: 10' once
  ''' the token holds the count described.
  ''' </summary>
  <System.ComponentModel.Category("ReleaseBond")>
  <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Konstanten - Bindungen lösen - Anzeige der Bindungen - Verbindungen zu Länder' ein." & vbNewLine & "Platzhalter #return# - für Umbruch | #StateRecords# für Anzahl der Verknüpfungen in Länder")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_ReleaseBond_Constant_ShowBonds_StateRecords() As String

  ''' <summary>
  ''' Listing line for links from ACD groups, with #AcdGroupRecords# as its count token. The token
  ''' keeps the mixed-case Acd of the property name, although the Description writes ACD in
  ''' capitals. A translator who copies the visible label instead of the listed token would
  ''' therefore produce a different string.
  ''' </summary>
  <System.ComponentModel.Category("ReleaseBond")>
  <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Konstanten - Bindungen lösen - Anzeige der Bindungen - Verbindungen zu ACD-Gruppen' ein." & vbNewLine & "Platzhalter #return# - für Umbruch | #AcdGroupRecords# für Anzahl der Verknüpfungen in ACD-Gruppen")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_ReleaseBond_Constant_ShowBonds_AcdGroupRecords() As String

  ''' <summary>
  ''' Last listing line, for links from special days, called Sondertage in the Description, with
  ''' #HolidayRecords# as its count token. Like every entry in this group it is declared
  ''' Overridable, so a derived language class can supply a fixed text by overriding the property
  ''' instead of assigning a value.
  ''' </summary>
  <System.ComponentModel.Category("ReleaseBond")>
  <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Konstanten - Bindungen lösen - Anzeige der Bindungen - Verbindungen zu Sondertage' ein." & vbNewLine & "Platzhalter #return# - für Umbruch | #HolidayRecords# für Anzahl der Verknüpfungen in Sondertage")>
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_ReleaseBond_Constant_ShowBonds_HolidayRecords() As String

#End Region

End Class
