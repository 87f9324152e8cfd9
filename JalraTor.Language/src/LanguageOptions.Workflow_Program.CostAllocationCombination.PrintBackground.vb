Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Properties"

#Region "Workflow_Program"
    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Label-Feldes für 'Fakturation-Rechnungsumlagen Rechnungsumlage-Text 4' ein.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Workflow_Program"), _
    System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Fakturation-Rechnungsumlagen Rechnungsumlage-Text 4' ein.")> _
    Public Overridable Property Label_WorkflowProgramBillingCostAllocationText4_1Normal As String

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Fakturation-Rechnungsumlagen Rechnungsumlage-Text 4' ein.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Workflow_Program"), _
    System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Fakturation-Rechnungsumlagen Rechnungsumlage-Text 4' ein.")> _
    Public Overridable Property Label_WorkflowProgramBillingCostAllocationText4_3ToolTipNormal As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Label-Feldes für 'Fakturation-Rechnungsumlagen Rechnungsumlage-Text 5' ein.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Workflow_Program"), _
    System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Fakturation-Rechnungsumlagen Rechnungsumlage-Text 5' ein.")> _
    Public Overridable Property Label_WorkflowProgramBillingCostAllocationText5_1Normal As String

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Fakturation-Rechnungsumlagen Rechnungsumlage-Text 5' ein.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Workflow_Program"), _
    System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Fakturation-Rechnungsumlagen Rechnungsumlage-Text 5' ein.")> _
    Public Overridable Property Label_WorkflowProgramBillingCostAllocationText5_3ToolTipNormal As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Label-Feldes für 'Fakturation-Rechnungsumlagen Rechnungsumlage-Text 6' ein.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Workflow_Program"), _
    System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Fakturation-Rechnungsumlagen Rechnungsumlage-Text 6' ein.")> _
    Public Overridable Property Label_WorkflowProgramBillingCostAllocationText6_1Normal As String

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Fakturation-Rechnungsumlagen Rechnungsumlage-Text 6' ein.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Workflow_Program"), _
    System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Fakturation-Rechnungsumlagen Rechnungsumlage-Text 6' ein.")> _
    Public Overridable Property Label_WorkflowProgramBillingCostAllocationText6_3ToolTipNormal As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Label-Feldes für 'Fakturation-Rechnungsumlagen Rechnungsumlage-Text 7' ein.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Workflow_Program"), _
    System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Fakturation-Rechnungsumlagen Rechnungsumlage-Text 7' ein.")> _
    Public Overridable Property Label_WorkflowProgramBillingCostAllocationText7_1Normal As String

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Fakturation-Rechnungsumlagen Rechnungsumlage-Text 7' ein.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Workflow_Program"), _
    System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Fakturation-Rechnungsumlagen Rechnungsumlage-Text 7' ein.")> _
    Public Overridable Property Label_WorkflowProgramBillingCostAllocationText7_3ToolTipNormal As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Label-Feldes für 'Fakturation-Rechnungsumlagen Rechnungsumlage-Text 8' ein.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Workflow_Program"), _
    System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Fakturation-Rechnungsumlagen Rechnungsumlage-Text 8' ein.")> _
    Public Overridable Property Label_WorkflowProgramBillingCostAllocationText8_1Normal As String

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Fakturation-Rechnungsumlagen Rechnungsumlage-Text 8' ein.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Workflow_Program"), _
    System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Fakturation-Rechnungsumlagen Rechnungsumlage-Text 8' ein.")> _
    Public Overridable Property Label_WorkflowProgramBillingCostAllocationText8_3ToolTipNormal As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Label-Feldes für 'Fakturation-Rechnungsumlagen Rechnungsumlage-Text 9' ein.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Workflow_Program"), _
    System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Fakturation-Rechnungsumlagen Rechnungsumlage-Text 9' ein.")> _
    Public Overridable Property Label_WorkflowProgramBillingCostAllocationText9_1Normal As String

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Fakturation-Rechnungsumlagen Rechnungsumlage-Text 9' ein.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Workflow_Program"), _
    System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Fakturation-Rechnungsumlagen Rechnungsumlage-Text 9' ein.")> _
    Public Overridable Property Label_WorkflowProgramBillingCostAllocationText9_3ToolTipNormal As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Label-Feldes für 'Fakturation-Rechnungsumlagen Rechnungsumlage-Text 10' ein.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Workflow_Program"), _
    System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Fakturation-Rechnungsumlagen Rechnungsumlage-Text 10' ein.")> _
    Public Overridable Property Label_WorkflowProgramBillingCostAllocationText10_1Normal As String

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Fakturation-Rechnungsumlagen Rechnungsumlage-Text 10' ein.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Workflow_Program"), _
    System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Fakturation-Rechnungsumlagen Rechnungsumlage-Text 10' ein.")> _
    Public Overridable Property Label_WorkflowProgramBillingCostAllocationText10_3ToolTipNormal As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Faktura - Rechnungsumlagen - Kombination 1' ein.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Workflow_Program"), _
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Faktura - Rechnungsumlagen - Kombination 1' ein."), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_Program_Billing_CostAllocation_Combination1 As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Faktura - Rechnungsumlagen - Kombination 2' ein.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Workflow_Program"), _
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Faktura - Rechnungsumlagen - Kombination 2' ein."), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_Program_Billing_CostAllocation_Combination2 As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Faktura - Rechnungsumlagen - Kombination 3' ein.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Workflow_Program"), _
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Faktura - Rechnungsumlagen - Kombination 3' ein."), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_Program_Billing_CostAllocation_Combination3 As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Faktura - Rechnungsumlagen - Kombination 4' ein.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Workflow_Program"), _
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Faktura - Rechnungsumlagen - Kombination 4' ein."), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_Program_Billing_CostAllocation_Combination4 As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Faktura - Rechnungsumlagen - Kombination 5' ein.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Workflow_Program"), _
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Faktura - Rechnungsumlagen - Kombination 5' ein."), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_Program_Billing_CostAllocation_Combination5 As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Faktura - Rechnungsumlagen - Kombination 6' ein.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Workflow_Program"), _
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Faktura - Rechnungsumlagen - Kombination 6' ein."), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_Program_Billing_CostAllocation_Combination6 As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Faktura - Rechnungsumlagen - Kombination 7' ein.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Workflow_Program"), _
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Faktura - Rechnungsumlagen - Kombination 7' ein."), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_Program_Billing_CostAllocation_Combination7 As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Faktura - Rechnungsumlagen - Kombination 8' ein.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Workflow_Program"), _
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Faktura - Rechnungsumlagen - Kombination 8' ein."), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_Program_Billing_CostAllocation_Combination8 As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Faktura - Rechnungsumlagen - Kombination 9' ein.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Workflow_Program"), _
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Faktura - Rechnungsumlagen - Kombination 9' ein."), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_Program_Billing_CostAllocation_Combination9 As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Faktura - Rechnungsumlagen - Kombination 10' ein.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Workflow_Program"), _
    System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Faktura - Rechnungsumlagen - Kombination 10' ein."), _
    System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overridable Property lbl_Workflow_Program_Billing_CostAllocation_Combination10 As Text

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Label-Feldes für 'Druck-Hintergrundbilder Belege-Handelsvertretung' ein.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Workflow_Program"), _
    System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Druck-Hintergrundbilder Belege-Handelsvertretung' ein.")> _
    Public Overridable Property Label_WorkflowProgramPrintBackGroundImageDocumentCommercialAgency_1Normal As String

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Druck-Hintergrundbilder Belege-Handelsvertretung' ein.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Workflow_Program"), _
    System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Druck-Hintergrundbilder Belege-Handelsvertretung' ein.")> _
    Public Overridable Property Label_WorkflowProgramPrintBackGroundImageDocumentCommercialAgency_3ToolTipNormal As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Label-Feldes für 'Druck-Hintergrundbilder Beleg-Handelsvertretung Angebot' ein.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Workflow_Program"), _
    System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Druck-Hintergrundbilder Beleg-Handelsvertretung Angebot' ein.")> _
    Public Overridable Property Label_WorkflowProgramPrintBackGroundImageDocumentCommercialAgencyOffering_1Normal As String

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Druck-Hintergrundbilder Belege-Handelsvertretung Angebot' ein.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Workflow_Program"), _
    System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Druck-Hintergrundbilder Belege-Handelsvertretung Angebot' ein.")> _
    Public Overridable Property Label_WorkflowProgramPrintBackGroundImageDocumentCommercialAgencyOffering_3ToolTipNormal As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Label-Feldes für 'Druck-Hintergrundbilder Beleg-Handelsvertretung Auftrag' ein.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Workflow_Program"), _
    System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Druck-Hintergrundbilder Beleg-Handelsvertretung Auftrag' ein.")> _
    Public Overridable Property Label_WorkflowProgramPrintBackGroundImageDocumentCommercialAgencyOrder_1Normal As String

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Druck-Hintergrundbilder Belege-Handelsvertretung Auftrag' ein.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Workflow_Program"), _
    System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Druck-Hintergrundbilder Belege-Handelsvertretung Auftrag' ein.")> _
    Public Overridable Property Label_WorkflowProgramPrintBackGroundImageDocumentCommercialAgencyOrder_3ToolTipNormal As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Label-Feldes für 'Druck-Hintergrundbilder Beleg-Handelsvertretung Lieferschein' ein.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Workflow_Program"), _
    System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Druck-Hintergrundbilder Beleg-Handelsvertretung Lieferschein' ein.")> _
    Public Overridable Property Label_WorkflowProgramPrintBackGroundImageDocumentCommercialAgencyDelivery_1Normal As String

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Druck-Hintergrundbilder Belege-Handelsvertretung Lieferschein' ein.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Workflow_Program"), _
    System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Druck-Hintergrundbilder Belege-Handelsvertretung Lieferschein' ein.")> _
    Public Overridable Property Label_WorkflowProgramPrintBackGroundImageDocumentCommercialAgencyDelivery_3ToolTipNormal As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Label-Feldes für 'Druck-Hintergrundbilder Beleg-Handelsvertretung Rechnung' ein.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Workflow_Program"), _
    System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Druck-Hintergrundbilder Beleg-Handelsvertretung Rechnung' ein.")> _
    Public Overridable Property Label_WorkflowProgramPrintBackGroundImageDocumentCommercialAgencyBill_1Normal As String

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Druck-Hintergrundbilder Belege-Handelsvertretung Rechnung' ein.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Workflow_Program"), _
    System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Druck-Hintergrundbilder Belege-Handelsvertretung Rechnung' ein.")> _
    Public Overridable Property Label_WorkflowProgramPrintBackGroundImageDocumentCommercialAgencyBill_3ToolTipNormal As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Label-Feldes für 'Druck-Hintergrundbilder Beleg-Handelsvertretung Gutschrift' ein.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Workflow_Program"), _
    System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Druck-Hintergrundbilder Beleg-Handelsvertretung Gutschrift' ein.")> _
    Public Overridable Property Label_WorkflowProgramPrintBackGroundImageDocumentCommercialAgencyCredit_1Normal As String

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Druck-Hintergrundbilder Belege-Handelsvertretung Gutschrift' ein.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Workflow_Program"), _
    System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Druck-Hintergrundbilder Belege-Handelsvertretung Gutschrift' ein.")> _
    Public Overridable Property Label_WorkflowProgramPrintBackGroundImageDocumentCommercialAgencyCredit_3ToolTipNormal As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Label-Feldes für 'Druck-Hintergrundbilder Beleg-Handelsvertretung Folgeseiten' ein.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Workflow_Program"), _
    System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Druck-Hintergrundbilder Beleg-Handelsvertretung Folgeseiten' ein.")> _
    Public Overridable Property Label_WorkflowProgramPrintBackGroundImageDocumentCommercialAgencyFollowingPage_1Normal As String

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Druck-Hintergrundbilder Belege-Handelsvertretung Folgeseiten' ein.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Workflow_Program"), _
    System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Druck-Hintergrundbilder Belege-Handelsvertretung Folgeseiten' ein.")> _
    Public Overridable Property Label_WorkflowProgramPrintBackGroundImageDocumentCommercialAgencyFollowingPage_3ToolTipNormal As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Label-Feldes für 'Druck-Hintergrundbilder Belege-Fakturation' ein.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Workflow_Program"), _
    System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Druck-Hintergrundbilder Belege-Fakturation' ein.")> _
    Public Overridable Property Label_WorkflowProgramPrintBackGroundImageDocumentBilling_1Normal As String

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Druck-Hintergrundbilder Belege-Fakturation' ein.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Workflow_Program"), _
    System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Druck-Hintergrundbilder Belege-Fakturation' ein.")> _
    Public Overridable Property Label_WorkflowProgramPrintBackGroundImageDocumentBilling_3ToolTipNormal As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Label-Feldes für 'Druck-Hintergrundbilder Beleg-Fakturation Angebot' ein.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Workflow_Program"), _
    System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Druck-Hintergrundbilder Beleg-Fakturation Angebot' ein.")> _
    Public Overridable Property Label_WorkflowProgramPrintBackGroundImageDocumentBillingOffering_1Normal As String

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Druck-Hintergrundbilder Belege-Fakturation Angebot' ein.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Workflow_Program"), _
    System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Druck-Hintergrundbilder Belege-Fakturation Angebot' ein.")> _
    Public Overridable Property Label_WorkflowProgramPrintBackGroundImageDocumentBillingOffering_3ToolTipNormal As String

    ''' <summary>
    ''' Hier geben Sie die Beschriftung eines Label-Feldes für 'Druck-Hintergrundbilder Beleg-Fakturation Auftrag' ein.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Workflow_Program"), _
    System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Druck-Hintergrundbilder Beleg-Fakturation Auftrag' ein.")> _
    Public Overridable Property Label_WorkflowProgramPrintBackGroundImageDocumentBillingOrder_1Normal As String

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Druck-Hintergrundbilder Belege-Fakturation Auftrag' ein.
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Workflow_Program"), _
    System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Druck-Hintergrundbilder Belege-Fakturation Auftrag' ein.")> _
    Public Overridable Property Label_WorkflowProgramPrintBackGroundImageDocumentBillingOrder_3ToolTipNormal As String

#End Region 'Workflow_Program

#End Region 'Properties


End Class 'LanguageOptions
