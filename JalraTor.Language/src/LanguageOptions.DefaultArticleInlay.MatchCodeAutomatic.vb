' Holds the help captions and tooltip texts for the match-code composition fields of the default
' article inlay, for the supplier, agent, association and employee presets, as plain read/write
' string properties. Each property reads and writes only its own _Private backing field, with no
' validation, trimming, defaulting or change notification. The Category attribute puts all of them
' in one "DefaultArticleInlay" group when shown in a property grid, and the Description attribute
' supplies the German explanation the grid shows for the selected entry. Properties come in pairs:
' a _1Normal help caption and a _3ToolTipNormal tooltip for the same field. Section n texts belong
' to selection n of the match code, and Count n texts belong to the number of characters taken for
' that selection; every property is Overridable, so a derived class can replace any single text.
Imports System.ComponentModel
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "DefaultArticleInlay"
    'Lieferant
    <System.ComponentModel.Category("DefaultArticleInlay")>
    <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Voreinstellung Lieferant - Anzahl der Zeichen für die Auswahl 5 bei der Zusammensetzung des Matchcodes' ein.")> _
     Public Overridable Property ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextCount5_1Normal() As String
        Get
            ' Returns the supplier caption for the character count of selection 5 exactly as
            ' stored, so the getter yields whatever the field holds, including Nothing or an empty
            ' string if one was assigned.
            Return ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextCount5_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the text unchanged. An empty string or Nothing is accepted and kept, so a
            ' caller that needs a fallback caption has to check for it when reading, because
            ' nothing here substitutes one.
            ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextCount5_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip partner of the supplier count caption above. It refers to the same field and the
    ''' same category, and only its Description differs by naming the ToolTip text instead of the
    ''' help caption.
    ''' </summary>
    <System.ComponentModel.Category("DefaultArticleInlay")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Lieferant - Anzahl der Zeichen für die Auswahl 5 bei der Zusammensetzung des Matchcodes' ein.")> _
    Public Overridable Property ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextCount5_3ToolTipNormal() As String
        Get
            ' Reads the supplier tooltip from a field separate from the caption field, so changing
            ' the caption never alters the tooltip and the reverse.
            Return ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextCount5_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ' Replaces the previous tooltip text without raising any event, so a reader sees the
            ' new text only when it reads this property again.
            ComboBox_DefaultArticleInlayDistributorMatchCodeAutomatic_TextCount5_3ToolTipNormal_Private = value
        End Set
    End Property

    'Vertreter
    <System.ComponentModel.Category("DefaultArticleInlay")>
    <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Voreinstellung Vertreter - Auswahl 1 für die Zusammensetzung des Matchcodes' ein.")> _
     Public Overridable Property ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextSection1_1Normal() As String
        Get
            ' First agent text: the help caption for selection 1 of the match-code composition,
            ' passed straight through from its backing field.
            Return ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextSection1_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Assignment is unconditional; setting the same text twice leaves the field as it was
            ' and has no other effect.
            ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextSection1_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip for agent selection 1. With the caption above, it forms the two texts for one field,
    ''' and the agent group repeats this Section/Count pattern for selections 1 through 5, giving 5
    ''' selections x 2 fields x 2 texts = 20 properties.
    ''' </summary>
    <System.ComponentModel.Category("DefaultArticleInlay")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Vertreter - Auswahl 1 für die Zusammensetzung des Matchcodes' ein.")> _
    Public Overridable Property ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextSection1_3ToolTipNormal() As String
        Get
            ' Returns the stored tooltip. Since the property is Overridable, a derived class may
            ' answer differently, so code that must see the raw field should read the backing
            ' field rather than this property.
            Return ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextSection1_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ' Writes the agent selection 1 tooltip and nothing else; the caption field keeps its
            ' own value.
            ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextSection1_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Caption for the agent field giving how many characters selection 1 contributes to the match
    ''' code. It is the Count counterpart of Section1 above and is stored as text, not as a number.
    ''' </summary>
    <System.ComponentModel.Category("DefaultArticleInlay")>
    <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Voreinstellung Vertreter - Anzahl der Zeichen für die Auswahl 1 bei der Zusammensetzung des Matchcodes' ein.")> _
     Public Overridable Property ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextCount1_1Normal() As String
        Get
            ' The value is a String, so reading it involves no parsing, and any text, including
            ' digits or an empty string, is returned exactly as set.
            Return ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextCount1_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the count-field caption for agent selection 1 as given.
            ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextCount1_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip for the agent character-count field of selection 1; its Description wording matches
    ''' the caption's apart from the word ToolTip.
    ''' </summary>
    <System.ComponentModel.Category("DefaultArticleInlay")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Vertreter - Anzahl der Zeichen für die Auswahl 1 bei der Zusammensetzung des Matchcodes' ein.")> _
    Public Overridable Property ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextCount1_3ToolTipNormal() As String
        Get
            ' Pass-through read of the agent count-1 tooltip field.
            Return ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextCount1_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ' Overwrites the count-1 tooltip. Each of the four texts of agent selection 1 lives in
            ' its own field, so an update touches exactly one of them.
            ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextCount1_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Caption for agent selection 2; from here to selection 5 the layout is identical, and only
    ''' the number inside the property name and Description changes.
    ''' </summary>
    <System.ComponentModel.Category("DefaultArticleInlay")>
    <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Voreinstellung Vertreter - Auswahl 2 für die Zusammensetzung des Matchcodes' ein.")> _
     Public Overridable Property ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextSection2_1Normal() As String
        Get
            ' Returns the caption of agent selection 2 unchanged from its field.
            Return ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextSection2_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the selection 2 caption; a Nothing value is kept as Nothing, not turned into
            ' an empty string.
            ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextSection2_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip for agent selection 2, grouped with the others under DefaultArticleInlay so a
    ''' property grid lists it next to its caption when sorted by category.
    ''' </summary>
    <System.ComponentModel.Category("DefaultArticleInlay")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Vertreter - Auswahl 2 für die Zusammensetzung des Matchcodes' ein.")> _
    Public Overridable Property ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextSection2_3ToolTipNormal() As String
        Get
            ' Reads the selection 2 tooltip field directly.
            Return ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextSection2_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ' Writes the selection 2 tooltip field directly.
            ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextSection2_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Caption for the number of characters taken from agent selection 2. Example: if a section
    ''' were cut to 3 characters, this caption is the label shown beside the field holding that 3;
    ''' the text itself holds no number.
    ''' </summary>
    <System.ComponentModel.Category("DefaultArticleInlay")>
    <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Voreinstellung Vertreter - Anzahl der Zeichen für die Auswahl 2 bei der Zusammensetzung des Matchcodes' ein.")> _
     Public Overridable Property ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextCount2_1Normal() As String
        Get
            ' Returns the count-2 caption as stored.
            Return ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextCount2_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the count-2 caption as given.
            ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextCount2_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip for the agent count field of selection 2.
    ''' </summary>
    <System.ComponentModel.Category("DefaultArticleInlay")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Vertreter - Anzahl der Zeichen für die Auswahl 2 bei der Zusammensetzung des Matchcodes' ein.")> _
    Public Overridable Property ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextCount2_3ToolTipNormal() As String
        Get
            ' Pass-through read; there is no caching or lazy creation, so every call costs one
            ' field read.
            Return ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextCount2_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ' Pass-through write with no side effects beyond the field.
            ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextCount2_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Caption for agent selection 3 of the match-code composition.
    ''' </summary>
    <System.ComponentModel.Category("DefaultArticleInlay")>
    <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Voreinstellung Vertreter - Auswahl 3 für die Zusammensetzung des Matchcodes' ein.")> _
     Public Overridable Property ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextSection3_1Normal() As String
        Get
            ' Returns the selection 3 caption from its backing field.
            Return ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextSection3_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the selection 3 caption; there is no length limit, so long text is kept
            ' whole.
            ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextSection3_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip for agent selection 3; it follows the same _3ToolTipNormal suffix as every other
    ''' tooltip in this file, which is how caption and tooltip properties can be told apart by name.
    ''' </summary>
    <System.ComponentModel.Category("DefaultArticleInlay")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Vertreter - Auswahl 3 für die Zusammensetzung des Matchcodes' ein.")> _
    Public Overridable Property ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextSection3_3ToolTipNormal() As String
        Get
            ' Reads the selection 3 tooltip.
            Return ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextSection3_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ' Writes the selection 3 tooltip.
            ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextSection3_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Caption for the character count of agent selection 3.
    ''' </summary>
    <System.ComponentModel.Category("DefaultArticleInlay")>
    <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Voreinstellung Vertreter - Anzahl der Zeichen für die Auswahl 3 bei der Zusammensetzung des Matchcodes' ein.")> _
     Public Overridable Property ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextCount3_1Normal() As String
        Get
            ' Returns the count-3 caption unchanged.
            Return ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextCount3_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the count-3 caption unchanged.
            ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextCount3_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip for the character count of agent selection 3.
    ''' </summary>
    <System.ComponentModel.Category("DefaultArticleInlay")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Vertreter - Anzahl der Zeichen für die Auswahl 3 bei der Zusammensetzung des Matchcodes' ein.")> _
    Public Overridable Property ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextCount3_3ToolTipNormal() As String
        Get
            ' Reads the count-3 tooltip field.
            Return ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextCount3_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ' Writes the count-3 tooltip field.
            ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextCount3_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Caption for agent selection 4; the Category string must stay exactly "DefaultArticleInlay"
    ''' for the entry to sit in the same grid group as its neighbours.
    ''' </summary>
    <System.ComponentModel.Category("DefaultArticleInlay")>
    <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Voreinstellung Vertreter - Auswahl 4 für die Zusammensetzung des Matchcodes' ein.")> _
     Public Overridable Property ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextSection4_1Normal() As String
        Get
            ' Returns the selection 4 caption.
            Return ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextSection4_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the selection 4 caption.
            ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextSection4_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip for agent selection 4.
    ''' </summary>
    <System.ComponentModel.Category("DefaultArticleInlay")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Vertreter - Auswahl 4 für die Zusammensetzung des Matchcodes' ein.")> _
    Public Overridable Property ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextSection4_3ToolTipNormal() As String
        Get
            ' Reads the selection 4 tooltip as stored.
            Return ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextSection4_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ' Writes the selection 4 tooltip as given.
            ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextSection4_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Caption for the character count of agent selection 4.
    ''' </summary>
    <System.ComponentModel.Category("DefaultArticleInlay")>
    <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Voreinstellung Vertreter - Anzahl der Zeichen für die Auswahl 4 bei der Zusammensetzung des Matchcodes' ein.")> _
     Public Overridable Property ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextCount4_1Normal() As String
        Get
            ' Returns the count-4 caption.
            Return ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextCount4_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the count-4 caption.
            ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextCount4_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip for the character count of agent selection 4.
    ''' </summary>
    <System.ComponentModel.Category("DefaultArticleInlay")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Vertreter - Anzahl der Zeichen für die Auswahl 4 bei der Zusammensetzung des Matchcodes' ein.")> _
    Public Overridable Property ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextCount4_3ToolTipNormal() As String
        Get
            ' Reads the count-4 tooltip.
            Return ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextCount4_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ' Writes the count-4 tooltip.
            ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextCount4_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Caption for agent selection 5, the last selection in the agent group.
    ''' </summary>
    <System.ComponentModel.Category("DefaultArticleInlay")>
    <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Voreinstellung Vertreter - Auswahl 5 für die Zusammensetzung des Matchcodes' ein.")> _
     Public Overridable Property ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextSection5_1Normal() As String
        Get
            ' Returns the selection 5 caption from its field.
            Return ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextSection5_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the selection 5 caption.
            ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextSection5_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip for agent selection 5.
    ''' </summary>
    <System.ComponentModel.Category("DefaultArticleInlay")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Vertreter - Auswahl 5 für die Zusammensetzung des Matchcodes' ein.")> _
    Public Overridable Property ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextSection5_3ToolTipNormal() As String
        Get
            ' Reads the selection 5 tooltip.
            Return ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextSection5_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ' Writes the selection 5 tooltip.
            ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextSection5_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Caption for the character count of agent selection 5; it closes the agent block, whose
    ''' supplier equivalent is the pair at the top of this region.
    ''' </summary>
    <System.ComponentModel.Category("DefaultArticleInlay")>
    <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Voreinstellung Vertreter - Anzahl der Zeichen für die Auswahl 5 bei der Zusammensetzung des Matchcodes' ein.")> _
     Public Overridable Property ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextCount5_1Normal() As String
        Get
            ' Returns the agent count-5 caption.
            Return ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextCount5_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the agent count-5 caption.
            ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextCount5_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip for the character count of agent selection 5, the 20th and last agent property.
    ''' </summary>
    <System.ComponentModel.Category("DefaultArticleInlay")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Vertreter - Anzahl der Zeichen für die Auswahl 5 bei der Zusammensetzung des Matchcodes' ein.")> _
    Public Overridable Property ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextCount5_3ToolTipNormal() As String
        Get
            ' Reads the agent count-5 tooltip.
            Return ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextCount5_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ' Writes the agent count-5 tooltip.
            ComboBox_DefaultArticleInlayAgentMatchCodeAutomatic_TextCount5_3ToolTipNormal_Private = value
        End Set
    End Property

    'Verband
    <System.ComponentModel.Category("DefaultArticleInlay")>
    <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Voreinstellung Verband - Auswahl 1 für die Zusammensetzung des Matchcodes' ein.")> _
     Public Overridable Property ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextSection1_1Normal() As String
        Get
            ' First association text: the caption for selection 1. The association block mirrors
            ' the agent block name for name, with Association in place of Agent, and also has 20
            ' properties.
            Return ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextSection1_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the association selection 1 caption; it is independent of the agent field
            ' with the same selection number.
            ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextSection1_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip for association selection 1.
    ''' </summary>
    <System.ComponentModel.Category("DefaultArticleInlay")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Verband - Auswahl 1 für die Zusammensetzung des Matchcodes' ein.")> _
    Public Overridable Property ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextSection1_3ToolTipNormal() As String
        Get
            ' Reads the association selection 1 tooltip.
            Return ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextSection1_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ' Writes the association selection 1 tooltip.
            ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextSection1_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Caption for the character count of association selection 1.
    ''' </summary>
    <System.ComponentModel.Category("DefaultArticleInlay")>
    <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Voreinstellung Verband - Anzahl der Zeichen für die Auswahl 1 bei der Zusammensetzung des Matchcodes' ein.")> _
     Public Overridable Property ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextCount1_1Normal() As String
        Get
            ' Returns the association count-1 caption as stored.
            Return ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextCount1_1Normal_Private
        End Get
        Set(ByVal value As String)
            ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextCount1_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip for the character count of association selection 1.
    ''' </summary>
    <System.ComponentModel.Category("DefaultArticleInlay")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Verband - Anzahl der Zeichen für die Auswahl 1 bei der Zusammensetzung des Matchcodes' ein.")> _
    Public Overridable Property ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextCount1_3ToolTipNormal() As String
        Get
            ' Reads the association count-1 tooltip.
            Return ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextCount1_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextCount1_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Caption for association selection 2.
    ''' </summary>
    <System.ComponentModel.Category("DefaultArticleInlay")>
    <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Voreinstellung Verband - Auswahl 2 für die Zusammensetzung des Matchcodes' ein.")> _
     Public Overridable Property ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextSection2_1Normal() As String
        Get
            ' Returns the association selection 2 caption.
            Return ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextSection2_1Normal_Private
        End Get
        Set(ByVal value As String)
            ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextSection2_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip for association selection 2.
    ''' </summary>
    <System.ComponentModel.Category("DefaultArticleInlay")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Verband - Auswahl 2 für die Zusammensetzung des Matchcodes' ein.")> _
    Public Overridable Property ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextSection2_3ToolTipNormal() As String
        Get
            Return ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextSection2_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextSection2_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Caption for the character count of association selection 2.
    ''' </summary>
    <System.ComponentModel.Category("DefaultArticleInlay")>
    <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Voreinstellung Verband - Anzahl der Zeichen für die Auswahl 2 bei der Zusammensetzung des Matchcodes' ein.")> _
     Public Overridable Property ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextCount2_1Normal() As String
        Get
            Return ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextCount2_1Normal_Private
        End Get
        Set(ByVal value As String)
            ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextCount2_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip for the character count of association selection 2.
    ''' </summary>
    <System.ComponentModel.Category("DefaultArticleInlay")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Verband - Anzahl der Zeichen für die Auswahl 2 bei der Zusammensetzung des Matchcodes' ein.")> _
    Public Overridable Property ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextCount2_3ToolTipNormal() As String
        Get
            Return ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextCount2_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextCount2_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Caption for association selection 3.
    ''' </summary>
    <System.ComponentModel.Category("DefaultArticleInlay")>
    <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Voreinstellung Verband - Auswahl 3 für die Zusammensetzung des Matchcodes' ein.")> _
     Public Overridable Property ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextSection3_1Normal() As String
        Get
            Return ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextSection3_1Normal_Private
        End Get
        Set(ByVal value As String)
            ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextSection3_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip for association selection 3.
    ''' </summary>
    <System.ComponentModel.Category("DefaultArticleInlay")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Verband - Auswahl 3 für die Zusammensetzung des Matchcodes' ein.")> _
    Public Overridable Property ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextSection3_3ToolTipNormal() As String
        Get
            Return ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextSection3_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextSection3_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Caption for the character count of association selection 3.
    ''' </summary>
    <System.ComponentModel.Category("DefaultArticleInlay")>
    <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Voreinstellung Verband - Anzahl der Zeichen für die Auswahl 3 bei der Zusammensetzung des Matchcodes' ein.")> _
     Public Overridable Property ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextCount3_1Normal() As String
        Get
            Return ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextCount3_1Normal_Private
        End Get
        Set(ByVal value As String)
            ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextCount3_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip for the character count of association selection 3.
    ''' </summary>
    <System.ComponentModel.Category("DefaultArticleInlay")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Verband - Anzahl der Zeichen für die Auswahl 3 bei der Zusammensetzung des Matchcodes' ein.")> _
    Public Overridable Property ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextCount3_3ToolTipNormal() As String
        Get
            Return ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextCount3_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextCount3_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Caption for association selection 4.
    ''' </summary>
    <System.ComponentModel.Category("DefaultArticleInlay")>
    <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Voreinstellung Verband - Auswahl 4 für die Zusammensetzung des Matchcodes' ein.")> _
     Public Overridable Property ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextSection4_1Normal() As String
        Get
            Return ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextSection4_1Normal_Private
        End Get
        Set(ByVal value As String)
            ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextSection4_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip for association selection 4.
    ''' </summary>
    <System.ComponentModel.Category("DefaultArticleInlay")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Verband - Auswahl 4 für die Zusammensetzung des Matchcodes' ein.")> _
    Public Overridable Property ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextSection4_3ToolTipNormal() As String
        Get
            Return ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextSection4_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextSection4_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Caption for the character count of association selection 4.
    ''' </summary>
    <System.ComponentModel.Category("DefaultArticleInlay")>
    <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Voreinstellung Verband - Anzahl der Zeichen für die Auswahl 4 bei der Zusammensetzung des Matchcodes' ein.")> _
     Public Overridable Property ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextCount4_1Normal() As String
        Get
            Return ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextCount4_1Normal_Private
        End Get
        Set(ByVal value As String)
            ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextCount4_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip for the character count of association selection 4.
    ''' </summary>
    <System.ComponentModel.Category("DefaultArticleInlay")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Verband - Anzahl der Zeichen für die Auswahl 4 bei der Zusammensetzung des Matchcodes' ein.")> _
    Public Overridable Property ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextCount4_3ToolTipNormal() As String
        Get
            Return ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextCount4_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextCount4_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Caption for association selection 5, the last selection of the association block.
    ''' </summary>
    <System.ComponentModel.Category("DefaultArticleInlay")>
    <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Voreinstellung Verband - Auswahl 5 für die Zusammensetzung des Matchcodes' ein.")> _
     Public Overridable Property ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextSection5_1Normal() As String
        Get
            Return ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextSection5_1Normal_Private
        End Get
        Set(ByVal value As String)
            ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextSection5_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip for association selection 5.
    ''' </summary>
    <System.ComponentModel.Category("DefaultArticleInlay")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Verband - Auswahl 5 für die Zusammensetzung des Matchcodes' ein.")> _
    Public Overridable Property ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextSection5_3ToolTipNormal() As String
        Get
            Return ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextSection5_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextSection5_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Caption for the character count of association selection 5.
    ''' </summary>
    <System.ComponentModel.Category("DefaultArticleInlay")>
    <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Voreinstellung Verband - Anzahl der Zeichen für die Auswahl 5 bei der Zusammensetzung des Matchcodes' ein.")> _
     Public Overridable Property ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextCount5_1Normal() As String
        Get
            Return ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextCount5_1Normal_Private
        End Get
        Set(ByVal value As String)
            ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextCount5_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip for the character count of association selection 5, closing the association block.
    ''' </summary>
    <System.ComponentModel.Category("DefaultArticleInlay")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Verband - Anzahl der Zeichen für die Auswahl 5 bei der Zusammensetzung des Matchcodes' ein.")> _
    Public Overridable Property ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextCount5_3ToolTipNormal() As String
        Get
            ' Reads the association count-5 tooltip unchanged.
            Return ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextCount5_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ' Writes the association count-5 tooltip; as everywhere in this file, the old text is
            ' simply replaced.
            ComboBox_DefaultArticleInlayAssociationMatchCodeAutomatic_TextCount5_3ToolTipNormal_Private = value
        End Set
    End Property

    'Mitarbeiter
    <System.ComponentModel.Category("DefaultArticleInlay")>
    <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Voreinstellung Mitarbeiter - Auswahl 1 für die Zusammensetzung des Matchcodes' ein.")> _
     Public Overridable Property ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextSection1_1Normal() As String
        Get
            ' First employee text: the caption for selection 1. In this region the employee block
            ' holds three properties, the selection 1 caption and tooltip and the count-1 caption.
            Return ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextSection1_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the employee selection 1 caption, separate from the agent and association
            ' fields for the same selection.
            ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextSection1_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip for employee selection 1.
    ''' </summary>
    <System.ComponentModel.Category("DefaultArticleInlay")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Mitarbeiter - Auswahl 1 für die Zusammensetzung des Matchcodes' ein.")> _
    Public Overridable Property ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextSection1_3ToolTipNormal() As String
        Get
            ' Reads the employee selection 1 tooltip.
            Return ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextSection1_3ToolTipNormal_Private
        End Get
        Set(ByVal value As String)
            ' Writes the employee selection 1 tooltip.
            ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextSection1_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Caption for the character count of employee selection 1, the last property in this region.
    ''' </summary>
    <System.ComponentModel.Category("DefaultArticleInlay")>
    <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Voreinstellung Mitarbeiter - Anzahl der Zeichen für die Auswahl 1 bei der Zusammensetzung des Matchcodes' ein.")> _
     Public Overridable Property ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextCount1_1Normal() As String
        Get
            ' Returns the employee count-1 caption as stored.
            Return ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextCount1_1Normal_Private
        End Get
        Set(ByVal value As String)
            ' Stores the employee count-1 caption unchanged; like every setter here, it accepts
            ' any string, including Nothing.
            ComboBox_DefaultArticleInlayUserMatchCodeAutomatic_TextCount1_1Normal_Private = value
        End Set
    End Property
#End Region

End Class
