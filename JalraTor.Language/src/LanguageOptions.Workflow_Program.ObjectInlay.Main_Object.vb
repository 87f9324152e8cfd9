' Holds localisable captions for three areas: a workflow preset screen, the main customer object
' screen and the object additional-info screen. The first two regions use explicit properties that
' read and write matching _Private fields, with one help caption and one tooltip for each field.
' The last two regions use auto-implemented properties of type Text, TextType or String. Every
' property carries Category and Description attributes from System.ComponentModel, which the
' Imports supplies, so a PropertyGrid or designer groups the properties by screen and shows the
' German description as help. No member validates, transforms or raises change notifications, so
' values come back exactly as assigned. The class implements iLanguage_KanBan, but none of these
' properties has an Implements clause, so VB does not map them to that interface's members.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Workflow_Program - Voreinstellung Kunde - Auswahl 1 für die Zusammensetzung des Matchcodes"
    ''' <summary>
    ''' Twenty properties follow for the matchcode preset. There are five numbered selections
    ''' (TextSection1 to TextSection5), each paired with a character-count field (TextCount1 to
    ''' TextCount5). Each of those ten fields gets a _1Normal help caption and a _3ToolTipNormal
    ''' tooltip, so 5 × 2 × 2 = 20. Adding a sixth selection means adding four properties and their
    ''' four _Private fields in exactly this pattern.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Kunde - Auswahl 1 für die Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextSection1_1Normal As String
        Get
            ' The getter returns the backing field as stored. It yields Nothing until something
            ' assigns a value, because no default text is set in this property.
            Return ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextSection1_1Normal_Private
        End Get
        Set(value As String)
            ' The setter accepts any string, including Nothing or an empty string, without
            ' trimming or checking. It raises no change event, so anything displaying the text
            ' must re-read it after a change made from code.
            ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextSection1_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' This is the tooltip partner of the help caption above. The _1Normal suffix marks the visible
    ''' help label and _3ToolTipNormal marks the tooltip, and the pair repeats for every field in
    ''' this region. When renaming, keep both halves and their _Private fields in step, or getter
    ''' and setter will point at different storage.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Kunde - Auswahl 1 für die Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextSection1_3ToolTipNormal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextSection1_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextSection1_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' This caption belongs to the field that sets how many characters selection 1 contributes to
    ''' the matchcode. The property itself is still only label text of type String; the count is not
    ''' stored or checked here.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Kunde - Anzahl der Zeichen für die Auswahl 1 bei der Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextCount1_1Normal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextCount1_1Normal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextCount1_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' This is the tooltip for the character-count field of selection 1. It shares the
    ''' Workflow_Program category, so the grid lists it beside the other matchcode captions rather
    ''' than under a separate heading.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Kunde - Anzahl der Zeichen für die Auswahl 1 bei der Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextCount1_3ToolTipNormal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextCount1_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextCount1_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Selection 2 repeats the selection-1 pattern. Each numbered selection owns its own backing
    ''' fields, so translating one selection's texts never changes another's.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Kunde - Auswahl 2 für die Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextSection2_1Normal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextSection2_1Normal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextSection2_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' The tooltip Description omits the 'Workflow - Programm' prefix that the help-caption
    ''' Description carries. The difference affects only the help shown in the grid, not the stored
    ''' value.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Kunde - Auswahl 2 für die Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextSection2_3ToolTipNormal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextSection2_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextSection2_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' This is the count caption for selection 2. As with every count property, the number of
    ''' characters is configured elsewhere, and only its label text lives here.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Kunde - Anzahl der Zeichen für die Auswahl 2 bei der Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextCount2_1Normal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextCount2_1Normal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextCount2_1Normal_Private = value
        End Set
    End Property
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Kunde - Anzahl der Zeichen für die Auswahl 2 bei der Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextCount2_3ToolTipNormal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextCount2_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextCount2_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Selection 3 follows the same four-property layout: section help, section tooltip, count help
    ''' and count tooltip.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Kunde - Auswahl 3 für die Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextSection3_1Normal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextSection3_1Normal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextSection3_1Normal_Private = value
        End Set
    End Property
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Kunde - Auswahl 3 für die Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextSection3_3ToolTipNormal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextSection3_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextSection3_3ToolTipNormal_Private = value
        End Set
    End Property
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Kunde - Anzahl der Zeichen für die Auswahl 3 bei der Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextCount3_1Normal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextCount3_1Normal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextCount3_1Normal_Private = value
        End Set
    End Property
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Kunde - Anzahl der Zeichen für die Auswahl 3 bei der Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextCount3_3ToolTipNormal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextCount3_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextCount3_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Selection 4 follows the same layout. The name differs from the other selections only in the
    ''' digit, so copy-paste edits must change the digit in both the property name and the _Private
    ''' field name.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Kunde - Auswahl 4 für die Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextSection4_1Normal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextSection4_1Normal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextSection4_1Normal_Private = value
        End Set
    End Property
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Kunde - Auswahl 4 für die Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextSection4_3ToolTipNormal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextSection4_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextSection4_3ToolTipNormal_Private = value
        End Set
    End Property
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Kunde - Anzahl der Zeichen für die Auswahl 4 bei der Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextCount4_1Normal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextCount4_1Normal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextCount4_1Normal_Private = value
        End Set
    End Property
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Kunde - Anzahl der Zeichen für die Auswahl 4 bei der Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextCount4_3ToolTipNormal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextCount4_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextCount4_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Selection 5 is the last numbered selection in this region. The series stops at 5, so a
    ''' screen offering more selections would find no caption property for them.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Kunde - Auswahl 5 für die Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextSection5_1Normal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextSection5_1Normal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextSection5_1Normal_Private = value
        End Set
    End Property
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Kunde - Auswahl 5 für die Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextSection5_3ToolTipNormal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextSection5_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextSection5_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' This is the count caption for selection 5. Like every getter and setter here, it passes the
    ''' string through unchanged in both directions.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Kunde - Anzahl der Zeichen für die Auswahl 5 bei der Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextCount5_1Normal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextCount5_1Normal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextCount5_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' This is the final entry of the matchcode block. All twenty properties in this region use the
    ''' same Category, so they appear as one group in a property grid.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Kunde - Anzahl der Zeichen für die Auswahl 5 bei der Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextCount5_3ToolTipNormal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextCount5_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayObjectMatchCodeAutomatic_TextCount5_3ToolTipNormal_Private = value
        End Set
    End Property
#End Region

#Region "Workflow_Program - Voreinstellung Kunde - Adresse bei Neuanlage mitanlegen"
    ''' <summary>
    ''' This region switches from the ComboBox_ prefix to ListView_ and drops the numbered sections.
    ''' One help text and one tooltip cover the list-view items of the 'create address together with
    ''' a new entry' preset as a whole, rather than one text per item.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie den Hilfetext für List-View Elemente im Bereich 'Workflow - Programm - Voreinstellung Kunde - Adresse bei Neuanlage mitanlegen' an.")> Overridable Property ListView_Workflow_Program_DefaultMainInlayObjectAddressAutomatic_1Normal As String
        Get
            ' Like the matchcode getters, this returns whatever the _Private field holds,
            ' including Nothing before the first assignment.
            Return ListView_Workflow_Program_DefaultMainInlayObjectAddressAutomatic_1Normal_Private
        End Get
        Set(value As String)
            ListView_Workflow_Program_DefaultMainInlayObjectAddressAutomatic_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' This tooltip pairs with the help text above through the same _1Normal and _3ToolTipNormal
    ''' suffix convention, here without a section number.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die ToolTip Beschriftung für List-View Elemente im Bereich 'Workflow - Programm - Voreinstellung Kunde - Adresse bei Neuanlage mitanlegen' an.")> Overridable Property ListView_Workflow_Program_DefaultMainInlayObjectAddressAutomatic_3ToolTipNormal As String
        Get
            Return ListView_Workflow_Program_DefaultMainInlayObjectAddressAutomatic_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ListView_Workflow_Program_DefaultMainInlayObjectAddressAutomatic_3ToolTipNormal_Private = value
        End Set
    End Property
#End Region

#Region "Main_Object"
    ''' <summary>
    ''' From here on the properties are auto-implemented, so VB generates a hidden backing field
    ''' named after the property with a leading underscore, and the value starts as Nothing.
    ''' DesignerSerializationVisibility.Content tells the designer serializer to write out the
    ''' members of the assigned TextType object rather than treating the property as a single value.
    ''' </summary>
    <Category("Main_Object"), Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Kunde - Objekte' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Overridable Property btn_Main_Object As TextType
    ''' <summary>
    ''' The Main_Object category groups this entry and the following ones into a grid section
    ''' separate from Workflow_Program. The button above is typed TextType while the labels are
    ''' typed Text, so a caption cannot move between a button and a label slot without changing its
    ''' declared type.
    ''' </summary>
    <Category("Main_Object"), Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Objekte - Überschrift' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Overridable Property lbl_Main_Object_Headline As Text
    <Category("Main_Object"), Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Objekte - Überschrift der Auflistung' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Overridable Property lbl_Main_Object_Headline_Register As Text
    <Category("Main_Object"), Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Objekte - Überschrift der Auflistung' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Overridable Property lbl_Main_Object_Name As Text
    ''' <summary>
    ''' The txt_, lbl_ and rad_ prefixes name the kind of control each text is for (text box, label,
    ''' radio button). Despite the different prefixes, each of these properties stores a Text object
    ''' in the same way.
    ''' </summary>
    <Category("Main_Object"), Description("Hier geben Sie die Beschriftung des Textfeldes für 'Haupt - Kunde - Objekte - Objekt' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Overridable Property txt_Main_Object_Name As Text
    ''' <summary>
    ''' This is the first of three rad_ captions: notice, information and popup information. They
    ''' label the alternative ways of showing the object's note, and each must be assigned
    ''' separately.
    ''' </summary>
    <Category("Main_Object"), Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Objekt - Anzeige Objekt-Notiz' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Overridable Property rad_Main_Object_ShowNotice As Text
    <Category("Main_Object"), Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Objekt - Anzeige Objekt-Information' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Overridable Property rad_Main_Object_ShowInfo As Text
    <Category("Main_Object"), Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Kunde - Objekt - Anzeige Objekt-Popupinformation' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Overridable Property rad_Main_Object_ShowPopup As Text
    ''' <summary>
    ''' This column header is typed plain String rather than Text, so it holds a single caption with
    ''' no further members. Code that expects a Text object here would need the declared type
    ''' changed.
    ''' </summary>
    <Category("Main_Object"), Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Haupt - Kunde - Objekte - Name' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Overridable Property lsv_clm_Main_Object_Name As String
    ''' <summary>
    ''' The Description joins two constant strings with vbCrLf. VB folds this at compile time, which
    ''' keeps the attribute argument a constant and puts the placeholder hint on its own line in the
    ''' grid. The message is stored raw, and this property does not replace #return#.
    ''' </summary>
    <Category("Main_Object"), Description("Hier geben Sie die Nachricht für 'Haupt - Kunde - Objekte - Löschen' ein." & vbCrLf & "Platzhalter #return# - für Umbruch"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Overridable Property msg_Main_Object_Delete As String
    ''' <summary>
    ''' The description documents three placeholders for this message: #return#, #Zeit# and
    ''' #Benutzer#. The property does not check that these tokens are present, so a translation that
    ''' drops or misspells one is stored without complaint.
    ''' </summary>
    <Category("Main_Object"), Description("Hier geben Sie die Nachricht für 'Haupt - Kunde - Objekte - Bereits Gelöscht' ein." & vbCrLf & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Overridable Property msg_Main_Object_Killed As String
    ''' <summary>
    ''' This is the message for a record that already exists. Only #return# is documented for it, so
    ''' time or user tokens copied from the message above are not listed as supported for this text.
    ''' </summary>
    <Category("Main_Object"), Description("Hier geben Sie die Nachricht für 'Haupt - Kunde - Objekte - Bereits Vorhanden' ein." & vbCrLf & "Platzhalter #return# - für Umbruch"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Overridable Property msg_Main_Object_DoubleRecord As String
#End Region

#Region "Main_Object_AdditionalInfo"
    ''' <summary>
    ''' This region follows the same pattern as Main_Object under its own category: one TextType
    ''' button caption followed by Text label captions, all serialized by content.
    ''' </summary>
    <Category("Main_Object_AdditionalInfo"), Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Haupt - Objekt-Zusatz' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Overridable Property btn_Main_Object_AdditionalInfo As TextType
    <Category("Main_Object_AdditionalInfo"), Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Objekt-Zusatz - Überschrift' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Overridable Property lbl_Main_Object_AdditionalInfo_Headline As Text
    ''' <summary>
    ''' The number and object-type labels come first. Like every auto-implemented property here,
    ''' each stays Nothing until a language source or the designer assigns a Text.
    ''' </summary>
    <Category("Main_Object_AdditionalInfo"), Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Objekt-Zusatz - Objekt-Nummer' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Overridable Property lbl_Main_Object_AdditionalInfo_Number As Text
    <Category("Main_Object_AdditionalInfo"), Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Objekt-Zusatz - Objekt-Art' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Overridable Property lbl_Main_Object_AdditionalInfo_ObjectType As Text
    ''' <summary>
    ''' This caption is for the sales-plan field. Only the label text is held here; no sales figure
    ''' passes through this class.
    ''' </summary>
    <Category("Main_Object_AdditionalInfo"), Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Objekt-Zusatz - Umsatzplan' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Overridable Property lbl_Main_Object_AdditionalInfo_SalesVolume As Text
    ''' <summary>
    ''' Each date caption is its own property, so the start date, the expected end, the finished
    ''' flag and the end date can be translated independently of one another.
    ''' </summary>
    <Category("Main_Object_AdditionalInfo"), Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Objekt-Zusatz - Start-Datum' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Overridable Property lbl_Main_Object_AdditionalInfo_StartDate As Text
    <Category("Main_Object_AdditionalInfo"), Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Objekt-Zusatz - Start-Datum' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Overridable Property lbl_Main_Object_AdditionalInfo_ExpectedDateOfEnd As Text
    <Category("Main_Object_AdditionalInfo"), Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Objekt-Zusatz - Beendet' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Overridable Property lbl_Main_Object_AdditionalInfo_Finished As Text
    <Category("Main_Object_AdditionalInfo"), Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Objekt-Zusatz - End-Datum' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Overridable Property lbl_Main_Object_AdditionalInfo_EndDate As Text
    ''' <summary>
    ''' This is the last property in this part of the class. Period labels the general object
    ''' duration and, like the other captions, comes back exactly as it was last assigned.
    ''' </summary>
    <Category("Main_Object_AdditionalInfo"), Description("Hier geben Sie die Beschriftung des Labels für 'Haupt - Objekt-Zusatz - Allgemeine Objektdauer' ein."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> Overridable Property lbl_Main_Object_AdditionalInfo_Period As Text
#End Region

End Class
