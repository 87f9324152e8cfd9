' Declares caption settings of LanguageOptions as auto-implemented, overridable properties with no
' logic of their own. They are String, TextType and Text values that start as Nothing and hold
' whatever a caller assigns. Each carries ComponentModel attributes that a PropertyGrid or
' designer reads by reflection: CategoryAttribute picks the group the property is listed under,
' DescriptionAttribute supplies the German help text, and DesignerSerializationVisibility.Content,
' where present, marks the value for content serialization by designers. The four cash user info
' field captions go under 'Workflow_Computer', and every later property goes under
' 'Workflow_Program'. The nested #Region blocks only fold code in the editor, so moving a property
' between them changes nothing at run time.
#Region "Imports"

Imports System.Xml.Serialization
Imports System.ComponentModel
Imports System.Drawing.Design
Imports System.Security
Imports System.Security.Permissions
Imports Microsoft.Win32

Imports CSDefault
Imports CSLanguage.CSDefault
Imports CSInterface
Imports CSEnumeration
Imports CSEnumeration.CSLanguage

#End Region

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Public Property's ($Grid=KanBan)"

#Region "'GroupName = Computer'"

#Region "'GroupName2 = Fakturation'"

#Region "'GroupName3 = Kasse'"

    ''' <summary>
    ''' Caption for the external login name info field of the cash user. CategoryAttribute takes a
    ''' plain string, and the grid groups properties by that exact text. A changed spelling such as
    ''' 'Workflow_computer' would therefore open a separate group instead of joining this one. The
    ''' description shown in the grid's help pane is fixed at compile time. Changing it means
    ''' editing the attribute literal, not assigning the property. Because the property is
    ''' Overridable, a derived class may replace the getter and setter, but it must keep the String
    ''' type and the name.
    ''' </summary>
    <CategoryAttribute("Workflow_Computer"),
   DescriptionAttribute("Hier geben Sie die Beschriftung des Artikelinfofeld für 'Konstanten - Computer - Fakturation - Kasse - Benutzer - ExternLoginName' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property WorkflowComputer_Billing_Cash_UserInfoField_ExternLoginName As String

    ''' <summary>
    ''' First of three numbered caption slots for the cash user's other info fields. OtherInfo1,
    ''' OtherInfo2 and OtherInfo3 differ only in their suffix and in the quoted name inside the
    ''' description text. Like every auto-implemented String here, it reads as Nothing until
    ''' something assigns it. Code that shows the caption directly should therefore expect no text
    ''' rather than an empty default. A derived class can override it to return its own caption
    ''' without touching the stored value.
    ''' </summary>
    <CategoryAttribute("Workflow_Computer"),
   DescriptionAttribute("Hier geben Sie die Beschriftung des Artikelinfofeld für 'Konstanten - Computer - Fakturation - Kasse - Benutzer - OtherInfo1' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property WorkflowComputer_Billing_Cash_UserInfoField_OtherInfo1 As String

    ''' <summary>
    ''' Second numbered slot, carrying the same three attributes as OtherInfo1. Keeping Category and
    ''' the serialization visibility identical across the three slots keeps them listed together and
    ''' persisted alike. If one slot gets a different category, the grid moves it to another group.
    ''' If one slot drops the Content visibility, designer serialization treats that slot
    ''' differently from the other two.
    ''' </summary>
    <CategoryAttribute("Workflow_Computer"),
   DescriptionAttribute("Hier geben Sie die Beschriftung des Artikelinfofeld für 'Konstanten - Computer - Fakturation - Kasse - Benutzer - OtherInfo2' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property WorkflowComputer_Billing_Cash_UserInfoField_OtherInfo2 As String

    ''' <summary>
    ''' Last of the cash user caption slots. After it, two #End Region lines close only the Kasse
    ''' and Fakturation regions. The following Workflow_Program region therefore nests inside the
    ''' Computer region in the editor outline. That nesting is editor grouping only. The grid
    ''' grouping comes solely from CategoryAttribute, which switches from 'Workflow_Computer' to
    ''' 'Workflow_Program' for every property after this one, whatever region it sits in.
    ''' </summary>
    <CategoryAttribute("Workflow_Computer"),
   DescriptionAttribute("Hier geben Sie die Beschriftung des Artikelinfofeld für 'Konstanten - Computer - Fakturation - Kasse - Benutzer - OtherInfo3' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property WorkflowComputer_Billing_Cash_UserInfoField_OtherInfo3 As String

#End Region

#End Region

#Region "'Workflow_Program'"

    ''' <summary>'Workflow_Program' = Schaltfläche</summary>
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die Beschriftung für die Schaltfläche 'Workflow - Programm' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property btn_Workflow_Program As TextType

    ''' <summary>'Workflow_Program' = Überschrift Label1</summary>
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Programm-Workflow' an.")>
    Public Overridable Property LabelHeadline_WorkflowProgram_1Normal As String

    ''' <summary>'Workflow_Program' = Überschrift ToolTip Label1</summary>
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Programm-Workflow' an.")>
    Public Overridable Property LabelHeadline_WorkflowProgram_3ToolTipNormal As String

    ''' <summary>'Workflow_Program' = Label1</summary>
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Kasse - Nummerierung der Kassenbelege per System (Global)' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Cash_NumberingGlobal As Text

    ''' <summary>'Workflow_Program' = ToolTip Label1</summary>
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Kasse - Info für Nummerierung der Kassenbelege per System (GlobalInfo)' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Cash_NumberingGlobalInfo As Text

    ''' <summary>'Workflow_Program' = Label2</summary>
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Kasse - Standard-Beleg (BON) für Kasse' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Cash_ReportSelectionDocument As Text

    ''' <summary>'Workflow_Program' = Label3</summary>
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Workflow - Programm - Kasse - Standard-Liste (Abschlag) für Kasse' ein."),
   DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    Public Overridable Property lbl_Workflow_Program_Cash_ReportSelectionReport As Text


#Region "Programm Anzeige"

    ''' <summary>'Workflow_Program' = Label1</summary>
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Anzeige Lieferant Standard Adress-Art' ein.")>
    Public Overridable Property Label_WorkflowProgramDefaultDistributorAddressCharacter_1Normal As String

    ''' <summary>'Workflow_Program' = ToolTip Label1</summary>
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Anzeige Lieferant Standard Adress-Art' ein.")>
    Public Overridable Property Label_WorkflowProgramDefaultDistributorAddressCharacter_3ToolTipNormal As String


    ''' <summary>'Workflow_Program' = Label1</summary>
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Anzeige Lieferant Standard Land' ein.")>
    Public Overridable Property Label_WorkflowProgramDefaultDistributorState_1Normal As String

    ''' <summary>'Workflow_Program' = ToolTip Label1</summary>
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Anzeige Lieferant Standard Land' ein.")>
    Public Overridable Property Label_WorkflowProgramDefaultDistributorState_3ToolTipNormal As String


    ''' <summary>'Workflow_Program' = Label1</summary>
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Anzeige Lieferant Standard Sprache' ein.")>
    Public Overridable Property Label_WorkflowProgramDefaultDistributorLanguage_1Normal As String

    ''' <summary>'Workflow_Program' = ToolTip Label1</summary>
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Anzeige Lieferant Sprache Land' ein.")>
    Public Overridable Property Label_WorkflowProgramDefaultDistributorLanguage_3ToolTipNormal As String


    ''' <summary>'Workflow_Program' = Label1</summary>
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Anzeige Vertreter Standard Adress-Art' ein.")>
    Public Overridable Property Label_WorkflowProgramDefaultAgentAddressCharacter_1Normal As String

    ''' <summary>'Workflow_Program' = ToolTip Label1</summary>
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Anzeige Vertreter Standard Adress-Art' ein.")>
    Public Overridable Property Label_WorkflowProgramDefaultAgentAddressCharacter_3ToolTipNormal As String


    ''' <summary>'Workflow_Program' = Label1</summary>
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Anzeige Vertreter Standard Land' ein.")>
    Public Overridable Property Label_WorkflowProgramDefaultAgentState_1Normal As String

    ''' <summary>'Workflow_Program' = ToolTip Label1</summary>
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Anzeige Vertreter Standard Land' ein.")>
    Public Overridable Property Label_WorkflowProgramDefaultAgentState_3ToolTipNormal As String


    ''' <summary>'Workflow_Program' = Label1</summary>
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Anzeige Vertreter Standard Sprache' ein.")>
    Public Overridable Property Label_WorkflowProgramDefaultAgentLanguage_1Normal As String

    ''' <summary>'Workflow_Program' = ToolTip Label1</summary>
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Anzeige Vertreter Sprache Land' ein.")>
    Public Overridable Property Label_WorkflowProgramDefaultAgentLanguage_3ToolTipNormal As String


    ''' <summary>'Workflow_Program' = Label1</summary>
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Anzeige Verband Standard Adress-Art' ein.")>
    Public Overridable Property Label_WorkflowProgramDefaultAssociationAddressCharacter_1Normal As String

    ''' <summary>'Workflow_Program' = ToolTip Label1</summary>
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Anzeige Verband Standard Adress-Art' ein.")>
    Public Overridable Property Label_WorkflowProgramDefaultAssociationAddressCharacter_3ToolTipNormal As String


    ''' <summary>'Workflow_Program' = Label1</summary>
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Anzeige Verband Standard Land' ein.")>
    Public Overridable Property Label_WorkflowProgramDefaultAssociationState_1Normal As String

    ''' <summary>'Workflow_Program' = ToolTip Label1</summary>
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Anzeige Verband Standard Land' ein.")>
    Public Overridable Property Label_WorkflowProgramDefaultAssociationState_3ToolTipNormal As String


    ''' <summary>'Workflow_Program' = Label1</summary>
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Anzeige Verband Standard Sprache' ein.")>
    Public Overridable Property Label_WorkflowProgramDefaultAssociationLanguage_1Normal As String

    ''' <summary>'Workflow_Program' = ToolTip Label1</summary>
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Anzeige Verband Sprache Land' ein.")>
    Public Overridable Property Label_WorkflowProgramDefaultAssociationLanguage_3ToolTipNormal As String


    ''' <summary>'Workflow_Program' = Label1</summary>
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Anzeige Mitarbeiter Standard Adress-Art' ein.")>
    Public Overridable Property Label_WorkflowProgramDefaultUserAddressCharacter_1Normal As String

    ''' <summary>'Workflow_Program' = ToolTip Label1</summary>
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Anzeige Mitarbeiter Standard Adress-Art' ein.")>
    Public Overridable Property Label_WorkflowProgramDefaultUserAddressCharacter_3ToolTipNormal As String


    ''' <summary>'Workflow_Program' = Label1</summary>
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Anzeige Mitarbeiter Standard Land' ein.")>
    Public Overridable Property Label_WorkflowProgramDefaultUserState_1Normal As String

    ''' <summary>'Workflow_Program' = ToolTip Label1</summary>
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Anzeige Mitarbeiter Standard Land' ein.")>
    Public Overridable Property Label_WorkflowProgramDefaultUserState_3ToolTipNormal As String


    ''' <summary>'Workflow_Program' = Label1</summary>
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Anzeige Mitarbeiter Standard Sprache' ein.")>
    Public Overridable Property Label_WorkflowProgramDefaultUserLanguage_1Normal As String

    ''' <summary>'Workflow_Program' = ToolTip Label1</summary>
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Anzeige Mitarbeiter Sprache Land' ein.")>
    Public Overridable Property Label_WorkflowProgramDefaultUserLanguage_3ToolTipNormal As String


    ''' <summary>'Workflow_Program' = Label</summary>
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Anzeige Währung (Nachkommastellen)' ein.")>
    Public Overridable Property Label_WorkflowProgramNumDigitsAfterDecimalForCurrency_1Normal As String

    ''' <summary>'Workflow_Program' = ToolTip Label</summary>
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Anzeige Währung (Nachkommastellen)' ein.")>
    Public Overridable Property Label_WorkflowProgramNumDigitsAfterDecimalForCurrency_3ToolTipNormal As String


    ''' <summary>'Workflow_Program' = Label</summary>
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Anzeige Gewicht (Nachkommastellen)' ein.")>
    Public Overridable Property Label_WorkflowProgramNumDigitsAfterDecimalForWeight_1Normal As String

    ''' <summary>'Workflow_Program' = ToolTip Label</summary>
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Anzeige Gewicht (Nachkommastellen)' ein.")>
    Public Overridable Property Label_WorkflowProgramNumDigitsAfterDecimalForWeight_3ToolTipNormal As String


    ''' <summary>'Workflow_Program' = Label</summary>
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Anzeige Volumen (Nachkommastellen)' ein.")>
    Public Overridable Property Label_WorkflowProgramNumDigitsAfterDecimalForVolume_1Normal As String

    ''' <summary>'Workflow_Program' = ToolTip Label</summary>
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Anzeige Volumen (Nachkommastellen)' ein.")>
    Public Overridable Property Label_WorkflowProgramNumDigitsAfterDecimalForVolume_3ToolTipNormal As String


    ''' <summary>'Workflow_Program' = Label</summary>
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Anzeige Abmaße (Nachkommastellen)' ein.")>
    Public Overridable Property Label_WorkflowProgramNumDigitsAfterDecimalForDimensions_1Normal As String

    ''' <summary>'Workflow_Program' = ToolTip Label</summary>
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Anzeige Abmaße (Nachkommastellen)' ein.")>
    Public Overridable Property Label_WorkflowProgramNumDigitsAfterDecimalForDimensions_3ToolTipNormal As String


    ''' <summary>'Workflow_Program' = Label</summary>
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Anzeige Provision (Nachkommastellen)' ein.")>
    Public Overridable Property Label_WorkflowProgramNumDigitsAfterDecimalForProvisions_1Normal As String

    ''' <summary>'Workflow_Program' = ToolTip Label</summary>
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Anzeige Provision (Nachkommastellen)' ein.")>
    Public Overridable Property Label_WorkflowProgramNumDigitsAfterDecimalForProvisions_3ToolTipNormal As String


    ''' <summary>'Workflow_Program' = Label</summary>
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Anzeige Rabatt (Nachkommastellen)' ein.")>
    Public Overridable Property Label_WorkflowProgramNumDigitsAfterDecimalForAllowance_1Normal As String

    ''' <summary>'Workflow_Program' = ToolTip Label</summary>
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Anzeige Rabatt (Nachkommastellen)' ein.")>
    Public Overridable Property Label_WorkflowProgramNumDigitsAfterDecimalForAllowance_3ToolTipNormal As String


    ''' <summary>'Workflow_Program' = Label</summary>
    <CategoryAttribute("Workflow_Program"),
   DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Anzeige Zuschlag (Nachkommastellen)' ein.")>
    Public Overridable Property Label_WorkflowProgramNumDigitsAfterDecimalForAddition_1Normal As String

#End Region

#End Region

#End Region

#End Region

End Class
