' Holds the English captions, list-view column headers and message texts for the postcode-city,
' postcode-street and state screens, each as an override of a LanguageOptions member. No property
' runs any code. Each one is auto-implemented, so a read returns whatever was last assigned, and a
' String member stays Nothing until something assigns it. The three attributes on every member
' only steer editing tools. Category picks the property-grid group, Description supplies the hint
' shown under the grid, and Content visibility tells the designer serializer to write out the
' assigned object's members rather than a reference to it.
Imports CSDatabase
Imports CSDownload
Imports CSEnumerations
Imports CSExtension
Imports System.Collections.Generic
Imports System.Net.Mail

Partial Public Class LanguageOptions_English : Inherits LanguageOptions

#Region "Postcode - City"

  ''' <summary>
  ''' The Category string must match its neighbours character for character, because a property grid
  ''' groups by exact text. Writing "Postcode_City" here would open a second group holding only this
  ''' entry. Because the member is Overrides, its name and its Text type must stay identical to the
  ''' declaration in LanguageOptions, or the class no longer compiles.
  ''' </summary>
  <ComponentModel.Category("PostCode_City")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'PLZ - Ort - Ortsteil' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property lbl_PostCode_City_District As Text

  ''' <summary>
  ''' Every member of this region repeats the same three attributes, and only the Description
  ''' differs. A change to grouping or serialization therefore has to be made on each member, not
  ''' just one.
  ''' </summary>
  <ComponentModel.Category("PostCode_City")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'PLZ - Ort - AGS (Amtlicher Gemeindeschlüssel)' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property lbl_PostCode_City_AGS As Text

  ''' <summary>
  ''' With Content visibility on a Text-typed member, the designer serializer writes out the members
  ''' of the assigned Text object instead of emitting a new assignment of the property itself.
  ''' </summary>
  <ComponentModel.Category("PostCode_City")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'PLZ - Ort - Interface - Info' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property lbl_PostCode_City_Interface_ReplicationInfo As Text

  ''' <summary>
  ''' Labels, text boxes and the list view itself use the Text type, while list-view columns,
  ''' messages and form descriptions further down use String. Keep each member in its kind, since
  ''' changing a type breaks the override.
  ''' </summary>
  <ComponentModel.Category("PostCode_City")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'PLZ - Ort - Matchcode' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property txt_PostCode_City_Matchcode As Text

  <ComponentModel.Category("PostCode_City")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'PLZ - Ort - Name' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property txt_PostCode_City_Name As Text

  <ComponentModel.Category("PostCode_City")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'PLZ - Ort - PLZ' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property txt_PostCode_City_Postcode As Text

  <ComponentModel.Category("PostCode_City")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'PLZ - Ort - Ortsteil' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property txt_PostCode_City_District As Text

  <ComponentModel.Category("PostCode_City")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'PLZ - Ort - AGS (Amtlicher Gemeindeschlüssel)' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property txt_PostCode_City_AGS As Text

  ''' <summary>
  ''' The list view takes a Text, but each of its columns below is a plain String, one member per
  ''' column caption.
  ''' </summary>
  <ComponentModel.Category("PostCode_City")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'PLZ - Ort - Auflistung' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property lsv_PostCode_City As Text
  ''' <summary>
  ''' This and the next four String members are the city list's column captions. With no initializer
  ''' they read as Nothing until assigned, so any caller that measures or concatenates them before
  ''' loading sees Nothing rather than an empty string.
  ''' </summary>
  <ComponentModel.Category("PostCode_City")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'PLZ - Ort - Matchcode' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property lsv_clm_PostCode_City_Matchcode As String

  <ComponentModel.Category("PostCode_City")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'PLZ - Ort - Name' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property lsv_clm_PostCode_City_Name As String

  <ComponentModel.Category("PostCode_City")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'PLZ - Ort - PLZ' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property lsv_clm_PostCode_City_Postcode As String

  <ComponentModel.Category("PostCode_City")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'PLZ - Ort - Ortsteil' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property lsv_clm_PostCode_City_District As String

  <ComponentModel.Category("PostCode_City")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'PLZ - Ort - AGS (Amtlicher Gemeindeschlüssel)' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property lsv_clm_PostCode_City_AGS As String

  ''' <summary>
  ''' Attribute arguments must be constant expressions, which is why the description joins its two
  ''' lines with the vbNewLine constant. Environment.NewLine is a property and would not compile in
  ''' this position. The description names #return# as the line-break token for this message, so an
  ''' English value should keep that token spelled exactly as written.
  ''' </summary>
  <ComponentModel.Category("PostCode_City")>
  <ComponentModel.Description("Hier geben Sie die Nachricht für 'PLZ - Ort - Löschen' ein." & vbNewLine &
                              "Platzhalter #return# - für Umbruch")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property msg_PostCode_City_Delete As String

  ''' <summary>
  ''' The description names three tokens for this message: #return#, #Zeit# for the deletion date
  ''' and time, and #Benutzer# for the user who deleted the record. The token names are German and
  ''' stay untranslated inside the English text. For example, "Already deleted on #Zeit# by
  ''' #Benutzer#." keeps all three spelled as the description lists them.
  ''' </summary>
  <ComponentModel.Category("PostCode_City")>
  <ComponentModel.Description("Hier geben Sie die Nachricht für 'PLZ - Ort - Bereits Gelöscht' ein." & vbNewLine &
                              "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property msg_PostCode_City_Killed As String

  ''' <summary>
  ''' Only #return# is named for the duplicate-record message, so #Zeit# or #Benutzer# placed here
  ''' has no token listed for it in this description.
  ''' </summary>
  <ComponentModel.Category("PostCode_City")>
  <ComponentModel.Description("Hier geben Sie die Nachricht für 'PLZ - Ort - Bereits Vorhanden' ein." & vbNewLine &
                              "Platzhalter #return# - für Umbruch")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property msg_PostCode_City_DoubleRecord As String

  ''' <summary>
  ''' Same single #return# token as the other messages of this region. The text itself is the one
  ''' shown when the import cannot identify a state for a record, per its description.
  ''' </summary>
  <ComponentModel.Category("PostCode_City")>
  <ComponentModel.Description("Hier geben Sie die Nachricht für 'PLZ - Ort - Kein Land zu identifizieren' ein." & vbNewLine &
                              "Platzhalter #return# - für Umbruch")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property msg_PostCode_City_Interface_StateError As String

  ''' <summary>
  ''' Unlike the labels, the form description is a String with no token list in its Description, so
  ''' it is entered as a plain caption.
  ''' </summary>
  <ComponentModel.Category("PostCode_City")>
  <ComponentModel.Description("Hier geben Sie die Beschreibung eines Forms für 'PLZ - Ort - Import (Abgleich)' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property frm_PostCode_City_Interface As String
#End Region

#Region "PostCode - Street"

  ''' <summary>
  ''' Button captions use TextType, a third type distinct from both Text and String. As with every
  ''' Overrides member, that type is fixed by LanguageOptions and cannot be changed here alone.
  ''' </summary>
  <ComponentModel.Category("PostCode_Street")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'PLZ - Straßen' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property btn_PostCode_Street As TextType

  ''' <summary>
  ''' The street region opens with a button and a set of headline labels that have no counterpart in
  ''' the city region shown above.
  ''' </summary>
  <ComponentModel.Category("PostCode_Street")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'PLZ - Straße - Überschrift' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property lbl_PostCode_Street_Headline As Text

  ''' <summary>
  ''' The Register, Search and Selection headlines carry an identical Description string, so in a
  ''' property grid only their property names tell them apart.
  ''' </summary>
  <ComponentModel.Category("PostCode_Street")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'PLZ - Straße - Überschrift der Auflistung' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property lbl_PostCode_Street_Headline_Register As Text

  <ComponentModel.Category("PostCode_Street")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'PLZ - Straße - Überschrift der Auflistung' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property lbl_PostCode_Street_Headline_Search As Text

  <ComponentModel.Category("PostCode_Street")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'PLZ - Straße - Überschrift der Auflistung' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property lbl_PostCode_Street_Headline_Selection As Text

  ''' <summary>
  ''' The interface headline is the one headline whose Description names the import screen rather
  ''' than the listing.
  ''' </summary>
  <ComponentModel.Category("PostCode_Street")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'PLZ - Straße - Überschrift des Abgleich' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property lbl_PostCode_Street_Headline_Interface As Text

  ''' <summary>
  ''' Name and AddOn appear three times in this region: as a label (Text), as a text box (Text) and
  ''' as a list column (String). A rename therefore touches three members and their base
  ''' declarations.
  ''' </summary>
  <ComponentModel.Category("PostCode_Street")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'PLZ - Straße - Name' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property lbl_PostCode_Street_Name As Text

  <ComponentModel.Category("PostCode_Street")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'PLZ - Straße - Zusatz' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property lbl_PostCode_Street_AddOn As Text

  ''' <summary>
  ''' Mirrors lbl_PostCode_City_Interface_ReplicationInfo, and both are Text-typed labels for the
  ''' import screen.
  ''' </summary>
  <ComponentModel.Category("PostCode_Street")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'PLZ - Straße - Interface - Info' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property lbl_PostCode_Street_Interface_ReplicationInfo As Text

  <ComponentModel.Category("PostCode_Street")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'PLZ - Straße - Name' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property txt_PostCode_Street_Name As Text

  <ComponentModel.Category("PostCode_Street")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'PLZ - Straße - Zusatz' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property txt_PostCode_Street_AddOn As Text

  ''' <summary>
  ''' The street list has only two column members below, name and add-on, against five for the city
  ''' list.
  ''' </summary>
  <ComponentModel.Category("PostCode_Street")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'PLZ - Straße - Auflistung' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property lsv_PostCode_Street As Text

  <ComponentModel.Category("PostCode_Street")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'PLZ - Straße - Name' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property lsv_clm_PostCode_Street_Name As String

  <ComponentModel.Category("PostCode_Street")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'PLZ - Straße - Zusatz' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property lsv_clm_PostCode_Street_AddOn As String

  ''' <summary>
  ''' The street messages repeat the city messages with the same token sets per message. When a
  ''' token is added to one region, the matching member here is the one to keep in step.
  ''' </summary>
  <ComponentModel.Category("PostCode_Street")>
  <ComponentModel.Description("Hier geben Sie die Nachricht für 'PLZ - Straße - Löschen' ein." & vbNewLine &
                              "Platzhalter #return# - für Umbruch")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property msg_PostCode_Street_Delete As String

  ''' <summary>
  ''' Same three-token list as msg_PostCode_City_Killed: #return#, #Zeit# and #Benutzer#, each kept
  ''' literally in the English value.
  ''' </summary>
  <ComponentModel.Category("PostCode_Street")>
  <ComponentModel.Description("Hier geben Sie die Nachricht für 'PLZ - Straße - Bereits Gelöscht' ein." & vbNewLine &
                              "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property msg_PostCode_Street_Killed As String

  ''' <summary>
  ''' Only #return# is named, matching msg_PostCode_City_DoubleRecord.
  ''' </summary>
  <ComponentModel.Category("PostCode_Street")>
  <ComponentModel.Description("Hier geben Sie die Nachricht für 'PLZ - Straße - Bereits Vorhanden' ein." & vbNewLine &
                              "Platzhalter #return# - für Umbruch")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property msg_PostCode_Street_DoubleRecord As String

  ''' <summary>
  ''' Only #return# is named, matching msg_PostCode_City_Interface_StateError.
  ''' </summary>
  <ComponentModel.Category("PostCode_Street")>
  <ComponentModel.Description("Hier geben Sie die Nachricht für 'PLZ - Straße - Kein Land zu identifizieren' ein." & vbNewLine &
                              "Platzhalter #return# - für Umbruch")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property msg_PostCode_Street_Interface_StateError As String

  ''' <summary>
  ''' Plain String caption for the street import form, and the last member of the PostCode_Street
  ''' category.
  ''' </summary>
  <ComponentModel.Category("PostCode_Street")>
  <ComponentModel.Description("Hier geben Sie die Beschreibung eines Forms für 'PLZ - Straße - Import (Abgleich)' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property frm_PostCode_Street_Interface As String
#End Region

#Region "State"

  ''' <summary>
  ''' The State region repeats the button-plus-headlines layout of the street region. Within this
  ''' region it declares no text boxes, list view, columns or messages, only a TextType button and
  ''' Text labels.
  ''' </summary>
  <ComponentModel.Category("State")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Land' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property btn_State As TextType

  <ComponentModel.Category("State")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Land - Überschrift' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property lbl_State_Headline As Text

  ''' <summary>
  ''' Shares its Description text with the Search and Selection headlines that follow, exactly as
  ''' the street headlines do.
  ''' </summary>
  <ComponentModel.Category("State")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Land - Überschrift der Auflistung' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property lbl_State_Headline_Register As Text

  <ComponentModel.Category("State")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Land - Überschrift der Auflistung' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property lbl_State_Headline_Search As Text

  <ComponentModel.Category("State")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Land - Überschrift der Auflistung' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property lbl_State_Headline_Selection As Text

  <ComponentModel.Category("State")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Land - Name' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property lbl_State_Name As Text

  ''' <summary>
  ''' Identifier, EDIIdentifier and Prefix are three separate labels, each with its own Description.
  ''' Moving text between them changes which label shows it.
  ''' </summary>
  <ComponentModel.Category("State")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Land - Länderkennung' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property lbl_State_Identifier As Text

  ''' <summary>
  ''' A Text label like the others. Nothing in this class ties it to a boolean or to any input
  ''' control.
  ''' </summary>
  <ComponentModel.Category("State")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Land - Europäische Union' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property lbl_State_EU As Text

  <ComponentModel.Category("State")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Land - EDI-Kennung' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property lbl_State_EDIIdentifier As Text

  <ComponentModel.Category("State")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Land - Ländervorwahl' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property lbl_State_Prefix As Text

  ''' <summary>
  ''' Only the label caption is stored here. No list of languages or other values is declared in
  ''' this class.
  ''' </summary>
  <ComponentModel.Category("State")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Land - Sprache' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property lbl_State_Language As Text

  ''' <summary>
  ''' Last member of the State category and of the class. Like every label here it takes a Text
  ''' instance, so assigning a plain String will not compile unless Text provides a conversion from
  ''' String.
  ''' </summary>
  <ComponentModel.Category("State")>
  <ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Land - Lieferung erlaubt' ein.")>
  <ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
  Public Overrides Property lbl_State_DeliveryActive As Text
#End Region

End Class
