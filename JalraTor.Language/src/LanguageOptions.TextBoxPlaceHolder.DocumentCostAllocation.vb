' Extends the partial LanguageOptions class with Text-typed properties that hold the placeholder
' captions for the text boxes of the numbered cost allocation rows of a document, covering rows 4
' through 10. Each property passes straight through to its own backing field, named like the
' property with a leading underscore. No property reads or writes another, so the properties share
' no state and need no call order. The attributes from System.ComponentModel put every property
' under one property-grid category with a German hint, and tell the designer serializer to write
' out the contents of each Text object.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region " ----------------------------------- ● TextBoxPlaceHolder ●   ----------------------------------- "

#Region " ----------------------------------- ● Document ●   ----------------------------------- "

#Region " ----------------------------------- ● Document_CostAllocation ●   ----------------------------------- "

#Region " ----------------------------------- ● Document_CostAllocation_4 ●   ----------------------------------- "

    ''' <summary>
    ''' Category groups this property under "TextBoxPlaceHolder" in a PropertyGrid. Description
    ''' supplies the German hint shown there: enter the caption of the placeholder text field for
    ''' row 4's addition-or-reduction box. Content visibility makes the designer serialize the
    ''' members of the Text object rather than assigning a new instance. The same three attributes
    ''' are repeated on every property below.
    ''' </summary>
    <Category("TextBoxPlaceHolder")> <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 4 - Zuschlag oder Rabatt' ein.")> <DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation4_AdditionOrReduction() As Text
        Get
            ' Returns the backing field as it stands. Nothing is created or defaulted here, so a
            ' caller sees the last assigned value or the field's initial value.
            Return _txt_TextBoxPlaceHolder_Document_CostAllocation4_AdditionOrReduction
        End Get
        Set(ByVal value As Text)
            ' Stores the value without any check, including Nothing. No change notification is
            ' raised, so anything already showing the caption keeps the old text until it reads
            ' the property again.
            _txt_TextBoxPlaceHolder_Document_CostAllocation4_AdditionOrReduction = value
        End Set
    End Property

    ''' <summary>
    ''' The hint names the row 4 box where a percentage or a sum is chosen. The property is
    ''' Overridable, so a derived class may bypass the backing field entirely.
    ''' </summary>
    <Category("TextBoxPlaceHolder")> <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 4 - Prozent oder Summe' ein.")> <DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation4_PercentOrSum() As Text
        Get
            ' The getter has no side effects, so reading it repeatedly, for example from the
            ' designer while it renders the grid, changes nothing.
            Return _txt_TextBoxPlaceHolder_Document_CostAllocation4_PercentOrSum
        End Get
        Set(ByVal value As Text)
            _txt_TextBoxPlaceHolder_Document_CostAllocation4_PercentOrSum = value
        End Set
    End Property

    ''' <summary>
    ''' Holds the caption for the row 4 combination box. The hint text follows the pattern 'Beleg -
    ''' Rechnungsumlage - &lt;row&gt; - &lt;field&gt;', which is how rows and fields can be matched
    ''' when looking for a property.
    ''' </summary>
    <Category("TextBoxPlaceHolder")> <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 4 - Kombination' ein.")> <DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation4_Combination() As Text
        Get
            Return _txt_TextBoxPlaceHolder_Document_CostAllocation4_Combination
        End Get
        Set(ByVal value As Text)
            _txt_TextBoxPlaceHolder_Document_CostAllocation4_Combination = value
        End Set
    End Property

    ''' <summary>
    ''' Although the name ends in Sum, the Description labels this box 'Wert' (value). The grid user
    ''' sees that wording, not the property name.
    ''' </summary>
    <Category("TextBoxPlaceHolder")> <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 4 - Wert' ein.")> <DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation4_Sum() As Text
        Get
            Return _txt_TextBoxPlaceHolder_Document_CostAllocation4_Sum
        End Get
        Set(ByVal value As Text)
            ' As with the other setters, an assignment replaces only this row-4 value field.
            ' Captions of other rows or fields with similar names are unaffected.
            _txt_TextBoxPlaceHolder_Document_CostAllocation4_Sum = value
        End Set
    End Property

    ''' <summary>
    ''' 'Zwischensumme' in the hint means subtotal. This is the last property of the row 4 region.
    ''' </summary>
    <Category("TextBoxPlaceHolder")> <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 4 - Zwischensumme' ein.")> <DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation4_SubSum() As Text
        Get
            ' The getter is a single field read with no locking. Concurrent reads and writes from
            ' several threads get no coordination from this code.
            Return _txt_TextBoxPlaceHolder_Document_CostAllocation4_SubSum
        End Get
        Set(ByVal value As Text)
            _txt_TextBoxPlaceHolder_Document_CostAllocation4_SubSum = value
        End Set
    End Property

#End Region ' ----------------------------------- ● Document_CostAllocation_4 ●   ----------------------------------- '

#Region " ----------------------------------- ● Document_CostAllocation_5 ●   ----------------------------------- "

    ''' <summary>
    ''' Row 5 opens with a Text property for the row's free-text box, followed by the same five
    ''' fields as row 4. Every row-5 name carries the digit 5 directly after CostAllocation.
    ''' </summary>
    <Category("TextBoxPlaceHolder")> <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 5 - Text' ein.")> <DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation5_Text() As Text
        Get
            Return _txt_TextBoxPlaceHolder_Document_CostAllocation5_Text
        End Get
        Set(ByVal value As Text)
            ' Changing this setter, for example to trim or validate, affects only row 5's text
            ' caption. Each property has its own copy of the pass-through code, so a rule meant
            ' for all rows must be added to every setter.
            _txt_TextBoxPlaceHolder_Document_CostAllocation5_Text = value
        End Set
    End Property

    ''' <summary>
    ''' Row 5's addition-or-reduction caption. It is kept separate from row 4's, so the rows can be
    ''' given different wording.
    ''' </summary>
    <Category("TextBoxPlaceHolder")> <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 5 - Zuschlag oder Rabatt' ein.")> <DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation5_AdditionOrReduction() As Text
        Get
            Return _txt_TextBoxPlaceHolder_Document_CostAllocation5_AdditionOrReduction
        End Get
        Set(ByVal value As Text)
            _txt_TextBoxPlaceHolder_Document_CostAllocation5_AdditionOrReduction = value
        End Set
    End Property

    ''' <summary>
    ''' The attribute set here must match its siblings. Without Content visibility, the designer
    ''' would handle the Text object as a single value instead of writing its inner properties.
    ''' </summary>
    <Category("TextBoxPlaceHolder")> <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 5 - Prozent oder Summe' ein.")> <DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation5_PercentOrSum() As Text
        Get
            Return _txt_TextBoxPlaceHolder_Document_CostAllocation5_PercentOrSum
        End Get
        Set(ByVal value As Text)
            _txt_TextBoxPlaceHolder_Document_CostAllocation5_PercentOrSum = value
        End Set
    End Property

    ''' <summary>
    ''' Row 5's combination caption. Its Description repeats row 4's text with only the row number
    ''' changed, so grid users tell the rows apart by that number.
    ''' </summary>
    <Category("TextBoxPlaceHolder")> <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 5 - Kombination' ein.")> <DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation5_Combination() As Text
        Get
            Return _txt_TextBoxPlaceHolder_Document_CostAllocation5_Combination
        End Get
        Set(ByVal value As Text)
            _txt_TextBoxPlaceHolder_Document_CostAllocation5_Combination = value
        End Set
    End Property

    ''' <summary>
    ''' The hint again says 'Wert' for a property named Sum. Keep the name when editing, because
    ''' other code may refer to the property by this identifier.
    ''' </summary>
    <Category("TextBoxPlaceHolder")> <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 5 - Wert' ein.")> <DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation5_Sum() As Text
        Get
            Return _txt_TextBoxPlaceHolder_Document_CostAllocation5_Sum
        End Get
        Set(ByVal value As Text)
            _txt_TextBoxPlaceHolder_Document_CostAllocation5_Sum = value
        End Set
    End Property

    ''' <summary>
    ''' Row 5's subtotal caption. This closes the row 5 group.
    ''' </summary>
    <Category("TextBoxPlaceHolder")> <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 5 - Zwischensumme' ein.")> <DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation5_SubSum() As Text
        Get
            Return _txt_TextBoxPlaceHolder_Document_CostAllocation5_SubSum
        End Get
        Set(ByVal value As Text)
            _txt_TextBoxPlaceHolder_Document_CostAllocation5_SubSum = value
        End Set
    End Property

#End Region ' ----------------------------------- ● Document_CostAllocation_5 ●   ----------------------------------- '

#Region " ----------------------------------- ● Document_CostAllocation_6 ●   ----------------------------------- "

    ''' <summary>
    ''' Row 6 repeats the six-property layout of row 5, from Text through SubSum. A PropertyGrid
    ''' normally sorts these by name inside the "TextBoxPlaceHolder" category, so CostAllocation10
    ''' can sort between CostAllocation1 and CostAllocation4 rather than after CostAllocation9.
    ''' </summary>
    <Category("TextBoxPlaceHolder")> <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 6 - Text' ein.")> <DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation6_Text() As Text
        Get
            Return _txt_TextBoxPlaceHolder_Document_CostAllocation6_Text
        End Get
        Set(ByVal value As Text)
            _txt_TextBoxPlaceHolder_Document_CostAllocation6_Text = value
        End Set
    End Property

    ''' <summary>
    ''' If Category were dropped from a property, the PropertyGrid would list it under its default
    ''' "Misc" category, away from the other placeholder captions.
    ''' </summary>
    <Category("TextBoxPlaceHolder")> <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 6 - Zuschlag oder Rabatt' ein.")> <DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation6_AdditionOrReduction() As Text
        Get
            Return _txt_TextBoxPlaceHolder_Document_CostAllocation6_AdditionOrReduction
        End Get
        Set(ByVal value As Text)
            _txt_TextBoxPlaceHolder_Document_CostAllocation6_AdditionOrReduction = value
        End Set
    End Property

    <Category("TextBoxPlaceHolder")> <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 6 - Prozent oder Summe' ein.")> <DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation6_PercentOrSum() As Text
        Get
            Return _txt_TextBoxPlaceHolder_Document_CostAllocation6_PercentOrSum
        End Get
        Set(ByVal value As Text)
            ' Assigning Nothing here is accepted. The getter then hands back that same value, so
            ' consumers must handle an absent caption themselves.
            _txt_TextBoxPlaceHolder_Document_CostAllocation6_PercentOrSum = value
        End Set
    End Property

    <Category("TextBoxPlaceHolder")> <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 6 - Kombination' ein.")> <DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation6_Combination() As Text
        Get
            Return _txt_TextBoxPlaceHolder_Document_CostAllocation6_Combination
        End Get
        Set(ByVal value As Text)
            _txt_TextBoxPlaceHolder_Document_CostAllocation6_Combination = value
        End Set
    End Property

    ''' <summary>
    ''' Row 6's value box, described as 'Wert'.
    ''' </summary>
    <Category("TextBoxPlaceHolder")> <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 6 - Wert' ein.")> <DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation6_Sum() As Text
        Get
            Return _txt_TextBoxPlaceHolder_Document_CostAllocation6_Sum
        End Get
        Set(ByVal value As Text)
            _txt_TextBoxPlaceHolder_Document_CostAllocation6_Sum = value
        End Set
    End Property

    ''' <summary>
    ''' Row 6's subtotal caption. This ends the row 6 region.
    ''' </summary>
    <Category("TextBoxPlaceHolder")> <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 6 - Zwischensumme' ein.")> <DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation6_SubSum() As Text
        Get
            Return _txt_TextBoxPlaceHolder_Document_CostAllocation6_SubSum
        End Get
        Set(ByVal value As Text)
            _txt_TextBoxPlaceHolder_Document_CostAllocation6_SubSum = value
        End Set
    End Property

#End Region ' ----------------------------------- ● Document_CostAllocation_6 ●   ----------------------------------- '

#Region " ----------------------------------- ● Document_CostAllocation_7 ●   ----------------------------------- "

    ''' <summary>
    ''' Row 7 starts here with the same six fields. Properties are grouped by row number inside
    ''' nested regions, which only affect how the editor folds the code, not how it behaves.
    ''' </summary>
    <Category("TextBoxPlaceHolder")> <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 7 - Text' ein.")> <DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation7_Text() As Text
        Get
            Return _txt_TextBoxPlaceHolder_Document_CostAllocation7_Text
        End Get
        Set(ByVal value As Text)
            _txt_TextBoxPlaceHolder_Document_CostAllocation7_Text = value
        End Set
    End Property

    ''' <summary>
    ''' Row 7's addition-or-reduction caption. A derived class overriding it must override both
    ''' accessors together, because a VB property override replaces the whole property.
    ''' </summary>
    <Category("TextBoxPlaceHolder")> <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 7 - Zuschlag oder Rabatt' ein.")> <DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation7_AdditionOrReduction() As Text
        Get
            Return _txt_TextBoxPlaceHolder_Document_CostAllocation7_AdditionOrReduction
        End Get
        Set(ByVal value As Text)
            _txt_TextBoxPlaceHolder_Document_CostAllocation7_AdditionOrReduction = value
        End Set
    End Property

    <Category("TextBoxPlaceHolder")> <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 7 - Prozent oder Summe' ein.")> <DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation7_PercentOrSum() As Text
        Get
            Return _txt_TextBoxPlaceHolder_Document_CostAllocation7_PercentOrSum
        End Get
        Set(ByVal value As Text)
            _txt_TextBoxPlaceHolder_Document_CostAllocation7_PercentOrSum = value
        End Set
    End Property

    ''' <summary>
    ''' Row 7's combination caption. Like the others, it lives only in its backing field, so nothing
    ''' else keeps it in step with row 7's other captions.
    ''' </summary>
    <Category("TextBoxPlaceHolder")> <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 7 - Kombination' ein.")> <DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation7_Combination() As Text
        Get
            Return _txt_TextBoxPlaceHolder_Document_CostAllocation7_Combination
        End Get
        Set(ByVal value As Text)
            _txt_TextBoxPlaceHolder_Document_CostAllocation7_Combination = value
        End Set
    End Property

    <Category("TextBoxPlaceHolder")> <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 7 - Wert' ein.")> <DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation7_Sum() As Text
        Get
            Return _txt_TextBoxPlaceHolder_Document_CostAllocation7_Sum
        End Get
        Set(ByVal value As Text)
            _txt_TextBoxPlaceHolder_Document_CostAllocation7_Sum = value
        End Set
    End Property

    ''' <summary>
    ''' Row 7's subtotal caption, the last property of that region.
    ''' </summary>
    <Category("TextBoxPlaceHolder")> <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 7 - Zwischensumme' ein.")> <DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation7_SubSum() As Text
        Get
            Return _txt_TextBoxPlaceHolder_Document_CostAllocation7_SubSum
        End Get
        Set(ByVal value As Text)
            _txt_TextBoxPlaceHolder_Document_CostAllocation7_SubSum = value
        End Set
    End Property

#End Region ' ----------------------------------- ● Document_CostAllocation_7 ●   ----------------------------------- '

#Region " ----------------------------------- ● Document_CostAllocation_8 ●   ----------------------------------- "

    ''' <summary>
    ''' Row 8 starts with its free-text caption. As above, the digit in the name is the only thing
    ''' that ties the property to its row.
    ''' </summary>
    <Category("TextBoxPlaceHolder")> <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 8 - Text' ein.")> <DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation8_Text() As Text
        Get
            Return _txt_TextBoxPlaceHolder_Document_CostAllocation8_Text
        End Get
        Set(ByVal value As Text)
            _txt_TextBoxPlaceHolder_Document_CostAllocation8_Text = value
        End Set
    End Property

    <Category("TextBoxPlaceHolder")> <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 8 - Zuschlag oder Rabatt' ein.")> <DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation8_AdditionOrReduction() As Text
        Get
            Return _txt_TextBoxPlaceHolder_Document_CostAllocation8_AdditionOrReduction
        End Get
        Set(ByVal value As Text)
            _txt_TextBoxPlaceHolder_Document_CostAllocation8_AdditionOrReduction = value
        End Set
    End Property

    ''' <summary>
    ''' Row 8's percent-or-sum caption. The Description text is plain German and is not looked up
    ''' per language by these attributes, so the grid shows it unchanged.
    ''' </summary>
    <Category("TextBoxPlaceHolder")> <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 8 - Prozent oder Summe' ein.")> <DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation8_PercentOrSum() As Text
        Get
            Return _txt_TextBoxPlaceHolder_Document_CostAllocation8_PercentOrSum
        End Get
        Set(ByVal value As Text)
            _txt_TextBoxPlaceHolder_Document_CostAllocation8_PercentOrSum = value
        End Set
    End Property

    <Category("TextBoxPlaceHolder")> <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 8 - Kombination' ein.")> <DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation8_Combination() As Text
        Get
            Return _txt_TextBoxPlaceHolder_Document_CostAllocation8_Combination
        End Get
        Set(ByVal value As Text)
            _txt_TextBoxPlaceHolder_Document_CostAllocation8_Combination = value
        End Set
    End Property

    ''' <summary>
    ''' Row 8's value box, again called 'Wert' in the hint despite the Sum suffix.
    ''' </summary>
    <Category("TextBoxPlaceHolder")> <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 8 - Wert' ein.")> <DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation8_Sum() As Text
        Get
            Return _txt_TextBoxPlaceHolder_Document_CostAllocation8_Sum
        End Get
        Set(ByVal value As Text)
            _txt_TextBoxPlaceHolder_Document_CostAllocation8_Sum = value
        End Set
    End Property

    ''' <summary>
    ''' Row 8's subtotal caption. This ends the row 8 region.
    ''' </summary>
    <Category("TextBoxPlaceHolder")> <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 8 - Zwischensumme' ein.")> <DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation8_SubSum() As Text
        Get
            Return _txt_TextBoxPlaceHolder_Document_CostAllocation8_SubSum
        End Get
        Set(ByVal value As Text)
            _txt_TextBoxPlaceHolder_Document_CostAllocation8_SubSum = value
        End Set
    End Property

#End Region ' ----------------------------------- ● Document_CostAllocation_8 ●   ----------------------------------- '

#Region " ----------------------------------- ● Document_CostAllocation_9 ●   ----------------------------------- "

    ''' <summary>
    ''' Row 9 begins with the same Text-first sequence of six captions.
    ''' </summary>
    <Category("TextBoxPlaceHolder")> <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 9 - Text' ein.")> <DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation9_Text() As Text
        Get
            Return _txt_TextBoxPlaceHolder_Document_CostAllocation9_Text
        End Get
        Set(ByVal value As Text)
            _txt_TextBoxPlaceHolder_Document_CostAllocation9_Text = value
        End Set
    End Property

    <Category("TextBoxPlaceHolder")> <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 9 - Zuschlag oder Rabatt' ein.")> <DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation9_AdditionOrReduction() As Text
        Get
            Return _txt_TextBoxPlaceHolder_Document_CostAllocation9_AdditionOrReduction
        End Get
        Set(ByVal value As Text)
            _txt_TextBoxPlaceHolder_Document_CostAllocation9_AdditionOrReduction = value
        End Set
    End Property

    ''' <summary>
    ''' Row 9's percent-or-sum caption. When adding a further field to a row, copy one of these
    ''' blocks whole, attributes included, so the new property lands in the same grid category and
    ''' serializes the same way.
    ''' </summary>
    <Category("TextBoxPlaceHolder")> <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 9 - Prozent oder Summe' ein.")> <DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation9_PercentOrSum() As Text
        Get
            Return _txt_TextBoxPlaceHolder_Document_CostAllocation9_PercentOrSum
        End Get
        Set(ByVal value As Text)
            _txt_TextBoxPlaceHolder_Document_CostAllocation9_PercentOrSum = value
        End Set
    End Property

    <Category("TextBoxPlaceHolder")> <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 9 - Kombination' ein.")> <DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation9_Combination() As Text
        Get
            Return _txt_TextBoxPlaceHolder_Document_CostAllocation9_Combination
        End Get
        Set(ByVal value As Text)
            _txt_TextBoxPlaceHolder_Document_CostAllocation9_Combination = value
        End Set
    End Property

    ''' <summary>
    ''' Row 9's value caption, labelled 'Wert' in the hint.
    ''' </summary>
    <Category("TextBoxPlaceHolder")> <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 9 - Wert' ein.")> <DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation9_Sum() As Text
        Get
            Return _txt_TextBoxPlaceHolder_Document_CostAllocation9_Sum
        End Get
        Set(ByVal value As Text)
            _txt_TextBoxPlaceHolder_Document_CostAllocation9_Sum = value
        End Set
    End Property

    ''' <summary>
    ''' Row 9's subtotal caption, closing that region.
    ''' </summary>
    <Category("TextBoxPlaceHolder")> <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 9 - Zwischensumme' ein.")> <DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation9_SubSum() As Text
        Get
            Return _txt_TextBoxPlaceHolder_Document_CostAllocation9_SubSum
        End Get
        Set(ByVal value As Text)
            _txt_TextBoxPlaceHolder_Document_CostAllocation9_SubSum = value
        End Set
    End Property

#End Region ' ----------------------------------- ● Document_CostAllocation_9 ●   ----------------------------------- '

#Region " ----------------------------------- ● Document_CostAllocation_10 ●   ----------------------------------- "

    ''' <summary>
    ''' In the row 10 region the number has two digits, giving names such as CostAllocation10_Text.
    ''' Code that splits the name at a fixed position after CostAllocation would misread it.
    ''' </summary>
    <Category("TextBoxPlaceHolder")> <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 10 - Text' ein.")> <DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation10_Text() As Text
        Get
            Return _txt_TextBoxPlaceHolder_Document_CostAllocation10_Text
        End Get
        Set(ByVal value As Text)
            _txt_TextBoxPlaceHolder_Document_CostAllocation10_Text = value
        End Set
    End Property

    ''' <summary>
    ''' Row 10's addition-or-reduction caption. It follows the same pass-through pattern and
    ''' attribute set as the earlier rows.
    ''' </summary>
    <Category("TextBoxPlaceHolder")> <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 10 - Zuschlag oder Rabatt' ein.")> <DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation10_AdditionOrReduction() As Text
        Get
            Return _txt_TextBoxPlaceHolder_Document_CostAllocation10_AdditionOrReduction
        End Get
        Set(ByVal value As Text)
            _txt_TextBoxPlaceHolder_Document_CostAllocation10_AdditionOrReduction = value
        End Set
    End Property

    ''' <summary>
    ''' Row 10's percent-or-sum caption. Its hint names row 10.
    ''' </summary>
    <Category("TextBoxPlaceHolder")> <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 10 - Prozent oder Summe' ein.")> <DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation10_PercentOrSum() As Text
        Get
            Return _txt_TextBoxPlaceHolder_Document_CostAllocation10_PercentOrSum
        End Get
        Set(ByVal value As Text)
            _txt_TextBoxPlaceHolder_Document_CostAllocation10_PercentOrSum = value
        End Set
    End Property

    ''' <summary>
    ''' Row 10's combination caption is the last property in this region and in the cost allocation
    ''' group. After it the nested regions close in reverse order of opening.
    ''' </summary>
    <Category("TextBoxPlaceHolder")> <Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Beleg - Rechnungsumlage - 10 - Kombination' ein.")> <DesignerSerializationVisibility(ComponentModel.DesignerSerializationVisibility.Content)> Public Overridable Property txt_TextBoxPlaceHolder_Document_CostAllocation10_Combination() As Text
        Get
            Return _txt_TextBoxPlaceHolder_Document_CostAllocation10_Combination
        End Get
        Set(ByVal value As Text)
            ' Like every setter here, this only overwrites row 10's combination field and leaves
            ' all other placeholder captions untouched.
            _txt_TextBoxPlaceHolder_Document_CostAllocation10_Combination = value
        End Set
    End Property

#End Region ' ----------------------------------- ● Document_CostAllocation_10 ●   ----------------------------------- '

#End Region ' ----------------------------------- ● Document_CostAllocation ●   ----------------------------------- '

#End Region ' ----------------------------------- ● Document ●   ----------------------------------- '

#End Region ' ----------------------------------- ● TextBoxPlaceHolder ●   ----------------------------------- '

End Class
