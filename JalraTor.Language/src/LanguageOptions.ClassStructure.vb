' Holds UI captions shared across screens as designer-editable properties of the partial
' LanguageOptions class, which also declares that it implements iLanguage_KanBan. Every property
' here is an Overridable auto-property with Category "Global", a German Description and
' DesignerSerializationVisibility.Content. A PropertyGrid therefore groups them under one heading
' and shows the description below the selected entry. Nothing in this part assigns a value, so
' each property is Nothing until other code or a deserializer fills it, and readers must handle a
' missing caption. The declared type varies by group: buttons use TextType, labels, text boxes,
' radio buttons and checkboxes use Text, menus use Menu, and column headers, the message and unit
' names use String.
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Global"

    ''' <summary>
    ''' Content visibility tells the designer serializer to write out the members of the object this
    ''' property returns rather than assigning a new instance. The TextType object is therefore
    ''' filled in place. Because the property is Overridable, a derived class can replace both
    ''' accessors, and code holding a LanguageOptions reference then reads the derived value.
    ''' </summary>
    <ComponentModel.Category("Global"),
    ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Keine Berechtigungen' ein."),
    ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_SetAuthority_None As TextType

    ''' <summary>
    ''' This entry and the next one form a pair of opposite tree actions. Each has its own caption,
    ''' so a translation can word expanding and collapsing independently.
    ''' </summary>
    <ComponentModel.Category("Global"),
    ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Alle Knoten öffnen' ein."),
    ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_TreeView_Expand As TextType

    <ComponentModel.Category("Global"),
    ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Alle Knoten schließen' ein."),
    ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_TreeView_Collapse As TextType

    ''' <summary>
    ''' New-folder and browse captions are separate entries, so a dialog showing both buttons needs
    ''' both values set, or one of them stays Nothing.
    ''' </summary>
    <ComponentModel.Category("Global"),
    ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Neuen Ordner erstellen' ein."),
    ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_NewFolder As TextType

    <ComponentModel.Category("Global"),
    ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Durchsuchen' ein."),
    ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Browse As TextType

    ''' <summary>
    ''' Back and the list button at btn_List are kept as separate entries even though the list
    ''' button's description also mentions going back. A screen can therefore label the two
    ''' differently.
    ''' </summary>
    <ComponentModel.Category("Global"),
    ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Zurück' ein."),
    ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Back As TextType

    ''' <summary>
    ''' Showing and sending the error report are two captions. A screen offering only one action
    ''' reads only the matching property.
    ''' </summary>
    <ComponentModel.Category("Global"),
    ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Fehlerbericht anzeigen' ein."),
    ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_ErrorReport_Show As TextType

    <ComponentModel.Category("Global"),
    ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Fehlerbericht senden' ein."),
    ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_ErrorReport_Send As TextType

    <ComponentModel.Category("Global"),
    ComponentModel.Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Auflistung/zurück' ein."),
    ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_List As TextType

    ''' <summary>
    ''' Label entries switch from TextType to Text. Changing an existing entry's declared type
    ''' changes what gets serialized for it, so values saved under the old type may no longer load
    ''' into it.
    ''' </summary>
    <ComponentModel.Category("Global"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Icon mit der Größe 16x16' ein."),
    ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Icon16x16 As Text

    ''' <summary>
    ''' This is a second icon-size label kept separate from lbl_Icon16x16, so two size options can
    ''' carry different captions.
    ''' </summary>
    <ComponentModel.Category("Global"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Icon mit der Größe 16x16' ein."),
    ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Icon24x24 As Text

    ''' <summary>
    ''' Remove, selection and export are short single-word labels stored as Text like the other
    ''' labels. They take no placeholders.
    ''' </summary>
    <ComponentModel.Category("Global"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'entfernen' ein."),
    ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Remove As Text

    <ComponentModel.Category("Global"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Auswahl' ein."),
    ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Selection As Text

    <ComponentModel.Category("Global"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'exportieren' ein."),
    ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Export As Text

    ''' <summary>
    ''' The filter label pairs with txt_Filter further down, and lbl_FilterStatus is the wording for
    ''' the active-filter state. A filtered view can use all three without sharing one string.
    ''' </summary>
    <ComponentModel.Category("Global"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Filter' ein."),
    ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Filter As Text

    <ComponentModel.Category("Global"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Filter - Status aktiv' ein."),
    ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_FilterStatus As Text

    ''' <summary>
    ''' This entry and the three colour labels from lbl_BackColor to lbl_WarningColor form the
    ''' colour-design group. This one is the text for when no colour has been chosen.
    ''' </summary>
    <ComponentModel.Category("Global"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Farbgestaltung - Meldung für keine Farbe ausgewählt' ein."),
    ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_NoColorSet As Text

    ''' <summary>
    ''' The search input has a label entry here and a text-box entry at txt_SearchInput. The two are
    ''' independent properties, so setting one does not populate the other.
    ''' </summary>
    <ComponentModel.Category("Global"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Sucheingabe' ein."),
    ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_SearchInput As Text

    ''' <summary>
    ''' This is the wait caption. As with every auto-property here, it holds whatever was last
    ''' assigned, and no default text exists in this part.
    ''' </summary>
    <ComponentModel.Category("Global"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Bitte warten' ein."),
    ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_PleaseWait As Text

    ''' <summary>
    ''' Background, foreground and warning colour labels are three separate Text entries. A colour
    ''' picker showing all three reads all three properties.
    ''' </summary>
    <ComponentModel.Category("Global"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Farbgestaltung - Hintergrundfarbe' ein."),
    ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_BackColor As Text

    <ComponentModel.Category("Global"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Farbgestaltung - Vordergrund- / Schriftfarbe' ein."),
    ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_ForeColor As Text

    <ComponentModel.Category("Global"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Farbgestaltung - Warnfarbe' ein."),
    ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_WarningColor As Text


    ''' <summary>
    ''' Text-box entries reuse the Text type of the labels. This allows the same kind of value, for
    ''' example placeholder text, to be edited in the PropertyGrid.
    ''' </summary>
    <ComponentModel.Category("Global"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Sucheingabe' ein."),
    ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_SearchInput As Text

    <ComponentModel.Category("Global"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Filter' ein."),
    ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_Filter As Text

    ''' <summary>
    ''' The four price-unit radio captions run from the largest unit to the smallest: thousand,
    ''' hundred, ten, single. Only the captions live here. Which unit is selected, and any factor it
    ''' implies, is handled wherever these captions are shown.
    ''' </summary>
    <ComponentModel.Category("Global"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des Radio-Button für 'Preis-Einheit - 1000er Preis' ein."),
    ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_PriceUnit_Thousand As Text

    <ComponentModel.Category("Global"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des Radio-Button für 'Preis-Einheit - 100er Preis' ein."),
    ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_PriceUnit_Hundred As Text

    <ComponentModel.Category("Global"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des Radio-Button für 'Preis-Einheit - 10er Preis' ein."),
    ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_PriceUnit_Tenner As Text

    <ComponentModel.Category("Global"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des Radio-Button für 'Preis-Einheit - 1er Preis' ein."),
    ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_PriceUnit_Single As Text


    ''' <summary>
    ''' Yes and no are a generic radio pair. Any screen that needs a binary choice can reuse them
    ''' instead of defining its own captions.
    ''' </summary>
    <ComponentModel.Category("Global"),
    ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'ja' ein."),
    ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Yes As Text

    <ComponentModel.Category("Global"),
    ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'nein' ein."),
    ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_No As Text

    ''' <summary>
    ''' The unit-of-measurement captions cover metre, centimetre and millimetre, in that order. Like
    ''' the price units, they carry only display text and no conversion factor.
    ''' </summary>
    <ComponentModel.Category("Global"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des Radio-Button für 'Maßeinheit für Abmessung - Meter' ein."),
    ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_UnitOfMeasurement_Meter As Text

    <ComponentModel.Category("Global"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des Radio-Button für 'Maßeinheit für Abmessung - Centimeter' ein."),
    ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_UnitOfMeasurement_Centimeter As Text

    <ComponentModel.Category("Global"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des Radio-Button für 'Maßeinheit für Abmessung - Millimeter' ein."),
    ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_UnitOfMeasurement_Millimeter As Text

    ''' <summary>
    ''' The checkbox captions from chk_Global_Matchcode to chk_Global_Street cover the name and
    ''' address fields of a record: matchcode, three company name lines, postcode, city and street.
    ''' chk_Global_Show is the visibility toggle.
    ''' </summary>
    <ComponentModel.Category("Global"),
    ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Matchcode' ein."),
    ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Global_Matchcode As Text

    <ComponentModel.Category("Global"),
    ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox fü r'Firmenbezeichnung 1' ein."),
    ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Global_Company1 As Text

    <ComponentModel.Category("Global"),
    ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Firmenbezeichnung 2' ein."),
    ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Global_Company2 As Text

    <ComponentModel.Category("Global"),
    ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Firmenbezeichnung 3' ein."),
    ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Global_Company3 As Text

    <ComponentModel.Category("Global"),
    ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'PLZ' ein."),
    ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Global_Postcode As Text

    <ComponentModel.Category("Global"),
    ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Ort' ein."),
    ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Global_City As Text

    <ComponentModel.Category("Global"),
    ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Straße' ein."),
    ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Global_Street As Text

    ''' <summary>
    ''' The show checkbox is stored as Text like the other checkboxes. The same Category keeps it
    ''' next to the address checkboxes in the PropertyGrid.
    ''' </summary>
    <ComponentModel.Category("Global"),
    ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Anzeigen' ein."),
    ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_Global_Show As Text


    ''' <summary>
    ''' Menu entries use the Menu type, unlike the label and button entries. With Content
    ''' visibility, the designer writes the members of that Menu object in place rather than
    ''' swapping the object.
    ''' </summary>
    <ComponentModel.Category("Global"),
    ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Datensatz löschen' an."),
    ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Global_Delete As Menu

    <ComponentModel.Category("Global"),
    ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Datensatz bearbeiten' an."),
    ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Global_Edit As Menu

    ''' <summary>
    ''' Copy and paste are separate record menu entries. A context menu offering both reads both
    ''' properties.
    ''' </summary>
    <ComponentModel.Category("Global"),
    ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Datensatz kopieren' an."),
    ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Global_Copy As Menu

    <ComponentModel.Category("Global"),
    ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Datensatz einfügen' an."),
    ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property mnu_Global_Paste As Menu

    ''' <summary>
    ''' List-view column headers are plain String properties. Assigning a header replaces the whole
    ''' value, and a header that was never set reads as Nothing.
    ''' </summary>
    <ComponentModel.Category("Global"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Id-Key' ein."),
    ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_IdKey As String

    ''' <summary>
    ''' The four save-info column headers pair a date with a user: date and user for when the record
    ''' was created, then date and user for its last change. A list showing all four columns reads
    ''' all four strings.
    ''' </summary>
    <ComponentModel.Category("Global"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Datensatz - Neuerfassung - Datum' ein."),
    ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_SaveInfo_New_Date As String

    <ComponentModel.Category("Global"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Datensatz - Neuerfassung - Benutzer' ein."),
    ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_SaveInfo_New_User As String

    ''' <summary>
    ''' The change columns mirror the creation columns above. Keeping the same order of date first,
    ''' then user, keeps each pair's headers aligned in a list view.
    ''' </summary>
    <ComponentModel.Category("Global"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Datensatz - Änderung - Datum' ein."),
    ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_SaveInfo_Edit_Date As String

    <ComponentModel.Category("Global"),
    ComponentModel.Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Datensatz - Änderung - Benutzer' ein."),
    ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lsv_clm_SaveInfo_Edit_User As String


    ''' <summary>
    ''' The Description argument joins two string literals with vbNewLine. That is allowed because
    ''' the result is a constant expression, so the PropertyGrid shows the placeholder note on its
    ''' own line. The stored message is meant to contain #return# wherever a line break belongs, as
    ''' the description states. No replacement of that token happens in this part.
    ''' </summary>
    <ComponentModel.Category("Global"),
    ComponentModel.Description("Hier geben Sie die Nachricht für 'Datensatz wurde von extern importiert - Änderungen oder Löschung kann beim nächsten Import rückgängig gemacht werden' ein." & vbNewLine & "Platzhalter #return# - für Umbruch"),
    ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property msg_RecordFromExtern As String


    ''' <summary>
    ''' The def_ entries are plain String unit names for percent, currency, minutes and hours. Other
    ''' code can place them next to a value.
    ''' </summary>
    <ComponentModel.Category("Global"),
    ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Attribut - Prozent (%)' ein."),
    ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property def_Percent As String

    <ComponentModel.Category("Global"),
    ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Attribut - Währungs (€)' ein."),
    ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property def_Currency As String

    ''' <summary>
    ''' The minute and hour names are kept apart. A duration display can therefore choose either
    ''' unit's text without deriving one from the other.
    ''' </summary>
    <ComponentModel.Category("Global"),
    ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Attribut - Minuten (Min.)' ein."),
    ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property def_Minute As String

    ''' <summary>
    ''' This is the last entry in the Global region. New shared captions added in this region pick
    ''' up the same Category heading only if they repeat the attribute block, because attributes are
    ''' not inherited from neighbouring properties.
    ''' </summary>
    <ComponentModel.Category("Global"),
    ComponentModel.Description("Hier geben Sie die Bezeichnung für 'Attribut - Stunden (Stunde(n))' ein."),
    ComponentModel.DesignerSerializationVisibilityAttribute(ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property def_Hour As String

#End Region

End Class
