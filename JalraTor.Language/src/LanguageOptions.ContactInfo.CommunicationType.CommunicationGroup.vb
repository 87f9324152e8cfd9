' Holds the user-visible captions and message templates for the comment, communication-group,
' communication-type, contact-info and contact-person-type screens, as settable properties edited
' through a property grid. Each property only passes through to a private backing field: the
' getter returns exactly what the setter last stored, with no default, trimming, null check or
' change notification, so whatever fills the object must assign every text before a form reads it.
' The Category attribute groups the entries by screen in the grid. The Description attribute
' carries the German help text shown for the selected entry, including the placeholder tokens a
' message template may contain. Column captions and messages are String, labels and text boxes use
' Text, and buttons use TextType, so an entry's type follows the kind of control it serves.
Partial Public Class LanguageOptions
  Implements iLanguage_KanBan

#Region "-"
#Region "Comment"

#Region "Properties"


  ''' <summary>
  ''' Caption for the matchcode column of the comment list. Category "Comment" files it under that
  ''' heading in the property grid. DesignerSerializationVisibility.Content tells the designer's
  ''' code generator to write out the contents of the value rather than the object reference itself.
  ''' </summary>
  <System.ComponentModel.Category("Comment")> _
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Kommentar - Matchcode' ein.")> _
  <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
Public Overridable Property lsv_clm_Comment_Matchcode() As String
    Get
        ' Returns the stored caption unchanged. If nothing was ever assigned, the result is
        ' Nothing rather than a fallback text, so callers that need a caption must handle that
        ' case themselves.
        Return Me._lsv_clm_Comment_Matchcode
    End Get
    Set(value As String)
        ' Accepts any value, including an empty string or Nothing, and stores it as is, replacing
        ' the previous caption.
        Me._lsv_clm_Comment_Matchcode = value
    End Set
End Property

''' <summary>
''' The five description columns follow one pattern numbered one to five, each with its own property
''' and field. Adding a sixth column therefore means adding another property and field rather than
''' extending a list.
''' </summary>
<System.ComponentModel.Category("Comment")> _
<System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Kommentar - Bezeichnung 1' ein.")> _
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
Public Overridable Property lsv_clm_Comment_Description1() As String
    Get
        ' Like every getter in this class, it returns only the field; it does not fall back to
        ' another column's caption when this one is unset.
        Return Me._lsv_clm_Comment_Description1
    End Get
    Set(value As String)
        Me._lsv_clm_Comment_Description1 = value
    End Set
End Property

''' <summary>
''' Second of the numbered description captions. The number in the name matches the number in its
''' grid description, so renumbering one without the other would leave translators editing the wrong
''' column's text.
''' </summary>
<System.ComponentModel.Category("Comment")> _
<System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Kommentar - Bezeichnung 2' ein.")> _
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
Public Overridable Property lsv_clm_Comment_Description2() As String
    Get
        Return Me._lsv_clm_Comment_Description2
    End Get
    Set(value As String)
        Me._lsv_clm_Comment_Description2 = value
    End Set
End Property

''' <summary>
''' Third numbered description caption, with the same plain pass-through accessors as the others.
''' </summary>
<System.ComponentModel.Category("Comment")> _
<System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Kommentar - Bezeichnung 3' ein.")> _
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
Public Overridable Property lsv_clm_Comment_Description3() As String
    Get
        Return Me._lsv_clm_Comment_Description3
    End Get
    Set(value As String)
        Me._lsv_clm_Comment_Description3 = value
    End Set
End Property

''' <summary>
''' Fourth numbered description caption. Assigning it has no side effect on the other four entries.
''' </summary>
<System.ComponentModel.Category("Comment")> _
<System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Kommentar - Bezeichnung 4' ein.")> _
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
Public Overridable Property lsv_clm_Comment_Description4() As String
    Get
        Return Me._lsv_clm_Comment_Description4
    End Get
    Set(value As String)
        Me._lsv_clm_Comment_Description4 = value
    End Set
End Property

''' <summary>
''' Fifth and last numbered description caption in the Comment category.
''' </summary>
<System.ComponentModel.Category("Comment")> _
<System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Kommentar - Bezeichnung 5' ein.")> _
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
Public Overridable Property lsv_clm_Comment_Description5() As String
    Get
        Return Me._lsv_clm_Comment_Description5
    End Get
    Set(value As String)
        Me._lsv_clm_Comment_Description5 = value
    End Set
End Property

''' <summary>
''' Confirmation text shown before a comment is deleted. The grid help says that #return# marks a
''' line break. The setter keeps that token verbatim, so the break appears only if the code
''' displaying the message replaces #return# after reading this value.
''' </summary>
<System.ComponentModel.Category("Comment")> _
<System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Kommentar - Löschen' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")> _
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
Public Overridable Property msg_Comment_Delete() As String
    Get
        ' Hands back the raw template with any #return# tokens still in it.
        Return Me._msg_Comment_Delete
    End Get
    Set(value As String)
        Me._msg_Comment_Delete = value
    End Set
End Property

''' <summary>
''' Message shown when a comment has already been deleted. Besides #return#, the template may carry
''' #Zeit# for the deletion date and time and #Benutzer# for the user who deleted the record. Those
''' values are unknown to this class, so whoever formats the message after reading the property must
''' fill them in.
''' </summary>
<System.ComponentModel.Category("Comment")> _
<System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Kommentar - Bereits Gelöscht' ein." & vbNewLine & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")> _
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
Public Overridable Property msg_Comment_Killed() As String
    Get
        ' Returns the template untouched, so repeated reads give the same text with its
        ' placeholders unresolved.
        Return Me._msg_Comment_Killed
    End Get
    Set(value As String)
        Me._msg_Comment_Killed = value
    End Set
End Property

''' <summary>
''' Message shown for a duplicate comment record. The grid help offers only #return# as a
''' placeholder here, unlike the already-deleted message, which also lists #Zeit# and #Benutzer#.
''' </summary>
<System.ComponentModel.Category("Comment")> _
<System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Kommentar - Bereits Vorhanden' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")> _
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
Public Overridable Property msg_Comment_DoubleRecord() As String
    Get
        Return Me._msg_Comment_DoubleRecord
    End Get
    Set(value As String)
        Me._msg_Comment_DoubleRecord = value
    End Set
End Property

#End Region


#End Region

#Region "CommunicationGroup"

#Region "Properties"


''' <summary>
''' Headline above the communication-group search list. From here on, labels and text boxes are
''' typed as Text rather than String, and the accessors pass the Text value through exactly as
''' assigned.
''' </summary>
<System.ComponentModel.Category("CommunicationGroup")> _
<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Kommunikations-Gruppe - Überschrift der Auflistung' ein.")> _
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
Public Overridable Property lbl_CommunicationGroup_Headline_Search() As Text
    Get
        Return Me._lbl_CommunicationGroup_Headline_Search
    End Get
    Set(value As Text)
        Me._lbl_CommunicationGroup_Headline_Search = value
    End Set
End Property

''' <summary>
''' Uses the same description string as the search headline, so the grid help text is identical for
''' both. Only the property name tells the selection headline apart, which matters when assigning
''' texts by name.
''' </summary>
<System.ComponentModel.Category("CommunicationGroup")> _
<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Kommunikations-Gruppe - Überschrift der Auflistung' ein.")> _
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
Public Overridable Property lbl_CommunicationGroup_Headline_Selection() As Text
    Get
        Return Me._lbl_CommunicationGroup_Headline_Selection
    End Get
    Set(value As Text)
        Me._lbl_CommunicationGroup_Headline_Selection = value
    End Set
End Property

''' <summary>
''' Label caption for the group's matchcode. It is separate from the textbox entry below, so the
''' label and the text box can carry different texts.
''' </summary>
<System.ComponentModel.Category("CommunicationGroup")> _
<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Kommunikations-Gruppe - Matchcode' ein.")> _
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
Public Overridable Property lbl_CommunicationGroup_Matchcode() As Text
    Get
        Return Me._lbl_CommunicationGroup_Matchcode
    End Get
    Set(value As Text)
        Me._lbl_CommunicationGroup_Matchcode = value
    End Set
End Property

''' <summary>
''' Text for the matchcode text box of a communication group. It is stored independently of the
''' label entry above, and setting one never changes the other.
''' </summary>
<System.ComponentModel.Category("CommunicationGroup")> _
<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Kommunikations-Gruppe - Matchcode' ein.")> _
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
Public Overridable Property txt_CommunicationGroup_Matchcode() As Text
    Get
        Return Me._txt_CommunicationGroup_Matchcode
    End Get
    Set(value As Text)
        Me._txt_CommunicationGroup_Matchcode = value
    End Set
End Property

''' <summary>
''' The list-view column caption is a plain String, like the column captions in the Comment
''' category, not a Text like the label above it.
''' </summary>
<System.ComponentModel.Category("CommunicationGroup")> _
<System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Kommunikations-Gruppe - Matchcode' ein.")> _
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
Public Overridable Property lsv_clm_CommunicationGroup_Matchcode() As String
    Get
        Return Me._lsv_clm_CommunicationGroup_Matchcode
    End Get
    Set(value As String)
        Me._lsv_clm_CommunicationGroup_Matchcode = value
    End Set
End Property

''' <summary>
''' The def_ entries hold one description text per communication group, starting with phone. The
''' grid help calls them description fields, so each holds a single String, with no Text wrapper.
''' </summary>
<System.ComponentModel.Category("CommunicationGroup")> _
<System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Kommunikations-Gruppe Telefon' an.")> _
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
Public Overridable Property def_CommunicationGroup_Phone() As String
    Get
        ' Returns Nothing until a value is assigned. A consumer building the group list from these
        ' texts gets no built-in default for any group.
        Return Me._def_CommunicationGroup_Phone
    End Get
    Set(value As String)
        Me._def_CommunicationGroup_Phone = value
    End Set
End Property

''' <summary>
''' Description text for the fax group. It is an independent field, so a phone text is never reused
''' for fax when this one is empty.
''' </summary>
<System.ComponentModel.Category("CommunicationGroup")> _
<System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Kommunikations-Gruppe Telefax' an.")> _
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
Public Overridable Property def_CommunicationGroup_Fax() As String
    Get
        Return Me._def_CommunicationGroup_Fax
    End Get
    Set(value As String)
        Me._def_CommunicationGroup_Fax = value
    End Set
End Property

''' <summary>
''' Description text for the e-mail group, stored and returned unchanged.
''' </summary>
<System.ComponentModel.Category("CommunicationGroup")> _
<System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Kommunikations-Gruppe E-Mail' an.")> _
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
Public Overridable Property def_CommunicationGroup_Mail() As String
    Get
        Return Me._def_CommunicationGroup_Mail
    End Get
    Set(value As String)
        Me._def_CommunicationGroup_Mail = value
    End Set
End Property

''' <summary>
''' Description text for the internet group, following the same pattern as the other group texts.
''' </summary>
<System.ComponentModel.Category("CommunicationGroup")> _
<System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Kommunikations-Gruppe Internet' an.")> _
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
Public Overridable Property def_CommunicationGroup_Internet() As String
    Get
        Return Me._def_CommunicationGroup_Internet
    End Get
    Set(value As String)
        Me._def_CommunicationGroup_Internet = value
    End Set
End Property

''' <summary>
''' Description text for the group named Handy, kept under that name in both the property and its
''' field.
''' </summary>
<System.ComponentModel.Category("CommunicationGroup")> _
<System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Kommunikations-Gruppe Handy' an.")> _
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
Public Overridable Property def_CommunicationGroup_Handy() As String
    Get
        Return Me._def_CommunicationGroup_Handy
    End Get
    Set(value As String)
        Me._def_CommunicationGroup_Handy = value
    End Set
End Property

''' <summary>
''' Description text for the letter group, the last of the six per-group description texts.
''' </summary>
<System.ComponentModel.Category("CommunicationGroup")> _
<System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Kommunikations-Gruppe Brief' an.")> _
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
Public Overridable Property def_CommunicationGroup_Letter() As String
    Get
        Return Me._def_CommunicationGroup_Letter
    End Get
    Set(value As String)
        Me._def_CommunicationGroup_Letter = value
    End Set
End Property

#End Region

#End Region

#Region "CommunicationType"

#Region "Properties"


''' <summary>
''' Button caption for the communication type. Buttons use TextType, a third type besides Text and
''' String, so a value meant for a label cannot be assigned here without conversion.
''' </summary>
<System.ComponentModel.Category("CommunicationType")> _
<System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Kommunikations-Art' ein.")> _
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
Public Overridable Property btn_CommunicationType() As TextType
    Get
        ' Returns the TextType exactly as stored, without defaults or conversion.
        Return Me._btn_CommunicationType
    End Get
    Set(value As TextType)
        Me._btn_CommunicationType = value
    End Set
End Property

''' <summary>
''' Main headline of the communication-type screen. The three Headline_ entries that follow are
''' separate properties with their own fields.
''' </summary>
<System.ComponentModel.Category("CommunicationType")> _
<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Kommunikations-Art - Überschrift' ein.")> _
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
Public Overridable Property lbl_CommunicationType_Headline() As Text
    Get
        Return Me._lbl_CommunicationType_Headline
    End Get
    Set(value As Text)
        Me._lbl_CommunicationType_Headline = value
    End Set
End Property

''' <summary>
''' Register headline. It shares one grid description with the Search and Selection headlines, so
''' the help pane shows the same text for all three.
''' </summary>
<System.ComponentModel.Category("CommunicationType")> _
<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Kommunikations-Art - Überschrift der Auflistung' ein.")> _
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
Public Overridable Property lbl_CommunicationType_Headline_Register() As Text
    Get
        Return Me._lbl_CommunicationType_Headline_Register
    End Get
    Set(value As Text)
        Me._lbl_CommunicationType_Headline_Register = value
    End Set
End Property

''' <summary>
''' Search headline. Like the Register variant, it is stored independently, so setting one does not
''' change the others.
''' </summary>
<System.ComponentModel.Category("CommunicationType")> _
<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Kommunikations-Art - Überschrift der Auflistung' ein.")> _
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
Public Overridable Property lbl_CommunicationType_Headline_Search() As Text
    Get
        Return Me._lbl_CommunicationType_Headline_Search
    End Get
    Set(value As Text)
        Me._lbl_CommunicationType_Headline_Search = value
    End Set
End Property

''' <summary>
''' Selection headline, the third of the three headline entries that share a grid description.
''' </summary>
<System.ComponentModel.Category("CommunicationType")> _
<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Kommunikations-Art - Überschrift der Auflistung' ein.")> _
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
Public Overridable Property lbl_CommunicationType_Headline_Selection() As Text
    Get
        Return Me._lbl_CommunicationType_Headline_Selection
    End Get
    Set(value As Text)
        Me._lbl_CommunicationType_Headline_Selection = value
    End Set
End Property

''' <summary>
''' Matchcode label caption for the communication type. It follows the same label/textbox split as
''' the communication group.
''' </summary>
<System.ComponentModel.Category("CommunicationType")> _
<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Kommunikations-Art - Matchcode' ein.")> _
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
Public Overridable Property lbl_CommunicationType_Matchcode() As Text
    Get
        Return Me._lbl_CommunicationType_Matchcode
    End Get
    Set(value As Text)
        Me._lbl_CommunicationType_Matchcode = value
    End Set
End Property

''' <summary>
''' Matchcode text box entry for the communication type, typed as Text like the label.
''' </summary>
<System.ComponentModel.Category("CommunicationType")> _
<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Kommunikations-Art - Matchcode' ein.")> _
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
Public Overridable Property txt_CommunicationType_Matchcode() As Text
    Get
        Return Me._txt_CommunicationType_Matchcode
    End Get
    Set(value As Text)
        Me._txt_CommunicationType_Matchcode = value
    End Set
End Property

''' <summary>
''' The list view as a whole is typed as Text, while its matchcode column caption below is a String.
''' Keep the two types apart when assigning values by reflection or in the designer.
''' </summary>
<System.ComponentModel.Category("CommunicationType")> _
<System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'Branche - Kommunikations-Art' ein.")> _
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
Public Overridable Property lsv_CommunicationType() As Text
    Get
        Return Me._lsv_CommunicationType
    End Get
    Set(value As Text)
        Me._lsv_CommunicationType = value
    End Set
End Property

''' <summary>
''' Caption of the matchcode column in the communication-type list, typed as a String.
''' </summary>
<System.ComponentModel.Category("CommunicationType")> _
<System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Kommunikations-Art - Matchcode' ein.")> _
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
Public Overridable Property lsv_clm_CommunicationType_Matchcode() As String
    Get
        Return Me._lsv_clm_CommunicationType_Matchcode
    End Get
    Set(value As String)
        Me._lsv_clm_CommunicationType_Matchcode = value
    End Set
End Property

''' <summary>
''' Delete confirmation template for a communication type. Only #return# is documented as a
''' placeholder, and it is stored verbatim.
''' </summary>
<System.ComponentModel.Category("CommunicationType")> _
<System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Kommunikations-Art - Löschen' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")> _
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
Public Overridable Property msg_CommunicationType_Delete() As String
    Get
        ' Returns the raw template, so any line-break substitution must happen in the caller.
        Return Me._msg_CommunicationType_Delete
    End Get
    Set(value As String)
        Me._msg_CommunicationType_Delete = value
    End Set
End Property

''' <summary>
''' Already-deleted message for a communication type. It supports #return#, #Zeit# and #Benutzer#
''' like the comment version, and all three stay unresolved in storage.
''' </summary>
<System.ComponentModel.Category("CommunicationType")> _
<System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Kommunikations-Art - Bereits Gelöscht' ein." & vbNewLine & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")> _
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
Public Overridable Property msg_CommunicationType_Killed() As String
    Get
        Return Me._msg_CommunicationType_Killed
    End Get
    Set(value As String)
        Me._msg_CommunicationType_Killed = value
    End Set
End Property

''' <summary>
''' Duplicate-record message for a communication type. Only #return# is documented for it.
''' </summary>
<System.ComponentModel.Category("CommunicationType")> _
<System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Kommunikations-Art - Bereits Vorhanden' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")> _
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
Public Overridable Property msg_CommunicationType_DoubleRecord() As String
    Get
        Return Me._msg_CommunicationType_DoubleRecord
    End Get
    Set(value As String)
        Me._msg_CommunicationType_DoubleRecord = value
    End Set
End Property

#End Region

#End Region

#Region "ContactInfo"

#Region "Properties"


''' <summary>
''' Button caption for contact info, typed as TextType like the other button entries.
''' </summary>
<System.ComponentModel.Category("ContactInfo")> _
<System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Kontakt-Info' ein.")> _
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
Public Overridable Property btn_ContactInfo() As TextType
    Get
        Return Me._btn_ContactInfo
    End Get
    Set(value As TextType)
        Me._btn_ContactInfo = value
    End Set
End Property

''' <summary>
''' Main headline of the contact-info screen. It is independent of the three list headlines that
''' follow.
''' </summary>
<System.ComponentModel.Category("ContactInfo")> _
<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Kontakt-Info - Überschrift' ein.")> _
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
Public Overridable Property lbl_ContactInfo_Headline() As Text
    Get
        Return Me._lbl_ContactInfo_Headline
    End Get
    Set(value As Text)
        Me._lbl_ContactInfo_Headline = value
    End Set
End Property

''' <summary>
''' Register headline for contact info. It shares its grid description with the Search and Selection
''' variants, so only the name tells them apart in the help pane.
''' </summary>
<System.ComponentModel.Category("ContactInfo")> _
<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Kontakt-Info - Überschrift der Auflistung' ein.")> _
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
Public Overridable Property lbl_ContactInfo_Headline_Register() As Text
    Get
        Return Me._lbl_ContactInfo_Headline_Register
    End Get
    Set(value As Text)
        Me._lbl_ContactInfo_Headline_Register = value
    End Set
End Property

''' <summary>
''' Search headline for contact info, stored and returned as assigned.
''' </summary>
<System.ComponentModel.Category("ContactInfo")> _
<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Kontakt-Info - Überschrift der Auflistung' ein.")> _
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
Public Overridable Property lbl_ContactInfo_Headline_Search() As Text
    Get
        Return Me._lbl_ContactInfo_Headline_Search
    End Get
    Set(value As Text)
        Me._lbl_ContactInfo_Headline_Search = value
    End Set
End Property

''' <summary>
''' Selection headline for contact info, with the same plain accessors.
''' </summary>
<System.ComponentModel.Category("ContactInfo")> _
<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Kontakt-Info - Überschrift der Auflistung' ein.")> _
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
Public Overridable Property lbl_ContactInfo_Headline_Selection() As Text
    Get
        Return Me._lbl_ContactInfo_Headline_Selection
    End Get
    Set(value As Text)
        Me._lbl_ContactInfo_Headline_Selection = value
    End Set
End Property

''' <summary>
''' Matchcode label for contact info. The category adds a second label/textbox pair for the free
''' text field, which the communication categories lack.
''' </summary>
<System.ComponentModel.Category("ContactInfo")> _
<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Kontakt-Info - Matchcode' ein.")> _
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
Public Overridable Property lbl_ContactInfo_Matchcode() As Text
    Get
        Return Me._lbl_ContactInfo_Matchcode
    End Get
    Set(value As Text)
        Me._lbl_ContactInfo_Matchcode = value
    End Set
End Property

''' <summary>
''' Label caption for the contact-info text field.
''' </summary>
<System.ComponentModel.Category("ContactInfo")> _
<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Kontakt-Info - Text' ein.")> _
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
Public Overridable Property lbl_ContactInfo_Text() As Text
    Get
        ' Returns the stored Text, or Nothing if the label text was never set.
        Return Me._lbl_ContactInfo_Text
    End Get
    Set(value As Text)
        Me._lbl_ContactInfo_Text = value
    End Set
End Property

''' <summary>
''' Matchcode text box entry for contact info.
''' </summary>
<System.ComponentModel.Category("ContactInfo")> _
<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Kontakt-Info - Matchcode' ein.")> _
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
Public Overridable Property txt_ContactInfo_Matchcode() As Text
    Get
        Return Me._txt_ContactInfo_Matchcode
    End Get
    Set(value As Text)
        Me._txt_ContactInfo_Matchcode = value
    End Set
End Property

''' <summary>
''' Entry for the contact-info text box, separate from its label, so the two can be translated
''' differently.
''' </summary>
<System.ComponentModel.Category("ContactInfo")> _
<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Kontakt-Info - Text' ein.")> _
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
Public Overridable Property txt_ContactInfo_Text() As Text
    Get
        Return Me._txt_ContactInfo_Text
    End Get
    Set(value As Text)
        Me._txt_ContactInfo_Text = value
    End Set
End Property

''' <summary>
''' The contact-info list itself is typed as Text, while its column caption below is a String.
''' </summary>
<System.ComponentModel.Category("ContactInfo")> _
<System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'Kontakt-Info - Auflistung' ein.")> _
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
Public Overridable Property lsv_ContactInfo() As Text
    Get
        Return Me._lsv_ContactInfo
    End Get
    Set(value As Text)
        Me._lsv_ContactInfo = value
    End Set
End Property

''' <summary>
''' Matchcode column caption of the contact-info list, a plain String like the other column
''' captions.
''' </summary>
<System.ComponentModel.Category("ContactInfo")> _
<System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Kontakt-Info - Matchcode' ein.")> _
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
Public Overridable Property lsv_clm_ContactInfo_Matchcode() As String
    Get
        Return Me._lsv_clm_ContactInfo_Matchcode
    End Get
    Set(value As String)
        Me._lsv_clm_ContactInfo_Matchcode = value
    End Set
End Property

''' <summary>
''' Delete confirmation template for contact info, with only #return# documented.
''' </summary>
<System.ComponentModel.Category("ContactInfo")> _
<System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Kontakt-Info - Löschen' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")> _
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
Public Overridable Property msg_ContactInfo_Delete() As String
    Get
        Return Me._msg_ContactInfo_Delete
    End Get
    Set(value As String)
        Me._msg_ContactInfo_Delete = value
    End Set
End Property

''' <summary>
''' Already-deleted message for contact info, with #return#, #Zeit# and #Benutzer# as documented
''' placeholders.
''' </summary>
<System.ComponentModel.Category("ContactInfo")> _
<System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Kontakt-Info - Bereits Gelöscht' ein." & vbNewLine & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")> _
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
Public Overridable Property msg_ContactInfo_Killed() As String
    Get
        Return Me._msg_ContactInfo_Killed
    End Get
    Set(value As String)
        Me._msg_ContactInfo_Killed = value
    End Set
End Property

''' <summary>
''' Duplicate-record message for contact info, the last message entry in this category.
''' </summary>
<System.ComponentModel.Category("ContactInfo")> _
<System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Kontakt-Info - Bereits Vorhanden' ein." & vbNewLine & "Platzhalter #return# - für Umbruch")> _
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
Public Overridable Property msg_ContactInfo_DoubleRecord() As String
    Get
        ' Returns the stored template unchanged, placeholders included.
        Return Me._msg_ContactInfo_DoubleRecord
    End Get
    Set(value As String)
        Me._msg_ContactInfo_DoubleRecord = value
    End Set
End Property

#End Region

#End Region

#Region "ContactPersonType"

#Region "Properties"


''' <summary>
''' Button caption for the contact-person type, typed as TextType like the other buttons.
''' </summary>
<System.ComponentModel.Category("ContactPersonType")> _
<System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Partner-Art' ein.")> _
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
Public Overridable Property btn_ContactPersonType() As TextType
    Get
        Return Me._btn_ContactPersonType
    End Get
    Set(value As TextType)
        Me._btn_ContactPersonType = value
    End Set
End Property

''' <summary>
''' Main headline of the contact-person-type screen.
''' </summary>
<System.ComponentModel.Category("ContactPersonType")> _
<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Partner-Art - Überschrift' ein.")> _
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
Public Overridable Property lbl_ContactPersonType_Headline() As Text
    Get
        Return Me._lbl_ContactPersonType_Headline
    End Get
    Set(value As Text)
        Me._lbl_ContactPersonType_Headline = value
    End Set
End Property

''' <summary>
''' Register headline for the contact-person type. This category has only three entries here, with
''' no matchcode, list or message properties, so forms that need those texts must get them
''' elsewhere.
''' </summary>
<System.ComponentModel.Category("ContactPersonType")> _
<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Partner-Art - Überschrift der Auflistung' ein.")> _
<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)> _
Public Overridable Property lbl_ContactPersonType_Headline_Register() As Text
    Get
        ' Returns the register headline exactly as stored, with no fallback to the main headline.
        Return Me._lbl_ContactPersonType_Headline_Register
    End Get
    Set(value As Text)
        Me._lbl_ContactPersonType_Headline_Register = value
    End Set
End Property

#End Region

#End Region

#End Region

End Class
