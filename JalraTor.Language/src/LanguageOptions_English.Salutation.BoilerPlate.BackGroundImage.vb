' Declares this partial class's overrides of LanguageOptions properties that hold the captions and
' messages for four screens: salutation, background image, boiler plate and department. Every
' property is auto-implemented with no initializer, so each starts as Nothing and returns exactly
' what a caller or deserializer last stored. The attributes on each member work only at design
' time. Category groups it under its screen name in a PropertyGrid. Description supplies German
' help text for the grid. DesignerSerializationVisibility.Content tells a designer serializer to
' write the contents of the value instead of the value itself.
Imports System.ComponentModel

Partial Public Class LanguageOptions_English
    Inherits LanguageOptions

#Region "Salutation Def"

    ''' <summary>
    ''' The grid groups members by exact Category string, and every member in this region uses
    ''' "Salutation". A misspelt category on one property would move it into a group of its own.
    ''' </summary>
    <Category("Salutation")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Anrede - Briefkopf (z.Hd.)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Salutation_HeaderForTheAttentionOf As Text

    <Category("Salutation")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Anrede - Briefkopf (c/o)' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Salutation_HeaderCareOf As Text

    ''' <summary>
    ''' DesignerSerializationVisibilityAttribute and DesignerSerializationVisibility, both used in
    ''' this region, name the same attribute class. VB lets the Attribute suffix be dropped, so the
    ''' two spellings behave identically.
    ''' </summary>
    <Category("Salutation")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Anrede - Briefanrede 1' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Salutation_FormOfAddress1 As Text

    <Category("Salutation")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Anrede - Briefanrede 2 (klein)' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Salutation_FormOfAddress2 As Text

    ''' <summary>
    ''' The txt_ captions are properties separate from the lbl_ ones above. The label and the text
    ''' box for the same field can therefore carry different strings, and each must be assigned on
    ''' its own.
    ''' </summary>
    <Category("Salutation")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Anrede - Matchcode' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Salutation_Matchcode As Text

    <Category("Salutation")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Anrede - Briefkopf (z.Hd.)' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Salutation_HeaderForTheAttentionOf As Text

    <Category("Salutation")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Anrede - Briefkopf (c/o)' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Salutation_HeaderCareOf As Text

    <Category("Salutation")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Anrede - Briefanrede 1' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Salutation_FormOfAddress1 As Text

    <Category("Salutation")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Anrede - Briefanrede 2 (klein)' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Salutation_FormOfAddress2 As Text

    ''' <summary>
    ''' The list view caption is typed Text, like the labels and text boxes. The column captions
    ''' below are typed String, so code that fills this class must supply both kinds of value.
    ''' </summary>
    <Category("Salutation")>
    <Description("Hier geben Sie die Beschriftung des List-View für 'Anrede - Auflistung' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_Salutation As Text

    ''' <summary>
    ''' Column captions hold a plain String. The salutation list has four of them (matchcode,
    ''' attention, care-of and form of address), with one caption covering both form-of-address
    ''' variants.
    ''' </summary>
    <Category("Salutation")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Anrede - Matchcode' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Salutation_Matchcode As String

    <Category("Salutation")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Anrede - Briefkopf (z.Hd.)' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Salutation_HeaderForTheAttentionOf As String

    <Category("Salutation")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Anrede - Briefkopf (c/o)' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Salutation_HeaderCareOf As String

    <Category("Salutation")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Anrede - Briefanrede' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Salutation_FormOfAddress As String

    ''' <summary>
    ''' An attribute argument must be a constant expression. Joining literals with
    ''' ControlChars.NewLine, itself a constant, keeps it one and splits the help text so the
    ''' placeholder hint sits on its own line.
    ''' </summary>
    <Category("Salutation")>
    <Description("Hier geben Sie die Nachricht für 'Anrede - Löschen' ein." &
                 ControlChars.NewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Salutation_Delete As String

    ''' <summary>
    ''' The description lists three tokens that the message text may contain: #return# for a line
    ''' break, #Zeit# for the deletion date and time, and #Benutzer# for the deleting user. The
    ''' property stores the string as entered and performs no substitution itself.
    ''' </summary>
    <Category("Salutation")>
    <Description("Hier geben Sie die Nachricht für 'Anrede - Bereits Gelöscht' ein." &
                 ControlChars.NewLine &
                 "Platzhalter #return# - für Umbruch, " &
                 "#Zeit# - für Löschdatum und Zeit, " &
                 "#Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Salutation_Killed As String

    ''' <summary>
    ''' Only #return# is listed for the already-exists message. Unlike msg_Salutation_Killed, its
    ''' help text offers no time or user tokens.
    ''' </summary>
    <Category("Salutation")>
    <Description("Hier geben Sie die Nachricht für 'Anrede - Bereits Vorhanden' ein." &
                 ControlChars.NewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Salutation_DoubleRecord As String

    ''' <summary>
    ''' The def_ member holds an explanatory String about entering the standard form of address, not
    ''' a control caption. It follows the same attribute pattern as the captions.
    ''' </summary>
    <Category("Salutation")>
    <Description("Hier geben Sie eine Information zu der Eintragung der Standard Brief-Anrede ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property def_Salutation_FormOfAddressStandard As String

#End Region

#Region "Background Image Def"

    ''' <summary>
    ''' Button captions are typed TextType, not Text like the labels. Any code that assigns this
    ''' property must supply a TextType instance, and the same holds for btn_BoilerPlate and
    ''' btn_Department.
    ''' </summary>
    <Category("BackGroundImage")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Hintergrundbild' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_BackGroundImage As TextType

    <Category("BackGroundImage")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Hintergrundbild - Überschrift' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_BackGroundImage_Headline As Text

    ''' <summary>
    ''' The Register, Search and Selection headlines are three distinct properties. Nothing here
    ''' copies one into another, so each must be set separately even though they share the same grid
    ''' help text.
    ''' </summary>
    <Category("BackGroundImage")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Hintergrundbild - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_BackGroundImage_Headline_Register As Text

    <Category("BackGroundImage")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Hintergrundbild - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_BackGroundImage_Headline_Search As Text

    <Category("BackGroundImage")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Hintergrundbild - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_BackGroundImage_Headline_Selection As Text

    ''' <summary>
    ''' The label and the text box for the background image matchcode are separate Text properties,
    ''' matching the label/text box pairs in the salutation region.
    ''' </summary>
    <Category("BackGroundImage")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Hintergrundbild - Matchcode' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_BackGroundImage_Matchcode As Text

    <Category("BackGroundImage")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Hintergrundbild - Matchcode' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_BackGroundImage_Matchcode As Text

    <Category("BackGroundImage")>
    <Description("Hier geben Sie die Beschriftung des List-View für 'Hintergrundbild - Auflistung' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_BackGroundImage As Text

    ''' <summary>
    ''' This region has a single list view column caption, for the matchcode, whereas the salutation
    ''' region declares four.
    ''' </summary>
    <Category("BackGroundImage")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Hintergrundbild - Matchcode' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_BackGroundImage_Matchcode As String

    ''' <summary>
    ''' The delete-confirmation message advertises only the #return# line-break token, the same as
    ''' msg_Salutation_Delete.
    ''' </summary>
    <Category("BackGroundImage")>
    <Description("Hier geben Sie die Nachricht für 'Hintergrundbild - Löschen' ein." &
                 ControlChars.NewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_BackGroundImage_Delete As String

    ''' <summary>
    ''' The three tokens listed here (#return#, #Zeit# and #Benutzer#) are spelled exactly as in
    ''' msg_Salutation_Killed, so one message layout can be reused across record types.
    ''' </summary>
    <Category("BackGroundImage")>
    <Description("Hier geben Sie die Nachricht für 'Hintergrundbild - Bereits Gelöscht' ein." &
                 ControlChars.NewLine &
                 "Platzhalter #return# - für Umbruch, " &
                 "#Zeit# - für Löschdatum und Zeit, " &
                 "#Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_BackGroundImage_Killed As String

    <Category("BackGroundImage")>
    <Description("Hier geben Sie die Nachricht für 'Hintergrundbild - Bereits Vorhanden' ein." &
                 ControlChars.NewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_BackGroundImage_DoubleRecord As String

#End Region

#Region "Boiler Plate Def"

    ''' <summary>
    ''' The boiler plate region repeats the background image layout: button, three headlines,
    ''' matchcode label and text box, list view, one column and three messages. It adds a label/text
    ''' box pair for the text body.
    ''' </summary>
    <Category("BoilerPlate")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Textbaustein' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_BoilerPlate As TextType

    <Category("BoilerPlate")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Textbaustein - Überschrift' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_BoilerPlate_Headline As Text

    <Category("BoilerPlate")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Textbaustein - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_BoilerPlate_Headline_Register As Text

    <Category("BoilerPlate")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Textbaustein - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_BoilerPlate_Headline_Search As Text

    <Category("BoilerPlate")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Textbaustein - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_BoilerPlate_Headline_Selection As Text

    ''' <summary>
    ''' The capital C in MatchCode differs from lbl_BackGroundImage_Matchcode. VB identifiers are
    ''' case-insensitive, so this does not affect which base member is overridden. Reflection that
    ''' compares names ordinally would still see the spelling as written.
    ''' </summary>
    <Category("BoilerPlate")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Textbaustein - MatchCode' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_BoilerPlate_MatchCode As Text

    ''' <summary>
    ''' This label and txt_BoilerPlate_Text below caption the body text of a boiler plate,
    ''' separately from its matchcode.
    ''' </summary>
    <Category("BoilerPlate")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Textbaustein - Text' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_BoilerPlate_Text As Text

    <Category("BoilerPlate")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Textbaustein - MatchCode' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_BoilerPlate_MatchCode As Text

    <Category("BoilerPlate")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Textbaustein - Text' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_BoilerPlate_Text As Text

    <Category("BoilerPlate")>
    <Description("Hier geben Sie die Beschriftung des List-View für 'Textbaustein - Auflistung' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_BoilerPlate As Text

    <Category("BoilerPlate")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Textbaustein - Matchcode' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_BoilerPlate_Matchcode As String

    ''' <summary>
    ''' The delete message lists only #return#, consistent with the delete messages of the other
    ''' regions.
    ''' </summary>
    <Category("BoilerPlate")>
    <Description("Hier geben Sie die Nachricht für 'Textbaustein - Löschen' ein." &
                 ControlChars.NewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_BoilerPlate_Delete As String

    ''' <summary>
    ''' The already-deleted message offers the same three tokens as the other Killed messages, with
    ''' identical spelling and meaning.
    ''' </summary>
    <Category("BoilerPlate")>
    <Description("Hier geben Sie die Nachricht für 'Textbaustein - Bereits Gelöscht' ein." &
                 ControlChars.NewLine &
                 "Platzhalter #return# - für Umbruch, " &
                 "#Zeit# - für Löschdatum und Zeit, " &
                 "#Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_BoilerPlate_Killed As String

    ''' <summary>
    ''' The duplicate-record message lists only #return#, like msg_Salutation_DoubleRecord and
    ''' msg_BackGroundImage_DoubleRecord.
    ''' </summary>
    <Category("BoilerPlate")>
    <Description("Hier geben Sie die Nachricht für 'Textbaustein - Bereits Vorhanden' ein." &
                 ControlChars.NewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_BoilerPlate_DoubleRecord As String

#End Region

#Region "Department Def"

    ''' <summary>
    ''' The department region is smaller than the others. It declares a button, two headlines, and a
    ''' matchcode label and text box, with no Selection headline, list view, column caption or
    ''' messages.
    ''' </summary>
    <Category("Department")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Abteilung' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_Department As TextType

    <Category("Department")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Abteilung - Überschrift' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Department_Headline As Text

    <Category("Department")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Abteilung - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Department_Headline_Register As Text

    <Category("Department")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Abteilung - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Department_Headline_Search As Text

    ''' <summary>
    ''' The grid help text for this matchcode label names the department name field, so an editor
    ''' sees it described that way rather than as a matchcode.
    ''' </summary>
    <Category("Department")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Abteilung - Name' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Department_Matchcode As Text

    ''' <summary>
    ''' As with every member above, this override has no accessor logic. Adding a new caption to
    ''' this class also requires a matching Overridable or MustOverride member in LanguageOptions,
    ''' because Overrides fails to compile without one.
    ''' </summary>
    <Category("Department")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Abteilung - Name' ein.")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Department_Matchcode As Text

#End Region

End Class
