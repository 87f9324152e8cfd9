' Declares the English captions and messages for the Currency, FederalState, Language and
' PostCode_City areas as auto-implemented overrides of LanguageOptions members, with no logic of
' their own. Each compiled property carries three System.ComponentModel attributes: Category files
' it under its area in a property grid, Description gives the German help text shown there, and
' DesignerSerializationVisibility.Content asks a designer to serialize the object's contents
' rather than a reference to it. Buttons use TextType; labels, text boxes and list views use Text;
' list-view columns and messages are plain String. Callers reach these values through a
' LanguageOptions reference, and the overrides answer them.
Partial Public Class LanguageOptions_English
    Inherits LanguageOptions

#If False Then ' Language is built once, in LanguageOptions_English.SalesType.MemoTemplate.Cashpoint.vb (with its File category); this copy stays out of the build.
    ''' <summary>
    ''' Visual Basic rejects a second declaration of the same member across the parts of one partial
    ''' class, so setting this condition to True would make this line clash with the declaration
    ''' kept in the other part.
    ''' </summary>
    Public Overrides Property Language As String
#End If

    ' AREA "Currency"
    <System.ComponentModel.Category("Currency"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Währung - Bezeichnung' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Currency_Name As Text

    ''' <summary>
    ''' As an auto-implemented Overrides property, it gets its own hidden backing field, and any
    ''' read through a LanguageOptions reference dispatches here. With no initializer it holds
    ''' Nothing until something assigns it.
    ''' </summary>
    <System.ComponentModel.Category("Currency"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Währung - Symbol' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Currency_Symbol As Text

    ''' <summary>
    ''' Stores only the caption for the rate label, not the rate itself, so nothing here parses,
    ''' checks or formats numbers.
    ''' </summary>
    <System.ComponentModel.Category("Currency"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Währung - Kurs' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Currency_Rate As Text

    ''' <summary>
    ''' With Content visibility, a designer writes assignments to the Text object's own members
    ''' rather than one assignment of a new object. Those assignments need an existing instance, so
    ''' this property must not be Nothing when that code runs.
    ''' </summary>
    <System.ComponentModel.Category("Currency"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Währung - Kurs - Änderungsdatum' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Currency_RateDate As Text

    ''' <summary>
    ''' The caption for the start-up rate query is stored separately from the list column
    ''' lsv_clm_Currency_AskRate further down. Changing one wording leaves the other as it was.
    ''' </summary>
    <System.ComponentModel.Category("Currency"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Währung - Kurs - Abfrage bei Programmstart' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Currency_AskRate As Text

    ''' <summary>
    ''' Text boxes use the same Text type as the labels, so a property grid shows and edits both
    ''' kinds through the same nested members.
    ''' </summary>
    <System.ComponentModel.Category("Currency"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Währung - Bezeichnung' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Currency_Name As Text

    ''' <summary>
    ''' The symbol text box caption is independent of the symbol label above. Both must be set for
    ''' the two controls to read alike.
    ''' </summary>
    <System.ComponentModel.Category("Currency"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Währung - Symbol' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Currency_Symbol As Text

    ''' <summary>
    ''' There is no text box entry for the rate date in this area, only a label and a list column,
    ''' so the date appears in captions but has no input caption here.
    ''' </summary>
    <System.ComponentModel.Category("Currency"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Währung - Kurs' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Currency_Rate As Text

    ''' <summary>
    ''' The list view as a whole takes a Text object, while each of its columns below is a bare
    ''' String. The two kinds are edited differently in the grid.
    ''' </summary>
    <System.ComponentModel.Category("Currency"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'Währung - Auflistung' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_Currency As Text

    ''' <summary>
    ''' Because this is a String and not a Text object, a grid edits it as one value. An unset
    ''' column header is a Nothing string rather than a missing object.
    ''' </summary>
    <System.ComponentModel.Category("Currency"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Währung - Bezeichnung' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Currency_Name As String

    ''' <summary>
    ''' This symbol column header pairs with the symbol label and text box above. The three are
    ''' separate values that are not kept in step by any code here.
    ''' </summary>
    <System.ComponentModel.Category("Currency"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Währung - Symbol' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Currency_Symbol As String

    ''' <summary>
    ''' Only the caption of the rate column is stored, so number formatting of the rate values in
    ''' the list happens elsewhere, if at all.
    ''' </summary>
    <System.ComponentModel.Category("Currency"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Währung - Kurs' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Currency_Rate As String

    ''' <summary>
    ''' The rate date column exists here although the area has no rate date text box. It is a header
    ''' for a value the list shows.
    ''' </summary>
    <System.ComponentModel.Category("Currency"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Währung - Kurs-Datum' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Currency_RateDate As String

    ''' <summary>
    ''' This is the last column entry of the Currency list. Its order among the properties says
    ''' nothing about column order on screen, which the attributes here do not set.
    ''' </summary>
    <System.ComponentModel.Category("Currency"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Währung - Kursabfrage bei Programmstart' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Currency_AskRate As String

    ''' <summary>
    ''' The Description joins two lines with vbNewLine. This is allowed inside an attribute because
    ''' vbNewLine is a constant, so the whole argument stays a compile-time constant string. The
    ''' second line names #return# as the only token for this message.
    ''' </summary>
    <System.ComponentModel.Category("Currency"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Währung - Löschen' ein." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch"),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Currency_Delete As String

    ''' <summary>
    ''' The Description lists three tokens: #return# for a line break, #Zeit# for the deletion date
    ''' and time, and #Benutzer# for the deleting user. A translated message should keep these exact
    ''' spellings, because they are written here in German and are not translated.
    ''' </summary>
    <System.ComponentModel.Category("Currency"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Währung - Bereits Gelöscht' ein." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Currency_Killed As String

    ''' <summary>
    ''' The duplicate-record message lists only #return#, so adding #Zeit# or #Benutzer# to it goes
    ''' beyond what its Description documents.
    ''' </summary>
    <System.ComponentModel.Category("Currency"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Währung - Bereits Vorhanden' ein." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch"),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Currency_DoubleRecord As String

    ' AREA "FederalState"
    <System.ComponentModel.Category("FederalState"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Bundesland' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_FederalState As TextType

    ''' <summary>
    ''' FederalState follows the Currency pattern of a TextType button, Text labels, text boxes and
    ''' a list view, and String columns and messages. It swaps the rate entries for Matchcode and
    ''' State fields.
    ''' </summary>
    <System.ComponentModel.Category("FederalState"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Bundesland - Überschrift' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_FederalState_Headline As Text

    ''' <summary>
    ''' The Register, Search and Selection headlines are three separate entries whose Descriptions
    ''' carry the same wording. In a grid they can be told apart only by their property names.
    ''' </summary>
    <System.ComponentModel.Category("FederalState"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Bundesland - Überschrift der Auflistung' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_FederalState_Headline_Register As Text

    ''' <summary>
    ''' The Search headline sits in the same FederalState category as the Register headline, so both
    ''' appear side by side in a categorized grid.
    ''' </summary>
    <System.ComponentModel.Category("FederalState"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Bundesland - Überschrift der Auflistung' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_FederalState_Headline_Search As Text

    ''' <summary>
    ''' The Selection headline completes the set of three list headlines. Each can hold a different
    ''' English caption, even though their help texts match.
    ''' </summary>
    <System.ComponentModel.Category("FederalState"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Bundesland - Überschrift der Auflistung' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_FederalState_Headline_Selection As Text

    ''' <summary>
    ''' The Matchcode label caption is stored separately from the Matchcode text box and list column
    ''' below.
    ''' </summary>
    <System.ComponentModel.Category("FederalState"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Bundesland - Matchcode' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_FederalState_Matchcode As Text

    ''' <summary>
    ''' The State label here is the only FederalState entry for that field besides its text box. No
    ''' list column for it appears in this area.
    ''' </summary>
    <System.ComponentModel.Category("FederalState"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Bundesland - Land' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_FederalState_State As Text

    ''' <summary>
    ''' Matchcode text box caption; like the other text box entries it is a Text object and not a
    ''' plain String.
    ''' </summary>
    <System.ComponentModel.Category("FederalState"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Bundesland - Matchcode' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_FederalState_Matchcode As Text

    ''' <summary>
    ''' State text box caption, matching the State label above; neither one refers to the other.
    ''' </summary>
    <System.ComponentModel.Category("FederalState"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Bundesland - Land' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_FederalState_State As Text

    ''' <summary>
    ''' The FederalState list view takes a Text object, while its single column below is a String.
    ''' </summary>
    <System.ComponentModel.Category("FederalState"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'Bundesland - Auflistung' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_FederalState As Text

    ''' <summary>
    ''' Matchcode is the only column header declared for the FederalState list, unlike the five
    ''' Currency columns.
    ''' </summary>
    <System.ComponentModel.Category("FederalState"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Bundesland - Matchcode' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_FederalState_Matchcode As String

    ''' <summary>
    ''' Same single-token delete message as the other areas, with #return# marking a line break.
    ''' </summary>
    <System.ComponentModel.Category("FederalState"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Bundesland - Löschen' ein." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch"),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_FederalState_Delete As String

    ''' <summary>
    ''' Same three-token pattern as msg_Currency_Killed; the #Zeit# and #Benutzer# spellings must
    ''' match across areas for any shared handling of them.
    ''' </summary>
    <System.ComponentModel.Category("FederalState"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Bundesland - Bereits Gelöscht' ein." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_FederalState_Killed As String

    ''' <summary>
    ''' Duplicate-record message for FederalState, documented with #return# only.
    ''' </summary>
    <System.ComponentModel.Category("FederalState"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Bundesland - Bereits Vorhanden' ein." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch"),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_FederalState_DoubleRecord As String

    ' AREA "Language"
    <System.ComponentModel.Category("Language"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Sprache' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_Language As TextType

    ''' <summary>
    ''' The Language area is the smallest of the four: headlines, one Matchcode field with its
    ''' label, text box and column, and the three messages.
    ''' </summary>
    <System.ComponentModel.Category("Language"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Sprache - Überschrift' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Language_Headline As Text

    ''' <summary>
    ''' Register headline for Language; its Description matches the Search and Selection entries
    ''' below word for word.
    ''' </summary>
    <System.ComponentModel.Category("Language"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Sprache - Überschrift der Auflistung' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Language_Headline_Register As Text

    ''' <summary>
    ''' Search headline for Language, kept as its own value alongside the Register and Selection
    ''' headlines.
    ''' </summary>
    <System.ComponentModel.Category("Language"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Sprache - Überschrift der Auflistung' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Language_Headline_Search As Text

    ''' <summary>
    ''' Selection headline for Language, the third of the three list headlines.
    ''' </summary>
    <System.ComponentModel.Category("Language"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Sprache - Überschrift der Auflistung' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Language_Headline_Selection As Text

    ''' <summary>
    ''' Matchcode is the only data field with a label in the Language area.
    ''' </summary>
    <System.ComponentModel.Category("Language"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Sprache - Matchcode' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_Language_Matchcode As Text

    ''' <summary>
    ''' The Matchcode text box caption is the only text box entry in this area.
    ''' </summary>
    <System.ComponentModel.Category("Language"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Sprache - Matchcode' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property txt_Language_Matchcode As Text

    ''' <summary>
    ''' List view caption for Language, stored as a Text object like the other list views.
    ''' </summary>
    <System.ComponentModel.Category("Language"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View für 'Sprache - Auflistung' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_Language As Text

    ''' <summary>
    ''' Single list column for Language, stored as a String like every other column entry.
    ''' </summary>
    <System.ComponentModel.Category("Language"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Sprache - Matchcode' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lsv_clm_Language_Matchcode As String

    ''' <summary>
    ''' Delete message for Language, with #return# as its documented token.
    ''' </summary>
    <System.ComponentModel.Category("Language"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Sprache - Löschen' ein." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch"),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Language_Delete As String

    ''' <summary>
    ''' Already-deleted message for Language, using the same three placeholders as the Currency and
    ''' FederalState versions.
    ''' </summary>
    <System.ComponentModel.Category("Language"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Sprache - Bereits Gelöscht' ein." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Language_Killed As String

    ''' <summary>
    ''' Duplicate-record message for Language; this is the last entry of the Language category.
    ''' </summary>
    <System.ComponentModel.Category("Language"),
    System.ComponentModel.Description("Hier geben Sie die Nachricht für 'Sprache - Bereits Vorhanden' ein." & vbNewLine &
                                      "Platzhalter #return# - für Umbruch"),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property msg_Language_DoubleRecord As String

    ' AREA "PostCode_City"
    <System.ComponentModel.Category("PostCode_City"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'PLZ - Ort' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property btn_PostCode_City As TextType

    ''' <summary>
    ''' PostCode_City starts like the other areas with a TextType button and a main headline, but
    ''' adds a fourth headline for the interface view.
    ''' </summary>
    <System.ComponentModel.Category("PostCode_City"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'PLZ - Ort - Überschrift' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_PostCode_City_Headline As Text

    ''' <summary>
    ''' Register headline for PostCode_City, one of three entries that share the same Description
    ''' text.
    ''' </summary>
    <System.ComponentModel.Category("PostCode_City"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'PLZ - Ort - Überschrift der Auflistung' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_PostCode_City_Headline_Register As Text

    ''' <summary>
    ''' Search headline for PostCode_City.
    ''' </summary>
    <System.ComponentModel.Category("PostCode_City"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'PLZ - Ort - Überschrift der Auflistung' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_PostCode_City_Headline_Search As Text

    ''' <summary>
    ''' Selection headline for PostCode_City.
    ''' </summary>
    <System.ComponentModel.Category("PostCode_City"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'PLZ - Ort - Überschrift der Auflistung' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_PostCode_City_Headline_Selection As Text

    ''' <summary>
    ''' The Interface headline has its own Description wording and does not appear in the other
    ''' three areas.
    ''' </summary>
    <System.ComponentModel.Category("PostCode_City"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'PLZ - Ort - Überschrift des Abgleich' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_PostCode_City_Headline_Interface As Text

    ''' <summary>
    ''' Matchcode label caption for PostCode_City, kept separate from the Name and Postcode labels
    ''' that follow.
    ''' </summary>
    <System.ComponentModel.Category("PostCode_City"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'PLZ - Ort - Matchcode' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_PostCode_City_Matchcode As Text

    ''' <summary>
    ''' Name label caption; it is a Text object like the other label entries.
    ''' </summary>
    <System.ComponentModel.Category("PostCode_City"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'PLZ - Ort - Name' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_PostCode_City_Name As Text

    ''' <summary>
    ''' The PostCode_City area in this file ends with its labels. Unlike the three areas above, it
    ''' declares no text boxes, list views or messages here.
    ''' </summary>
    <System.ComponentModel.Category("PostCode_City"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'PLZ - Ort - PLZ' ein."),
    System.ComponentModel.DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overrides Property lbl_PostCode_City_Postcode As Text

End Class
