Partial Public Class LanguageOptions
  Implements iLanguage_KanBan

#Region "Article_SetProduce"

  ''' <summary>
  ''' Hier geben Sie die Nachricht für 'Artikel-Set Buchung - Nicht genügend Lagerbestand der Einzelartikel vorhanden' ein.<br/>
  ''' Platzhalter #return# - für Umbruch | #articleshow# - für Auflistung der Artikel
  ''' </summary>
  <System.ComponentModel.Category("Article_SetProduce")>
  <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel-Set Buchung - Nicht genügend Lagerbestand der Einzelartikel vorhanden' ein." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch | #articleshow# - für Auflistung der Artikel")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_Article_SetProduce_NotEnoughStocklot As String
    Get
      ' The getter returns the stored text unchanged, so #return# and #articleshow# are still
      ' literal when read here. Any code that shows this message has to replace them first. For
      ' example, a text such as "Zu wenig Bestand:#return##articleshow#" only becomes a first
      ' line, a line break and then the article list after that replacement.
      Return _msg_Article_SetProduce_NotEnoughStocklot
    End Get
    Set(value As String)
      ' Null, empty and placeholder-free values are all stored as given, and nothing here checks
      ' that #articleshow# is present. A text without that placeholder leaves no place to insert
      ' the article list, so the message would not name which articles lack stock.
      _msg_Article_SetProduce_NotEnoughStocklot = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Nachricht für 'Artikel-Set Buchung - Abfrage zum Druck der Aertikellist (Stückliste)' ein.<br/>
  ''' Platzhalter #return# - für Umbruch
  ''' </summary>
  <System.ComponentModel.Category("Article_SetProduce")>
  <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Artikel-Set Buchung - Abfrage zum Druck der Aertikellist (Stückliste)' ein." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_Article_SetProduce_ArticleReport As String
    Get
      ' The getter returns the text with #return# still in place. A translation that needs a
      ' line break has to use that marker, because the description names no other way to break
      ' the question.
      Return _msg_Article_SetProduce_ArticleReport
    End Get
    Set(value As String)
      ' The setter stores any value without checks, including one that has no #return#. Such a
      ' text is shown as a single line.
      _msg_Article_SetProduce_ArticleReport = value
    End Set
  End Property

#End Region

#Region "OutlookColors"

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Outlook-Farbauswahl - Überschrift der Auflistung' ein.
  ''' </summary>
  <System.ComponentModel.Category("OutlookColors")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Outlook-Farbauswahl - Überschrift der Auflistung' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_OutlookColors_Headline_Search As Text
    Get
      ' The property is Overridable. An override that does not call MyBase never reads the
      ' backing field, so a value assigned through this class's setter would not come back out
      ' of the getter.
      Return _lbl_OutlookColors_Headline_Search
    End Get
    Set(value As Text)
      ' The property is marked with Content serialization visibility. A designer serializer
      ' therefore writes and restores the members of the existing object instead of assigning a
      ' new one, so this setter can be bypassed on that path. Logic added here would not run
      ' then.
      _lbl_OutlookColors_Headline_Search = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Textfeldes für 'Outlook-Farbauswahl - Matchcode' ein.
  ''' </summary>
  <System.ComponentModel.Category("OutlookColors")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Outlook-Farbauswahl - Matchcode' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_OutlookColors_Matchcode As Text
    Get
      Return _txt_OutlookColors_Matchcode
    End Get
    Set(value As Text)
      _txt_OutlookColors_Matchcode = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des List-View für 'Outlook-Farbauswahl - Auflistung' ein.
  ''' </summary>
  <System.ComponentModel.Category("OutlookColors")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'Outlook-Farbauswahl - Auflistung' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_OutlookColors As Text
    Get
      Return _lsv_OutlookColors
    End Get
    Set(value As Text)
      _lsv_OutlookColors = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Outlook-Farbauswahl - Matchcode' ein.
  ''' </summary>
  <System.ComponentModel.Category("OutlookColors")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Outlook-Farbauswahl - Matchcode' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_OutlookColors_Matchcode As String
    Get
      ' This column caption is a plain String, unlike the label and text field entries of the
      ' same screen. An assignment here cannot take a Text or TextType object directly.
      Return _lsv_clm_OutlookColors_Matchcode
    End Get
    Set(value As String)
      _lsv_clm_OutlookColors_Matchcode = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Outlook-Farbauswahl - Farbe' ein.
  ''' </summary>
  <System.ComponentModel.Category("OutlookColors")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Outlook-Farbauswahl - Farbe' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_OutlookColors_Identifier As String
    Get
      ' The column is labelled 'Farbe' in the description, while the member name says
      ' Identifier. Keep the member name as it is when translating, because readers bind to the
      ' name and not to the caption.
      Return _lsv_clm_OutlookColors_Identifier
    End Get
    Set(value As String)
      _lsv_clm_OutlookColors_Identifier = value
    End Set
  End Property

#End Region

#Region "KanBanProcess"

  ''' <summary>
  ''' Hier geben Sie die Beschriftung für die Schaltfläche 'KanBan-Einzelprozess' ein.
  ''' </summary>
  <System.ComponentModel.Category("KanBanProcess")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'KanBan-Einzelprozess' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property btn_KanBanProcess As TextType
    Get
      ' Across this class, buttons use TextType, labels and text fields use Text, and list-view
      ' columns use plain String. Moving a caption to another kind of control therefore means
      ' changing this property's declared type, not only its value.
      Return _btn_KanBanProcess
    End Get
    Set(value As TextType)
      _btn_KanBanProcess = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'KanBan-Einzelprozess - Überschrift' ein.
  ''' </summary>
  <System.ComponentModel.Category("KanBanProcess")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'KanBan-Einzelprozess - Überschrift' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_KanBanProcess_Headline As Text
    Get
      Return _lbl_KanBanProcess_Headline
    End Get
    Set(value As Text)
      _lbl_KanBanProcess_Headline = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'KanBan-Einzelprozess - Überschrift der Auflistung' ein.
  ''' </summary>
  <System.ComponentModel.Category("KanBanProcess")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'KanBan-Einzelprozess - Überschrift der Auflistung' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_KanBanProcess_Headline_Register As Text
    Get
      Return _lbl_KanBanProcess_Headline_Register
    End Get
    Set(value As Text)
      _lbl_KanBanProcess_Headline_Register = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Gruppe - Überschrift der KanBan-Einzelprozess' ein.
  ''' </summary>
  <System.ComponentModel.Category("KanBanProcess")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Gruppe - Überschrift der KanBan-Einzelprozess' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_KanBanProcess_Headline_Search As Text
    Get
      Return _lbl_KanBanProcess_Headline_Search
    End Get
    Set(value As Text)
      _lbl_KanBanProcess_Headline_Search = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'KanBan-Einzelprozess - Reihenfolge' ein.
  ''' </summary>
  <System.ComponentModel.Category("KanBanProcess")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'KanBan-Einzelprozess - Reihenfolge' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_KanBanProcess_Sort As Text
    Get
      Return _lbl_KanBanProcess_Sort
    End Get
    Set(value As Text)
      _lbl_KanBanProcess_Sort = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'KanBan-Einzelprozess - Maximale Bearbeitungen' ein.
  ''' </summary>
  <System.ComponentModel.Category("KanBanProcess")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'KanBan-Einzelprozess - Maximale Bearbeitungen' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_KanBanProcess_MaxWorkSteps As Text
    Get
      Return _lbl_KanBanProcess_MaxWorkSteps
    End Get
    Set(value As Text)
      ' The label, the text field and the list-view column for the maximum number of work steps
      ' are three separate entries. Changing one caption does not change the other two.
      _lbl_KanBanProcess_MaxWorkSteps = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'KanBan-Einzelprozess - Dauer (Tage)' ein.
  ''' </summary>
  <System.ComponentModel.Category("KanBanProcess")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'KanBan-Einzelprozess - Dauer (Tage)' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_KanBanProcess_Duration As Text
    Get
      Return _lbl_KanBanProcess_Duration
    End Get
    Set(value As Text)
      ' The description puts the unit, days, into the caption text. A translation should keep
      ' that unit visible, because this label is the only place on the form where the
      ' description names it.
      _lbl_KanBanProcess_Duration = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Textfeldes für 'KanBan-Einzelprozess - Reihenfolge' ein.
  ''' </summary>
  <System.ComponentModel.Category("KanBanProcess")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'KanBan-Einzelprozess - Reihenfolge' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_KanBanProcess_Sort As Text
    Get
      Return _txt_KanBanProcess_Sort
    End Get
    Set(value As Text)
      _txt_KanBanProcess_Sort = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des LabTextfeldesels für 'KanBan-Einzelprozess - Maximale Bearbeitungen' ein.
  ''' </summary>
  <System.ComponentModel.Category("KanBanProcess")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des LabTextfeldesels für 'KanBan-Einzelprozess - Maximale Bearbeitungen' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_KanBanProcess_MaxWorkSteps As Text
    Get
      Return _txt_KanBanProcess_MaxWorkSteps
    End Get
    Set(value As Text)
      _txt_KanBanProcess_MaxWorkSteps = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Textfeldes für 'KanBan-Einzelprozess - Dauer (Tage)' ein.
  ''' </summary>
  <System.ComponentModel.Category("KanBanProcess")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'KanBan-Einzelprozess - Dauer (Tage)' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_KanBanProcess_Duration As Text
    Get
      Return _txt_KanBanProcess_Duration
    End Get
    Set(value As Text)
      _txt_KanBanProcess_Duration = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des List-View-Columns für 'KanBan-Einzelprozess - Reihenfolge' ein.
  ''' </summary>
  <System.ComponentModel.Category("KanBanProcess")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'KanBan-Einzelprozess - Reihenfolge' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_KanBanProcess_Sort As String
    Get
      Return _lsv_clm_KanBanProcess_Sort
    End Get
    Set(value As String)
      _lsv_clm_KanBanProcess_Sort = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des List-View-Columns für 'KanBan-Einzelprozess - Maximal mögliche Bearbeitungen' ein.
  ''' </summary>
  <System.ComponentModel.Category("KanBanProcess")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'KanBan-Einzelprozess - Maximal mögliche Bearbeitungen' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_KanBanProcess_MaxWorkSteps As String
    Get
      Return _lsv_clm_KanBanProcess_MaxWorkSteps
    End Get
    Set(value As String)
      _lsv_clm_KanBanProcess_MaxWorkSteps = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des List-View-Columns für 'KanBan-Einzelprozess - Dauer (Tage)' ein.
  ''' </summary>
  <System.ComponentModel.Category("KanBanProcess")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'KanBan-Einzelprozess - Dauer (Tage)' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_KanBanProcess_Duration As String
    Get
      Return _lsv_clm_KanBanProcess_Duration
    End Get
    Set(value As String)
      ' The column caption also names the unit as days in its description. Keeping the label,
      ' the text field and the column consistent avoids showing a duration in two different
      ' units.
      _lsv_clm_KanBanProcess_Duration = value
    End Set
  End Property


  ''' <summary>
  ''' Hier geben Sie die Nachricht für 'KanBan-Einzelprozess - Löschen' ein.<br/>
  ''' Platzhalter #return# - für Umbruch
  ''' </summary>
  <System.ComponentModel.Category("KanBanProcess")>
  <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'KanBan-Einzelprozess - Löschen' ein." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_KanBanProcess_Delete As String
    Get
      ' This is the confirmation text shown before a single kanban step is deleted. Only
      ' #return# is described for it, so time and user markers in this text stay unreplaced
      ' unless the displaying code handles them.
      Return _msg_KanBanProcess_Delete
    End Get
    Set(value As String)
      _msg_KanBanProcess_Delete = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Nachricht für 'KanBan-Einzelprozess - Bereits Gelöscht' ein.<br/>
  ''' Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.
  ''' </summary>
  <System.ComponentModel.Category("KanBanProcess")>
  <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'KanBan-Einzelprozess - Bereits Gelöscht' ein." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_KanBanProcess_Killed As String
    Get
      ' The getter keeps #Zeit#, #Benutzer# and #return# as literal markers. The deletion time
      ' and the deleting user are not held in this class, so they must be supplied by the code
      ' that displays this message. Example: "Gelöscht am #Zeit# von #Benutzer#" reads fully
      ' only after both markers are replaced.
      Return _msg_KanBanProcess_Killed
    End Get
    Set(value As String)
      ' This is the message for a record that is already deleted, which is why it carries the
      ' time and user markers that the plain delete question lacks. The setter accepts any text,
      ' so a translation that drops one of the markers silently drops that detail from the
      ' message.
      _msg_KanBanProcess_Killed = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Nachricht für 'KanBan-Einzelprozess - Bereits Vorhanden' ein.<br/>
  ''' Platzhalter #return# - für Umbruch
  ''' </summary>
  <System.ComponentModel.Category("KanBanProcess")>
  <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'KanBan-Einzelprozess - Bereits Vorhanden' ein." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_KanBanProcess_DoubleRecord As String
    Get
      ' The DoubleRecord messages in this class name only #return#, so any placeholder for the
      ' duplicate value itself is not part of the documented format.
      Return _msg_KanBanProcess_DoubleRecord
    End Get
    Set(value As String)
      ' An empty or null value is stored as given. Whether a blank message is still shown or
      ' suppressed depends on the reader of this property.
      _msg_KanBanProcess_DoubleRecord = value
    End Set
  End Property

#End Region

#Region "NewsletterWhiteList"

  ''' <summary>
  ''' Hier geben Sie die Beschriftung für die Schaltfläche '&amp;Newsl. Whitelist' ein.
  ''' </summary>
  <System.ComponentModel.Category("NewsletterWhiteList")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche '&Newsl. Whitelist' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property btn_NewsletterWhiteList As TextType
    Get
      ' The description shows the caption with an ampersand before N. If this value ends up as a
      ' Windows Forms control text, the ampersand marks the next letter as the access key and is
      ' not shown. A literal ampersand would need to be doubled.
      Return _btn_NewsletterWhiteList
    End Get
    Set(value As TextType)
      _btn_NewsletterWhiteList = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Newsletter Whitelist - Überschrift' ein.
  ''' </summary>
  <System.ComponentModel.Category("NewsletterWhiteList")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Newsletter Whitelist - Überschrift' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_NewsletterWhiteList_Headline As Text
    Get
      Return _lbl_NewsletterWhiteList_Headline
    End Get
    Set(value As Text)
      _lbl_NewsletterWhiteList_Headline = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Newsletter Whitelist - Überschrift der Auflistung' ein.
  ''' </summary>
  <System.ComponentModel.Category("NewsletterWhiteList")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Newsletter Whitelist - Überschrift der Auflistung' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_NewsletterWhiteList_Headline_Register As Text
    Get
      Return _lbl_NewsletterWhiteList_Headline_Register
    End Get
    Set(value As Text)
      _lbl_NewsletterWhiteList_Headline_Register = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Newsletter Whitelist - E-Mail Adresse' ein.
  ''' </summary>
  <System.ComponentModel.Category("NewsletterWhiteList")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Newsletter Whitelist - E-Mail Adresse' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_NewsletterWhiteList_MailAddress As Text
    Get
      Return _lbl_NewsletterWhiteList_MailAddress
    End Get
    Set(value As Text)
      _lbl_NewsletterWhiteList_MailAddress = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Newsletter Whitelist - Info' ein.
  ''' </summary>
  <System.ComponentModel.Category("NewsletterWhiteList")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Newsletter Whitelist - Info' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_NewsletterWhiteList_Info As Text
    Get
      Return _lbl_NewsletterWhiteList_Info
    End Get
    Set(value As Text)
      _lbl_NewsletterWhiteList_Info = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Textfeldes für 'Newsletter Whitelist - E-Mail Adresse' ein.
  ''' </summary>
  <System.ComponentModel.Category("NewsletterWhiteList")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Newsletter Whitelist - E-Mail Adresse' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_NewsletterWhiteList_MailAddress As Text
    Get
      Return _txt_NewsletterWhiteList_MailAddress
    End Get
    Set(value As Text)
      _txt_NewsletterWhiteList_MailAddress = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Textfeldes für 'Newsletter Whitelist - Info' ein.
  ''' </summary>
  <System.ComponentModel.Category("NewsletterWhiteList")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Newsletter Whitelist - Info' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_NewsletterWhiteList_Info As Text
    Get
      Return _txt_NewsletterWhiteList_Info
    End Get
    Set(value As Text)
      _txt_NewsletterWhiteList_Info = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Newsletter Whitelist - E-Mail Adresse' ein.
  ''' </summary>
  <System.ComponentModel.Category("NewsletterWhiteList")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Newsletter Whitelist - E-Mail Adresse' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_NewsletterWhiteList_MailAddress As String
    Get
      Return _lsv_clm_NewsletterWhiteList_MailAddress
    End Get
    Set(value As String)
      _lsv_clm_NewsletterWhiteList_MailAddress = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Newsletter Whitelist - Info' ein.
  ''' </summary>
  <System.ComponentModel.Category("NewsletterWhiteList")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Newsletter Whitelist - Info' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_NewsletterWhiteList_Info As String
    Get
      Return _lsv_clm_NewsletterWhiteList_Info
    End Get
    Set(value As String)
      _lsv_clm_NewsletterWhiteList_Info = value
    End Set
  End Property


  ''' <summary>
  ''' Hier geben Sie die Nachricht für 'Newsletter Whitelist - Löschen' ein.<br/>
  ''' Platzhalter #return# - für Umbruch
  ''' </summary>
  <System.ComponentModel.Category("NewsletterWhiteList")>
  <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Newsletter Whitelist - Löschen' ein." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_NewsletterWhiteList_Delete As String
    Get
      ' This is the delete question for a whitelist entry, not the already-deleted message below
      ' it. Keep the two texts apart when translating, because only the second one has the
      ' #Zeit# and #Benutzer# markers.
      Return _msg_NewsletterWhiteList_Delete
    End Get
    Set(value As String)
      _msg_NewsletterWhiteList_Delete = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Nachricht für 'Newsletter Whitelist - Bereits Gelöscht' ein.<br/>
  ''' Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.
  ''' </summary>
  <System.ComponentModel.Category("NewsletterWhiteList")>
  <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Newsletter Whitelist - Bereits Gelöscht' ein." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_NewsletterWhiteList_Killed As String
    Get
      ' This getter follows the same rule as the other Killed messages: the time and user
      ' markers come back raw, and the displaying code fills them in.
      Return _msg_NewsletterWhiteList_Killed
    End Get
    Set(value As String)
      ' A value missing #Zeit# or #Benutzer# is accepted here, so the rendered message would
      ' lose the deletion time or user without any error being raised.
      _msg_NewsletterWhiteList_Killed = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Nachricht für 'Newsletter Whitelist - Bereits Vorhanden' ein.<br/>
  ''' Platzhalter #return# - für Umbruch
  ''' </summary>
  <System.ComponentModel.Category("NewsletterWhiteList")>
  <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Newsletter Whitelist - Bereits Vorhanden' ein." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_NewsletterWhiteList_DoubleRecord As String
    Get
      Return _msg_NewsletterWhiteList_DoubleRecord
    End Get
    Set(value As String)
      ' This follows the same format as the kanban duplicate message, with #return# as the only
      ' marker described for it.
      _msg_NewsletterWhiteList_DoubleRecord = value
    End Set
  End Property

#End Region

#Region "MeansOfProduction"

  ''' <summary>
  ''' Hier geben Sie die Beschriftung für die Schaltfläche 'Produktionsmittel' ein.
  ''' </summary>
  <System.ComponentModel.Category("MeansOfProduction")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Produktionsmittel' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property btn_MeansOfProduction As TextType
    Get
      Return _btn_MeansOfProduction
    End Get
    Set(value As TextType)
      _btn_MeansOfProduction = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Produktionsmittel - Überschrift' ein.
  ''' </summary>
  <System.ComponentModel.Category("MeansOfProduction")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Produktionsmittel - Überschrift' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_MeansOfProduction_Headline As Text
    Get
      Return _lbl_MeansOfProduction_Headline
    End Get
    Set(value As Text)
      _lbl_MeansOfProduction_Headline = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Produktionsmittel - Überschrift der Auflistung' ein.
  ''' </summary>
  <System.ComponentModel.Category("MeansOfProduction")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Produktionsmittel - Überschrift der Auflistung' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_MeansOfProduction_Headline_Register As Text
    Get
      Return _lbl_MeansOfProduction_Headline_Register
    End Get
    Set(value As Text)
      _lbl_MeansOfProduction_Headline_Register = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Gruppe - Überschrift der Produktionsmittel' ein.
  ''' </summary>
  <System.ComponentModel.Category("MeansOfProduction")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Gruppe - Überschrift der Produktionsmittel' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_MeansOfProduction_Headline_Search As Text
    Get
      Return _lbl_MeansOfProduction_Headline_Search
    End Get
    Set(value As Text)
      _lbl_MeansOfProduction_Headline_Search = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Produktionsmittel - Matchcode' ein.
  ''' </summary>
  <System.ComponentModel.Category("MeansOfProduction")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Produktionsmittel - Matchcode' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_MeansOfProduction_Matchcode As Text
    Get
      Return _lbl_MeansOfProduction_Matchcode
    End Get
    Set(value As Text)
      _lbl_MeansOfProduction_Matchcode = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Labels für 'Produktionsmittel - Info' ein.
  ''' </summary>
  <System.ComponentModel.Category("MeansOfProduction")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Produktionsmittel - Info' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_MeansOfProduction_Info As Text
    Get
      Return _lbl_MeansOfProduction_Info
    End Get
    Set(value As Text)
      _lbl_MeansOfProduction_Info = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Textfeldes für 'Produktionsmittel - Matchcode' ein.
  ''' </summary>
  <System.ComponentModel.Category("MeansOfProduction")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Produktionsmittel - Matchcode' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_MeansOfProduction_Matchcode As Text
    Get
      Return _txt_MeansOfProduction_Matchcode
    End Get
    Set(value As Text)
      _txt_MeansOfProduction_Matchcode = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des Textfeldes für 'Produktionsmittel - Info' ein.
  ''' </summary>
  <System.ComponentModel.Category("MeansOfProduction")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Produktionsmittel - Info' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_MeansOfProduction_Info As Text
    Get
      Return _txt_MeansOfProduction_Info
    End Get
    Set(value As Text)
      _txt_MeansOfProduction_Info = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Produktionsmittel - Matchcode' ein.
  ''' </summary>
  <System.ComponentModel.Category("MeansOfProduction")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Produktionsmittel - Matchcode' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_MeansOfProduction_Matchcode As String
    Get
      Return _lsv_clm_MeansOfProduction_Matchcode
    End Get
    Set(value As String)
      _lsv_clm_MeansOfProduction_Matchcode = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Beschriftung des List-View-Columns für 'Produktionsmittel - Info' ein.
  ''' </summary>
  <System.ComponentModel.Category("MeansOfProduction")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Produktionsmittel - Info' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_MeansOfProduction_Info As String
    Get
      Return _lsv_clm_MeansOfProduction_Info
    End Get
    Set(value As String)
      _lsv_clm_MeansOfProduction_Info = value
    End Set
  End Property


  ''' <summary>
  ''' Hier geben Sie die Nachricht für 'Produktionsmittel - Löschen' ein.<br/>
  ''' Platzhalter #return# - für Umbruch
  ''' </summary>
  <System.ComponentModel.Category("MeansOfProduction")>
  <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Produktionsmittel - Löschen' ein." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_MeansOfProduction_Delete As String
    Get
      ' This delete question describes only #return#. A text copied over from the Killed message
      ' would show its #Zeit# and #Benutzer# markers literally unless the displaying code also
      ' replaces them for this message.
      Return _msg_MeansOfProduction_Delete
    End Get
    Set(value As String)
      _msg_MeansOfProduction_Delete = value
    End Set
  End Property

  ''' <summary>
  ''' Hier geben Sie die Nachricht für 'Produktionsmittel - Bereits Gelöscht' ein.<br/>
  ''' Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.
  ''' </summary>
  <System.ComponentModel.Category("MeansOfProduction")>
  <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Produktionsmittel - Bereits Gelöscht' ein." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_MeansOfProduction_Killed As String
    Get
      ' The getter returns the raw text with #Zeit#, #Benutzer# and #return#. The deletion
      ' details are added by whoever shows the message for an already deleted means of
      ' production.
      Return _msg_MeansOfProduction_Killed
    End Get
    Set(value As String)
      ' The setter is stored without validation, in the same way as the other Killed texts. Keep
      ' the markers intact in every translation so that the time and user still appear.
      _msg_MeansOfProduction_Killed = value
    End Set
  End Property

#End Region

End Class
