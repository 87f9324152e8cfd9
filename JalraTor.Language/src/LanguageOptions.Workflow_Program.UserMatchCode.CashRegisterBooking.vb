Option Explicit On
Option Infer On

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan


#Region "Scope KanBan"

#Region "Workflow_Program"


    ''' <summary>
    ''' None of the properties in this file has an Implements clause, so none of them fulfils a
    ''' member of iLanguage_KanBan. Renaming one does not break the interface, but it does change
    ''' the label shown in the property grid, because no DisplayName attribute is set. The grid
    ''' groups entries by the exact Category string, so a misspelt category opens a separate group.
    ''' Every property is Overridable, so a derived class can replace the stored text for a single
    ''' entry.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"),
    System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Verband - Anzahl der Zeichen für die Auswahl 5 bei der Zusammensetzung des Matchcodes' ein.")>
    Public Overridable Property ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextCount5_3ToolTipNormal() As String
        Get
            ' The stored value is returned unchanged, with no fallback text when it is Nothing or
            ' empty.
            Return Me.ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextCount5_3ToolTipNormal_Private
        End Get
        Set
            ' The value is stored exactly as given: no trimming, no length check, and Nothing or
            ' an empty string is accepted. Nothing is raised on change, so a caller that read the
            ' text earlier keeps the old value until it reads again.
            Me.ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextCount5_3ToolTipNormal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' The suffix marks the kind of text, as the Description attributes confirm: _1Normal is the
    ''' help text and _3ToolTipNormal is the tooltip. Each matchcode selection N, from 1 to 5, has
    ''' four entries here: section help, section tooltip, character-count help and character-count
    ''' tooltip. That gives twenty Mitarbeiter entries in all. The Verband entry above is the only
    ''' one in this region for that party, and it covers only the count tooltip for selection 5.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"),
    System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Mitarbeiter - Auswahl 1 für die Zusammensetzung des Matchcodes' ein.")>
    Public Overridable Property ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextSection1_1Normal() As String
        Get
            ' The getter reads its backing field directly, with no lookup and no default text, so
            ' it returns exactly what the last assignment stored, or the field's starting value if
            ' nothing has been assigned yet.
            Return Me.ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextSection1_1Normal_Private
        End Get
        Set
            ' Value is the implicit parameter of a Set that declares no parameter list. VB is not
            ' case-sensitive, so it is the same identifier as the explicitly named value in the
            ' CashRegisterBooking setters below.
            Me.ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextSection1_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' Each selection number has its own fields, so the help text of section 1 and its tooltip are
    ''' set and read independently. Filling one leaves the other exactly as it was.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"),
    System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Mitarbeiter - Auswahl 1 für die Zusammensetzung des Matchcodes' ein.")>
    Public Overridable Property ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextSection1_3ToolTipNormal() As String
        Get
            ' An unset tooltip does not fall back to the help text of the same selection, because
            ' the getter has no branch that looks at any other field.
            Return Me.ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextSection1_3ToolTipNormal_Private
        End Get
        Set
            ' .NET strings are immutable, so this assignment swaps the reference held in the
            ' field. A string that a caller read earlier keeps its old content and does not change
            ' in place.
            Me.ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextSection1_3ToolTipNormal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' The descriptions pair the entries by number. A Section entry labels which part goes into the
    ''' matchcode at that selection, and the Count entry with the same number labels how many
    ''' characters that selection contributes.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"),
    System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Mitarbeiter - Anzahl der Zeichen für die Auswahl 1 bei der Zusammensetzung des Matchcodes' ein.")>
    Public Overridable Property ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextCount1_1Normal() As String
        Get
            ' The property carries label text and not the character count. It is typed String and
            ' stores no number, so nothing here limits or checks the count a user types into the
            ' field.
            Return Me.ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextCount1_1Normal_Private
        End Get
        Set
            ' The selection number and the suffix are separate parts of the name.
            ' TextCount1_1Normal means selection 1, help text, and TextCount1_3ToolTipNormal means
            ' selection 1, tooltip. The _3 is never a selection number.
            Me.ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextCount1_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' Apart from the name, the Description string is the only thing the grid's help pane uses to
    ''' tell this count tooltip from the section tooltip of selection 1. The two descriptions differ
    ''' only in the words about the number of characters.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"),
    System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Mitarbeiter - Anzahl der Zeichen für die Auswahl 1 bei der Zusammensetzung des Matchcodes' ein.")>
    Public Overridable Property ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextCount1_3ToolTipNormal() As String
        Get
            ' Because the property is Overridable, a property grid inspecting an instance of a
            ' derived class shows the result of the overriding getter. An override can still call
            ' MyBase to reach this stored text.
            Return Me.ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextCount1_3ToolTipNormal_Private
        End Get
        Set
            ' Public read-write access lets any code holding the instance replace this tooltip at
            ' run time, not only the grid editor.
            Me.ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextCount1_3ToolTipNormal_Private = Value
        End Set
    End Property

    <System.ComponentModel.Category("Workflow_Program"),
    System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Mitarbeiter - Auswahl 2 für die Zusammensetzung des Matchcodes' ein.")>
    Public Overridable Property ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextSection2_1Normal() As String
        Get
            ' The Description attribute is metadata that only the grid reads, and this getter
            ' never returns it. Editing the German wording changes the help pane, not the stored
            ' label.
            Return Me.ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextSection2_1Normal_Private
        End Get
        Set
            ' Nothing and the empty string stay distinct here, because the value is stored without
            ' conversion. Code that reads the property must handle both if it treats either one as
            ' missing text.
            Me.ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextSection2_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' The selection-2 tooltip field is separate from the selection-1 field, and no properties
    ''' share storage. Copying text between selections therefore means assigning each property on
    ''' its own.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"),
    System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Mitarbeiter - Auswahl 2 für die Zusammensetzung des Matchcodes' ein.")>
    Public Overridable Property ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextSection2_3ToolTipNormal() As String
        Get
            Return Me.ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextSection2_3ToolTipNormal_Private
        End Get
        Set
            Me.ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextSection2_3ToolTipNormal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' Count entries hold only the caption and hint shown around the count field. Nothing in them
    ''' ties a caption to an actual limit, so a caption can change without touching any count value.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"),
    System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Mitarbeiter - Anzahl der Zeichen für die Auswahl 2 bei der Zusammensetzung des Matchcodes' ein.")>
    Public Overridable Property ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextCount2_1Normal() As String
        Get
            ' Every getter in this block has the same shape: it reads the one field named after
            ' the property plus _Private. A copied property whose getter still names another
            ' entry's field would show that entry's text.
            Return Me.ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextCount2_1Normal_Private
        End Get
        Set
            ' The setter must write the same field its own getter reads. If a getter and a setter
            ' used different fields, an assignment would not be visible through this property.
            Me.ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextCount2_1Normal_Private = Value
        End Set
    End Property

    <System.ComponentModel.Category("Workflow_Program"),
    System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Mitarbeiter - Anzahl der Zeichen für die Auswahl 2 bei der Zusammensetzung des Matchcodes' ein.")>
    Public Overridable Property ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextCount2_3ToolTipNormal() As String
        Get
            ' Reading this property from code and editing it in the grid go through the same
            ' getter and setter, so both see one stored value.
            Return Me.ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextCount2_3ToolTipNormal_Private
        End Get
        Set
            Me.ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextCount2_3ToolTipNormal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' Selection 3 starts here. The numbers run from 1 to 5, with no entry for 0 or 6, so a sixth
    ''' selection would need four new properties, each with its own field.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"),
    System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Mitarbeiter - Auswahl 3 für die Zusammensetzung des Matchcodes' ein.")>
    Public Overridable Property ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextSection3_1Normal() As String
        Get
            ' Reading has no side effects: the getter neither caches, counts nor logs, so the grid
            ' and the running program can call it any number of times.
            Return Me.ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextSection3_1Normal_Private
        End Get
        Set
            Me.ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextSection3_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' For selection 3, the four texts are TextSection3_1Normal, TextSection3_3ToolTipNormal,
    ''' TextCount3_1Normal and TextCount3_3ToolTipNormal. All four must be filled for both fields of
    ''' that selection to have help and a tooltip.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"),
    System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Mitarbeiter - Auswahl 3 für die Zusammensetzung des Matchcodes' ein.")>
    Public Overridable Property ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextSection3_3ToolTipNormal() As String
        Get
            Return Me.ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextSection3_3ToolTipNormal_Private
        End Get
        Set
            ' The assignment is a single reference store with no conversion, so this base setter
            ' runs the same way for any string input, including very long text.
            Me.ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextSection3_3ToolTipNormal_Private = Value
        End Set
    End Property

    <System.ComponentModel.Category("Workflow_Program"),
    System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Mitarbeiter - Anzahl der Zeichen für die Auswahl 3 bei der Zusammensetzung des Matchcodes' ein.")>
    Public Overridable Property ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextCount3_1Normal() As String
        Get
            ' A caller can check for text with String.IsNullOrEmpty, since the getter returns
            ' either Nothing or an empty string if either was assigned.
            Return Me.ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextCount3_1Normal_Private
        End Get
        Set
            Me.ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextCount3_1Normal_Private = Value
        End Set
    End Property

    <System.ComponentModel.Category("Workflow_Program"),
    System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Mitarbeiter - Anzahl der Zeichen für die Auswahl 3 bei der Zusammensetzung des Matchcodes' ein.")>
    Public Overridable Property ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextCount3_3ToolTipNormal() As String
        Get
            ' The count tooltip for selection 3 shares no storage with the count tooltips for
            ' selections 2 and 4. Each number has its own field, even though their descriptions
            ' differ only in the number.
            Return Me.ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextCount3_3ToolTipNormal_Private
        End Get
        Set
            Me.ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextCount3_3ToolTipNormal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' Selection 4 repeats the layout. A search for DefaultMainInlayUserMatchCodeAutomatic across
    ''' the property names in this region finds the twenty Mitarbeiter entries, which is a quick way
    ''' to check that all of them are present.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"),
    System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Mitarbeiter - Auswahl 4 für die Zusammensetzung des Matchcodes' ein.")>
    Public Overridable Property ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextSection4_1Normal() As String
        Get
            Return Me.ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextSection4_1Normal_Private
        End Get
        Set
            Me.ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextSection4_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' #Region and #End Region only fold code in the editor and have no effect on the compiled
    ''' class, so moving a property between regions changes nothing at run time.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"),
    System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Mitarbeiter - Auswahl 4 für die Zusammensetzung des Matchcodes' ein.")>
    Public Overridable Property ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextSection4_3ToolTipNormal() As String
        Get
            Return Me.ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextSection4_3ToolTipNormal_Private
        End Get
        Set
            Me.ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextSection4_3ToolTipNormal_Private = Value
        End Set
    End Property

    <System.ComponentModel.Category("Workflow_Program"),
    System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Mitarbeiter - Anzahl der Zeichen für die Auswahl 4 bei der Zusammensetzung des Matchcodes' ein.")>
    Public Overridable Property ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextCount4_1Normal() As String
        Get
            Return Me.ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextCount4_1Normal_Private
        End Get
        Set
            Me.ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextCount4_1Normal_Private = Value
        End Set
    End Property

    <System.ComponentModel.Category("Workflow_Program"),
    System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Mitarbeiter - Anzahl der Zeichen für die Auswahl 4 bei der Zusammensetzung des Matchcodes' ein.")>
    Public Overridable Property ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextCount4_3ToolTipNormal() As String
        Get
            Return Me.ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextCount4_3ToolTipNormal_Private
        End Get
        Set
            Me.ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextCount4_3ToolTipNormal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' The attribute lines for selection 5 are indented one space further than the rest. The extra
    ''' space has no effect, because a line continued after a comma inside an attribute list ignores
    ''' leading whitespace.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"),
    System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Mitarbeiter - Auswahl 5 für die Zusammensetzung des Matchcodes' ein.")>
    Public Overridable Property ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextSection5_1Normal() As String
        Get
            ' Section 5 is the highest selection these names cover, and its help text is the fifth
            ' Section entry with the _1Normal suffix.
            Return Me.ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextSection5_1Normal_Private
        End Get
        Set
            Me.ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextSection5_1Normal_Private = Value
        End Set
    End Property

    <System.ComponentModel.Category("Workflow_Program"),
     System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Workflow - Programm - Voreinstellung Mitarbeiter - Auswahl 5 für die Zusammensetzung des Matchcodes' ein.")>
    Public Overridable Property ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextSection5_3ToolTipNormal() As String
        Get
            Return Me.ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextSection5_3ToolTipNormal_Private
        End Get
        Set
            Me.ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextSection5_3ToolTipNormal_Private = Value
        End Set
    End Property

    <System.ComponentModel.Category("Workflow_Program"),
     System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Mitarbeiter - Anzahl der Zeichen für die Auswahl 5 bei der Zusammensetzung des Matchcodes' ein.")>
    Public Overridable Property ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextCount5_1Normal() As String
        Get
            Return Me.ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextCount5_1Normal_Private
        End Get
        Set
            Me.ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextCount5_1Normal_Private = Value
        End Set
    End Property

    <System.ComponentModel.Category("Workflow_Program"),
    System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Workflow - Programm - Voreinstellung Mitarbeiter - Anzahl der Zeichen für die Auswahl 5 bei der Zusammensetzung des Matchcodes' ein.")>
    Public Overridable Property ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextCount5_3ToolTipNormal() As String
        Get
            Return Me.ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextCount5_3ToolTipNormal_Private
        End Get
        Set
            Me.ComboBox_Workflow_Program_DefaultMainInlayUserMatchCodeAutomatic_TextCount5_3ToolTipNormal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' The address defaults have one help/tooltip pair per party kind, in this order: Kunde,
    ''' Lieferant, Hersteller, Vertreter, Verband, Mitarbeiter. A new party kind needs both
    ''' properties to keep the pairs complete.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"),
    System.ComponentModel.Description("Hier geben Sie den Hilfetext für List-View Elemente im Bereich 'Workflow - Programm - Voreinstellung Kunde - Adresse bei Neuanlage mitanlegen' an.")>
    Public Overridable Property ListView_Workflow_Program_DefaultMainInlayCustomerAddressAutomatic_1Normal() As String
        Get
            ' By the descriptions, Customer in this name stands for Kunde. The entry is the help
            ' text for list-view items of the setting that also creates an address when a new
            ' record is made.
            Return Me.ListView_Workflow_Program_DefaultMainInlayCustomerAddressAutomatic_1Normal_Private
        End Get
        Set
            Me.ListView_Workflow_Program_DefaultMainInlayCustomerAddressAutomatic_1Normal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' The Customer help text and tooltip are kept in two fields, so filling only the help text
    ''' leaves the tooltip as it was.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"),
    System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für List-View Elemente im Bereich 'Workflow - Programm - Voreinstellung Kunde - Adresse bei Neuanlage mitanlegen' an.")>
    Public Overridable Property ListView_Workflow_Program_DefaultMainInlayCustomerAddressAutomatic_3ToolTipNormal() As String
        Get
            Return Me.ListView_Workflow_Program_DefaultMainInlayCustomerAddressAutomatic_3ToolTipNormal_Private
        End Get
        Set
            Me.ListView_Workflow_Program_DefaultMainInlayCustomerAddressAutomatic_3ToolTipNormal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' Distributor in this name pairs with Lieferant in the description. The party kinds listed in
    ''' the summary above are matched to property names only through these descriptions.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"),
    System.ComponentModel.Description("Hier geben Sie den Hilfetext für List-View Elemente im Bereich 'Voreinstellung Lieferant - Adresse bei Neuanlage mitanlegen' an.")>
    Public Overridable Property ListView_Workflow_Program_DefaultMainInlayDistributorAddressAutomatic_1Normal() As String
        Get
            ' The Distributor help text is independent of the Customer help text, so changing one
            ' party's address help leaves the texts of the other parties unchanged.
            Return Me.ListView_Workflow_Program_DefaultMainInlayDistributorAddressAutomatic_1Normal_Private
        End Get
        Set
            Me.ListView_Workflow_Program_DefaultMainInlayDistributorAddressAutomatic_1Normal_Private = Value
        End Set
    End Property

    <System.ComponentModel.Category("Workflow_Program"),
    System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für List-View Elemente im Bereich 'Voreinstellung Lieferant - Adresse bei Neuanlage mitanlegen' an.")>
    Public Overridable Property ListView_Workflow_Program_DefaultMainInlayDistributorAddressAutomatic_3ToolTipNormal() As String
        Get
            Return Me.ListView_Workflow_Program_DefaultMainInlayDistributorAddressAutomatic_3ToolTipNormal_Private
        End Get
        Set
            Me.ListView_Workflow_Program_DefaultMainInlayDistributorAddressAutomatic_3ToolTipNormal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' Producer in this name pairs with Hersteller in the description.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"),
    System.ComponentModel.Description("Hier geben Sie den Hilfetext für List-View Elemente im Bereich 'Voreinstellung Hersteller - Adresse bei Neuanlage mitanlegen' an.")>
    Public Overridable Property ListView_Workflow_Program_DefaultMainInlayProducerAddressAutomatic_1Normal() As String
        Get
            Return Me.ListView_Workflow_Program_DefaultMainInlayProducerAddressAutomatic_1Normal_Private
        End Get
        Set
            Me.ListView_Workflow_Program_DefaultMainInlayProducerAddressAutomatic_1Normal_Private = Value
        End Set
    End Property

    <System.ComponentModel.Category("Workflow_Program"),
    System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für List-View Elemente im Bereich 'Voreinstellung Hersteller - Adresse bei Neuanlage mitanlegen' an.")>
    Public Overridable Property ListView_Workflow_Program_DefaultMainInlayProducerAddressAutomatic_3ToolTipNormal() As String
        Get
            ' In every ComboBox and ListView entry of this region, the descriptions show that
            ' _1Normal is help text and _3ToolTipNormal is a tooltip. This Hersteller entry is the
            ' tooltip half of its pair.
            Return Me.ListView_Workflow_Program_DefaultMainInlayProducerAddressAutomatic_3ToolTipNormal_Private
        End Get
        Set
            Me.ListView_Workflow_Program_DefaultMainInlayProducerAddressAutomatic_3ToolTipNormal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' Agent in this name pairs with Vertreter in the description.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"),
    System.ComponentModel.Description("Hier geben Sie den Hilfetext für List-View Elemente im Bereich 'Voreinstellung Vertreter - Adresse bei Neuanlage mitanlegen' an.")>
    Public Overridable Property ListView_Workflow_Program_DefaultMainInlayAgentAddressAutomatic_1Normal() As String
        Get
            Return Me.ListView_Workflow_Program_DefaultMainInlayAgentAddressAutomatic_1Normal_Private
        End Get
        Set
            Me.ListView_Workflow_Program_DefaultMainInlayAgentAddressAutomatic_1Normal_Private = Value
        End Set
    End Property

    <System.ComponentModel.Category("Workflow_Program"),
    System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für List-View Elemente im Bereich 'Voreinstellung Vertreter - Adresse bei Neuanlage mitanlegen' an.")>
    Public Overridable Property ListView_Workflow_Program_DefaultMainInlayAgentAddressAutomatic_3ToolTipNormal() As String
        Get
            Return Me.ListView_Workflow_Program_DefaultMainInlayAgentAddressAutomatic_3ToolTipNormal_Private
        End Get
        Set
            Me.ListView_Workflow_Program_DefaultMainInlayAgentAddressAutomatic_3ToolTipNormal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' Association pairs with Verband, the same spelling used in the single Verband matchcode entry
    ''' at the top of the region, so a search for Association finds both.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"),
    System.ComponentModel.Description("Hier geben Sie den Hilfetext für List-View Elemente im Bereich 'Voreinstellung Verband - Adresse bei Neuanlage mitanlegen' an.")>
    Public Overridable Property ListView_Workflow_Program_DefaultMainInlayAssociationAddressAutomatic_1Normal() As String
        Get
            Return Me.ListView_Workflow_Program_DefaultMainInlayAssociationAddressAutomatic_1Normal_Private
        End Get
        Set
            Me.ListView_Workflow_Program_DefaultMainInlayAssociationAddressAutomatic_1Normal_Private = Value
        End Set
    End Property

    <System.ComponentModel.Category("Workflow_Program"),
    System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für List-View Elemente im Bereich 'Voreinstellung Verband - Adresse bei Neuanlage mitanlegen' an.")>
    Public Overridable Property ListView_Workflow_Program_DefaultMainInlayAssociationAddressAutomatic_3ToolTipNormal() As String
        Get
            Return Me.ListView_Workflow_Program_DefaultMainInlayAssociationAddressAutomatic_3ToolTipNormal_Private
        End Get
        Set
            Me.ListView_Workflow_Program_DefaultMainInlayAssociationAddressAutomatic_3ToolTipNormal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' User pairs with Mitarbeiter, which matches the twenty UserMatchCode entries above.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"),
    System.ComponentModel.Description("Hier geben Sie den Hilfetext für List-View Elemente im Bereich 'Voreinstellung Mitarbeiter - Adresse bei Neuanlage mitanlegen' an.")>
    Public Overridable Property ListView_Workflow_Program_DefaultMainInlayUserAddressAutomatic_1Normal() As String
        Get
            Return Me.ListView_Workflow_Program_DefaultMainInlayUserAddressAutomatic_1Normal_Private
        End Get
        Set
            Me.ListView_Workflow_Program_DefaultMainInlayUserAddressAutomatic_1Normal_Private = Value
        End Set
    End Property

    <System.ComponentModel.Category("Workflow_Program"),
    System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für List-View Elemente im Bereich 'Voreinstellung Mitarbeiter - Adresse bei Neuanlage mitanlegen' an.")>
    Public Overridable Property ListView_Workflow_Program_DefaultMainInlayUserAddressAutomatic_3ToolTipNormal() As String
        Get
            Return Me.ListView_Workflow_Program_DefaultMainInlayUserAddressAutomatic_3ToolTipNormal_Private
        End Get
        Set
            Me.ListView_Workflow_Program_DefaultMainInlayUserAddressAutomatic_3ToolTipNormal_Private = Value
        End Set
    End Property

    ''' <summary>
    ''' This is a single label for "Zeichen", not one per party or per selection. The other
    ''' matchcode entries in this region carry a party name, and this one does not.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program"),
    System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Description-Feldes für 'Zeichen' an.")>
    Public Overridable Property Description_Workflow_Program_DefaultMainInlayMatchCodeAutomaticCharacter_1Normal() As String
        Get
            ' No party or selection number is part of this name, so every reader of this property
            ' gets the same caption.
            Return Me.Description_Workflow_Program_DefaultMainInlayMatchCodeAutomaticCharacter_1Normal_Private
        End Get
        Set
            ' Assigning here changes the one shared caption wherever this property is read. Each
            ' per-selection entry above changes only its own text.
            Me.Description_Workflow_Program_DefaultMainInlayMatchCodeAutomaticCharacter_1Normal_Private = Value
        End Set
    End Property

#End Region

#End Region

#Region "Scope Accounting"

#Region "CashRegisterBooking"

    ''' <summary>
    ''' These properties hold a Text object rather than a String.
    ''' DesignerSerializationVisibility.Content tells the designer serializer to write the members
    ''' of that object instead of the property value as a whole. Removing the attribute changes how
    ''' these entries are written out and read back.
    ''' </summary>
    <System.ComponentModel.Category("CashRegisterBooking"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Kasse - Buchung - Überschrift' ein."),
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_CashRegisterBooking_Headline() As Text
        Get
            ' The getter returns what the field holds and builds no new Text, so callers must
            ' handle whatever is stored, including Nothing if Nothing was assigned.
            Return _lbl_CashRegisterBooking_Headline
        End Get
        Set(value As Text)
            ' The whole Text reference is replaced, and Nothing is accepted. The setter makes no
            ' check and sends no notification.
            _lbl_CashRegisterBooking_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' The category string is repeated on each property and must match "CashRegisterBooking"
    ''' exactly for the entry to stay in this grid group.
    ''' </summary>
    <System.ComponentModel.Category("CashRegisterBooking"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Kasse - Buchung - Angelegte Buchungen der Kasse - Überschrift' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_CashRegisterBooking_Register_Headline() As Text
        Get
            ' Two headings are kept apart here. By the descriptions,
            ' lbl_CashRegisterBooking_Headline heads the booking screen, and Register_Headline
            ' heads the list of bookings already created for the cash register.
            Return _lbl_CashRegisterBooking_Register_Headline
        End Get
        Set(value As Text)
            ' The Set parameter is declared As Text. VB requires it to match the property type, so
            ' changing the property type means changing this declaration too.
            _lbl_CashRegisterBooking_Register_Headline = value
        End Set
    End Property

    ''' <summary>
    ''' The backing fields in this region use a leading underscore instead of the _Private suffix
    ''' used in the Workflow_Program block. A new entry here should follow the underscore form to
    ''' match its neighbours.
    ''' </summary>
    <System.ComponentModel.Category("CashRegisterBooking"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Kasse - Buchung - Name der Kasse' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_CashRegisterBooking_CashRegisterName() As Text
        Get
            Return _lbl_CashRegisterBooking_CashRegisterName
        End Get
        Set(value As Text)
            _lbl_CashRegisterBooking_CashRegisterName = value
        End Set
    End Property

    <System.ComponentModel.Category("CashRegisterBooking"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Kasse - Buchung - Datum und Uhrzeit' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_CashRegisterBooking_DateTime() As Text
        Get
            Return _lbl_CashRegisterBooking_DateTime
        End Get
        Set(value As Text)
            _lbl_CashRegisterBooking_DateTime = value
        End Set
    End Property

    ''' <summary>
    ''' By the descriptions, FASAccountCash labels the account of the cash register and
    ''' FASAccountToAccount labels the counter account of the booking. Together they caption both
    ''' accounts a booking names.
    ''' </summary>
    <System.ComponentModel.Category("CashRegisterBooking"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Kasse - Buchung - Konto der Kasse' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_CashRegisterBooking_FASAccountCash() As Text
        Get
            ' Like the rest of this region, the getter looks up no account. It returns only the
            ' caption object for the label.
            Return _lbl_CashRegisterBooking_FASAccountCash
        End Get
        Set(value As Text)
            _lbl_CashRegisterBooking_FASAccountCash = value
        End Set
    End Property

    ''' <summary>
    ''' Each property in this region carries its own DesignerSerializationVisibility attribute. A
    ''' new Text entry needs the attribute too, because it is not taken from neighbouring properties
    ''' or from the region.
    ''' </summary>
    <System.ComponentModel.Category("CashRegisterBooking"),
  System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Kasse - Buchung - Gegenkonto' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_CashRegisterBooking_FASAccountToAccount() As Text
        Get
            Return _lbl_CashRegisterBooking_FASAccountToAccount
        End Get
        Set(value As Text)
            _lbl_CashRegisterBooking_FASAccountToAccount = value
        End Set
    End Property

    ''' <summary>
    ''' Per their descriptions, Text labels the booking text and Info labels the booking
    ''' information. Despite the similar wording, they are separate fields and separate rows in the
    ''' grid.
    ''' </summary>
    <System.ComponentModel.Category("CashRegisterBooking"),
  System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Kasse - Buchung - Buchungs-Text' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_CashRegisterBooking_Text() As Text
        Get
            Return _lbl_CashRegisterBooking_Text
        End Get
        Set(value As Text)
            _lbl_CashRegisterBooking_Text = value
        End Set
    End Property

    <System.ComponentModel.Category("CashRegisterBooking"),
   System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Kasse - Buchung - Buchungs-Information' ein."),
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_CashRegisterBooking_Info() As Text
        Get
            Return _lbl_CashRegisterBooking_Info
        End Get
        Set(value As Text)
            _lbl_CashRegisterBooking_Info = value
        End Set
    End Property

    ''' <summary>
    ''' Per its description, Sum labels the booking amount. As a caption it holds no amount and does
    ''' no formatting of currency or decimals.
    ''' </summary>
    <System.ComponentModel.Category("CashRegisterBooking"),
  System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Kasse - Buchung - Buchungs-Betrag' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_CashRegisterBooking_Sum() As Text
        Get
            Return _lbl_CashRegisterBooking_Sum
        End Get
        Set(value As Text)
            _lbl_CashRegisterBooking_Sum = value
        End Set
    End Property

    ''' <summary>
    ''' The lbl_ properties describe labels, and the txt_ properties describe text boxes.
    ''' CashRegisterName exists as both, and the two are separate entries with separate storage.
    ''' </summary>
    <System.ComponentModel.Category("CashRegisterBooking"),
  System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Kasse - Buchung - Name der Kasse' ein."),
   System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_CashRegisterBooking_CashRegisterName() As Text
        Get
            Return _txt_CashRegisterBooking_CashRegisterName
        End Get
        Set(value As Text)
            _txt_CashRegisterBooking_CashRegisterName = value
        End Set
    End Property

    ''' <summary>
    ''' This entry is described as the Buchungs-Datum text box. The matching label above is
    ''' described as Datum und Uhrzeit, so the two entries carry different descriptions.
    ''' </summary>
    <System.ComponentModel.Category("CashRegisterBooking"),
 System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Kasse - Buchung - Buchungs-Datum' ein."),
  System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property txt_CashRegisterBooking_Date() As Text
        Get
            Return _txt_CashRegisterBooking_Date
        End Get
        Set(value As Text)
            ' Like every setter in this region, this one replaces the stored Text in one step and
            ' leaves other entries untouched, so the order in which entries are assigned does not
            ' matter.
            _txt_CashRegisterBooking_Date = value
        End Set
    End Property

#End Region

#End Region

End Class
