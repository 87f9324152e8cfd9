' Holds the captions and message texts for the VoIP account and VoIP connection screens as
' overridable properties, each backed by its own field that the getter returns and the setter
' replaces without checks or conversion. The Category attribute groups the properties as
' "VoIP_Account" or "VoIP_Connection" in a property grid. Description supplies the German help
' text shown there, and DesignerSerializationVisibility.Content asks the designer to serialize the
' value's contents rather than a reference. Radio buttons, labels and text fields use Text, the
' connection button uses TextType, and list view columns and messages use plain String. No
' property reads another, so the order in which they are set does not matter.
Partial Public Class LanguageOptions
  Implements iLanguage_KanBan

#Region "VoIP_Account"

  ''' <summary>
  ''' VoIP_Account - Konstanten - Telefonie - VoIP-Konto - Konto-Art - Softphone (Computer)
  ''' </summary>
  <System.ComponentModel.Category("VoIP_Account")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung der RadioButton für 'Konstanten - Telefonie - VoIP-Konto - Konto-Art - Softphone (Computer)' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property rad_VoIP_Account_VoIPAccountType_SoftphoneComputer As Text
    Get
      ' The getter hands back the stored field as it is, with no fallback value. Because the
      ' property is Overridable, a derived language class may return its own caption here without
      ' reading this field at all.
      Return _rad_VoIP_Account_VoIPAccountType_SoftphoneComputer
    End Get
    Set(ByVal value As Text)
      ' The setter accepts any Text value, Nothing included, and simply replaces the field. No
      ' event is raised, so a reader sees the new caption only on its next read of the property.
      _rad_VoIP_Account_VoIPAccountType_SoftphoneComputer = value
    End Set
  End Property

  ''' <summary>
  ''' VoIP_Account - Konstanten - Telefonie - VoIP-Konto - Konto-Art - Softphone (Mobil)
  ''' </summary>
  <System.ComponentModel.Category("VoIP_Account")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung der RadioButton für 'Konstanten - Telefonie - VoIP-Konto - Konto-Art - Softphone (Mobil)' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property rad_VoIP_Account_VoIPAccountType_SoftphoneMobile As Text
    Get
      ' Reads the mobile softphone caption from its own field. It shares no storage with the
      ' computer softphone caption, so the two radio buttons can be labelled independently.
      Return _rad_VoIP_Account_VoIPAccountType_SoftphoneMobile
    End Get
    Set(ByVal value As Text)
      ' Overwrites only this field. Setting the computer softphone caption leaves this one
      ' untouched, and the reverse holds as well.
      _rad_VoIP_Account_VoIPAccountType_SoftphoneMobile = value
    End Set
  End Property

  ''' <summary>
  ''' VoIP_Account - Konstanten - Telefonie - VoIP-Konto - Name
  ''' </summary>
  <System.ComponentModel.Category("VoIP_Account")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Konstanten - Telefonie - VoIP-Konto - Name' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_VoIP_Account_Name As String
    Get
      ' List view column captions are plain String, unlike the Text type used by the radio
      ' buttons. Only the caption string itself is stored and returned.
      Return _lsv_clm_VoIP_Account_Name
    End Get
    Set(ByVal value As String)
      ' Nothing or an empty string is stored as given. No trimming, length check or default
      ' substitution happens in this setter.
      _lsv_clm_VoIP_Account_Name = value
    End Set
  End Property

  ''' <summary>
  ''' VoIP_Account - Konstanten - Telefonie - VoIP-Konto - Passwort
  ''' </summary>
  <System.ComponentModel.Category("VoIP_Account")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Konstanten - Telefonie - VoIP-Konto - Passwort' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_VoIP_Account_Password As String
    Get
      ' Returns the header wording for the password column. The property holds a caption, per its
      ' Description, not a password value.
      Return _lsv_clm_VoIP_Account_Password
    End Get
    Set(ByVal value As String)
      ' Replaces the column caption in one assignment. The account name and phone number columns
      ' keep their own fields and are unaffected.
      _lsv_clm_VoIP_Account_Password = value
    End Set
  End Property

  ''' <summary>
  ''' VoIP_Account - Konstanten - Telefonie - VoIP-Konto - Rufnummer
  ''' </summary>
  <System.ComponentModel.Category("VoIP_Account")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Konstanten - Telefonie - VoIP-Konto - Rufnummer' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_VoIP_Account_PhoneNumber As String
    Get
      ' Returns the phone number column caption unchanged. Nothing here formats the number or the
      ' wording.
      Return _lsv_clm_VoIP_Account_PhoneNumber
    End Get
    Set(ByVal value As String)
      _lsv_clm_VoIP_Account_PhoneNumber = value
    End Set
  End Property

  ''' <summary>
  ''' VoIP_Account - Konstanten - Telefonie - VoIP-Konto - Löschen des aktuellen VoIP-Kontos
  ''' </summary>
  ''' <remarks>Platzhalter #return# - für Umbruch</remarks>
  <System.ComponentModel.Category("VoIP_Account")>
  <System.ComponentModel.Description("Hier geben Sie die Frage für 'Konstanten - Telefonie - VoIP-Konto - Löschen des aktuellen VoIP-Kontos' ein." & vbNewLine &
                                     "Platzhalter #return# - für Umbruch")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_VoIP_Account_Delete As String
    Get
      ' The delete question comes back with any #return# placeholder still in it, because this
      ' getter does not turn the marker into a line break. For example, after setting
      ' "Löschen?#return#Sicher?" the getter yields exactly that string, with the placeholder
      ' intact.
      Return _msg_VoIP_Account_Delete
    End Get
    Set(ByVal value As String)
      ' The setter does not check how the placeholder is spelled. A misspelt marker such as
      ' "#retrun#" is stored like any other text.
      _msg_VoIP_Account_Delete = value
    End Set
  End Property

  ''' <summary>
  ''' VoIP_Account - Konstanten - Telefonie - VoIP-Konto - VoIP-Konto wurde bereits von einem anderen Benutzer gelöscht
  ''' </summary>
  ''' <remarks>Platzhalter #return# - für Umbruch</remarks>
  <System.ComponentModel.Category("VoIP_Account")>
  <System.ComponentModel.Description("Hier geben Sie die Frage für 'Konstanten - Telefonie - VoIP-Konto - VoIP-Konto wurde bereits von einem anderen Benutzer gelöscht' ein." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_VoIP_Account_Killed As String
    Get
      ' Holds the text for an account that was already deleted by another user, per its
      ' Description. It is returned verbatim, so any #return# marker reaches the caller untouched.
      Return _msg_VoIP_Account_Killed
    End Get
    Set(ByVal value As String)
      ' Any string is accepted. This property does not track or detect deletions; it only holds
      ' their wording.
      _msg_VoIP_Account_Killed = value
    End Set
  End Property

  ''' <summary>
  ''' VoIP_Account - Konstanten - Telefonie - VoIP-Konto - VoIP-Konto bereits vorhanden
  ''' </summary>
  ''' <remarks>Platzhalter #return# - für Umbruch</remarks>
  <System.ComponentModel.Category("VoIP_Account")>
  <System.ComponentModel.Description("Hier geben Sie die Frage für 'Konstanten - Telefonie - VoIP-Konto - VoIP-Konto bereits vorhanden' ein." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_VoIP_Account_DoubleRecord As String
    Get
      ' The duplicate-account message comes back exactly as stored. The property does not look for
      ' duplicate records; it supplies only the wording.
      Return _msg_VoIP_Account_DoubleRecord
    End Get
    Set(ByVal value As String)
      ' Replaces the duplicate message. Because each msg_ property has its own field, setting one
      ' leaves the other messages unchanged.
      _msg_VoIP_Account_DoubleRecord = value
    End Set
  End Property

  ''' <summary>
  ''' VoIP_Account - Konstanten - Telefonie - VoIP-Konto - Zugeordneter Nutzer ist kein Software-Nutzer
  ''' </summary>
  ''' <remarks>Platzhalter #return# - für Umbruch</remarks>
  <System.ComponentModel.Category("VoIP_Account")>
  <System.ComponentModel.Description("Hier geben Sie die Info für 'Konstanten - Telefonie - VoIP-Konto - Zugeordneter Nutzer ist kein Software-Nutzer' ein." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_VoIP_Account_NoSoftwareUser As String
    Get
      ' Holds wording only. Whether the assigned user is a software user is not checked anywhere
      ' in this property.
      Return _msg_VoIP_Account_NoSoftwareUser
    End Get
    Set(ByVal value As String)
      _msg_VoIP_Account_NoSoftwareUser = value
    End Set
  End Property

  ''' <summary>
  ''' VoIP_Account - Konstanten - Telefonie - VoIP-Konto - Zugeordneter Nutzer ist kein Telefonie-Nutzer
  ''' </summary>
  ''' <remarks>Platzhalter #return# - für Umbruch</remarks>
  <System.ComponentModel.Category("VoIP_Account")>
  <System.ComponentModel.Description("Hier geben Sie die Info für 'Konstanten - Telefonie - VoIP-Konto - Zugeordneter Nutzer ist kein Telefonie-Nutzer' ein." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_VoIP_Account_NoTelephonyUser As String
    Get
      ' Returned unchanged, like the software-user message. The two messages are separate fields,
      ' so editing one never alters the other.
      Return _msg_VoIP_Account_NoTelephonyUser
    End Get
    Set(ByVal value As String)
      _msg_VoIP_Account_NoTelephonyUser = value
    End Set
  End Property

  ''' <summary>
  ''' VoIP_Account - Konstanten - Telefonie - VoIP-Konto - Passwort-Wiederholung stimmt nicht überein
  ''' </summary>
  ''' <remarks>Platzhalter #return# - für Umbruch</remarks>
  <System.ComponentModel.Category("VoIP_Account")>
  <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Konstanten - Telefonie - VoIP-Konto - Passwort-Wiederholung stimmt nicht überein' ein." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_VoIP_Account_PasswordUnlike As String
    Get
      ' The password-mismatch text is returned verbatim. This getter compares no passwords; it
      ' only supplies the message.
      Return _msg_VoIP_Account_PasswordUnlike
    End Get
    Set(ByVal value As String)
      ' Any value is stored, including text without a #return# marker, which then reads back as a
      ' single line.
      _msg_VoIP_Account_PasswordUnlike = value
    End Set
  End Property

  ''' <summary>
  ''' VoIP_Account - Konstanten - Telefonie - VoIP-Konto - Name fehlerhaft - darf keine Leerzeichen ernthalten
  ''' </summary>
  ''' <remarks>Platzhalter #return# - für Umbruch</remarks>
  <System.ComponentModel.Category("VoIP_Account")>
  <System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Konstanten - Telefonie - VoIP-Konto - Name fehlerhaft - darf keine Leerzeichen ernthalten' ein." & vbNewLine &
                                     "Platzhalter #return# - für Umbruch")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property msg_VoIP_Account_NameFailed As String
    Get
      ' Returns the invalid-name message as stored. No check for spaces in a name is made here.
      Return _msg_VoIP_Account_NameFailed
    End Get
    Set(ByVal value As String)
      ' Assigning Nothing is accepted, and the getter will then return Nothing. Any caller that
      ' concatenates this value or replaces #return# in it has to allow for that case.
      _msg_VoIP_Account_NameFailed = value
    End Set
  End Property

#End Region

#Region "VoIP_Connection"

  ''' <summary>
  ''' VoIP_Connection - Konstanten - Telefonie - VoIP-Anschluss
  ''' </summary>
  <System.ComponentModel.Category("VoIP_Connection")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Konstanten - Telefonie - VoIP-Anschluss' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property btn_VoIP_Connection As TextType
    Get
      ' The connection button caption is typed TextType rather than the Text used by the labels
      ' below. Code that reads it has to handle a different type from its neighbours.
      Return _btn_VoIP_Connection
    End Get
    Set(ByVal value As TextType)
      ' Stores the TextType value as given, with no conversion. A label's Text value is kept in a
      ' different field and does not affect this one.
      _btn_VoIP_Connection = value
    End Set
  End Property

  ''' <summary>
  ''' VoIP_Connection - Konstanten - Telefonie - VoIP-Anschluss - Überschrift
  ''' </summary>
  <System.ComponentModel.Category("VoIP_Connection")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - VoIP-Anschluss - Überschrift' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_VoIP_Connection_Headline As Text
    Get
      ' Returns the headline label caption from its field. The Headline, Headline_Register and
      ' Headline_Search properties each keep a separate field.
      Return _lbl_VoIP_Connection_Headline
    End Get
    Set(ByVal value As Text)
      ' Only the main headline changes here. The register and search headlines keep their current
      ' values.
      _lbl_VoIP_Connection_Headline = value
    End Set
  End Property
  ''' <summary>
  ''' VoIP_Connection - Konstanten - Telefonie - VoIP-Anschluss - Überschrift der Auflistung
  ''' </summary>
  <System.ComponentModel.Category("VoIP_Connection")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - VoIP-Anschluss - Überschrift der Auflistung' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_VoIP_Connection_Headline_Register As Text
    Get
      ' Reads the register headline from its own field, so it can differ from the plain headline
      ' above.
      Return _lbl_VoIP_Connection_Headline_Register
    End Get
    Set(ByVal value As Text)
      _lbl_VoIP_Connection_Headline_Register = value
    End Set
  End Property
  ''' <summary>
  ''' VoIP_Connection - Konstanten - Telefonie - VoIP-Anschluss - Überschrift der Auflistung
  ''' </summary>
  <System.ComponentModel.Category("VoIP_Connection")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - VoIP-Anschluss - Überschrift der Auflistung' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_VoIP_Connection_Headline_Search As Text
    Get
      ' The search headline is likewise independent. Changing the register headline does not
      ' change this value.
      Return _lbl_VoIP_Connection_Headline_Search
    End Get
    Set(ByVal value As Text)
      ' Replaces the search headline alone. No other headline field is written.
      _lbl_VoIP_Connection_Headline_Search = value
    End Set
  End Property

  ''' <summary>
  ''' VoIP_Connection - Konstanten - Telefonie - VoIP-Anschluss - VoIP-Anschluss Bezeichnung
  ''' </summary>
  <System.ComponentModel.Category("VoIP_Connection")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - VoIP-Anschluss - VoIP-Anschluss Bezeichnung' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_VoIP_Connection_Description As Text
    Get
      ' Returns the caption of the label for the connection description. The text field caption on
      ' the same subject is a different property with its own field.
      Return _lbl_VoIP_Connection_Description
    End Get
    Set(ByVal value As Text)
      _lbl_VoIP_Connection_Description = value
    End Set
  End Property

  ''' <summary>
  ''' VoIP_Connection - Konstanten - Telefonie - VoIP-Anschluss - Server
  ''' </summary>
  <System.ComponentModel.Category("VoIP_Connection")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - VoIP-Anschluss - Server' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_VoIP_Connection_Server As Text
    Get
      ' Label captions (lbl_) and text field captions (txt_) for the server are stored apart, so
      ' each control can get its own wording.
      Return _lbl_VoIP_Connection_Server
    End Get
    Set(ByVal value As Text)
      _lbl_VoIP_Connection_Server = value
    End Set
  End Property

  ''' <summary>
  ''' VoIP_Connection - Konstanten - Telefonie - VoIP-Anschluss - Proxy-Server
  ''' </summary>
  <System.ComponentModel.Category("VoIP_Connection")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - VoIP-Anschluss - Proxy-Server' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_VoIP_Connection_Proxy As Text
    Get
      ' Returns the proxy label caption unchanged. No address or port is held here, only wording.
      Return _lbl_VoIP_Connection_Proxy
    End Get
    Set(ByVal value As Text)
      _lbl_VoIP_Connection_Proxy = value
    End Set
  End Property

  ''' <summary>
  ''' VoIP_Connection - Konstanten - Telefonie - VoIP-Anschluss - STUN-Server
  ''' </summary>
  <System.ComponentModel.Category("VoIP_Connection")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - VoIP-Anschluss - STUN-Server' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_VoIP_Connection_STUN As Text
    Get
      ' Returns the STUN server label caption as stored. STUN is only the label's subject; the
      ' property carries no server data.
      Return _lbl_VoIP_Connection_STUN
    End Get
    Set(ByVal value As Text)
      _lbl_VoIP_Connection_STUN = value
    End Set
  End Property

  ''' <summary>
  ''' VoIP_Connection - Konstanten - Telefonie - VoIP-Anschluss - Timeout
  ''' </summary>
  <System.ComponentModel.Category("VoIP_Connection")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - VoIP-Anschluss - Timeout' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_VoIP_Connection_TimeOut As Text
    Get
      ' The timeout label caption is Text like the other labels. No number or time unit is held or
      ' checked here.
      Return _lbl_VoIP_Connection_TimeOut
    End Get
    Set(ByVal value As Text)
      _lbl_VoIP_Connection_TimeOut = value
    End Set
  End Property

  ''' <summary>
  ''' VoIP_Connection - Konstanten - Telefonie - VoIP-Anschluss - Benutzername
  ''' </summary>
  <System.ComponentModel.Category("VoIP_Connection")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - VoIP-Anschluss - Benutzername' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_VoIP_Connection_UserName As Text
    Get
      ' Returns the user name label caption from its field, with no fallback if nothing was
      ' assigned.
      Return _lbl_VoIP_Connection_UserName
    End Get
    Set(ByVal value As Text)
      _lbl_VoIP_Connection_UserName = value
    End Set
  End Property

  ''' <summary>
  ''' VoIP_Connection - Konstanten - Telefonie - VoIP-Anschluss - Passwort
  ''' </summary>
  <System.ComponentModel.Category("VoIP_Connection")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - VoIP-Anschluss - Passwort' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_VoIP_Connection_Password As Text
    Get
      ' Returns the caption for the password label only. The value is label wording, not a
      ' credential.
      Return _lbl_VoIP_Connection_Password
    End Get
    Set(ByVal value As Text)
      _lbl_VoIP_Connection_Password = value
    End Set
  End Property

  ''' <summary>
  ''' VoIP_Connection - Konstanten - Telefonie - VoIP-Anschluss - Rufnummer (Registrierung)
  ''' </summary>
  <System.ComponentModel.Category("VoIP_Connection")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - VoIP-Anschluss - Rufnummer (Registrierung)' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_VoIP_Connection_PhoneNumber As Text
    Get
      ' Returns the caption for the registration number label, unchanged.
      Return _lbl_VoIP_Connection_PhoneNumber
    End Get
    Set(ByVal value As Text)
      _lbl_VoIP_Connection_PhoneNumber = value
    End Set
  End Property

  ''' <summary>
  ''' VoIP_Connection - Konstanten - Telefonie - VoIP-Anschluss - Stamm-Rufnummer
  ''' </summary>
  <System.ComponentModel.Category("VoIP_Connection")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - VoIP-Anschluss - Stamm-Rufnummer' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_VoIP_Connection_PhoneNumberMaster As Text
    Get
      ' Returns the master number label caption as stored.
      Return _lbl_VoIP_Connection_PhoneNumberMaster
    End Get
    Set(ByVal value As Text)
      _lbl_VoIP_Connection_PhoneNumberMaster = value
    End Set
  End Property

  ''' <summary>
  ''' VoIP_Connection - Konstanten - Telefonie - VoIP-Anschluss - Rufnummer-Block
  ''' </summary>
  <System.ComponentModel.Category("VoIP_Connection")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Konstanten - Telefonie - VoIP-Anschluss - Rufnummer-Block' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lbl_VoIP_Connection_PhoneNumberBlock As Text
    Get
      ' One label covers the whole number block, while the text field captions further down split
      ' the block into From and To properties.
      Return _lbl_VoIP_Connection_PhoneNumberBlock
    End Get
    Set(ByVal value As Text)
      _lbl_VoIP_Connection_PhoneNumberBlock = value
    End Set
  End Property

  ''' <summary>
  ''' VoIP_Connection - Konstanten - Telefonie - VoIP-Anschluss - VoIP-Anschluss Bezeichnung
  ''' </summary>
  <System.ComponentModel.Category("VoIP_Connection")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Konstanten - Telefonie - VoIP-Anschluss - VoIP-Anschluss Bezeichnung' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_VoIP_Connection_Description As Text
    Get
      ' This is the first of the txt_ text field captions. Like the labels they are Text, and the
      ' getter returns the stored field directly.
      Return _txt_VoIP_Connection_Description
    End Get
    Set(ByVal value As Text)
      _txt_VoIP_Connection_Description = value
    End Set
  End Property

  ''' <summary>
  ''' VoIP_Connection - Konstanten - Telefonie - VoIP-Anschluss - Server
  ''' </summary>
  <System.ComponentModel.Category("VoIP_Connection")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Konstanten - Telefonie - VoIP-Anschluss - Server' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_VoIP_Connection_Server As Text
    Get
      ' Returns the server text field caption, independent of the server label and list view
      ' column captions.
      Return _txt_VoIP_Connection_Server
    End Get
    Set(ByVal value As Text)
      _txt_VoIP_Connection_Server = value
    End Set
  End Property

  ''' <summary>
  ''' VoIP_Connection - Konstanten - Telefonie - VoIP-Anschluss - Proxy-Server
  ''' </summary>
  <System.ComponentModel.Category("VoIP_Connection")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Konstanten - Telefonie - VoIP-Anschluss - Proxy-Server' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_VoIP_Connection_Proxy As Text
    Get
      ' Returns the proxy text field caption unchanged.
      Return _txt_VoIP_Connection_Proxy
    End Get
    Set(ByVal value As Text)
      _txt_VoIP_Connection_Proxy = value
    End Set
  End Property

  ''' <summary>
  ''' VoIP_Connection - Konstanten - Telefonie - VoIP-Anschluss - STUN-Server
  ''' </summary>
  <System.ComponentModel.Category("VoIP_Connection")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Konstanten - Telefonie - VoIP-Anschluss - STUN-Server' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_VoIP_Connection_STUN As Text
    Get
      ' Returns the STUN text field caption as stored.
      Return _txt_VoIP_Connection_STUN
    End Get
    Set(ByVal value As Text)
      _txt_VoIP_Connection_STUN = value
    End Set
  End Property

  ''' <summary>
  ''' VoIP_Connection - Konstanten - Telefonie - VoIP-Anschluss - Timeout
  ''' </summary>
  <System.ComponentModel.Category("VoIP_Connection")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Konstanten - Telefonie - VoIP-Anschluss - Timeout' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_VoIP_Connection_TimeOut As Text
    Get
      ' Returns the caption for the timeout text field. No range check or number parsing is
      ' applied when it is read.
      Return _txt_VoIP_Connection_TimeOut
    End Get
    Set(ByVal value As Text)
      _txt_VoIP_Connection_TimeOut = value
    End Set
  End Property

  ''' <summary>
  ''' VoIP_Connection - Konstanten - Telefonie - VoIP-Anschluss - Benutzername
  ''' </summary>
  <System.ComponentModel.Category("VoIP_Connection")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Konstanten - Telefonie - VoIP-Anschluss - Benutzername' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_VoIP_Connection_UserName As Text
    Get
      ' Returns the user name text field caption from its own field.
      Return _txt_VoIP_Connection_UserName
    End Get
    Set(ByVal value As Text)
      _txt_VoIP_Connection_UserName = value
    End Set
  End Property

  ''' <summary>
  ''' VoIP_Connection - Konstanten - Telefonie - VoIP-Anschluss - Passwort
  ''' </summary>
  <System.ComponentModel.Category("VoIP_Connection")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Konstanten - Telefonie - VoIP-Anschluss - Passwort' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_VoIP_Connection_Password As Text
    Get
      ' Returns the password text field caption. Like the label, it holds wording, not a password.
      Return _txt_VoIP_Connection_Password
    End Get
    Set(ByVal value As Text)
      _txt_VoIP_Connection_Password = value
    End Set
  End Property

  ''' <summary>
  ''' VoIP_Connection - Konstanten - Telefonie - VoIP-Anschluss - Rufnummer (Registrierung)
  ''' </summary>
  <System.ComponentModel.Category("VoIP_Connection")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Konstanten - Telefonie - VoIP-Anschluss - Rufnummer (Registrierung)' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_VoIP_Connection_PhoneNumber As Text
    Get
      ' Returns the caption for the registration number text field.
      Return _txt_VoIP_Connection_PhoneNumber
    End Get
    Set(ByVal value As Text)
      _txt_VoIP_Connection_PhoneNumber = value
    End Set
  End Property

  ''' <summary>
  ''' VoIP_Connection - Konstanten - Telefonie - VoIP-Anschluss - Stamm-Rufnummer
  ''' </summary>
  <System.ComponentModel.Category("VoIP_Connection")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Konstanten - Telefonie - VoIP-Anschluss - Stamm-Rufnummer' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_VoIP_Connection_PhoneNumberMaster As Text
    Get
      ' Returns the master number text field caption as stored.
      Return _txt_VoIP_Connection_PhoneNumberMaster
    End Get
    Set(ByVal value As Text)
      _txt_VoIP_Connection_PhoneNumberMaster = value
    End Set
  End Property

  ''' <summary>
  ''' VoIP_Connection - Konstanten - Telefonie - VoIP-Anschluss - Rufnummer-Block von
  ''' </summary>
  <System.ComponentModel.Category("VoIP_Connection")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Konstanten - Telefonie - VoIP-Anschluss - Rufnummer-Block von' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_VoIP_Connection_PhoneNumberBlockFrom As Text
    Get
      ' Caption for the start of the number block. Its pair is
      ' txt_VoIP_Connection_PhoneNumberBlockTo, and the two are set separately with no check that
      ' they fit together.
      Return _txt_VoIP_Connection_PhoneNumberBlockFrom
    End Get
    Set(ByVal value As Text)
      ' Setting the From caption does not touch the To caption or the single block label above.
      _txt_VoIP_Connection_PhoneNumberBlockFrom = value
    End Set
  End Property

  ''' <summary>
  ''' VoIP_Connection - Konstanten - Telefonie - VoIP-Anschluss - Rufnummer-Block bis
  ''' </summary>
  <System.ComponentModel.Category("VoIP_Connection")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Konstanten - Telefonie - VoIP-Anschluss - Rufnummer-Block bis' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property txt_VoIP_Connection_PhoneNumberBlockTo As Text
    Get
      ' Returns the caption for the end of the number block from its own field.
      Return _txt_VoIP_Connection_PhoneNumberBlockTo
    End Get
    Set(ByVal value As Text)
      ' Replaces only the To caption. The From caption keeps its value.
      _txt_VoIP_Connection_PhoneNumberBlockTo = value
    End Set
  End Property


  ''' <summary>
  ''' VoIP_Connection - Konstanten - Telefonie - VoIP-Anschluss - VoIP-Anschluss Bezeichnung
  ''' </summary>
  <System.ComponentModel.Category("VoIP_Connection")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Konstanten - Telefonie - VoIP-Anschluss - VoIP-Anschluss Bezeichnung' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_VoIP_Connection_Description As String
    Get
      ' From here on the connection column captions are plain String, like the account columns,
      ' rather than the Text used by the labels and text fields above.
      Return _lsv_clm_VoIP_Connection_Description
    End Get
    Set(ByVal value As String)
      ' Stores the description column caption as given. An empty string stays empty.
      _lsv_clm_VoIP_Connection_Description = value
    End Set
  End Property

  ''' <summary>
  ''' VoIP_Connection - Konstanten - Telefonie - VoIP-Anschluss - Server
  ''' </summary>
  <System.ComponentModel.Category("VoIP_Connection")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Konstanten - Telefonie - VoIP-Anschluss - Server' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_VoIP_Connection_Server As String
    Get
      ' Returns the server column caption. It is separate from both the server label and the
      ' server text field caption.
      Return _lsv_clm_VoIP_Connection_Server
    End Get
    Set(ByVal value As String)
      _lsv_clm_VoIP_Connection_Server = value
    End Set
  End Property

  ''' <summary>
  ''' VoIP_Connection - Konstanten - Telefonie - VoIP-Anschluss - Proxy-Server
  ''' </summary>
  <System.ComponentModel.Category("VoIP_Connection")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Konstanten - Telefonie - VoIP-Anschluss - Proxy-Server' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_VoIP_Connection_Proxy As String
    Get
      ' Returns the proxy column caption unchanged.
      Return _lsv_clm_VoIP_Connection_Proxy
    End Get
    Set(ByVal value As String)
      _lsv_clm_VoIP_Connection_Proxy = value
    End Set
  End Property

  ''' <summary>
  ''' VoIP_Connection - Konstanten - Telefonie - VoIP-Anschluss - STUN-Server
  ''' </summary>
  <System.ComponentModel.Category("VoIP_Connection")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Konstanten - Telefonie - VoIP-Anschluss - STUN-Server' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_VoIP_Connection_STUN As String
    Get
      ' Returns the STUN column caption as stored.
      Return _lsv_clm_VoIP_Connection_STUN
    End Get
    Set(ByVal value As String)
      _lsv_clm_VoIP_Connection_STUN = value
    End Set
  End Property

  ''' <summary>
  ''' VoIP_Connection - Konstanten - Telefonie - VoIP-Anschluss - Timeout
  ''' </summary>
  <System.ComponentModel.Category("VoIP_Connection")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Konstanten - Telefonie - VoIP-Anschluss - Timeout' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_VoIP_Connection_TimeOut As String
    Get
      ' Returns the caption for the timeout column. No value formatting belongs to this property.
      Return _lsv_clm_VoIP_Connection_TimeOut
    End Get
    Set(ByVal value As String)
      _lsv_clm_VoIP_Connection_TimeOut = value
    End Set
  End Property

  ''' <summary>
  ''' VoIP_Connection - Konstanten - Telefonie - VoIP-Anschluss - Benutzername
  ''' </summary>
  <System.ComponentModel.Category("VoIP_Connection")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Konstanten - Telefonie - VoIP-Anschluss - Benutzername' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_VoIP_Connection_UserName As String
    Get
      ' Returns the user name column caption from its own field.
      Return _lsv_clm_VoIP_Connection_UserName
    End Get
    Set(ByVal value As String)
      _lsv_clm_VoIP_Connection_UserName = value
    End Set
  End Property

  ''' <summary>
  ''' VoIP_Connection - Konstanten - Telefonie - VoIP-Anschluss - Passwort
  ''' </summary>
  <System.ComponentModel.Category("VoIP_Connection")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Konstanten - Telefonie - VoIP-Anschluss - Passwort' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_VoIP_Connection_Password As String
    Get
      ' Returns the header for the password column. The property stores column wording, not a
      ' password.
      Return _lsv_clm_VoIP_Connection_Password
    End Get
    Set(ByVal value As String)
      _lsv_clm_VoIP_Connection_Password = value
    End Set
  End Property

  ''' <summary>
  ''' VoIP_Connection - Konstanten - Telefonie - VoIP-Anschluss - Rufnummer (Registrierung)
  ''' </summary>
  <System.ComponentModel.Category("VoIP_Connection")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Konstanten - Telefonie - VoIP-Anschluss - Rufnummer (Registrierung)' ein.")>
  <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overridable Property lsv_clm_VoIP_Connection_PhoneNumber As String
    Get
      ' This is the last column caption in the connection group. A property grid lists it under
      ' the VoIP_Connection category set by the attribute above.
      Return _lsv_clm_VoIP_Connection_PhoneNumber
    End Get
    Set(ByVal value As String)
      ' Stores the column caption exactly as given. Nothing or an empty string is kept rather than
      ' replaced by a default.
      _lsv_clm_VoIP_Connection_PhoneNumber = value
    End Set
  End Property

#End Region

End Class
