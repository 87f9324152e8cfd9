Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

    ''' <summary>
    ''' Eine Option, über die Sie die Namensbeschriftung vom Radio-Button, 'Agenturprovision prozentual von NettoNetto berechnen'
    ''' für einen nicht angemeldeten Benutzer, innerhalb von 'Programm-Workflow' einstellen können.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Programm-Workflow - Agenturprovision prozentual von NettoNetto berechnen' an.")>
    Public Overridable Property RadioButton_WorkflowProgramAgencyProvisionCharacterNetNet_1Normal As String

    ''' <summary>
    ''' Eine Option, über die Sie den Infotext vom Radio-Button 'Agenturprovision prozentual von NettoNetto berechnen',
    ''' für einen nicht angemeldeten Benutzer einstellen können. Die Verwendung richtet sich nach der aktuellen Programminstanz: Workflow-Program.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Programm-Workflow - Agenturprovision prozentual von NettoNetto berechnen' an.")>
    Public Overridable Property RadioButton_WorkflowProgramAgencyProvisionCharacterNetNet_3ToolTipNormal As String

    ''' <summary>
    ''' Eine Option, über die Sie die Namensbeschriftung vom Radio-Button, 'Agenturprovision prozentual prozentual vom Rohertrag berechnen'
    ''' für einen nicht angemeldeten Benutzer, innerhalb von 'Programm-Workflow' einstellen können.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Programm-Workflow - Agenturprovision prozentual prozentual vom Rohertrag berechnen' an.")>
    Public Overridable Property RadioButton_WorkflowProgramAgencyProvisionCharacterGrossProfit_1Normal As String

    ''' <summary>
    ''' Eine Option, über die Sie den Infotext vom Radio-Button 'Agenturprovision prozentual prozentual vom Rohertrag berechnen',
    ''' für einen nicht angemeldeten Benutzer einstellen können. Die Verwendung richtet sich nach der aktuellen Programminstanz: Workflow-Program.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Programm-Workflow - Agenturprovision prozentual prozentual vom Rohertrag berechnen' an.")>
    Public Overridable Property RadioButton_WorkflowProgramAgencyProvisionCharacterGrossProfit_3ToolTipNormal As String

    ''' <summary>
    ''' Eine Option, über die Sie die Namensbeschriftung vom Radio-Button, 'Vertreterprovision prozentual von Netto berechnen'
    ''' für einen nicht angemeldeten Benutzer, innerhalb von 'Programm-Workflow' einstellen können.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Programm-Workflow - Vertreterprovision prozentual von Netto berechnen' an.")>
    Public Overridable Property RadioButton_WorkflowProgramAgentProvisionCharacterNet_1Normal As String

    ''' <summary>
    ''' Eine Option, über die Sie den Infotext vom Radio-Button 'Vertreterprovision prozentual von Netto berechnen',
    ''' für einen nicht angemeldeten Benutzer einstellen können. Die Verwendung richtet sich nach der aktuellen Programminstanz: Workflow-Program.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Programm-Workflow - Vertreterprovision prozentual von Netto berechnen' an.")>
    Public Overridable Property RadioButton_WorkflowProgramAgentProvisionCharacterNet_3ToolTipNormal As String

    ''' <summary>
    ''' Eine Option, über die Sie die Namensbeschriftung für die Rohertrag Berechnungsart (Vk.-Netto, Ek.-Netto)
    ''' innerhalb der Faktura-Voreinstellung ändern können.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - Faktura-Voreinstellung - Rohertragberechnung - Vk.-Netto - Ek.-Netto' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_DefaultInlay_GrossprofitCharacter_NetPrice As Text


    ''' <summary>
    ''' Eine Option, über die Sie die Namensbeschriftung für die Rohertrag Berechnungsart (Vk.-Einstand, Ek.-Netto)
    ''' innerhalb der Faktura-Voreinstellung ändern können.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines RadioButton für 'Workflow - Faktura-Voreinstellung - Rohertragberechnung - Vk.-Einstand - Ek.-Netto' ein.")>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    Public Overridable Property rad_Workflow_Program_DefaultInlay_GrossprofitCharacter_CostPrice As Text

    ''' <summary>
    ''' Eine Option, über die Sie die Namensbeschriftung vom Radio-Button, 'Vertreterprovision prozentual von NettoNetto berechnen'
    ''' für einen nicht angemeldeten Benutzer, innerhalb von 'Programm-Workflow' einstellen können.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Programm-Workflow - Vertreterprovision prozentual von NettoNetto berechnen' an.")>
    Public Overridable Property RadioButton_WorkflowProgramAgentProvisionCharacterNetNet_1Normal As String

    ''' <summary>
    ''' Eine Option, über die Sie den Infotext vom Radio-Button 'Vertreterprovision prozentual von NettoNetto berechnen',
    ''' für einen nicht angemeldeten Benutzer einstellen können. Die Verwendung richtet sich nach der aktuellen Programminstanz: Workflow-Program.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Programm-Workflow - Vertreterprovision prozentual von NettoNetto berechnen' an.")>
    Public Overridable Property RadioButton_WorkflowProgramAgentProvisionCharacterNetNet_3ToolTipNormal As String

    ''' <summary>
    ''' Eine Option, über die Sie die Namensbeschriftung vom Radio-Button, 'Vertreterprovision prozentual prozentual vom Rohertrag berechnen'
    ''' für einen nicht angemeldeten Benutzer, innerhalb von 'Programm-Workflow' einstellen können.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Programm-Workflow - Vertreterprovision prozentual prozentual vom Rohertrag berechnen' an.")>
    Public Overridable Property RadioButton_WorkflowProgramAgentProvisionCharacterGrossProfit_1Normal As String

    ''' <summary>
    ''' Eine Option, über die Sie den Infotext vom Radio-Button 'Vertreterprovision prozentual prozentual vom Rohertrag berechnen',
    ''' für einen nicht angemeldeten Benutzer einstellen können. Die Verwendung richtet sich nach der aktuellen Programminstanz: Workflow-Program.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Programm-Workflow - Vertreterprovision prozentual prozentual vom Rohertrag berechnen' an.")>
    Public Overridable Property RadioButton_WorkflowProgramAgentProvisionCharacterGrossProfit_3ToolTipNormal As String

    ''' <summary>
    ''' Eine Option, über die Sie die Namensbeschriftung vom Radio-Button, 'zuzüglich Umlage 1'
    ''' für einen nicht angemeldeten Benutzer, innerhalb von 'Fakturation' einstellen können.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - zuzüglich Umlage 1' an.")>
    Public Overridable Property RadioButton_WorkflowProgramBillingCostAllocationAddition1_1Normal As String

    ''' <summary>
    ''' Eine Option, über die Sie den Infotext vom Radio-Button, 'zuzüglich Umlage 1'
    ''' für einen nicht angemeldeten Benutzer einstellen können. Die Verwendung richtet sich nach der aktuellen Programminstanz: Workflow-Program.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - zuzüglich Umlage 1' an.")>
    Public Overridable Property RadioButton_WorkflowProgramBillingCostAllocationAddition1_3ToolTipNormal As String

    ''' <summary>
    ''' Eine Option, über die Sie die Namensbeschriftung vom Radio-Button, 'zuzüglich Umlage 2'
    ''' für einen nicht angemeldeten Benutzer, innerhalb von 'Fakturation' einstellen können.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - zuzüglich Umlage 2' an.")>
    Public Overridable Property RadioButton_WorkflowProgramBillingCostAllocationAddition2_1Normal As String

    ''' <summary>
    ''' Eine Option, über die Sie den Infotext vom Radio-Button, 'zuzüglich Umlage 2'
    ''' für einen nicht angemeldeten Benutzer einstellen können. Die Verwendung richtet sich nach der aktuellen Programminstanz: Workflow-Program.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - zuzüglich Umlage 2' an.")>
    Public Overridable Property RadioButton_WorkflowProgramBillingCostAllocationAddition2_3ToolTipNormal As String

    ''' <summary>
    ''' Eine Option, über die Sie die Namensbeschriftung vom Radio-Button, 'zuzüglich Umlage 3'
    ''' für einen nicht angemeldeten Benutzer, innerhalb von 'Fakturation' einstellen können.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - zuzüglich Umlage 3' an.")>
    Public Overridable Property RadioButton_WorkflowProgramBillingCostAllocationAddition3_1Normal As String

    ''' <summary>
    ''' Eine Option, über die Sie den Infotext vom Radio-Button, 'zuzüglich Umlage 3'
    ''' für einen nicht angemeldeten Benutzer einstellen können. Die Verwendung richtet sich nach der aktuellen Programminstanz: Workflow-Program.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - zuzüglich Umlage 3' an.")>
    Public Overridable Property RadioButton_WorkflowProgramBillingCostAllocationAddition3_3ToolTipNormal As String

    ''' <summary>
    ''' Eine Option, über die Sie die Namensbeschriftung vom Radio-Button, 'zuzüglich Umlage 4'
    ''' für einen nicht angemeldeten Benutzer, innerhalb von 'Fakturation' einstellen können.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - zuzüglich Umlage 4' an.")>
    Public Overridable Property RadioButton_WorkflowProgramBillingCostAllocationAddition4_1Normal As String

    ''' <summary>
    ''' Eine Option, über die Sie den Infotext vom Radio-Button, 'zuzüglich Umlage 4'
    ''' für einen nicht angemeldeten Benutzer einstellen können. Die Verwendung richtet sich nach der aktuellen Programminstanz: Workflow-Program.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - zuzüglich Umlage 4' an.")>
    Public Overridable Property RadioButton_WorkflowProgramBillingCostAllocationAddition4_3ToolTipNormal As String

    ''' <summary>
    ''' Eine Option, über die Sie die Namensbeschriftung vom Radio-Button, 'zuzüglich Umlage 5'
    ''' für einen nicht angemeldeten Benutzer, innerhalb von 'Fakturation' einstellen können.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - zuzüglich Umlage 5' an.")>
    Public Overridable Property RadioButton_WorkflowProgramBillingCostAllocationAddition5_1Normal As String

    ''' <summary>
    ''' Eine Option, über die Sie den Infotext vom Radio-Button, 'zuzüglich Umlage 5'
    ''' für einen nicht angemeldeten Benutzer einstellen können. Die Verwendung richtet sich nach der aktuellen Programminstanz: Workflow-Program.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - zuzüglich Umlage 5' an.")>
    Public Overridable Property RadioButton_WorkflowProgramBillingCostAllocationAddition5_3ToolTipNormal As String

    ''' <summary>
    ''' Eine Option, über die Sie die Namensbeschriftung vom Radio-Button, 'zuzüglich Umlage 6'
    ''' für einen nicht angemeldeten Benutzer, innerhalb von 'Fakturation' einstellen können.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - zuzüglich Umlage 6' an.")>
    Public Overridable Property RadioButton_WorkflowProgramBillingCostAllocationAddition6_1Normal As String

    ''' <summary>
    ''' Eine Option, über die Sie den Infotext vom Radio-Button, 'zuzüglich Umlage 6'
    ''' für einen nicht angemeldeten Benutzer einstellen können. Die Verwendung richtet sich nach der aktuellen Programminstanz: Workflow-Program.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - zuzüglich Umlage 6' an.")>
    Public Overridable Property RadioButton_WorkflowProgramBillingCostAllocationAddition6_3ToolTipNormal As String

    ''' <summary>
    ''' Eine Option, über die Sie die Namensbeschriftung vom Radio-Button, 'zuzüglich Umlage 7'
    ''' für einen nicht angemeldeten Benutzer, innerhalb von 'Fakturation' einstellen können.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - zuzüglich Umlage 7' an.")>
    Public Overridable Property RadioButton_WorkflowProgramBillingCostAllocationAddition7_1Normal As String

    ''' <summary>
    ''' Eine Option, über die Sie den Infotext vom Radio-Button, 'zuzüglich Umlage 7'
    ''' für einen nicht angemeldeten Benutzer einstellen können. Die Verwendung richtet sich nach der aktuellen Programminstanz: Workflow-Program.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - zuzüglich Umlage 7' an.")>
    Public Overridable Property RadioButton_WorkflowProgramBillingCostAllocationAddition7_3ToolTipNormal As String

    ''' <summary>
    ''' Eine Option, über die Sie die Namensbeschriftung vom Radio-Button, 'zuzüglich Umlage 8'
    ''' für einen nicht angemeldeten Benutzer, innerhalb von 'Fakturation' einstellen können.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - zuzüglich Umlage 8' an.")>
    Public Overridable Property RadioButton_WorkflowProgramBillingCostAllocationAddition8_1Normal As String

    ''' <summary>
    ''' Eine Option, über die Sie den Infotext vom Radio-Button, 'zuzüglich Umlage 8'
    ''' für einen nicht angemeldeten Benutzer einstellen können. Die Verwendung richtet sich nach der aktuellen Programminstanz: Workflow-Program.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - zuzüglich Umlage 8' an.")>
    Public Overridable Property RadioButton_WorkflowProgramBillingCostAllocationAddition8_3ToolTipNormal As String

    ''' <summary>
    ''' Eine Option, über die Sie die Namensbeschriftung vom Radio-Button, 'zuzüglich Umlage 9'
    ''' für einen nicht angemeldeten Benutzer, innerhalb von 'Fakturation' einstellen können.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - zuzüglich Umlage 9' an.")>
    Public Overridable Property RadioButton_WorkflowProgramBillingCostAllocationAddition9_1Normal As String

    ''' <summary>
    ''' Eine Option, über die Sie den Infotext vom Radio-Button, 'zuzüglich Umlage 9'
    ''' für einen nicht angemeldeten Benutzer einstellen können. Die Verwendung richtet sich nach der aktuellen Programminstanz: Workflow-Program.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - zuzüglich Umlage 9' an.")>
    Public Overridable Property RadioButton_WorkflowProgramBillingCostAllocationAddition9_3ToolTipNormal As String

    ''' <summary>
    ''' Eine Option, über die Sie die Namensbeschriftung vom Radio-Button, 'zuzüglich Umlage 10'
    ''' für einen nicht angemeldeten Benutzer, innerhalb von 'Fakturation' einstellen können.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - zuzüglich Umlage 10' an.")>
    Public Overridable Property RadioButton_WorkflowProgramBillingCostAllocationAddition10_1Normal As String

    ''' <summary>
    ''' Eine Option, über die Sie den Infotext vom Radio-Button, 'zuzüglich Umlage 10'
    ''' für einen nicht angemeldeten Benutzer einstellen können. Die Verwendung richtet sich nach der aktuellen Programminstanz: Workflow-Program.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - zuzüglich Umlage 10' an.")>
    Public Overridable Property RadioButton_WorkflowProgramBillingCostAllocationAddition10_3ToolTipNormal As String

    ''' <summary>
    ''' Eine Option, über die Sie die Namensbeschriftung vom Radio-Button, 'abzüglich Umlage 1'
    ''' für einen nicht angemeldeten Benutzer, innerhalb von 'Fakturation' einstellen können.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - abzüglich Umlage 1' an.")>
    Public Overridable Property RadioButton_WorkflowProgramBillingCostAllocationReduction1_1Normal As String

    ''' <summary>
    ''' Eine Option, über die Sie den Infotext vom Radio-Button, 'abzüglich Umlage 1'
    ''' für einen nicht angemeldeten Benutzer einstellen können. Die Verwendung richtet sich nach der aktuellen Programminstanz: Workflow-Program.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - abzüglich Umlage 1' an.")>
    Public Overridable Property RadioButton_WorkflowProgramBillingCostAllocationReduction1_3ToolTipNormal As String

    ''' <summary>
    ''' Eine Option, über die Sie die Namensbeschriftung vom Radio-Button, 'abzüglich Umlage 2'
    ''' für einen nicht angemeldeten Benutzer, innerhalb von 'Fakturation' einstellen können.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - abzüglich Umlage 2' an.")>
    Public Overridable Property RadioButton_WorkflowProgramBillingCostAllocationReduction2_1Normal As String

    ''' <summary>
    ''' Eine Option, über die Sie den Infotext vom Radio-Button, 'abzüglich Umlage 2'
    ''' für einen nicht angemeldeten Benutzer einstellen können. Die Verwendung richtet sich nach der aktuellen Programminstanz: Workflow-Program.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - abzüglich Umlage 2' an.")>
    Public Overridable Property RadioButton_WorkflowProgramBillingCostAllocationReduction2_3ToolTipNormal As String

    ''' <summary>
    ''' Eine Option, über die Sie die Namensbeschriftung vom Radio-Button, 'abzüglich Umlage 3'
    ''' für einen nicht angemeldeten Benutzer, innerhalb von 'Fakturation' einstellen können.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - abzüglich Umlage 3' an.")>
    Public Overridable Property RadioButton_WorkflowProgramBillingCostAllocationReduction3_1Normal As String

    ''' <summary>
    ''' Eine Option, über die Sie den Infotext vom Radio-Button, 'abzüglich Umlage 3'
    ''' für einen nicht angemeldeten Benutzer einstellen können. Die Verwendung richtet sich nach der aktuellen Programminstanz: Workflow-Program.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - abzüglich Umlage 3' an.")>
    Public Overridable Property RadioButton_WorkflowProgramBillingCostAllocationReduction3_3ToolTipNormal As String

    ''' <summary>
    ''' Eine Option, über die Sie die Namensbeschriftung vom Radio-Button, 'abzüglich Umlage 4'
    ''' für einen nicht angemeldeten Benutzer, innerhalb von 'Fakturation' einstellen können.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - abzüglich Umlage 4' an.")>
    Public Overridable Property RadioButton_WorkflowProgramBillingCostAllocationReduction4_1Normal As String

    ''' <summary>
    ''' Eine Option, über die Sie den Infotext vom Radio-Button, 'abzüglich Umlage 4'
    ''' für einen nicht angemeldeten Benutzer einstellen können. Die Verwendung richtet sich nach der aktuellen Programminstanz: Workflow-Program.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - abzüglich Umlage 4' an.")>
    Public Overridable Property RadioButton_WorkflowProgramBillingCostAllocationReduction4_3ToolTipNormal As String

    ''' <summary>
    ''' Eine Option, über die Sie die Namensbeschriftung vom Radio-Button, 'abzüglich Umlage 5'
    ''' für einen nicht angemeldeten Benutzer, innerhalb von 'Fakturation' einstellen können.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - abzüglich Umlage 5' an.")>
    Public Overridable Property RadioButton_WorkflowProgramBillingCostAllocationReduction5_1Normal As String

    ''' <summary>
    ''' Eine Option, über die Sie den Infotext vom Radio-Button, 'abzüglich Umlage 5'
    ''' für einen nicht angemeldeten Benutzer einstellen können. Die Verwendung richtet sich nach der aktuellen Programminstanz: Workflow-Program.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - abzüglich Umlage 5' an.")>
    Public Overridable Property RadioButton_WorkflowProgramBillingCostAllocationReduction5_3ToolTipNormal As String

    ''' <summary>
    ''' Eine Option, über die Sie die Namensbeschriftung vom Radio-Button, 'abzüglich Umlage 6'
    ''' für einen nicht angemeldeten Benutzer, innerhalb von 'Fakturation' einstellen können.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - abzüglich Umlage 6' an.")>
    Public Overridable Property RadioButton_WorkflowProgramBillingCostAllocationReduction6_1Normal As String

    ''' <summary>
    ''' Eine Option, über die Sie den Infotext vom Radio-Button, 'abzüglich Umlage 6'
    ''' für einen nicht angemeldeten Benutzer einstellen können. Die Verwendung richtet sich nach der aktuellen Programminstanz: Workflow-Program.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - abzüglich Umlage 6' an.")>
    Public Overridable Property RadioButton_WorkflowProgramBillingCostAllocationReduction6_3ToolTipNormal As String

    ''' <summary>
    ''' Eine Option, über die Sie die Namensbeschriftung vom Radio-Button, 'abzüglich Umlage 7'
    ''' für einen nicht angemeldeten Benutzer, innerhalb von 'Fakturation' einstellen können.
    ''' </summary>
    <System.ComponentModel.Category("Workflow_Program")>
    <System.ComponentModel.Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Fakturation-Rechnungsumlagen - abzüglich Umlage 7' an.")>
    Public Overridable Property RadioButton_WorkflowProgramBillingCostAllocationReduction7_1Normal As String

End Class
