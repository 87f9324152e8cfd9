' Adds the caption and message properties for the currency, language and postal-code
' government-district screens to the partial LanguageOptions class. Each entry is an overridable
' auto-property with three attributes for the Windows Forms design tools: Category places it under
' a group in a property grid, Description supplies the German help line shown for it, and
' DesignerSerializationVisibility.Content asks the designer serializer to write out the value's
' contents rather than the reference. Labels, text boxes and list views hold Text values, the two
' buttons hold TextType values, and list-view columns and messages are plain strings. Nothing here
' reads, checks or converts the values, and every property stays Nothing until something assigns
' it.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#If False Then ' Language is built once, in LanguageOptions.OfficeSync.Language.ControlTexts.vb (with its File category); this copy stays out of the build.
    ''' <summary>
    ''' Because the condition is the literal False, the compiler drops this line entirely; VB
    ''' rejects two declarations of the same property in one partial class, so removing the #If
    ''' would break the build rather than add a second Language property.
    ''' </summary>
    Public Overridable Property Language As String
#End If

    ''' <summary>
    ''' The Currency group begins here. A property grid groups entries by the exact Category string,
    ''' so a differently spelled category would show up as a separate group.
    ''' </summary>
    <Category("Currency")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Währung - Symbol' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Currency_Symbol As Text

    <Category("Currency")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Währung - Kurs' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Currency_Rate As Text

    <Category("Currency")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Währung - Kurs - Änderungsdatum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Currency_RateDate As Text

    <Category("Currency")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Währung - Kurs - Abfrage bei Programmstart' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Currency_AskRate As Text

    ''' <summary>
    ''' Input-field captions are kept apart from the matching lbl_ entries, so a label and its text
    ''' box can carry different wording even though both use the Text type.
    ''' </summary>
    <Category("Currency")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Währung - Bezeichnung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Currency_Name As Text

    <Category("Currency")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Währung - Symbol' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Currency_Symbol As Text

    <Category("Currency")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Währung - Kurs' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Currency_Rate As Text

    ''' <summary>
    ''' The list view itself takes a Text value, while its column headers below are plain strings,
    ''' so a column carries only its caption.
    ''' </summary>
    <Category("Currency")>
    <Description("Hier geben Sie die Beschriftung des List-View für 'Währung - Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_Currency As Text

    ''' <summary>
    ''' Overridable lets a derived options class replace any single column caption without touching
    ''' the rest of the group.
    ''' </summary>
    <Category("Currency")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Währung - Bezeichnung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Currency_Name As String

    <Category("Currency")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Währung - Symbol' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Currency_Symbol As String

    <Category("Currency")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Währung - Kurs' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Currency_Rate As String

    <Category("Currency")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Währung - Kurs-Datum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Currency_RateDate As String

    <Category("Currency")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Währung - Kursabfrage bei Programmstart' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Currency_AskRate As String

    ''' <summary>
    ''' #return# is only a marker inside the stored string. This property keeps the text exactly as
    ''' entered, so the line break has to be substituted wherever the message is displayed.
    ''' </summary>
    <Category("Currency")>
    <Description("Hier geben Sie die Nachricht für 'Währung - Löschen' ein." & vbCrLf & "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Currency_Delete As String

    ''' <summary>
    ''' The Description argument is built with &amp; vbCrLf, which VB accepts in an attribute
    ''' because both operands are constants; the break appears in the help text. The message may
    ''' hold #Zeit# and #Benutzer# as well as #return#, so a translation should keep all three
    ''' markers spelled exactly as listed.
    ''' </summary>
    <Category("Currency")>
    <Description("Hier geben Sie die Nachricht für 'Währung - Bereits Gelöscht' ein." & vbCrLf & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Currency_Killed As String

    ''' <summary>
    ''' This is the third message of the group and has the same shape as the delete message: a plain
    ''' string whose only documented marker is #return#.
    ''' </summary>
    <Category("Currency")>
    <Description("Hier geben Sie die Nachricht für 'Währung - Bereits Vorhanden' ein." & vbCrLf & "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Currency_DoubleRecord As String

    ''' <summary>
    ''' The Language group starts with a button caption typed TextType. Buttons differ in type from
    ''' the Text labels, so a value cannot move between a button and a label property unless the two
    ''' types are related.
    ''' </summary>
    <Category("Language")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Sprache' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Language As TextType

    <Category("Language")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Sprache - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Language_Headline As Text

    ''' <summary>
    ''' The Register, Search and Selection headlines are three independent properties, so changing
    ''' the text of one leaves the other two as they were.
    ''' </summary>
    <Category("Language")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Sprache - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Language_Headline_Register As Text

    <Category("Language")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Sprache - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Language_Headline_Search As Text

    <Category("Language")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Sprache - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Language_Headline_Selection As Text

    ''' <summary>
    ''' The Matchcode and Identifier captions come as a lbl_/txt_ pair, in the same pattern the
    ''' currency group uses for its labels and fields.
    ''' </summary>
    <Category("Language")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Sprache - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Language_Matchcode As Text

    <Category("Language")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Sprache - Kürzel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Language_Identifier As Text

    <Category("Language")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Sprache - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Language_Matchcode As Text

    <Category("Language")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Sprache - Kürzel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Language_Identifier As Text

    <Category("Language")>
    <Description("Hier geben Sie die Beschriftung des List-View für 'Sprache - Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_Language As Text

    ''' <summary>
    ''' These two column captions are the language list's only headers in this class, and both are
    ''' plain strings like the currency columns.
    ''' </summary>
    <Category("Language")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Sprache - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Language_Matchcode As String

    <Category("Language")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Sprache - Sprach-Kürzel' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Language_Identifier As String

    ''' <summary>
    ''' The three language messages follow the currency messages' placeholder rules unchanged:
    ''' #return# in all three, and #Zeit# and #Benutzer# only in the Killed text.
    ''' </summary>
    <Category("Language")>
    <Description("Hier geben Sie die Nachricht für 'Sprache - Löschen' ein." & vbCrLf & "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Language_Delete As String

    <Category("Language")>
    <Description("Hier geben Sie die Nachricht für 'Sprache - Bereits Gelöscht' ein." & vbCrLf & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Language_Killed As String

    <Category("Language")>
    <Description("Hier geben Sie die Nachricht für 'Sprache - Bereits Vorhanden' ein." & vbCrLf & "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Language_DoubleRecord As String

    ''' <summary>
    ''' The category string keeps its underscore and is shown exactly as written. It matches no
    ''' other value checked in this code and is used only for grouping.
    ''' </summary>
    <Category("PostCode_GovernmentDistrict")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'PLZ - Regierungsbezirk' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_PostCode_GovernmentDistrict As TextType

    <Category("PostCode_GovernmentDistrict")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'PLZ - Regierungsbezirk - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PostCode_GovernmentDistrict_Headline As Text

    <Category("PostCode_GovernmentDistrict")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'PLZ - Regierungsbezirk - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PostCode_GovernmentDistrict_Headline_Register As Text

    <Category("PostCode_GovernmentDistrict")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'PLZ - Regierungsbezirk - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PostCode_GovernmentDistrict_Headline_Search As Text

    <Category("PostCode_GovernmentDistrict")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'PLZ - Regierungsbezirk - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PostCode_GovernmentDistrict_Headline_Selection As Text

    ''' <summary>
    ''' The fifth headline, Interface, has a description that speaks of a matching or sync screen
    ''' (Abgleich), unlike the three list headlines above it.
    ''' </summary>
    <Category("PostCode_GovernmentDistrict")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'PLZ - Regierungsbezirk - Überschrift des Abgleich' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PostCode_GovernmentDistrict_Headline_Interface As Text

    <Category("PostCode_GovernmentDistrict")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'PLZ - Regierungsbezirk - Name' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PostCode_GovernmentDistrict_Name As Text

    ''' <summary>
    ''' AGS stands for Amtlicher Gemeindeschlüssel, the official municipality key, as the
    ''' description itself spells out. Only the caption text is stored here, never a key value.
    ''' </summary>
    <Category("PostCode_GovernmentDistrict")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'PLZ - Regierungsbezirk - AGS (Amtlicher Gemeindeschlüssel)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PostCode_GovernmentDistrict_AGS As Text

    ''' <summary>
    ''' This label caption belongs to the Interface headline above, and its property name adds
    ''' ReplicationInfo.
    ''' </summary>
    <Category("PostCode_GovernmentDistrict")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'PLZ - Regierungsbezirk - Interface - Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PostCode_GovernmentDistrict_Interface_ReplicationInfo As Text

    <Category("PostCode_GovernmentDistrict")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'PLZ - Regierungsbezirk - Name' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_PostCode_GovernmentDistrict_Name As Text

    ''' <summary>
    ''' The AGS text-box caption pairs with the AGS label above, just as the Name entries pair, so
    ''' each field has a separate label and field caption.
    ''' </summary>
    <Category("PostCode_GovernmentDistrict")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'PLZ - Regierungsbezirk - AGS (Amtlicher Gemeindeschlüssel)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_PostCode_GovernmentDistrict_AGS As Text

    <Category("PostCode_GovernmentDistrict")>
    <Description("Hier geben Sie die Beschriftung des List-View für 'PLZ - Regierungsbezirk - Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_PostCode_GovernmentDistrict As Text

    <Category("PostCode_GovernmentDistrict")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'PLZ - Regierungsbezirk - Name' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_PostCode_GovernmentDistrict_Name As String

    ''' <summary>
    ''' The AGS column's description drops the long form given on the label and field, so a
    ''' translator sees only the short abbreviation here.
    ''' </summary>
    <Category("PostCode_GovernmentDistrict")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'PLZ - Regierungsbezirk - AGS' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_PostCode_GovernmentDistrict_AGS As String

    ''' <summary>
    ''' The delete message for government districts uses only #return#, like the delete messages of
    ''' the two other groups.
    ''' </summary>
    <Category("PostCode_GovernmentDistrict")>
    <Description("Hier geben Sie die Nachricht für 'PLZ - Regierungsbezirk - Löschen' ein." & vbCrLf & "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_PostCode_GovernmentDistrict_Delete As String

    ''' <summary>
    ''' The Killed message accepts #Zeit# for the deletion date and time and #Benutzer# for the
    ''' deleting user, together with #return#.
    ''' </summary>
    <Category("PostCode_GovernmentDistrict")>
    <Description("Hier geben Sie die Nachricht für 'PLZ - Regierungsbezirk - Bereits Gelöscht' ein." & vbCrLf & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_PostCode_GovernmentDistrict_Killed As String

    ''' <summary>
    ''' The file ends with the duplicate-record message. Like every other member, it has no
    ''' Implements clause, so none of these properties fulfills a member of iLanguage_KanBan on its
    ''' own.
    ''' </summary>
    <Category("PostCode_GovernmentDistrict")>
    <Description("Hier geben Sie die Nachricht für 'PLZ - Regierungsbezirk - Bereits Vorhanden' ein." & vbCrLf & "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_PostCode_GovernmentDistrict_DoubleRecord As String

End Class
