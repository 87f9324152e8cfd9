' Holds the translatable captions and messages for the federal-state, function, document-source,
' group, sales-help and telephony special-day screens, as one partial part of LanguageOptions,
' which declares that it implements iLanguage_KanBan. Each entry is an overridable property. Its
' Category attribute groups it in a property grid, and its Description attribute supplies the
' German help text shown for it there. Most entries are auto-implemented and marked for content
' serialization, so a designer writes a Text or TextType value out through its own members rather
' than as one reference. Two document-source entries instead read and write private backing
' fields, which gives a subclass an override point. System.ComponentModel is imported for these
' attributes.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan


    ''' <summary>
    ''' Plain String message. The Description tells the translator that #return# stands for a line
    ''' break. This auto-implemented property stores and returns the token literally and performs no
    ''' substitution itself.
    ''' </summary>
    <Category("FederalState")>
    <Description("Hier geben Sie die Nachricht für 'Bundesland - Löschen' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_FederalState_Delete As String

    ''' <summary>
    ''' Besides #return#, the Description documents #Zeit# for the deletion date and time and
    ''' #Benutzer# for the user who deleted the record. These tokens are only described here, and
    ''' the getter hands back the raw text with them still in place.
    ''' </summary>
    <Category("FederalState")>
    <Description("Hier geben Sie die Nachricht für 'Bundesland - Bereits Gelöscht' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, " &
                 "#Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_FederalState_Killed As String

    ''' <summary>
    ''' The full class name DesignerSerializationVisibilityAttribute is used here. Visual Basic lets
    ''' the Attribute suffix be omitted, so this is the same attribute as the shorter spelling on
    ''' neighbouring entries and has the same effect.
    ''' </summary>
    <Category("FederalState")>
    <Description("Hier geben Sie die Nachricht für 'Bundesland - Bereits Vorhanden' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_FederalState_DoubleRecord As String


    '---------------------------------------------
    'Function ------
    '---------------------------------------------

    <Category("Function")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Funktion' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Function As TextType

    ''' <summary>
    ''' Labels, text boxes and list views in this section are typed Text, while the button entry
    ''' above is typed TextType. Changing an entry's type changes which members the designer
    ''' serializes for it under the Content setting.
    ''' </summary>
    <Category("Function")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Funktion - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Function_Headline As Text

    ''' <summary>
    ''' Register, Search and Selection each get their own headline entry, so three separately
    ''' translatable captions exist for the list area of this module, even though their Description
    ''' texts read alike.
    ''' </summary>
    <Category("Function")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Funktion - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Function_Headline_Register As Text

    <Category("Function")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Funktion - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Function_Headline_Search As Text

    <Category("Function")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Funktion - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Function_Headline_Selection As Text


    ''' <summary>
    ''' The label caption and the text-box caption for the matchcode are separate entries, so the
    ''' two can carry different wording.
    ''' </summary>
    <Category("Function")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Funktion - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Function_Matchcode As Text

    <Category("Function")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Funktion - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Function_Matchcode As Text

    <Category("Function")>
    <Description("Hier geben Sie die Beschriftung des List-View für 'Funktion - Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_Function As Text

    ''' <summary>
    ''' List-view column headers are plain Strings rather than Text objects, so only the header text
    ''' itself is stored for a column.
    ''' </summary>
    <Category("Function")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Funktion - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Function_Matchcode As String


    ''' <summary>
    ''' Every module that has messages here uses the same three entries: Delete, Killed and
    ''' DoubleRecord. Delete and DoubleRecord document only #return#, while Killed also documents
    ''' #Zeit# and #Benutzer#.
    ''' </summary>
    <Category("Function")>
    <Description("Hier geben Sie die Nachricht für 'Funktion - Löschen' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Function_Delete As String

    <Category("Function")>
    <Description("Hier geben Sie die Nachricht für 'Funktion - Bereits Gelöscht' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, " &
                 "#Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Function_Killed As String

    ''' <summary>
    ''' Like the federal-state duplicate message, this one carries the attribute under its long
    ''' name, which behaves identically.
    ''' </summary>
    <Category("Function")>
    <Description("Hier geben Sie die Nachricht für 'Funktion - Bereits Vorhanden' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Function_DoubleRecord As String

    ''' <summary>
    ''' This DocumentSource entry sits between the Function and Group sections in source. A property
    ''' grid groups by the Category string alone, so its position here has no bearing on where it
    ''' appears.
    ''' </summary>
    <Category("DocumentSource")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Grund-Belegart - Auswahlbox - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_DocumentSource_Selection_Headline As Text


    ''' <summary>
    ''' This property has no DesignerSerializationVisibility attribute, so the designer default of
    ''' Visible applies and the String is serialized as a simple value. Its explicit Get and Set let
    ''' an overriding class change how the text is produced without touching the backing field.
    ''' </summary>
    <Category("DocumentSource")>
    <Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Anzeige - Belege-Handelsvertretung' an.")>
    Public Overridable Property ListViewItem_DocumentSourceCommercialAgency_1Normal As String
        Get
            ' Returns the private backing field directly. Before any assignment, this yields
            ' whatever the field holds at that point.
            Return ListViewItem_DocumentSourceCommercialAgency_1Normal_Private
        End Get
        Set(value As String)
            ' Writes straight through without validation, so Nothing or an empty string is stored
            ' exactly as given.
            ListViewItem_DocumentSourceCommercialAgency_1Normal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Same shape as the commercial-agency item, but bound to its own backing field. When this pair
    ''' is copied to add another document source, the field name must change too, or two items will
    ''' share one stored text.
    ''' </summary>
    <Category("DocumentSource")>
    <Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Anzeige - Belege-Fakturation' an.")>
    Public Overridable Property ListViewItem_DocumentSourceBilling_1Normal As String
        Get
            ' Reads only the Billing field, never the commercial-agency one.
            Return ListViewItem_DocumentSourceBilling_1Normal_Private
        End Get
        Set(value As String)
            ListViewItem_DocumentSourceBilling_1Normal_Private = value
        End Set
    End Property


    '---------------------------------------------
    'Group ----------------------------------------
    '---------------------------------------------

    <Category("Group")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Gruppe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Group As TextType

    ''' <summary>
    ''' The Group section repeats the Function layout of button, headlines, matchcode, list view,
    ''' column and messages, and adds the hourly-wage entries below.
    ''' </summary>
    <Category("Group")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Gruppe - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Group_Headline As Text

    ''' <summary>
    ''' As in the Function section, the Register, Search and Selection headlines are distinct
    ''' properties, and each must be filled in on its own.
    ''' </summary>
    <Category("Group")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Gruppe - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Group_Headline_Register As Text

    <Category("Group")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Gruppe - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Group_Headline_Search As Text

    <Category("Group")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Gruppe - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Group_Headline_Selection As Text


    <Category("Group")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Gruppe - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Group_Matchcode As Text


    ''' <summary>
    ''' Group is the only module here with hourly-wage entries: a label, an info label and a text
    ''' box.
    ''' </summary>
    <Category("Group")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Gruppe - Stundenlohn' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Group_HourlyWage As Text

    ''' <summary>
    ''' Keeping the info caption separate from the plain wage label lets explanatory wording differ
    ''' from the field caption.
    ''' </summary>
    <Category("Group")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Gruppe - Stundenlohn Info' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Group_HourlyWageInfo As Text

    <Category("Group")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Gruppe - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Group_Matchcode As Text

    ''' <summary>
    ''' Caption entry for the wage text box, typed Text like the matchcode text box, so both
    ''' serialize through the same members.
    ''' </summary>
    <Category("Group")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Gruppe - Stundenlohn' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Group_HourlyWage As Text

    <Category("Group")>
    <Description("Hier geben Sie die Beschriftung des List-View für 'Gruppe - Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_Group As Text

    ''' <summary>
    ''' The column header for the group list is a String, matching the other modules' matchcode
    ''' columns.
    ''' </summary>
    <Category("Group")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Gruppe - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_Group_Matchcode As String


    <Category("Group")>
    <Description("Hier geben Sie die Nachricht für 'Gruppe - Löschen' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Group_Delete As String

    ''' <summary>
    ''' Placeholder set identical to the other Killed messages: #return#, #Zeit# and #Benutzer#.
    ''' </summary>
    <Category("Group")>
    <Description("Hier geben Sie die Nachricht für 'Gruppe - Bereits Gelöscht' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, " &
                 "#Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Group_Killed As String

    ''' <summary>
    ''' Uses the long attribute name, as every DoubleRecord entry in this class part does.
    ''' </summary>
    <Category("Group")>
    <Description("Hier geben Sie die Nachricht für 'Gruppe - Bereits Vorhanden' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_Group_DoubleRecord As String

    '---------------------------------------------
    'HELP FOR SALE -------------------------------
    '---------------------------------------------

    <Category("HelpForSale")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Verkaufshilfe' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_HelpForSale As TextType

    ''' <summary>
    ''' Sales-help entries mirror the Function section one for one and differ only in their names,
    ''' Category and Description text.
    ''' </summary>
    <Category("HelpForSale")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Verkaufshilfe - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_HelpForSale_Headline As Text

    <Category("HelpForSale")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Verkaufshilfe - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_HelpForSale_Headline_Register As Text

    <Category("HelpForSale")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Verkaufshilfe - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_HelpForSale_Headline_Search As Text

    <Category("HelpForSale")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Verkaufshilfe - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_HelpForSale_Headline_Selection As Text

    <Category("HelpForSale")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Verkaufshilfe - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_HelpForSale_Matchcode As Text

    <Category("HelpForSale")>
    <Description("Hier geben Sie die Beschriftung des Textfeldes für 'Verkaufshilfe - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_HelpForSale_Matchcode As Text


    ''' <summary>
    ''' The list-view entry is typed Text, while its column header below is a String, the same split
    ''' used for the other list views.
    ''' </summary>
    <Category("HelpForSale")>
    <Description("Hier geben Sie die Beschriftung des List-View für 'Verkaufshilfe - Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_HelpForSale As Text

    <Category("HelpForSale")>
    <Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Verkaufshilfe - Matchcode' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_HelpForSale_Matchcode As String


    ''' <summary>
    ''' The three sales-help messages follow the shared Delete, Killed and DoubleRecord pattern with
    ''' the same placeholders.
    ''' </summary>
    <Category("HelpForSale")>
    <Description("Hier geben Sie die Nachricht für 'Verkaufshilfe - Löschen' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_HelpForSale_Delete As String

    <Category("HelpForSale")>
    <Description("Hier geben Sie die Nachricht für 'Verkaufshilfe - Bereits Gelöscht' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, " &
                 "#Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_HelpForSale_Killed As String

    <Category("HelpForSale")>
    <Description("Hier geben Sie die Nachricht für 'Verkaufshilfe - Bereits Vorhanden' ein." & vbNewLine &
                 "Platzhalter #return# - für Umbruch")>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_HelpForSale_DoubleRecord As String

    '---------------------------------------------
    ' TELEPHONY SPECIAL DAY-----------------------
    '---------------------------------------------

    <Category("Telephony_SpecialDay")>
    <Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Sondertag Telefonie' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Telephony_SpecialDay As TextType

    ''' <summary>
    ''' The telephony special-day section here has a button, Headline, Register and Search
    ''' headlines, and matchcode and period labels. It has no Selection headline, text box, list
    ''' view, column or message entries.
    ''' </summary>
    <Category("Telephony_SpecialDay")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Sondertag-Telefonie - Überschrift' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Telephony_SpecialDay_Headline As Text

    <Category("Telephony_SpecialDay")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Sondertag-Telefonie - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Telephony_SpecialDay_Headline_Register As Text

    <Category("Telephony_SpecialDay")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Sondertag-Telefonie - Überschrift der Auflistung' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Telephony_SpecialDay_Headline_Search As Text

    ''' <summary>
    ''' Although named Matchcode, this entry's Description calls the caption the special day, so
    ''' translators see that wording in the property grid.
    ''' </summary>
    <Category("Telephony_SpecialDay")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Sondertag-Telefonie - Sondertag' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Telephony_SpecialDay_Matchcode As Text

    ''' <summary>
    ''' The period label is unique to this module. Like the other labels, it is a Text entry
    ''' serialized by content.
    ''' </summary>
    <Category("Telephony_SpecialDay")>
    <Description("Hier geben Sie die Beschriftung des Labels für 'Sondertag-Telefonie - Zeitraum' ein.")>
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Telephony_SpecialDay_Period As Text


End Class
