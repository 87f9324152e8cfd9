' Declares the PostCode_City, PostCode_Street, CreditReason and ReminderTemplate part of the
' partial LanguageOptions class as Overridable auto-properties holding captions, list texts,
' messages and form descriptions. Each property carries three attributes. Category sets the group
' it appears under in a PropertyGrid, Description supplies the help text shown for it, and
' DesignerSerializationVisibility.Content tells the designer serializer to write out the
' property's contents. No logic runs here, so each value keeps its type's default until something
' assigns it, and a derived class can override any member. The class states that it implements
' iLanguage_KanBan, although no property in this part has an Implements clause.
Partial Public Class LanguageOptions
  Implements JalraTor.Language.iLanguage_KanBan

#Region "PostCode_City"

  ''' <summary>
  ''' Message for deleting a postcode and city record. Its Description lists #return# as the only
  ''' placeholder, used for a line break.
  ''' </summary>
  <ComponentModel.Category("PostCode_City")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  <ComponentModel.Description("Hier geben Sie die Nachricht für 'PLZ - Ort - Löschen' ein." & vbNewLine &
          "Platzhalter #return# - für Umbruch")>
  Public Overridable Property msg_PostCode_City_Delete As String

  ''' <summary>
  ''' Message for a record that is already deleted. The Description lists three tokens: #return# for
  ''' a break, #Zeit# for the deletion date and time, and #Benutzer# for the user who deleted it. A
  ''' translated text should keep them spelled exactly as listed.
  ''' </summary>
  <ComponentModel.Category("PostCode_City")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  <ComponentModel.Description("Hier geben Sie die Nachricht für 'PLZ - Ort - Bereits Gelöscht' ein." & vbNewLine &
          "Platzhalter #return# - für Umbruch, " &
          "#Zeit# - für Löschdatum und Zeit, " &
          "#Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
  Public Overridable Property msg_PostCode_City_Killed As String

  ''' <summary>
  ''' Message for a record that already exists. Like the delete message it lists only #return#,
  ''' unlike the Killed text with its time and user tokens.
  ''' </summary>
  <ComponentModel.Category("PostCode_City")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  <ComponentModel.Description("Hier geben Sie die Nachricht für 'PLZ - Ort - Bereits Vorhanden' ein." & vbNewLine &
          "Platzhalter #return# - für Umbruch")>
  Public Overridable Property msg_PostCode_City_DoubleRecord As String

  ''' <summary>
  ''' Like the other multi-line Descriptions, this one is joined with &amp; and vbNewLine. That
  ''' compiles because attribute arguments must be constants, and both parts are constant strings.
  ''' </summary>
  <ComponentModel.Category("PostCode_City")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  <ComponentModel.Description("Hier geben Sie die Nachricht für 'PLZ - Ort - Kein Land zu identifizieren' ein." & vbNewLine &
          "Platzhalter #return# - für Umbruch")>
  Public Overridable Property msg_PostCode_City_Interface_StateError As String

  ''' <summary>
  ''' Unlike the msg_ members, this frm_ string has no placeholder note and no vbNewLine in its
  ''' Description, so its help text is a single line.
  ''' </summary>
  <ComponentModel.Category("PostCode_City")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  <ComponentModel.Description("Hier geben Sie die Beschreibung eines Forms für 'PLZ - Ort - Import (Abgleich)' ein.")>
  Public Overridable Property frm_PostCode_City_Interface As String


#End Region


#Region "PostCode_Street"

  ''' <summary>
  ''' The btn_ members are typed TextType, the lbl_, txt_ and lsv_ captions use Text, and the
  ''' column, item, message and form texts use String. Changing a declared type changes what the
  ''' designer serializer walks into under the Content setting.
  ''' </summary>
  <ComponentModel.Category("PostCode_Street")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  <ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'PLZ - Straßen' ein.")>
  Public Overridable Property btn_PostCode_Street As TextType

  ''' <summary>
  ''' The Category string, not the surrounding #Region, decides the grid group. It must therefore
  ''' match "PostCode_Street" exactly for this member to sit with its neighbours.
  ''' </summary>
  <ComponentModel.Category("PostCode_Street")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'PLZ - Straße - Überschrift' ein.")>
  Public Overridable Property lbl_PostCode_Street_Headline As Text

  ''' <summary>
  ''' Headline of the list. Register, Search and Selection form a trio that is repeated for
  ''' CreditReason and ReminderTemplate, and each is a separate property that can hold its own text.
  ''' </summary>
  <ComponentModel.Category("PostCode_Street")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'PLZ - Straße - Überschrift der Auflistung' ein.")>
  Public Overridable Property lbl_PostCode_Street_Headline_Register As Text

  ''' <summary>
  ''' This Description is word for word the same as the one for
  ''' lbl_PostCode_Street_Headline_Register. In the grid's help pane, only the property name tells
  ''' Search apart from Register.
  ''' </summary>
  <ComponentModel.Category("PostCode_Street")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'PLZ - Straße - Überschrift der Auflistung' ein.")>
  Public Overridable Property lbl_PostCode_Street_Headline_Search As Text

  ''' <summary>
  ''' Selection headline, which shares the same list-heading Description. As an auto-property it
  ''' holds the default value of Text until a value is assigned.
  ''' </summary>
  <ComponentModel.Category("PostCode_Street")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'PLZ - Straße - Überschrift der Auflistung' ein.")>
  Public Overridable Property lbl_PostCode_Street_Headline_Selection As Text

#Region "CustomsTariffNumber"

  ''' <summary>
  ''' This property sits inside a region named "CustomsTariffNumber" but carries the Category
  ''' "PostCode_Street". In the grid it is therefore listed with the other
  ''' PostCode_Street texts.
  ''' </summary>
  <ComponentModel.Category("PostCode_Street")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'PLZ - Straße - Überschrift des Abgleich' ein.")>
  Public Overridable Property lbl_PostCode_Street_Headline_Interface As Text

#End Region


  ''' <summary>
  ''' Label for the street name. It is paired with txt_PostCode_Street_Name and
  ''' lsv_clm_PostCode_Street_Name, which carry the text box and list column texts for the same
  ''' field.
  ''' </summary>
  <ComponentModel.Category("PostCode_Street")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'PLZ - Straße - Name' ein.")>
  Public Overridable Property lbl_PostCode_Street_Name As Text

  ''' <summary>
  ''' Label for the street add-on field. It is the counterpart of txt_PostCode_Street_AddOn and
  ''' lsv_clm_PostCode_Street_AddOn.
  ''' </summary>
  <ComponentModel.Category("PostCode_Street")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'PLZ - Straße - Zusatz' ein.")>
  Public Overridable Property lbl_PostCode_Street_AddOn As Text

  ''' <summary>
  ''' Label for replication info on the street import. Like every member here it is Overridable, so
  ''' a derived language class can supply its own text through an override.
  ''' </summary>
  <ComponentModel.Category("PostCode_Street")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'PLZ - Straße - Interface - Info' ein.")>
  Public Overridable Property lbl_PostCode_Street_Interface_ReplicationInfo As Text

  ''' <summary>
  ''' Text for the street name text box. It is typed Text like the labels, whereas the matching list
  ''' column below is a plain String.
  ''' </summary>
  <ComponentModel.Category("PostCode_Street")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'PLZ - Straße - Name' ein.")>
  Public Overridable Property txt_PostCode_Street_Name As Text

  ''' <summary>
  ''' Text box text for the street add-on. Its Description differs from the label's only in naming a
  ''' text field instead of a label.
  ''' </summary>
  <ComponentModel.Category("PostCode_Street")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'PLZ - Straße - Zusatz' ein.")>
  Public Overridable Property txt_PostCode_Street_AddOn As Text

  ''' <summary>
  ''' Caption for the street list view as a whole. Its column headings are the two separate String
  ''' properties that follow.
  ''' </summary>
  <ComponentModel.Category("PostCode_Street")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'PLZ - Straße - Auflistung' ein.")>
  Public Overridable Property lsv_PostCode_Street As Text

  ''' <summary>
  ''' Column heading for the street name. Because it is a String, an unassigned value reads as
  ''' Nothing, so whatever uses it has to allow for that.
  ''' </summary>
  <ComponentModel.Category("PostCode_Street")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'PLZ - Straße - Name' ein.")>
  Public Overridable Property lsv_clm_PostCode_Street_Name As String

  ''' <summary>
  ''' Column heading for the add-on field. It and the name column are the only column texts declared
  ''' for streets in this part.
  ''' </summary>
  <ComponentModel.Category("PostCode_Street")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'PLZ - Straße - Zusatz' ein.")>
  Public Overridable Property lsv_clm_PostCode_Street_AddOn As String

  ''' <summary>
  ''' Street delete message. Its Description pattern and placeholder set match
  ''' msg_PostCode_City_Delete, so both regions offer the same #return# token.
  ''' </summary>
  <ComponentModel.Category("PostCode_Street")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  <ComponentModel.Description("Hier geben Sie die Nachricht für 'PLZ - Straße - Löschen' ein." & vbNewLine &
          "Platzhalter #return# - für Umbruch")>
  Public Overridable Property msg_PostCode_Street_Delete As String

  ''' <summary>
  ''' Street already-deleted message, with the same three placeholders as the city version:
  ''' #return#, #Zeit# and #Benutzer#.
  ''' </summary>
  <ComponentModel.Category("PostCode_Street")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  <ComponentModel.Description("Hier geben Sie die Nachricht für 'PLZ - Straße - Bereits Gelöscht' ein." & vbNewLine &
          "Platzhalter #return# - für Umbruch, " &
          "#Zeit# - für Löschdatum und Zeit, " &
          "#Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
  Public Overridable Property msg_PostCode_Street_Killed As String

  ''' <summary>
  ''' Street duplicate-record message. Like the other DoubleRecord texts, it lists only the line
  ''' break placeholder.
  ''' </summary>
  <ComponentModel.Category("PostCode_Street")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  <ComponentModel.Description("Hier geben Sie die Nachricht für 'PLZ - Straße - Bereits Vorhanden' ein." & vbNewLine &
          "Platzhalter #return# - für Umbruch")>
  Public Overridable Property msg_PostCode_Street_DoubleRecord As String

  ''' <summary>
  ''' Street interface message for when no country can be identified. Its Description repeats the
  ''' city wording with Straße in place of Ort.
  ''' </summary>
  <ComponentModel.Category("PostCode_Street")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  <ComponentModel.Description("Hier geben Sie die Nachricht für 'PLZ - Straße - Kein Land zu identifizieren' ein." & vbNewLine &
          "Platzhalter #return# - für Umbruch")>
  Public Overridable Property msg_PostCode_Street_Interface_StateError As String

  ''' <summary>
  ''' Form description for the street import. Like the city form text, it is a String with a
  ''' one-line Description.
  ''' </summary>
  <ComponentModel.Category("PostCode_Street")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  <ComponentModel.Description("Hier geben Sie die Beschreibung eines Forms für 'PLZ - Straße - Import (Abgleich)' ein.")>
  Public Overridable Property frm_PostCode_Street_Interface As String


#End Region


#Region "CreditReason"

  ''' <summary>
  ''' The CreditReason region starts its own Category, so these members form a separate group in the
  ''' grid. Its button text uses TextType like the other btn_ members.
  ''' </summary>
  <ComponentModel.Category("CreditReason")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  <ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Gutschrift-Grund' ein.")>
  Public Overridable Property btn_CreditReason As TextType

  ''' <summary>
  ''' Headline label for credit reasons, following the same Headline naming as the other regions.
  ''' </summary>
  <ComponentModel.Category("CreditReason")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Gutschrift-Grund - Überschrift' ein.")>
  Public Overridable Property lbl_CreditReason_Headline As Text

  ''' <summary>
  ''' List headline. As in the street region, Register, Search and Selection all share one
  ''' Description string.
  ''' </summary>
  <ComponentModel.Category("CreditReason")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Gutschrift-Grund - Überschrift der Auflistung' ein.")>
  Public Overridable Property lbl_CreditReason_Headline_Register As Text

  <ComponentModel.Category("CreditReason")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Gutschrift-Grund - Überschrift der Auflistung' ein.")>
  Public Overridable Property lbl_CreditReason_Headline_Search As Text

  ''' <summary>
  ''' Selection headline, the third of the trio that shares the list-heading Description.
  ''' </summary>
  <ComponentModel.Category("CreditReason")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Gutschrift-Grund - Überschrift der Auflistung' ein.")>
  Public Overridable Property lbl_CreditReason_Headline_Selection As Text

  ''' <summary>
  ''' Label for the matchcode. CreditReason uses a matchcode in place of the name and add-on fields
  ''' that streets have.
  ''' </summary>
  <ComponentModel.Category("CreditReason")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Gutschrift-Grund - Matchcode' ein.")>
  Public Overridable Property lbl_CreditReason_Matchcode As Text

  ''' <summary>
  ''' Text box text for the matchcode, pairing with the label above and the list column below.
  ''' </summary>
  <ComponentModel.Category("CreditReason")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Gutschrift-Grund - Matchcode' ein.")>
  Public Overridable Property txt_CreditReason_Matchcode As Text

  ''' <summary>
  ''' Caption for the credit reason list view. It is typed Text, unlike its String column and item
  ''' texts.
  ''' </summary>
  <ComponentModel.Category("CreditReason")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'Gutschrift-Grund - Auflistung' ein.")>
  Public Overridable Property lsv_CreditReason As Text

  ''' <summary>
  ''' Heading for the matchcode column, the single column text declared in this region.
  ''' </summary>
  <ComponentModel.Category("CreditReason")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Gutschrift-Grund - Matchcode' ein.")>
  Public Overridable Property lsv_clm_CreditReason_Matchcode As String

  ''' <summary>
  ''' List item text for the entry described as valid without credit reasons. Together with the next
  ''' two, these are the only lsv_itm_ members in this part.
  ''' </summary>
  <ComponentModel.Category("CreditReason")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Items für 'Gutschrift-Grund - ohne Gutschrift-Gründe gültig' ein.")>
  Public Overridable Property lsv_itm_CreditReason_Valid_WithoutCreditReasons As String

  ''' <summary>
  ''' Item text for validity across all credit reasons, the opposite case to the previous item.
  ''' </summary>
  <ComponentModel.Category("CreditReason")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Items für 'Gutschrift-Grund - bei allen Gutschrift-Gründen gültig' ein.")>
  Public Overridable Property lsv_itm_CreditReason_Valid_ForAllCreditReasons As String

  ''' <summary>
  ''' Item text for the state in which no further choice is possible. Being a String with no
  ''' placeholder note, it reads as Nothing until assigned.
  ''' </summary>
  <ComponentModel.Category("CreditReason")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Items für 'Gutschrift-Grund - keine weitere Auswahl möglich' ein.")>
  Public Overridable Property lsv_itm_CreditReason_NoFurtherChoice As String

  ''' <summary>
  ''' Credit reason delete message, with only #return# listed as a placeholder.
  ''' </summary>
  <ComponentModel.Category("CreditReason")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  <ComponentModel.Description("Hier geben Sie die Nachricht für 'Gutschrift-Grund - Löschen' ein." & vbNewLine &
          "Platzhalter #return# - für Umbruch")>
  Public Overridable Property msg_CreditReason_Delete As String

  ''' <summary>
  ''' Already-deleted message, using the same three tokens as the other Killed texts.
  ''' </summary>
  <ComponentModel.Category("CreditReason")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  <ComponentModel.Description("Hier geben Sie die Nachricht für 'Gutschrift-Grund - Bereits Gelöscht' ein." & vbNewLine &
          "Platzhalter #return# - für Umbruch, " &
          "#Zeit# - für Löschdatum und Zeit, " &
          "#Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
  Public Overridable Property msg_CreditReason_Killed As String

  ''' <summary>
  ''' Duplicate-record message. This region declares no interface error message or form text, unlike
  ''' the two postcode regions.
  ''' </summary>
  <ComponentModel.Category("CreditReason")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  <ComponentModel.Description("Hier geben Sie die Nachricht für 'Gutschrift-Grund - Bereits Vorhanden' ein." & vbNewLine &
          "Platzhalter #return# - für Umbruch")>
  Public Overridable Property msg_CreditReason_DoubleRecord As String


#End Region


#Region "ReminderTemplate"

  ''' <summary>
  ''' The ReminderTemplate region opens with its button text, again typed TextType.
  ''' </summary>
  <ComponentModel.Category("ReminderTemplate")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  <ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Wiedervorlage-Vorlagen' ein.")>
  Public Overridable Property btn_ReminderTemplate As TextType

  ''' <summary>
  ''' Headline label. Its Description and the Register one below use the plural Vorlagen, while the
  ''' later members use the singular Vorlage. These strings are only help text and do not affect
  ''' which property is used.
  ''' </summary>
  <ComponentModel.Category("ReminderTemplate")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Wiedervorlage-Vorlagen - Überschrift' ein.")>
  Public Overridable Property lbl_ReminderTemplate_Headline As Text

  <ComponentModel.Category("ReminderTemplate")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Wiedervorlage-Vorlagen - Überschrift der Auflistung' ein.")>
  Public Overridable Property lbl_ReminderTemplate_Headline_Register As Text

  ''' <summary>
  ''' Search headline. Its Description matches Selection's word for word and differs from Register's
  ''' only by singular versus plural.
  ''' </summary>
  <ComponentModel.Category("ReminderTemplate")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Wiedervorlage-Vorlage - Überschrift der Auflistung' ein.")>
  Public Overridable Property lbl_ReminderTemplate_Headline_Search As Text

  <ComponentModel.Category("ReminderTemplate")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Wiedervorlage-Vorlage - Überschrift der Auflistung' ein.")>
  Public Overridable Property lbl_ReminderTemplate_Headline_Selection As Text

  ''' <summary>
  ''' Matchcode label. In this part the region declares only the button and labels, with no txt_,
  ''' lsv_ or msg_ members.
  ''' </summary>
  <ComponentModel.Category("ReminderTemplate")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Wiedervorlage-Vorlage - Matchcode' ein.")>
  Public Overridable Property lbl_ReminderTemplate_Matchcode As Text

  ''' <summary>
  ''' Label for the title field. Its Description uses the English word Title among German text,
  ''' which affects only the help pane.
  ''' </summary>
  <ComponentModel.Category("ReminderTemplate")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Wiedervorlage-Vorlage - Title' ein.")>
  Public Overridable Property lbl_ReminderTemplate_Title As Text

  ''' <summary>
  ''' Label for the body text field of a template.
  ''' </summary>
  <ComponentModel.Category("ReminderTemplate")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Wiedervorlage-Vorlage - Text' ein.")>
  Public Overridable Property lbl_ReminderTemplate_Text As Text

  ''' <summary>
  ''' Label whose Description says Type while its name says EventType. Other code refers to the
  ''' property by name, so renaming it breaks those references, whereas editing the Description does
  ''' not.
  ''' </summary>
  <ComponentModel.Category("ReminderTemplate")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Wiedervorlage-Vorlage - Type' ein.")>
  Public Overridable Property lbl_ReminderTemplate_EventType As Text

#End Region


End Class
