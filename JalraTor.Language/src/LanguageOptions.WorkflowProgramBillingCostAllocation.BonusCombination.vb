Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Property"

#Region "CheckBox_WorkflowProgramBillingCostAllocation"

#Region "Rechnungsumlagen"

#Region "Rechnungsumlagen in Kombination mit Nachnahme"

#Region "Rechnungsumlagen in Kombination mit Nachnahme Rechnungsumlage 5 in Kombination mit Nachnahme"

#Region "ToolTip"
    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich "Fakturation-Rechnungsumlagen Rechnungsumlage 5 in Kombination mit Nachnahme" an.
    ''' </summary>
    ''' <returns></returns>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"), System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 5 in Kombination mit Nachnahme' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationCashOnDeliveryCharge5_3ToolTipNormal As String
#End Region

#End Region

#Region "Rechnungsumlagen in Kombination mit Nachnahme Rechnungsumlage 6 in Kombination mit Nachnahme"

#Region "Beschriftung"
    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich "Fakturation-Rechnungsumlagen Rechnungsumlage 6 in Kombination mit Nachnahme" an.
    ''' </summary>
    ''' <returns></returns>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 6 in Kombination mit Nachnahme' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationCashOnDeliveryCharge6_1Normal As String
#End Region

#Region "ToolTip"
    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich "Fakturation-Rechnungsumlagen Rechnungsumlage 6 in Kombination mit Nachnahme" an.
    ''' </summary>
    ''' <returns></returns>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"), System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 6 in Kombination mit Nachnahme' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationCashOnDeliveryCharge6_3ToolTipNormal As String
#End Region

#End Region

#Region "Rechnungsumlagen in Kombination mit Nachnahme Rechnungsumlage 7 in Kombination mit Nachnahme"

#Region "Beschriftung"
    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich "Fakturation-Rechnungsumlagen Rechnungsumlage 7 in Kombination mit Nachnahme" an.
    ''' </summary>
    ''' <returns></returns>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 7 in Kombination mit Nachnahme' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationCashOnDeliveryCharge7_1Normal As String
#End Region

#Region "ToolTip"
    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich "Fakturation-Rechnungsumlagen Rechnungsumlage 7 in Kombination mit Nachnahme" an.
    ''' </summary>
    ''' <returns></returns>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"), System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 7 in Kombination mit Nachnahme' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationCashOnDeliveryCharge7_3ToolTipNormal As String
#End Region

#End Region

#Region "Rechnungsumlagen in Kombination mit Nachnahme Rechnungsumlage 8 in Kombination mit Nachnahme"

#Region "Beschriftung"
    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich "Fakturation-Rechnungsumlagen Rechnungsumlage 8 in Kombination mit Nachnahme" an.
    ''' </summary>
    ''' <returns></returns>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 8 in Kombination mit Nachnahme' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationCashOnDeliveryCharge8_1Normal As String
#End Region

#Region "ToolTip"
    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich "Fakturation-Rechnungsumlagen Rechnungsumlage 8 in Kombination mit Nachnahme" an.
    ''' </summary>
    ''' <returns></returns>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"), System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 8 in Kombination mit Nachnahme' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationCashOnDeliveryCharge8_3ToolTipNormal As String
#End Region

#End Region

#Region "Rechnungsumlagen in Kombination mit Nachnahme Rechnungsumlage 9 in Kombination mit Nachnahme"

#Region "Beschriftung"
    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich "Fakturation-Rechnungsumlagen Rechnungsumlage 9 in Kombination mit Nachnahme" an.
    ''' </summary>
    ''' <returns></returns>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 9 in Kombination mit Nachnahme' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationCashOnDeliveryCharge9_1Normal As String
#End Region

#Region "ToolTip"
    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich "Fakturation-Rechnungsumlagen Rechnungsumlage 9 in Kombination mit Nachnahme" an.
    ''' </summary>
    ''' <returns></returns>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"), System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 9 in Kombination mit Nachnahme' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationCashOnDeliveryCharge9_3ToolTipNormal As String
#End Region

#End Region

#Region "Rechnungsumlagen in Kombination mit Nachnahme Rechnungsumlage 10 in Kombination mit Nachnahme"

#Region "Beschriftung"
    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich "Fakturation-Rechnungsumlagen Rechnungsumlage 10 in Kombination mit Nachnahme" an.
    ''' </summary>
    ''' <returns></returns>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 10 in Kombination mit Nachnahme' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationCashOnDeliveryCharge10_1Normal As String
#End Region

#Region "ToolTip"
    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich "Fakturation-Rechnungsumlagen Rechnungsumlage 10 in Kombination mit Nachnahme" an.
    ''' </summary>
    ''' <returns></returns>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"), System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 10 in Kombination mit Nachnahme' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationCashOnDeliveryCharge10_3ToolTipNormal As String
#End Region

#End Region

#End Region

#Region "Rechnungsumlagen in Kombination mit Gutschein (Shop)"

#Region "Rechnungsumlagen in Kombination mit Gutschein (Shop) Rechnungsumlage 1 Gutschein (Shop)"

#Region "Beschriftung"
    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich "Fakturation-Rechnungsumlagen Rechnungsumlage 1 in Kombination mit Gutschein (Shop)" an.
    ''' </summary>
    ''' <returns></returns>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 1 in Kombination mit Gutschein (Shop)' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationBonus1_1Normal As String
#End Region

#Region "ToolTip"
    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich "Fakturation-Rechnungsumlagen Rechnungsumlage 1 in Kombination mit Gutschein (Shop)" an.
    ''' </summary>
    ''' <returns></returns>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"), System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 1 in Kombination mit Gutschein (Shop)' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationBonus1_3ToolTipNormal As String
#End Region

#End Region

#Region "Rechnungsumlagen in Kombination mit Gutschein (Shop) Rechnungsumlage 2 Gutschein (Shop)"

#Region "Beschriftung"
    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich "Fakturation-Rechnungsumlagen Rechnungsumlage 2 in Kombination mit Gutschein (Shop)" an.
    ''' </summary>
    ''' <returns></returns>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 2 in Kombination mit Gutschein (Shop)' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationBonus2_1Normal As String
#End Region

#Region "ToolTip"
    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich "Fakturation-Rechnungsumlagen Rechnungsumlage 2 in Kombination mit Gutschein (Shop)" an.
    ''' </summary>
    ''' <returns></returns>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"), System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 2 in Kombination mit Gutschein (Shop)' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationBonus2_3ToolTipNormal As String
#End Region

#End Region

#Region "Rechnungsumlagen in Kombination mit Gutschein (Shop) Rechnungsumlage 3 Gutschein (Shop)"

#Region "Beschriftung"
    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich "Fakturation-Rechnungsumlagen Rechnungsumlage 3 in Kombination mit Gutschein (Shop)" an.
    ''' </summary>
    ''' <returns></returns>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 3 in Kombination mit Gutschein (Shop)' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationBonus3_1Normal As String
#End Region

#Region "ToolTip"
    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich "Fakturation-Rechnungsumlagen Rechnungsumlage 3 in Kombination mit Gutschein (Shop)" an.
    ''' </summary>
    ''' <returns></returns>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"), System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 3 in Kombination mit Gutschein (Shop)' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationBonus3_3ToolTipNormal As String
#End Region

#End Region

#Region "Rechnungsumlagen in Kombination mit Gutschein (Shop) Rechnungsumlage 4 Gutschein (Shop)"

#Region "Beschriftung"
    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich "Fakturation-Rechnungsumlagen Rechnungsumlage 4 in Kombination mit Gutschein (Shop)" an.
    ''' </summary>
    ''' <returns></returns>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 4 in Kombination mit Gutschein (Shop)' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationBonus4_1Normal As String
#End Region

#Region "ToolTip"
    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich "Fakturation-Rechnungsumlagen Rechnungsumlage 4 in Kombination mit Gutschein (Shop)" an.
    ''' </summary>
    ''' <returns></returns>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"), System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 4 in Kombination mit Gutschein (Shop)' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationBonus4_3ToolTipNormal As String
#End Region

#End Region

#Region "Rechnungsumlagen in Kombination mit Gutschein (Shop) Rechnungsumlage 5 Gutschein (Shop)"

#Region "Beschriftung"
    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich "Fakturation-Rechnungsumlagen Rechnungsumlage 5 in Kombination mit Gutschein (Shop)" an.
    ''' </summary>
    ''' <returns></returns>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 5 in Kombination mit Gutschein (Shop)' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationBonus5_1Normal As String
#End Region

#Region "ToolTip"
    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich "Fakturation-Rechnungsumlagen Rechnungsumlage 5 in Kombination mit Gutschein (Shop)" an.
    ''' </summary>
    ''' <returns></returns>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"), System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 5 in Kombination mit Gutschein (Shop)' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationBonus5_3ToolTipNormal As String
#End Region

#End Region

#Region "Rechnungsumlagen in Kombination mit Gutschein (Shop) Rechnungsumlage 6 Gutschein (Shop)"

#Region "Beschriftung"
    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich "Fakturation-Rechnungsumlagen Rechnungsumlage 6 in Kombination mit Gutschein (Shop)" an.
    ''' </summary>
    ''' <returns></returns>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 6 in Kombination mit Gutschein (Shop)' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationBonus6_1Normal As String
#End Region

#Region "ToolTip"
    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich "Fakturation-Rechnungsumlagen Rechnungsumlage 6 in Kombination mit Gutschein (Shop)" an.
    ''' </summary>
    ''' <returns></returns>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"), System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 6 in Kombination mit Gutschein (Shop)' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationBonus6_3ToolTipNormal As String
#End Region

#End Region

#Region "Rechnungsumlagen in Kombination mit Gutschein (Shop) Rechnungsumlage 7 Gutschein (Shop)"

#Region "Beschriftung"
    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich "Fakturation-Rechnungsumlagen Rechnungsumlage 7 in Kombination mit Gutschein (Shop)" an.
    ''' </summary>
    ''' <returns></returns>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 7 in Kombination mit Gutschein (Shop)' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationBonus7_1Normal As String
#End Region

#Region "ToolTip"
    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich "Fakturation-Rechnungsumlagen Rechnungsumlage 7 in Kombination mit Gutschein (Shop)" an.
    ''' </summary>
    ''' <returns></returns>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"), System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 7 in Kombination mit Gutschein (Shop)' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationBonus7_3ToolTipNormal As String
#End Region

#End Region

#Region "Rechnungsumlagen in Kombination mit Gutschein (Shop) Rechnungsumlage 8 Gutschein (Shop)"

#Region "Beschriftung"
    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich "Fakturation-Rechnungsumlagen Rechnungsumlage 8 in Kombination mit Gutschein (Shop)" an.
    ''' </summary>
    ''' <returns></returns>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 8 in Kombination mit Gutschein (Shop)' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationBonus8_1Normal As String
#End Region

#Region "ToolTip"
    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich "Fakturation-Rechnungsumlagen Rechnungsumlage 8 in Kombination mit Gutschein (Shop)" an.
    ''' </summary>
    ''' <returns></returns>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"), System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 8 in Kombination mit Gutschein (Shop)' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationBonus8_3ToolTipNormal As String
#End Region

#End Region

#Region "Rechnungsumlagen in Kombination mit Gutschein (Shop) Rechnungsumlage 9 Gutschein (Shop)"

#Region "Beschriftung"
    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich "Fakturation-Rechnungsumlagen Rechnungsumlage 9 in Kombination mit Gutschein (Shop)" an.
    ''' </summary>
    ''' <returns></returns>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 9 in Kombination mit Gutschein (Shop)' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationBonus9_1Normal As String
#End Region

#Region "ToolTip"
    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich "Fakturation-Rechnungsumlagen Rechnungsumlage 9 in Kombination mit Gutschein (Shop)" an.
    ''' </summary>
    ''' <returns></returns>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"), System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 9 in Kombination mit Gutschein (Shop)' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationBonus9_3ToolTipNormal As String
#End Region

#End Region

#Region "Rechnungsumlagen in Kombination mit Gutschein (Shop) Rechnungsumlage 10 Gutschein (Shop)"

#Region "Beschriftung"
    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich "Fakturation-Rechnungsumlagen Rechnungsumlage 10 in Kombination mit Gutschein (Shop)" an.
    ''' </summary>
    ''' <returns></returns>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 10 in Kombination mit Gutschein (Shop)' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationBonus10_1Normal As String
#End Region

#Region "ToolTip"
    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich "Fakturation-Rechnungsumlagen Rechnungsumlage 10 in Kombination mit Gutschein (Shop)" an.
    ''' </summary>
    ''' <returns></returns>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"), System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 10 in Kombination mit Gutschein (Shop)' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationBonus10_3ToolTipNormal As String
#End Region

#End Region

#End Region

#Region "Rechnungsumlagen Berechnung nach MwSt"

#Region "Rechnungsumlagen Berechnung nach MwSt Rechnungsumlage 1 Berechnung nach MwSt"

#Region "Beschriftung"
    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich "Fakturation-Rechnungsumlagen Rechnungsumlage 1 Berechnung nach MwSt" an.
    ''' </summary>
    ''' <returns></returns>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 1 Berechnung nach MwSt' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationSalesTax1_1Normal As String
#End Region

#Region "ToolTip"
    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich "Fakturation-Rechnungsumlagen Rechnungsumlage 1 Berechnung nach MwSt" an.
    ''' </summary>
    ''' <returns></returns>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"), System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 1 Berechnung nach MwSt' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationSalesTax1_3ToolTipNormal As String
#End Region

#End Region

#Region "Rechnungsumlagen Berechnung nach MwSt Rechnungsumlage 2 Berechnung nach MwSt"

#Region "Beschriftung"
    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich "Fakturation-Rechnungsumlagen Rechnungsumlage 2 Berechnung nach MwSt" an.
    ''' </summary>
    ''' <returns></returns>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 2 Berechnung nach MwSt' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationSalesTax2_1Normal As String
#End Region

#Region "ToolTip"
    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich "Fakturation-Rechnungsumlagen Rechnungsumlage 2 Berechnung nach MwSt" an.
    ''' </summary>
    ''' <returns></returns>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"), System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 2 Berechnung nach MwSt' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationSalesTax2_3ToolTipNormal As String
#End Region

#End Region

#Region "Rechnungsumlagen Berechnung nach MwSt Rechnungsumlage 3 Berechnung nach MwSt"

#Region "Beschriftung"
    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich "Fakturation-Rechnungsumlagen Rechnungsumlage 3 Berechnung nach MwSt" an.
    ''' </summary>
    ''' <returns></returns>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 3 Berechnung nach MwSt' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationSalesTax3_1Normal As String
#End Region

#Region "ToolTip"
    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich "Fakturation-Rechnungsumlagen Rechnungsumlage 3 Berechnung nach MwSt" an.
    ''' </summary>
    ''' <returns></returns>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"), System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 3 Berechnung nach MwSt' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationSalesTax3_3ToolTipNormal As String
#End Region

#End Region

#Region "Rechnungsumlagen Berechnung nach MwSt Rechnungsumlage 4 Berechnung nach MwSt"

#Region "Beschriftung"
    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich "Fakturation-Rechnungsumlagen Rechnungsumlage 4 Berechnung nach MwSt" an.
    ''' </summary>
    ''' <returns></returns>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 4 Berechnung nach MwSt' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationSalesTax4_1Normal As String
#End Region

#Region "ToolTip"
    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich "Fakturation-Rechnungsumlagen Rechnungsumlage 4 Berechnung nach MwSt" an.
    ''' </summary>
    ''' <returns></returns>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"), System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 4 Berechnung nach MwSt' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationSalesTax4_3ToolTipNormal As String
#End Region

#End Region

#Region "Rechnungsumlagen Berechnung nach MwSt Rechnungsumlage 5 Berechnung nach MwSt"

#Region "Beschriftung"
    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich "Fakturation-Rechnungsumlagen Rechnungsumlage 5 Berechnung nach MwSt" an.
    ''' </summary>
    ''' <returns></returns>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"), System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 5 Berechnung nach MwSt' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationSalesTax5_1Normal As String
#End Region

#End Region

#End Region

#End Region

#End Region

#End Region

End Class
