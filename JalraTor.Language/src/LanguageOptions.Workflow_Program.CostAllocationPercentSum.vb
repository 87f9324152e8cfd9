' Declares the caption and tooltip texts for the radio buttons on the billing cost-allocation tab,
' as part of the partial LanguageOptions class. Each entry is an auto-implemented, overridable
' String property with no logic of its own. It starts as Nothing and returns whatever text a
' caller or subclass assigns. The Category and Description attributes from System.ComponentModel
' are metadata only, so tools that read them, such as a property grid, can group these entries
' under "Workflow_Program" and show the German help text next to each one. Every name follows one
' pattern: a group, an allocation number, then a suffix that selects the caption or the tooltip.
Imports System.ComponentModel

Partial Public Class LanguageOptions
  Implements iLanguage_KanBan

#Region "Properties für TabControl 'Fakturation-Rechnungsumlagen'"

  ''' <summary>
  ''' The suffix _3ToolTipNormal marks the tooltip text and _1Normal marks the visible caption, as
  ''' the paired Description strings show. The reduction group ("abzüglich Umlage") here starts with
  ''' the tooltip for allocation 7 and then gives both texts for allocations 8 to 10. The numeral
  ''' before the underscore matches the "Umlage N" in the Description, so Reduction8_1Normal and
  ''' Reduction8_3ToolTipNormal belong to the same radio button area.
  ''' </summary>
  <Category("Workflow_Program"), Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - abzüglich Umlage 7' an.")>
  Overridable Property RadioButton_WorkflowProgramBillingCostAllocationReduction7_3ToolTipNormal As String

  ''' <summary>
  ''' Because the property is Overridable, a derived language class can replace it, for instance
  ''' with a getter that returns a fixed translated caption instead of a stored value. Callers that
  ''' read it through a LanguageOptions reference then receive the derived text.
  ''' </summary>
  <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - abzüglich Umlage 8' an.")>
  Overridable Property RadioButton_WorkflowProgramBillingCostAllocationReduction8_1Normal As String

  ''' <summary>
  ''' The text is neither validated nor trimmed, so an assigned empty string comes back unchanged. A
  ''' tooltip that was never assigned reads back as Nothing, not as an empty string, so reading code
  ''' sees Nothing in that case.
  ''' </summary>
  <Category("Workflow_Program"), Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - abzüglich Umlage 8' an.")>
  Overridable Property RadioButton_WorkflowProgramBillingCostAllocationReduction8_3ToolTipNormal As String

  <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - abzüglich Umlage 9' an.")>
  Overridable Property RadioButton_WorkflowProgramBillingCostAllocationReduction9_1Normal As String

  <Category("Workflow_Program"), Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - abzüglich Umlage 9' an.")>
  Overridable Property RadioButton_WorkflowProgramBillingCostAllocationReduction9_3ToolTipNormal As String

  ''' <summary>
  ''' Allocation 10 is the highest number in the reduction group. A further allocation would need
  ''' the same pair of declarations, a _1Normal caption and a _3ToolTipNormal tooltip, each with
  ''' matching Category and Description attributes.
  ''' </summary>
  <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - abzüglich Umlage 10' an.")>
  Overridable Property RadioButton_WorkflowProgramBillingCostAllocationReduction10_1Normal As String

  ''' <summary>
  ''' Attribute arguments are fixed at compile time, so the German Description text stays the same
  ''' whatever language text is stored in the property itself.
  ''' </summary>
  <Category("Workflow_Program"), Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - abzüglich Umlage 10' an.")>
  Overridable Property RadioButton_WorkflowProgramBillingCostAllocationReduction10_3ToolTipNormal As String

  ''' <summary>
  ''' The percentage group ("prozentual berechnen") covers allocations 1 to 10, each with a caption
  ''' and a tooltip, which gives twenty properties. For example, the caption for the option that
  ''' calculates allocation 1 as a percentage is held in Percent1_1Normal, and its hover text is in
  ''' Percent1_3ToolTipNormal.
  ''' </summary>
  <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - Umlage 1 prozentual berechnen' an.")>
  Overridable Property RadioButton_WorkflowProgramBillingCostAllocationPercent1_1Normal As String

  ''' <summary>
  ''' Every property in this file has the same Category string, so a grid that groups by category
  ''' lists the reduction, percentage and amount texts together. A grid that sorts by name within
  ''' that group puts Percent10_1Normal ahead of Percent2_1Normal, because '1' sorts before '2' and
  ''' the numbers are not padded.
  ''' </summary>
  <Category("Workflow_Program"), Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - Umlage 1 prozentual berechnen' an.")>
  Overridable Property RadioButton_WorkflowProgramBillingCostAllocationPercent1_3ToolTipNormal As String

  ''' <summary>
  ''' None of these declarations has an Implements clause. In Visual Basic that means they do not
  ''' satisfy any member of iLanguage_KanBan on their own; they are ordinary public members of
  ''' LanguageOptions.
  ''' </summary>
  <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - Umlage 2 prozentual berechnen' an.")>
  Overridable Property RadioButton_WorkflowProgramBillingCostAllocationPercent2_1Normal As String

  <Category("Workflow_Program"), Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - Umlage 2 prozentual berechnen' an.")>
  Overridable Property RadioButton_WorkflowProgramBillingCostAllocationPercent2_3ToolTipNormal As String

  <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - Umlage 3 prozentual berechnen' an.")>
  Overridable Property RadioButton_WorkflowProgramBillingCostAllocationPercent3_1Normal As String

  <Category("Workflow_Program"), Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - Umlage 3 prozentual berechnen' an.")>
  Overridable Property RadioButton_WorkflowProgramBillingCostAllocationPercent3_3ToolTipNormal As String

  <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - Umlage 4 prozentual berechnen' an.")>
  Overridable Property RadioButton_WorkflowProgramBillingCostAllocationPercent4_1Normal As String

  <Category("Workflow_Program"), Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - Umlage 4 prozentual berechnen' an.")>
  Overridable Property RadioButton_WorkflowProgramBillingCostAllocationPercent4_3ToolTipNormal As String

  <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - Umlage 5 prozentual berechnen' an.")>
  Overridable Property RadioButton_WorkflowProgramBillingCostAllocationPercent5_1Normal As String

  <Category("Workflow_Program"), Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - Umlage 5 prozentual berechnen' an.")>
  Overridable Property RadioButton_WorkflowProgramBillingCostAllocationPercent5_3ToolTipNormal As String

  <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - Umlage 6 prozentual berechnen' an.")>
  Overridable Property RadioButton_WorkflowProgramBillingCostAllocationPercent6_1Normal As String

  <Category("Workflow_Program"), Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - Umlage 6 prozentual berechnen' an.")>
  Overridable Property RadioButton_WorkflowProgramBillingCostAllocationPercent6_3ToolTipNormal As String

  <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - Umlage 7 prozentual berechnen' an.")>
  Overridable Property RadioButton_WorkflowProgramBillingCostAllocationPercent7_1Normal As String

  <Category("Workflow_Program"), Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - Umlage 7 prozentual berechnen' an.")>
  Overridable Property RadioButton_WorkflowProgramBillingCostAllocationPercent7_3ToolTipNormal As String

  <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - Umlage 8 prozentual berechnen' an.")>
  Overridable Property RadioButton_WorkflowProgramBillingCostAllocationPercent8_1Normal As String

  <Category("Workflow_Program"), Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - Umlage 8 prozentual berechnen' an.")>
  Overridable Property RadioButton_WorkflowProgramBillingCostAllocationPercent8_3ToolTipNormal As String

  <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - Umlage 9 prozentual berechnen' an.")>
  Overridable Property RadioButton_WorkflowProgramBillingCostAllocationPercent9_1Normal As String

  <Category("Workflow_Program"), Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - Umlage 9 prozentual berechnen' an.")>
  Overridable Property RadioButton_WorkflowProgramBillingCostAllocationPercent9_3ToolTipNormal As String

  ''' <summary>
  ''' Allocation 10 closes the percentage group. Its caption and tooltip follow the same _1Normal
  ''' and _3ToolTipNormal pairing as allocations 1 to 9, so code that builds property names from the
  ''' number works the same way for two-digit values.
  ''' </summary>
  <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - Umlage 10 prozentual berechnen' an.")>
  Overridable Property RadioButton_WorkflowProgramBillingCostAllocationPercent10_1Normal As String

  <Category("Workflow_Program"), Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - Umlage 10 prozentual berechnen' an.")>
  Overridable Property RadioButton_WorkflowProgramBillingCostAllocationPercent10_3ToolTipNormal As String

  ''' <summary>
  ''' The amount group ("Betrag berechnen") covers allocations 1 to 9 here, with the same caption
  ''' and tooltip pairing. The amount option and the percentage option for one allocation are
  ''' separate properties: Sum3_1Normal holds the caption for the amount option of allocation 3,
  ''' while Percent3_1Normal holds the caption for the percentage option of the same allocation.
  ''' </summary>
  <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - Umlage 1 Betrag berechnen' an.")>
  Overridable Property RadioButton_WorkflowProgramBillingCostAllocationSum1_1Normal As String

  <Category("Workflow_Program"), Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - Umlage 1 Betrag berechnen' an.")>
  Overridable Property RadioButton_WorkflowProgramBillingCostAllocationSum1_3ToolTipNormal As String

  <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - Umlage 2 Betrag berechnen' an.")>
  Overridable Property RadioButton_WorkflowProgramBillingCostAllocationSum2_1Normal As String

  <Category("Workflow_Program"), Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - Umlage 2 Betrag berechnen' an.")>
  Overridable Property RadioButton_WorkflowProgramBillingCostAllocationSum2_3ToolTipNormal As String

  <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - Umlage 3 Betrag berechnen' an.")>
  Overridable Property RadioButton_WorkflowProgramBillingCostAllocationSum3_1Normal As String

  <Category("Workflow_Program"), Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - Umlage 3 Betrag berechnen' an.")>
  Overridable Property RadioButton_WorkflowProgramBillingCostAllocationSum3_3ToolTipNormal As String

  <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - Umlage 4 Betrag berechnen' an.")>
  Overridable Property RadioButton_WorkflowProgramBillingCostAllocationSum4_1Normal As String

  <Category("Workflow_Program"), Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - Umlage 4 Betrag berechnen' an.")>
  Overridable Property RadioButton_WorkflowProgramBillingCostAllocationSum4_3ToolTipNormal As String

  <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - Umlage 5 Betrag berechnen' an.")>
  Overridable Property RadioButton_WorkflowProgramBillingCostAllocationSum5_1Normal As String

  <Category("Workflow_Program"), Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - Umlage 5 Betrag berechnen' an.")>
  Overridable Property RadioButton_WorkflowProgramBillingCostAllocationSum5_3ToolTipNormal As String

  ''' <summary>
  ''' Each instance has its own backing field for an auto-implemented property. Two LanguageOptions
  ''' objects can therefore hold different texts for the same radio button, for example one object
  ''' per language, without affecting each other.
  ''' </summary>
  <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - Umlage 6 Betrag berechnen' an.")>
  Overridable Property RadioButton_WorkflowProgramBillingCostAllocationSum6_1Normal As String

  <Category("Workflow_Program"), Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - Umlage 6 Betrag berechnen' an.")>
  Overridable Property RadioButton_WorkflowProgramBillingCostAllocationSum6_3ToolTipNormal As String

  <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - Umlage 7 Betrag berechnen' an.")>
  Overridable Property RadioButton_WorkflowProgramBillingCostAllocationSum7_1Normal As String

  <Category("Workflow_Program"), Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - Umlage 7 Betrag berechnen' an.")>
  Overridable Property RadioButton_WorkflowProgramBillingCostAllocationSum7_3ToolTipNormal As String

  <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - Umlage 8 Betrag berechnen' an.")>
  Overridable Property RadioButton_WorkflowProgramBillingCostAllocationSum8_1Normal As String

  <Category("Workflow_Program"), Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - Umlage 8 Betrag berechnen' an.")>
  Overridable Property RadioButton_WorkflowProgramBillingCostAllocationSum8_3ToolTipNormal As String

  <Category("Workflow_Program"), Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - Umlage 9 Betrag berechnen' an.")>
  Overridable Property RadioButton_WorkflowProgramBillingCostAllocationSum9_1Normal As String

  ''' <summary>
  ''' Because LanguageOptions is declared Partial, these properties are merged at compile time with
  ''' the members of every other part of the class. Declaring the same property name in another part
  ''' causes a duplicate-member compile error rather than an override.
  ''' </summary>
  <Category("Workflow_Program"), Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - Umlage 9 Betrag berechnen' an.")>
  Overridable Property RadioButton_WorkflowProgramBillingCostAllocationSum9_3ToolTipNormal As String

#End Region 'Properties für TabControl 'Fakturation-Rechnungsumlagen''

End Class
