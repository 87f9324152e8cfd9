Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

    ''' <summary>
    ''' Every property in this file has the same Category string, so a property grid lists them all
    ''' under one "Workflow_Program" group. Any change in spelling here moves the property into a
    ''' separate group. The Description text is what the editor shows for the selected entry, so it
    ''' should keep naming the text box this caption belongs to.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Hersteller - Anzahl der Zeichen für die Auswahl 5 bei der Zusammensetzung des Matchcodes' ein.")>
    Overridable Property ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextCount5_1Normal As String
        Get
            ' The getter reads only the backing field and has no fallback text. If nothing was
            ' ever assigned and the field has no other initial value, callers get Nothing rather
            ' than an empty string, so code that shows this caption has to handle that.
            Return ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextCount5_1Normal_Private
        End Get
        Set(value As String)
            ' The setter stores the value exactly as given. It does not check for Nothing, empty
            ' text or length, so whatever the editor or a caller assigns is what the getter
            ' returns later. Every setter in this file works the same way.
            ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextCount5_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The "_1Normal" suffix holds the help caption and "_3ToolTipNormal" holds the tooltip caption
    ''' for the same text box, as the two Description texts show. Within each pair, the names differ
    ''' only in that suffix and the backing fields follow the same pattern, so a rename has to
    ''' change both the property and its "_Private" field.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Hersteller - Anzahl der Zeichen für die Auswahl 5 bei der Zusammensetzung des Matchcodes' ein.")>
    Overridable Property ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextCount5_3ToolTipNormal As String
        Get
            ' The tooltip text is returned unchanged, so any line breaks or length limits have to
            ' be handled by the caller, not here.
            Return ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextCount5_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextCount5_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The agent group has two entries for each selection from 1 to 5. A "TextSection" entry covers
    ''' the selection itself, and a "TextCount" entry covers its character count. Each entry has a
    ''' help and a tooltip caption, giving 5 × 2 × 2 = 20 properties in the order Section1, Count1,
    ''' Section2, Count2 and so on up to Count5.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Vertreter - Auswahl 1 für die Zusammensetzung des Matchcodes' ein.")>
    Overridable Property ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextSection1_1Normal As String
        Get
            ' Each getter in the agent and association groups reads the field named after its own
            ' property plus "_Private"; for example, TextSection1_1Normal reads
            ' TextSection1_1Normal_Private, so a mismatch between those two names is the first
            ' thing to check when a caption appears on the wrong box.
            Return ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextSection1_1Normal_Private
        End Get
        Set(value As String)
            ' The property is Overridable, so a derived class can replace this setter; an
            ' assignment made through a LanguageOptions reference then runs the derived version,
            ' and if that version does not call the base setter this field keeps its previous
            ' value.
            ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextSection1_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This tooltip Description starts at "Voreinstellung Vertreter" and drops the "Workflow -
    ''' Programm -" prefix that the help-caption Description carries; every tooltip entry in this
    ''' file uses that shorter form, which is how the two kinds of entry can be told apart in the
    ''' editor's description panel.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Vertreter - Auswahl 1 für die Zusammensetzung des Matchcodes' ein.")>
    Overridable Property ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextSection1_3ToolTipNormal As String
        Get
            ' Reading the tooltip never falls back to the help caption of the same selection; if
            ' only the "_1Normal" property of selection 1 was assigned, this getter still returns
            ' only what its own field holds.
            Return ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextSection1_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextSection1_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The "TextCount" captions label the field for how many characters of selection N go into the
    ''' matchcode. Only the caption text is held here, so no character count is stored, limited or
    ''' checked in this class.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Vertreter - Anzahl der Zeichen für die Auswahl 1 bei der Zusammensetzung des Matchcodes' ein.")>
    Overridable Property ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextCount1_1Normal As String
        Get
            ' The count caption of selection 1 is held apart from its section caption, so a form
            ' that labels both the selection box and its character-count box reads two different
            ' properties, and changing one caption never changes the other.
            Return ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextCount1_1Normal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextCount1_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' In a property grid sorted alphabetically inside each category, the TextCount1 entries appear
    ''' before the TextSection1 entries because "TextCount" sorts ahead of "TextSection", so the
    ''' file order of section first, then count, is not the order a user sees.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Vertreter - Anzahl der Zeichen für die Auswahl 1 bei der Zusammensetzung des Matchcodes' ein.")>
    Overridable Property ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextCount1_3ToolTipNormal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextCount1_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Within one text box, "_1Normal" sorts before "_3ToolTipNormal" because the character
            ' 1 comes before 3, so an alphabetical grid lists each help caption directly above its
            ' tooltip caption.
            ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextCount1_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Selection 2 repeats the selection 1 pattern, with only the digit after "TextSection" or
    ''' "TextCount" changed; copying an entry to add a selection means changing that digit in four
    ''' places: the property name, the field in the getter, the field in the setter and the
    ''' Description text.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Vertreter - Auswahl 2 für die Zusammensetzung des Matchcodes' ein.")>
    Overridable Property ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextSection2_1Normal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextSection2_1Normal_Private
        End Get
        Set(value As String)
            ' An empty string assigned here is kept as an empty string and stays distinct from
            ' Nothing, so code that treats a blank caption as missing has to test for both values,
            ' for example with String.IsNullOrEmpty.
            ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextSection2_1Normal_Private = value
        End Set
    End Property

    <Category("Workflow_Program")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Vertreter - Auswahl 2 für die Zusammensetzung des Matchcodes' ein.")>
    Overridable Property ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextSection2_3ToolTipNormal As String
        Get
            ' As a worked lookup, the tooltip of the agent selection 2 box is
            ' TextSection2_3ToolTipNormal; swapping "Agent" for "Association" in that name gives
            ' the same box in the association group, since both groups use identical suffixes.
            Return ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextSection2_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Strings in .NET are immutable, so once a caption is stored here the caller cannot
            ' alter it through the string it passed; the only way to change it is to assign this
            ' property again.
            ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextSection2_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The Description text and the property name both carry the selection number 2; if one is
    ''' edited and the other is not, the editor describes a different field than the one this
    ''' property labels, and nothing in this code compares the two.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Vertreter - Anzahl der Zeichen für die Auswahl 2 bei der Zusammensetzung des Matchcodes' ein.")>
    Overridable Property ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextCount2_1Normal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextCount2_1Normal_Private
        End Get
        Set(value As String)
            ' The setter raises no change event, so a form that already shows the old count 2
            ' caption keeps showing it until that form reads this property again.
            ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextCount2_1Normal_Private = value
        End Set
    End Property

    <Category("Workflow_Program")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Vertreter - Anzahl der Zeichen für die Auswahl 2 bei der Zusammensetzung des Matchcodes' ein.")>
    Overridable Property ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextCount2_3ToolTipNormal As String
        Get
            ' With five selections and a section and count box for each, the agent group ends up
            ' with ten help-caption properties and ten tooltip properties, one of each per box;
            ' this is the tooltip of the count 2 box.
            Return ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextCount2_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextCount2_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The selection number is fixed text inside each name, and no indexed accessor takes a number,
    ''' so a caller that needs all five selections reads each property by name or builds the name
    ''' from the digit through reflection.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Vertreter - Auswahl 3 für die Zusammensetzung des Matchcodes' ein.")>
    Overridable Property ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextSection3_1Normal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextSection3_1Normal_Private
        End Get
        Set(value As String)
            ' Setting the section 3 caption does not touch sections 2 or 4; each selection has its
            ' own field, so the captions can differ for every position in the matchcode.
            ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextSection3_1Normal_Private = value
        End Set
    End Property

    <Category("Workflow_Program")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Vertreter - Auswahl 3 für die Zusammensetzung des Matchcodes' ein.")>
    Overridable Property ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextSection3_3ToolTipNormal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextSection3_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextSection3_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the eleventh agent property: the section 1, count 1, section 2 and count 2 boxes
    ''' give eight, the section 3 box adds two more, and the count 3 help caption follows as number
    ''' eleven.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Vertreter - Anzahl der Zeichen für die Auswahl 3 bei der Zusammensetzung des Matchcodes' ein.")>
    Overridable Property ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextCount3_1Normal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextCount3_1Normal_Private
        End Get
        Set(value As String)
            ' The setter takes no lock, so concurrent writes and reads of this caption get only
            ' the guarantees of a plain field assignment.
            ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextCount3_1Normal_Private = value
        End Set
    End Property

    <Category("Workflow_Program")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Vertreter - Anzahl der Zeichen für die Auswahl 3 bei der Zusammensetzung des Matchcodes' ein.")>
    Overridable Property ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextCount3_3ToolTipNormal As String
        Get
            ' An Overrides declaration of this property has to keep the read-write form declared
            ' here, so a derived class supplies both Get and Set even if it only wants to change
            ' how the tooltip is read.
            Return ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextCount3_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextCount3_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Selection 4 follows selection 3 with no gap; the agent group has no entry numbered 0 or
    ''' above 5, so a name built from a selection number outside 1 to 5 matches no property in this
    ''' group.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Vertreter - Auswahl 4 für die Zusammensetzung des Matchcodes' ein.")>
    Overridable Property ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextSection4_1Normal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextSection4_1Normal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextSection4_1Normal_Private = value
        End Set
    End Property

    <Category("Workflow_Program")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Vertreter - Auswahl 4 für die Zusammensetzung des Matchcodes' ein.")>
    Overridable Property ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextSection4_3ToolTipNormal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextSection4_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextSection4_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The count 4 help caption labels the character-count box for selection 4; its Description
    ''' says "Anzahl der Zeichen", the wording every count entry uses, which separates count entries
    ''' from section entries in the editor.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Vertreter - Anzahl der Zeichen für die Auswahl 4 bei der Zusammensetzung des Matchcodes' ein.")>
    Overridable Property ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextCount4_1Normal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextCount4_1Normal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextCount4_1Normal_Private = value
        End Set
    End Property

    <Category("Workflow_Program")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Vertreter - Anzahl der Zeichen für die Auswahl 4 bei der Zusammensetzung des Matchcodes' ein.")>
    Overridable Property ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextCount4_3ToolTipNormal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextCount4_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextCount4_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Selection 5 is the highest number in the agent group and matches the selection number
    ''' carried by the producer entries at the top of this file.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Vertreter - Auswahl 5 für die Zusammensetzung des Matchcodes' ein.")>
    Overridable Property ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextSection5_1Normal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextSection5_1Normal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextSection5_1Normal_Private = value
        End Set
    End Property

    <Category("Workflow_Program")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Vertreter - Auswahl 5 für die Zusammensetzung des Matchcodes' ein.")>
    Overridable Property ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextSection5_3ToolTipNormal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextSection5_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextSection5_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' With the count 5 help and tooltip captions, the agent group reaches its 20 properties,
    ''' ending on the same "TextCount5" suffixes that the producer entries use.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Vertreter - Anzahl der Zeichen für die Auswahl 5 bei der Zusammensetzung des Matchcodes' ein.")>
    Overridable Property ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextCount5_1Normal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextCount5_1Normal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextCount5_1Normal_Private = value
        End Set
    End Property

    <Category("Workflow_Program")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Vertreter - Anzahl der Zeichen für die Auswahl 5 bei der Zusammensetzung des Matchcodes' ein.")>
    Overridable Property ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextCount5_3ToolTipNormal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextCount5_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' This setter closes the agent group; the next properties change only the group word
            ' in the name from "Agent" to "Association" and the Description from "Vertreter" to
            ' "Verband", keeping every other part of the name.
            ComboBox_Workflow_Program_DefaultMainInlayAgentMatchCodeAutomatic_TextCount5_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The association group uses the same layout and numbering as the agent group, with selections
    ''' 1 to 5 and a section and count pair for each. Keeping the numbers aligned between groups
    ''' lets the same selection number refer to the same position in each matchcode layout.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Verband - Auswahl 1 für die Zusammensetzung des Matchcodes' ein.")>
    Overridable Property ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextSection1_1Normal As String
        Get
            ' Association selection 1 reads its own field, separate from the agent selection 1
            ' field, so the two groups can show different captions for boxes with the same number.
            Return ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextSection1_1Normal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextSection1_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' In an alphabetical grid, all "Agent" entries sort ahead of all "Association" entries because
    ''' "g" comes before "s" after the shared "A", and both groups sort ahead of the "Producer"
    ''' entries at the top of the file.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Verband - Auswahl 1 für die Zusammensetzung des Matchcodes' ein.")>
    Overridable Property ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextSection1_3ToolTipNormal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextSection1_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Only the association selection 1 tooltip field is written here, so updating the
            ' agent tooltip for selection 1 leaves this caption as it was.
            ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextSection1_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Association count 1 labels the character-count box of selection 1 in the association layout;
    ''' as in the agent group, the count caption and the section caption are independent values.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Verband - Anzahl der Zeichen für die Auswahl 1 bei der Zusammensetzung des Matchcodes' ein.")>
    Overridable Property ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextCount1_1Normal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextCount1_1Normal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextCount1_1Normal_Private = value
        End Set
    End Property

    <Category("Workflow_Program")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Verband - Anzahl der Zeichen für die Auswahl 1 bei der Zusammensetzung des Matchcodes' ein.")>
    Overridable Property ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextCount1_3ToolTipNormal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextCount1_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextCount1_3ToolTipNormal_Private = value
        End Set
    End Property

    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Verband - Auswahl 2 für die Zusammensetzung des Matchcodes' ein.")>
    Overridable Property ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextSection2_1Normal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextSection2_1Normal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextSection2_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The Description names "Voreinstellung Verband - Auswahl 2", so the editor still shows which
    ''' box this tooltip is for even though the property name is too long to read at a glance.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Verband - Auswahl 2 für die Zusammensetzung des Matchcodes' ein.")>
    Overridable Property ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextSection2_3ToolTipNormal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextSection2_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextSection2_3ToolTipNormal_Private = value
        End Set
    End Property

    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Verband - Anzahl der Zeichen für die Auswahl 2 bei der Zusammensetzung des Matchcodes' ein.")>
    Overridable Property ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextCount2_1Normal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextCount2_1Normal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextCount2_1Normal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' The group word is the only difference between this property and the agent count 2 tooltip;
    ''' replacing "Agent" with "Association" across the agent block reproduces these property names
    ''' and field names exactly.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Verband - Anzahl der Zeichen für die Auswahl 2 bei der Zusammensetzung des Matchcodes' ein.")>
    Overridable Property ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextCount2_3ToolTipNormal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextCount2_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextCount2_3ToolTipNormal_Private = value
        End Set
    End Property

    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Verband - Auswahl 3 für die Zusammensetzung des Matchcodes' ein.")>
    Overridable Property ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextSection3_1Normal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextSection3_1Normal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextSection3_1Normal_Private = value
        End Set
    End Property

    <Category("Workflow_Program")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Verband - Auswahl 3 für die Zusammensetzung des Matchcodes' ein.")>
    Overridable Property ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextSection3_3ToolTipNormal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextSection3_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextSection3_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Counted the same way as in the agent group, this is the eleventh association property: four
    ''' for each of selections 1 and 2, two for the section 3 box, then this help caption.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Verband - Anzahl der Zeichen für die Auswahl 3 bei der Zusammensetzung des Matchcodes' ein.")>
    Overridable Property ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextCount3_1Normal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextCount3_1Normal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextCount3_1Normal_Private = value
        End Set
    End Property

    <Category("Workflow_Program")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Verband - Anzahl der Zeichen für die Auswahl 3 bei der Zusammensetzung des Matchcodes' ein.")>
    Overridable Property ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextCount3_3ToolTipNormal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextCount3_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextCount3_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Selections 4 and 5 of the association group keep the section-then-count order within each
    ''' number, so a new entry can be placed by its number and kind without checking the rest of the
    ''' block.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Verband - Auswahl 4 für die Zusammensetzung des Matchcodes' ein.")>
    Overridable Property ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextSection4_1Normal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextSection4_1Normal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextSection4_1Normal_Private = value
        End Set
    End Property

    <Category("Workflow_Program")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Verband - Auswahl 4 für die Zusammensetzung des Matchcodes' ein.")>
    Overridable Property ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextSection4_3ToolTipNormal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextSection4_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextSection4_3ToolTipNormal_Private = value
        End Set
    End Property

    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Verband - Anzahl der Zeichen für die Auswahl 4 bei der Zusammensetzung des Matchcodes' ein.")>
    Overridable Property ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextCount4_1Normal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextCount4_1Normal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextCount4_1Normal_Private = value
        End Set
    End Property

    <Category("Workflow_Program")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Verband - Anzahl der Zeichen für die Auswahl 4 bei der Zusammensetzung des Matchcodes' ein.")>
    Overridable Property ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextCount4_3ToolTipNormal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextCount4_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextCount4_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Association selection 5 has the same name shape as agent selection 5, with only the group
    ''' word swapped, so both are found by the same name-building rule.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Verband - Auswahl 5 für die Zusammensetzung des Matchcodes' ein.")>
    Overridable Property ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextSection5_1Normal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextSection5_1Normal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextSection5_1Normal_Private = value
        End Set
    End Property

    <Category("Workflow_Program")>
    <Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Verband - Auswahl 5 für die Zusammensetzung des Matchcodes' ein.")>
    Overridable Property ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextSection5_3ToolTipNormal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextSection5_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextSection5_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' This is the last association entry in the file. It follows the same help-caption pattern as
    ''' the producer selection 5 count property at the top.
    ''' </summary>
    <Category("Workflow_Program")>
    <Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Verband - Anzahl der Zeichen für die Auswahl 5 bei der Zusammensetzung des Matchcodes' ein.")>
    Overridable Property ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextCount5_1Normal As String
        Get
            ' This is read the same way as the producer count 5 help caption at the top; the two
            ' differ only in the group word, Producer or Association, and in their backing fields,
            ' so each group keeps its own count 5 caption.
            Return ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextCount5_1Normal_Private
        End Get
        Set(value As String)
            ' The last setter in this class part writes only the association field; the producer
            ' and agent count 5 fields keep their own values.
            ComboBox_Workflow_Program_DefaultMainInlayAssociationMatchCodeAutomatic_TextCount5_1Normal_Private = value
        End Set
    End Property

End Class
