' Holds the caption texts for the DefaultMainInlay match-code settings. Each one is a read/write
' String property that wraps its own backing field ending in _Private, and those fields are the
' only state involved. Every property is Overridable and carries Category "Workflow_Program" plus
' a German Description, so a PropertyGrid groups them together and shows that text. Getters and
' setters do no checks or conversions, and no call order applies beyond assigning before reading.
' Entries are grouped by customer, supplier (Lieferant) and manufacturer (Hersteller) and by
' selection slot, pairing help captions ending in _1Normal with tooltips ending in
' _3ToolTipNormal.
Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Class - Members"

    ''' <summary>
    ''' Tooltip caption for the customer's fifth match-code selection field. The Description reads
    ''' roughly "enter the tooltip caption of the text field 'Default customer – selection 5 for
    ''' composing the match code'", and a property grid lists it under the Workflow_Program
    ''' category.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")> <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Kunde - Auswahl 5 für die Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextSection5_3ToolTipNormal As String
        Get
            ' Returns whatever the backing field currently holds, with no fallback, trimming or
            ' lookup, so the caller gets exactly the last assigned text.
            Return ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextSection5_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' There is no validation here: an empty string or Nothing is stored just like a real
            ' caption, and a later assignment simply overwrites an earlier one.
            ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextSection5_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Help caption for the customer field that holds how many characters selection 5 contributes
    ''' to the match code. The _1Normal suffix marks the help text, while the matching
    ''' _3ToolTipNormal property below carries the tooltip for the same field.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")> <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Kunde - Anzahl der Zeichen für die Auswahl 5 bei der Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextCount5_1Normal As String
        Get
            ' A plain pass-through read, so changing the caption at runtime only needs a new
            ' assignment, with nothing to refresh inside this class.
            Return ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextCount5_1Normal_Private
        End Get
        Set(value As String)
            ' Stores the text unchanged; formatting such as line breaks or placeholders is kept
            ' exactly as supplied.
            ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextCount5_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip caption for the customer's character-count field of selection 5; together with the
    ''' two properties above it completes the texts for that slot in this file.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")> <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Kunde - Anzahl der Zeichen für die Auswahl 5 bei der Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextCount5_3ToolTipNormal As String
        Get
            ' Reads the backing field directly; a derived class that overrides this property
            ' decides for itself whether it still uses that field.
            Return ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextCount5_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Assigning here changes only this tooltip text; the help caption of the same field
            ' lives in its own separate backing field.
            ComboBox_Workflow_Program_DefaultMainInlayCustomerMatchCodeAutomatic_TextCount5_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' First of the supplier group. Description: help caption of the text field for "Workflow –
    ''' Program – Default supplier – selection 1 for composing the match code". Supplier slots 1 to
    ''' 5 each get four properties in the same order: selection help, selection tooltip, count help,
    ''' count tooltip.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")> <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Lieferant - Auswahl 1 für die Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextSection1_1Normal As String
        Get
            ' The getter adds no logic, so any default text must already have been assigned before
            ' the first read.
            Return ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextSection1_1Normal_Private
        End Get
        Set(value As String)
            ' Overwrites the supplier selection-1 help text with no length limit or null check.
            ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextSection1_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip caption for the supplier selection-1 field, kept apart from the help caption so each
    ''' text can be translated or overridden on its own.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")> <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Lieferant - Auswahl 1 für die Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextSection1_3ToolTipNormal As String
        Get
            ' Returns the stored tooltip exactly as it was set.
            Return ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextSection1_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Accepts any string, including an empty one, which leaves the tooltip text blank
            ' rather than falling back to another property.
            ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextSection1_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Help caption for the supplier field that sets how many characters selection 1 adds to the
    ''' match code.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")> <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Lieferant - Anzahl der Zeichen für die Auswahl 1 bei der Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextCount1_1Normal As String
        Get
            ' Pass-through read of the stored caption; no caching or derived value is involved.
            Return ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextCount1_1Normal_Private
        End Get
        Set(value As String)
            ' Stores the caption as is; the property itself does not depend on the character count
            ' the field describes.
            ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextCount1_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip caption for the supplier character-count field of selection 1, closing that slot's
    ''' group of four.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")> <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Lieferant - Anzahl der Zeichen für die Auswahl 1 bei der Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextCount1_3ToolTipNormal As String
        Get
            ' Returns the stored text unchanged.
            Return ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextCount1_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Last write wins; nothing here notifies listeners of the change, because the class
            ' raises no events.
            ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextCount1_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Help caption for supplier selection 2. It follows the same Description pattern as slot 1,
    ''' with only the slot number changed, so a translator can work through the slots in order.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")> <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Lieferant - Auswahl 2 für die Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextSection2_1Normal As String
        Get
            ' Direct read of this slot's own backing field, which is never shared with another
            ' slot.
            Return ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextSection2_1Normal_Private
        End Get
        Set(value As String)
            ' Stores the text without validation.
            ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextSection2_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip caption for supplier selection 2.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")> <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Lieferant - Auswahl 2 für die Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextSection2_3ToolTipNormal As String
        Get
            ' Returns the tooltip exactly as assigned.
            Return ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextSection2_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextSection2_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Help caption for the supplier character-count field of selection 2.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")> <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Lieferant - Anzahl der Zeichen für die Auswahl 2 bei der Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextCount2_1Normal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextCount2_1Normal_Private
        End Get
        Set(value As String)
            ' Saves the caption unchanged; an empty value gives an empty help text.
            ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextCount2_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip caption for the supplier character-count field of selection 2, the fourth and last
    ''' property of slot 2.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")> <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Lieferant - Anzahl der Zeichen für die Auswahl 2 bei der Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextCount2_3ToolTipNormal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextCount2_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Overwrites only this tooltip; the other three slot-2 texts keep their own values.
            ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextCount2_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Help caption for supplier selection 3, third slot of the same four-property pattern.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")> <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Lieferant - Auswahl 3 für die Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextSection3_1Normal As String
        Get
            ' Pass-through read with no conversion.
            Return ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextSection3_1Normal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextSection3_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip caption for supplier selection 3.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")> <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Lieferant - Auswahl 3 für die Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextSection3_3ToolTipNormal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextSection3_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Stores the tooltip as is; Nothing is accepted as well.
            ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextSection3_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Help caption for the supplier character-count field of selection 3.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")> <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Lieferant - Anzahl der Zeichen für die Auswahl 3 bei der Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextCount3_1Normal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextCount3_1Normal_Private
        End Get
        Set(value As String)
            ' Stores the caption without checks.
            ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextCount3_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip caption for the supplier character-count field of selection 3.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")> <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Lieferant - Anzahl der Zeichen für die Auswahl 3 bei der Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextCount3_3ToolTipNormal As String
        Get
            ' Returns the stored tooltip unchanged.
            Return ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextCount3_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextCount3_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Help caption for supplier selection 4.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")> <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Lieferant - Auswahl 4 für die Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextSection4_1Normal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextSection4_1Normal_Private
        End Get
        Set(value As String)
            ' Overwrites the stored help text; earlier values are not kept.
            ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextSection4_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip caption for supplier selection 4.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")> <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Lieferant - Auswahl 4 für die Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextSection4_3ToolTipNormal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextSection4_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Stores the tooltip unchanged.
            ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextSection4_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Help caption for the supplier character-count field of selection 4.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")> <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Lieferant - Anzahl der Zeichen für die Auswahl 4 bei der Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextCount4_1Normal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextCount4_1Normal_Private
        End Get
        Set(value As String)
            ' Saves the caption without validation.
            ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextCount4_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip caption for the supplier character-count field of selection 4.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")> <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Lieferant - Anzahl der Zeichen für die Auswahl 4 bei der Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextCount4_3ToolTipNormal As String
        Get
            ' Direct read of the backing field.
            Return ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextCount4_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextCount4_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Help caption for supplier selection 5, the last supplier slot in this file.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")> <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Lieferant - Auswahl 5 für die Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextSection5_1Normal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextSection5_1Normal_Private
        End Get
        Set(value As String)
            ' Stores the help text as is.
            ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextSection5_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip caption for supplier selection 5.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")> <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Lieferant - Auswahl 5 für die Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextSection5_3ToolTipNormal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextSection5_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Accepts any string, including an empty one.
            ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextSection5_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Help caption for the supplier character-count field of selection 5.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")> <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Lieferant - Anzahl der Zeichen für die Auswahl 5 bei der Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextCount5_1Normal As String
        Get
            ' Returns the stored caption unchanged.
            Return ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextCount5_1Normal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextCount5_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip caption for the supplier character-count field of selection 5, which ends the
    ''' supplier group.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")> <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Lieferant - Anzahl der Zeichen für die Auswahl 5 bei der Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextCount5_3ToolTipNormal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextCount5_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Overwrites only this tooltip's backing field.
            ComboBox_Workflow_Program_DefaultMainInlayDistributorMatchCodeAutomatic_TextCount5_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Start of the manufacturer group. Description: help caption for "Workflow – Program – Default
    ''' manufacturer – selection 1 for composing the match code". Slots 1 to 4 use the same
    ''' four-property order as the supplier group.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")> <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Hersteller - Auswahl 1 für die Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextSection1_1Normal As String
        Get
            ' Pass-through read; the manufacturer texts use their own backing fields, never the
            ' supplier or customer ones.
            Return ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextSection1_1Normal_Private
        End Get
        Set(value As String)
            ' Stores the text unchanged, so assigning the same caption to a supplier property has
            ' no effect here.
            ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextSection1_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip caption for manufacturer selection 1.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")> <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Hersteller - Auswahl 1 für die Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextSection1_3ToolTipNormal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextSection1_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Stores the tooltip without validation.
            ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextSection1_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Help caption for the manufacturer field that sets how many characters selection 1 adds to
    ''' the match code.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")> <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Hersteller - Anzahl der Zeichen für die Auswahl 1 bei der Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextCount1_1Normal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextCount1_1Normal_Private
        End Get
        Set(value As String)
            ' Saves the caption as is.
            ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextCount1_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip caption for the manufacturer character-count field of selection 1.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")> <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Hersteller - Anzahl der Zeichen für die Auswahl 1 bei der Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextCount1_3ToolTipNormal As String
        Get
            ' Returns the stored tooltip unchanged.
            Return ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextCount1_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextCount1_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Help caption for manufacturer selection 2.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")> <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Hersteller - Auswahl 2 für die Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextSection2_1Normal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextSection2_1Normal_Private
        End Get
        Set(value As String)
            ' Overwrites the stored help text.
            ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextSection2_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip caption for manufacturer selection 2.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")> <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Hersteller - Auswahl 2 für die Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextSection2_3ToolTipNormal As String
        Get
            ' Direct read with no conversion.
            Return ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextSection2_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextSection2_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Help caption for the manufacturer character-count field of selection 2.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")> <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Hersteller - Anzahl der Zeichen für die Auswahl 2 bei der Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextCount2_1Normal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextCount2_1Normal_Private
        End Get
        Set(value As String)
            ' Stores the caption unchanged; Nothing is accepted.
            ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextCount2_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip caption for the manufacturer character-count field of selection 2.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")> <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Hersteller - Anzahl der Zeichen für die Auswahl 2 bei der Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextCount2_3ToolTipNormal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextCount2_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Last write wins for this tooltip.
            ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextCount2_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Help caption for manufacturer selection 3.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")> <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Hersteller - Auswahl 3 für die Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextSection3_1Normal As String
        Get
            ' Returns the stored text as is.
            Return ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextSection3_1Normal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextSection3_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip caption for manufacturer selection 3.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")> <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Hersteller - Auswahl 3 für die Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextSection3_3ToolTipNormal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextSection3_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Stores the tooltip without checks.
            ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextSection3_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Help caption for the manufacturer character-count field of selection 3.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")> <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Hersteller - Anzahl der Zeichen für die Auswahl 3 bei der Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextCount3_1Normal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextCount3_1Normal_Private
        End Get
        Set(value As String)
            ' Saves the caption unchanged.
            ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextCount3_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip caption for the manufacturer character-count field of selection 3.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")> <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Hersteller - Anzahl der Zeichen für die Auswahl 3 bei der Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextCount3_3ToolTipNormal As String
        Get
            ' Pass-through read of the backing field.
            Return ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextCount3_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextCount3_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Help caption for manufacturer selection 4.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")> <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Hersteller - Auswahl 4 für die Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextSection4_1Normal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextSection4_1Normal_Private
        End Get
        Set(value As String)
            ' Stores the help text as is.
            ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextSection4_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip caption for manufacturer selection 4.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")> <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Hersteller - Auswahl 4 für die Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextSection4_3ToolTipNormal As String
        Get
            ' Returns the stored tooltip unchanged.
            Return ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextSection4_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextSection4_3ToolTipNormal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Help caption for the manufacturer character-count field of selection 4.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")> <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Hersteller - Anzahl der Zeichen für die Auswahl 4 bei der Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextCount4_1Normal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextCount4_1Normal_Private
        End Get
        Set(value As String)
            ' Overwrites the stored caption with no validation.
            ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextCount4_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip caption for the manufacturer character-count field of selection 4, closing that
    ''' slot.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")> <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Hersteller - Anzahl der Zeichen für die Auswahl 4 bei der Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextCount4_3ToolTipNormal As String
        Get
            Return ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextCount4_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Stores the tooltip unchanged.
            ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextCount4_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Help caption for manufacturer selection 5. Only the selection help and tooltip properties of
    ''' slot 5 appear in this file, not its character-count pair.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")> <System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Hersteller - Auswahl 5 für die Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextSection5_1Normal As String
        Get
            ' Direct read of the stored help text.
            Return ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextSection5_1Normal_Private
        End Get
        Set(value As String)
            ' Saves the text as is, empty strings included.
            ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextSection5_1Normal_Private = value
        End Set
    End Property
    ''' <summary>
    ''' Tooltip caption for manufacturer selection 5, the last property in this file. Like every
    ''' other property here it is Overridable, so a derived class can supply a different text while
    ''' callers keep using the same property name.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")> <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Textfeldes 'Voreinstellung Hersteller - Auswahl 5 für die Zusammensetzung des Matchcodes' ein.")> Overridable Property ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextSection5_3ToolTipNormal As String
        Get
            ' Returns the stored tooltip unchanged.
            Return ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextSection5_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Overwrites this tooltip's backing field with whatever is passed in.
            ComboBox_Workflow_Program_DefaultMainInlayProducerMatchCodeAutomatic_TextSection5_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region

End Class
