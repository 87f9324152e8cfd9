Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "Kalkulationsprogamm"


#Region "WorkflowProgramBillingCostAllocation"
    ''' <summary>Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 5 Berechnung nach MwSt' an.</summary>
    <ComponentModel.Category("WorkflowProgramBillingCostAllocation")>
    <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 5 Berechnung nach MwSt' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationSalesTax5_3ToolTipNormal As String
        Get
            ' None of the properties shown here carries an Implements clause, so none of them is a
            ' member of iLanguage_KanBan. Code that holds the object only through that interface
            ' cannot read or set these captions. It needs the LanguageOptions type itself, or a
            ' type derived from it.
            Return _CheckBox_WorkflowProgramBillingCostAllocationSalesTax5_3ToolTipNormal
        End Get
        Set(ByVal value As String)
            ' The setter does no checking. Nothing, an empty string, or text with stray spaces is
            ' stored as given, and the getter hands it back unchanged. Whatever shows the tooltip
            ' on screen has to cope with those values.
            _CheckBox_WorkflowProgramBillingCostAllocationSalesTax5_3ToolTipNormal = value
        End Set
    End Property
    ''' <summary>Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 6 Berechnung nach MwSt' an.</summary>
    <ComponentModel.Category("WorkflowProgramBillingCostAllocation")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 6 Berechnung nach MwSt' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationSalesTax6_1Normal As String
        Get
            ' Each surcharge from 6 to 10 has a caption ending in _1Normal and a tooltip ending in
            ' _3ToolTipNormal, always caption first. Keeping that order makes a caption without
            ' its tooltip, or the reverse, easy to spot.
            Return _CheckBox_WorkflowProgramBillingCostAllocationSalesTax6_1Normal
        End Get
        Set(ByVal value As String)
            ' String is immutable in .NET. Once stored, this caption cannot be altered through
            ' some other reference. It changes only when a new value is assigned through this
            ' setter.
            _CheckBox_WorkflowProgramBillingCostAllocationSalesTax6_1Normal = value
        End Set
    End Property
    ''' <summary>Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 6 Berechnung nach MwSt' an.</summary>
    <ComponentModel.Category("WorkflowProgramBillingCostAllocation")>
    <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 6 Berechnung nach MwSt' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationSalesTax6_3ToolTipNormal As String
        Get
            ' A property grid shows the Description attribute text in its help pane, not the XML
            ' summary above it. Both carry the same German wording here, so a change to one has to
            ' be repeated in the other by hand.
            Return _CheckBox_WorkflowProgramBillingCostAllocationSalesTax6_3ToolTipNormal
        End Get
        Set(ByVal value As String)
            ' A string reference is assigned as one step. A reader on another thread sees either
            ' the old caption or the new one, never a mix of both. No lock orders this write
            ' against other reads or writes, though.
            _CheckBox_WorkflowProgramBillingCostAllocationSalesTax6_3ToolTipNormal = value
        End Set
    End Property
    ''' <summary>Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 7 Berechnung nach MwSt' an.</summary>
    <ComponentModel.Category("WorkflowProgramBillingCostAllocation")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 7 Berechnung nach MwSt' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationSalesTax7_1Normal As String
        Get
            Return _CheckBox_WorkflowProgramBillingCostAllocationSalesTax7_1Normal
        End Get
        Set(ByVal value As String)
            _CheckBox_WorkflowProgramBillingCostAllocationSalesTax7_1Normal = value
        End Set
    End Property
    ''' <summary>Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 7 Berechnung nach MwSt' an.</summary>
    <ComponentModel.Category("WorkflowProgramBillingCostAllocation")>
    <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 7 Berechnung nach MwSt' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationSalesTax7_3ToolTipNormal As String
        Get
            Return _CheckBox_WorkflowProgramBillingCostAllocationSalesTax7_3ToolTipNormal
        End Get
        Set(ByVal value As String)
            _CheckBox_WorkflowProgramBillingCostAllocationSalesTax7_3ToolTipNormal = value
        End Set
    End Property
    ''' <summary>Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 8 Berechnung nach MwSt' an.</summary>
    <ComponentModel.Category("WorkflowProgramBillingCostAllocation")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 8 Berechnung nach MwSt' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationSalesTax8_1Normal As String
        Get
            Return _CheckBox_WorkflowProgramBillingCostAllocationSalesTax8_1Normal
        End Get
        Set(ByVal value As String)
            _CheckBox_WorkflowProgramBillingCostAllocationSalesTax8_1Normal = value
        End Set
    End Property
    ''' <summary>Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 8 Berechnung nach MwSt' an.</summary>
    <ComponentModel.Category("WorkflowProgramBillingCostAllocation")>
    <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 8 Berechnung nach MwSt' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationSalesTax8_3ToolTipNormal As String
        Get
            Return _CheckBox_WorkflowProgramBillingCostAllocationSalesTax8_3ToolTipNormal
        End Get
        Set(ByVal value As String)
            _CheckBox_WorkflowProgramBillingCostAllocationSalesTax8_3ToolTipNormal = value
        End Set
    End Property
    ''' <summary>Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 9 Berechnung nach MwSt' an.</summary>
    <ComponentModel.Category("WorkflowProgramBillingCostAllocation")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 9 Berechnung nach MwSt' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationSalesTax9_1Normal As String
        Get
            Return _CheckBox_WorkflowProgramBillingCostAllocationSalesTax9_1Normal
        End Get
        Set(ByVal value As String)
            _CheckBox_WorkflowProgramBillingCostAllocationSalesTax9_1Normal = value
        End Set
    End Property
    ''' <summary>Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 9 Berechnung nach MwSt' an.</summary>
    <ComponentModel.Category("WorkflowProgramBillingCostAllocation")>
    <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 9 Berechnung nach MwSt' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationSalesTax9_3ToolTipNormal As String
        Get
            Return _CheckBox_WorkflowProgramBillingCostAllocationSalesTax9_3ToolTipNormal
        End Get
        Set(ByVal value As String)
            _CheckBox_WorkflowProgramBillingCostAllocationSalesTax9_3ToolTipNormal = value
        End Set
    End Property
    ''' <summary>Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 10 Berechnung nach MwSt' an.</summary>
    <ComponentModel.Category("WorkflowProgramBillingCostAllocation")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 10 Berechnung nach MwSt' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationSalesTax10_1Normal As String
        Get
            Return _CheckBox_WorkflowProgramBillingCostAllocationSalesTax10_1Normal
        End Get
        Set(ByVal value As String)
            _CheckBox_WorkflowProgramBillingCostAllocationSalesTax10_1Normal = value
        End Set
    End Property
    ''' <summary>Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 10 Berechnung nach MwSt' an.</summary>
    <ComponentModel.Category("WorkflowProgramBillingCostAllocation")>
    <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 10 Berechnung nach MwSt' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationSalesTax10_3ToolTipNormal As String
        Get
            Return _CheckBox_WorkflowProgramBillingCostAllocationSalesTax10_3ToolTipNormal
        End Get
        Set(ByVal value As String)
            ' Surcharge 10 is the last numbered surcharge with a caption and tooltip pair here. A
            ' higher number would need both properties added together, in the same category.
            _CheckBox_WorkflowProgramBillingCostAllocationSalesTax10_3ToolTipNormal = value
        End Set
    End Property
#End Region

#Region "WorkflowProgramPhoneServerBillingCostAllocation"
    ''' <summary>Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Workflow-ProgramPhoneServerm Calltransfer explicit' an.</summary>
    <ComponentModel.Category("WorkflowProgramPhoneServerBillingCostAllocation")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Workflow-ProgramPhoneServerm Calltransfer explicit' an.")>
    Public Overridable Property CheckBox_WorkflowProgramPhoneServerCallTransferCharacterExplicit_1Normal As String
        Get
            ' The property is Overridable, so a derived class may replace its getter or setter.
            ' Code inside this class that reads the backing field directly would then get a
            ' different result from code that goes through the property.
            Return _CheckBox_WorkflowProgramPhoneServerCallTransferCharacterExplicit_1Normal
        End Get
        Set(ByVal value As String)
            _CheckBox_WorkflowProgramPhoneServerCallTransferCharacterExplicit_1Normal = value
        End Set
    End Property
    ''' <summary>Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Workflow-ProgramPhoneServerm Calltransfer explicit' an.</summary>
    <ComponentModel.Category("WorkflowProgramPhoneServerBillingCostAllocation")>
    <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Workflow-ProgramPhoneServerm Calltransfer explicit' an.")>
    Public Overridable Property CheckBox_WorkflowProgramPhoneServerCallTransferCharacterExplicit_3ToolTipNormal As String
        Get
            ' Explicit and implicit call transfer each have their own caption and tooltip pair.
            ' Nothing here keeps the four texts consistent with one another, so a change to one
            ' may need to be matched in the others by hand.
            Return _CheckBox_WorkflowProgramPhoneServerCallTransferCharacterExplicit_3ToolTipNormal
        End Get
        Set(ByVal value As String)
            _CheckBox_WorkflowProgramPhoneServerCallTransferCharacterExplicit_3ToolTipNormal = value
        End Set
    End Property
    ''' <summary>Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Workflow-ProgramPhoneServerm Calltransfer implicit' an.</summary>
    <ComponentModel.Category("WorkflowProgramPhoneServerBillingCostAllocation")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Workflow-ProgramPhoneServerm Calltransfer implicit' an.")>
    Public Overridable Property CheckBox_WorkflowProgramPhoneServerCallTransferCharacterImplicit_1Normal As String
        Get
            Return _CheckBox_WorkflowProgramPhoneServerCallTransferCharacterImplicit_1Normal
        End Get
        Set(ByVal value As String)
            _CheckBox_WorkflowProgramPhoneServerCallTransferCharacterImplicit_1Normal = value
        End Set
    End Property
    ''' <summary>Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Workflow-ProgramPhoneServerm Calltransfer implicit' an.</summary>
    <ComponentModel.Category("WorkflowProgramPhoneServerBillingCostAllocation")>
    <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Workflow-ProgramPhoneServerm Calltransfer implicit' an.")>
    Public Overridable Property CheckBox_WorkflowProgramPhoneServerCallTransferCharacterImplicit_3ToolTipNormal As String
        Get
            Return _CheckBox_WorkflowProgramPhoneServerCallTransferCharacterImplicit_3ToolTipNormal
        End Get
        Set(ByVal value As String)
            _CheckBox_WorkflowProgramPhoneServerCallTransferCharacterImplicit_3ToolTipNormal = value
        End Set
    End Property

    ''' <summary>Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Programm-Workflow Fakturation - Kontaktwertung Anfrage' an.</summary>
    <ComponentModel.Category("WorkflowProgramPhoneServerBillingCostAllocation")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Programm-Workflow Fakturation - Kontaktwertung Anfrage' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingContactEvaluationRequest_1Normal As String
        Get
            ' The Category attribute on this entry and on the other billing contact-scoring
            ' entries below is the phone-server group string. A property grid therefore lists
            ' billing contact scoring under that heading, together with the call-transfer entries.
            ' Editing that one string on these properties moves them into another group. The
            ' surcharge entries above keep their own category either way.
            Return _CheckBox_WorkflowProgramBillingContactEvaluationRequest_1Normal
        End Get
        Set(ByVal value As String)
            _CheckBox_WorkflowProgramBillingContactEvaluationRequest_1Normal = value
        End Set
    End Property
    ''' <summary>Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Programm-Workflow Fakturation - Kontaktwertung Anfrage' an.</summary>
    <ComponentModel.Category("WorkflowProgramPhoneServerBillingCostAllocation")>
    <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Programm-Workflow Fakturation - Kontaktwertung Anfrage' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingContactEvaluationRequest_3ToolTipNormal As String
        Get
            Return _CheckBox_WorkflowProgramBillingContactEvaluationRequest_3ToolTipNormal
        End Get
        Set(ByVal value As String)
            _CheckBox_WorkflowProgramBillingContactEvaluationRequest_3ToolTipNormal = value
        End Set
    End Property
    ''' <summary>Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Programm-Workflow Fakturation - Kontaktwertung Angebot' an.</summary>
    <ComponentModel.Category("WorkflowProgramPhoneServerBillingCostAllocation")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Programm-Workflow Fakturation - Kontaktwertung Angebot' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingContactEvaluationOffering_1Normal As String
        Get
            Return _CheckBox_WorkflowProgramBillingContactEvaluationOffering_1Normal
        End Get
        Set(ByVal value As String)
            _CheckBox_WorkflowProgramBillingContactEvaluationOffering_1Normal = value
        End Set
    End Property
    ''' <summary>Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Programm-Workflow Fakturation - Kontaktwertung Angebot' an.</summary>
    <ComponentModel.Category("WorkflowProgramPhoneServerBillingCostAllocation")>
    <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Programm-Workflow Fakturation - Kontaktwertung Angebot' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingContactEvaluationOffering_3ToolTipNormal As String
        Get
            ' The caption and tooltip for a document type are stored in separate places and set
            ' separately. Translating the caption never fills the tooltip, and an empty tooltip
            ' stays empty.
            Return _CheckBox_WorkflowProgramBillingContactEvaluationOffering_3ToolTipNormal
        End Get
        Set(ByVal value As String)
            _CheckBox_WorkflowProgramBillingContactEvaluationOffering_3ToolTipNormal = value
        End Set
    End Property
    ''' <summary>Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Programm-Workflow Fakturation - Kontaktwertung Auftrag' an.</summary>
    <ComponentModel.Category("WorkflowProgramPhoneServerBillingCostAllocation")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Programm-Workflow Fakturation - Kontaktwertung Auftrag' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingContactEvaluationOrder_1Normal As String
        Get
            Return _CheckBox_WorkflowProgramBillingContactEvaluationOrder_1Normal
        End Get
        Set(ByVal value As String)
            _CheckBox_WorkflowProgramBillingContactEvaluationOrder_1Normal = value
        End Set
    End Property
    ''' <summary>Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Programm-Workflow Fakturation - Kontaktwertung Auftrag' an.</summary>
    <ComponentModel.Category("WorkflowProgramPhoneServerBillingCostAllocation")>
    <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Programm-Workflow Fakturation - Kontaktwertung Auftrag' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingContactEvaluationOrder_3ToolTipNormal As String
        Get
            Return _CheckBox_WorkflowProgramBillingContactEvaluationOrder_3ToolTipNormal
        End Get
        Set(ByVal value As String)
            _CheckBox_WorkflowProgramBillingContactEvaluationOrder_3ToolTipNormal = value
        End Set
    End Property
    ''' <summary>Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Programm-Workflow Fakturation - Kontaktwertung Lieferschein' an.</summary>
    <ComponentModel.Category("WorkflowProgramPhoneServerBillingCostAllocation")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Programm-Workflow Fakturation - Kontaktwertung Lieferschein' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingContactEvaluationDelivery_1Normal As String
        Get
            Return _CheckBox_WorkflowProgramBillingContactEvaluationDelivery_1Normal
        End Get
        Set(ByVal value As String)
            _CheckBox_WorkflowProgramBillingContactEvaluationDelivery_1Normal = value
        End Set
    End Property
    ''' <summary>Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Programm-Workflow Fakturation - Kontaktwertung Lieferschein' an.</summary>
    <ComponentModel.Category("WorkflowProgramPhoneServerBillingCostAllocation")>
    <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Programm-Workflow Fakturation - Kontaktwertung Lieferschein' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingContactEvaluationDelivery_3ToolTipNormal As String
        Get
            Return _CheckBox_WorkflowProgramBillingContactEvaluationDelivery_3ToolTipNormal
        End Get
        Set(ByVal value As String)
            _CheckBox_WorkflowProgramBillingContactEvaluationDelivery_3ToolTipNormal = value
        End Set
    End Property
    ''' <summary>Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Programm-Workflow Fakturation - Kontaktwertung Rechnung' an.</summary>
    <ComponentModel.Category("WorkflowProgramPhoneServerBillingCostAllocation")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Programm-Workflow Fakturation - Kontaktwertung Rechnung' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingContactEvaluationBill_1Normal As String
        Get
            Return _CheckBox_WorkflowProgramBillingContactEvaluationBill_1Normal
        End Get
        Set(ByVal value As String)
            _CheckBox_WorkflowProgramBillingContactEvaluationBill_1Normal = value
        End Set
    End Property
    ''' <summary>Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Programm-Workflow Fakturation - Kontaktwertung Rechnung' an.</summary>
    <ComponentModel.Category("WorkflowProgramPhoneServerBillingCostAllocation")>
    <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Programm-Workflow Fakturation - Kontaktwertung Rechnung' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingContactEvaluationBill_3ToolTipNormal As String
        Get
            Return _CheckBox_WorkflowProgramBillingContactEvaluationBill_3ToolTipNormal
        End Get
        Set(ByVal value As String)
            _CheckBox_WorkflowProgramBillingContactEvaluationBill_3ToolTipNormal = value
        End Set
    End Property
    ''' <summary>Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Programm-Workflow Fakturation - Kontaktwertung Gutschrift' an.</summary>
    <ComponentModel.Category("WorkflowProgramPhoneServerBillingCostAllocation")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Programm-Workflow Fakturation - Kontaktwertung Gutschrift' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingContactEvaluationCredit_1Normal As String
        Get
            Return _CheckBox_WorkflowProgramBillingContactEvaluationCredit_1Normal
        End Get
        Set(ByVal value As String)
            _CheckBox_WorkflowProgramBillingContactEvaluationCredit_1Normal = value
        End Set
    End Property
    ''' <summary>Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Programm-Workflow Fakturation - Kontaktwertung Gutschrift' an.</summary>
    <ComponentModel.Category("WorkflowProgramPhoneServerBillingCostAllocation")>
    <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Programm-Workflow Fakturation - Kontaktwertung Gutschrift' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingContactEvaluationCredit_3ToolTipNormal As String
        Get
            Return _CheckBox_WorkflowProgramBillingContactEvaluationCredit_3ToolTipNormal
        End Get
        Set(ByVal value As String)
            _CheckBox_WorkflowProgramBillingContactEvaluationCredit_3ToolTipNormal = value
        End Set
    End Property
    ''' <summary>Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Programm-Workflow Fakturation - Kontaktwertung Kassenbeleg' an.</summary>
    <ComponentModel.Category("WorkflowProgramPhoneServerBillingCostAllocation")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Programm-Workflow Fakturation - Kontaktwertung Kassenbeleg' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingContactEvaluationCash_1Normal As String
        Get
            Return _CheckBox_WorkflowProgramBillingContactEvaluationCash_1Normal
        End Get
        Set(ByVal value As String)
            _CheckBox_WorkflowProgramBillingContactEvaluationCash_1Normal = value
        End Set
    End Property
    ''' <summary>Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Programm-Workflow Fakturation - Kontaktwertung Kassenbeleg' an.</summary>
    <ComponentModel.Category("WorkflowProgramPhoneServerBillingCostAllocation")>
    <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Programm-Workflow Fakturation - Kontaktwertung Kassenbeleg' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingContactEvaluationCash_3ToolTipNormal As String
        Get
            ' This tooltip closes the billing contact-scoring set. A new document type added here
            ' needs both a _1Normal caption and a _3ToolTipNormal tooltip. Both should carry the
            ' same category and the same summary and description wording pattern.
            Return _CheckBox_WorkflowProgramBillingContactEvaluationCash_3ToolTipNormal
        End Get
        Set(ByVal value As String)
            _CheckBox_WorkflowProgramBillingContactEvaluationCash_3ToolTipNormal = value
        End Set
    End Property
#End Region

#Region "WorkflowProgramPhoneServerCommercialAgencyCostAllocation"
    ''' <summary>Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Programm-Workflow Handelsvertretung - Kontaktwertung Anfrage' an.</summary>
    <ComponentModel.Category("WorkflowProgramPhoneServerCommercialAgencyCostAllocation")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Programm-Workflow Handelsvertretung - Kontaktwertung Anfrage' an.")>
    Public Overridable Property CheckBox_WorkflowProgramCommercialAgencyContactEvaluationRequest_1Normal As String
        Get
            ' The commercial-agency contact-scoring entries use their own category string,
            ' separate from the billing ones. Their property names differ from the billing names
            ' only by CommercialAgency versus Billing. When a document type is added, check which
            ' of the two families and categories it belongs to, so it does not land in the wrong
            ' group.
            Return _CheckBox_WorkflowProgramCommercialAgencyContactEvaluationRequest_1Normal
        End Get
        Set(ByVal value As String)
            _CheckBox_WorkflowProgramCommercialAgencyContactEvaluationRequest_1Normal = value
        End Set
    End Property
    ''' <summary>Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Programm-Workflow Handelsvertretung - Kontaktwertung Anfrage' an.</summary>
    <ComponentModel.Category("WorkflowProgramPhoneServerCommercialAgencyCostAllocation")>
    <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Programm-Workflow Handelsvertretung - Kontaktwertung Anfrage' an.")>
    Public Overridable Property CheckBox_WorkflowProgramCommercialAgencyContactEvaluationRequest_3ToolTipNormal As String
        Get
            Return _CheckBox_WorkflowProgramCommercialAgencyContactEvaluationRequest_3ToolTipNormal
        End Get
        Set(ByVal value As String)
            _CheckBox_WorkflowProgramCommercialAgencyContactEvaluationRequest_3ToolTipNormal = value
        End Set
    End Property
    ''' <summary>Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Programm-Workflow Handelsvertretung - Kontaktwertung Angebot' an.</summary>
    <ComponentModel.Category("WorkflowProgramPhoneServerCommercialAgencyCostAllocation")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Programm-Workflow Handelsvertretung - Kontaktwertung Angebot' an.")>
    Public Overridable Property CheckBox_WorkflowProgramCommercialAgencyContactEvaluationOffering_1Normal As String
        Get
            Return _CheckBox_WorkflowProgramCommercialAgencyContactEvaluationOffering_1Normal
        End Get
        Set(ByVal value As String)
            _CheckBox_WorkflowProgramCommercialAgencyContactEvaluationOffering_1Normal = value
        End Set
    End Property
    ''' <summary>Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Programm-Workflow Handelsvertretung - Kontaktwertung Angebot' an.</summary>
    <ComponentModel.Category("WorkflowProgramPhoneServerCommercialAgencyCostAllocation")>
    <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Programm-Workflow Handelsvertretung - Kontaktwertung Angebot' an.")>
    Public Overridable Property CheckBox_WorkflowProgramCommercialAgencyContactEvaluationOffering_3ToolTipNormal As String
        Get
            Return _CheckBox_WorkflowProgramCommercialAgencyContactEvaluationOffering_3ToolTipNormal
        End Get
        Set(ByVal value As String)
            _CheckBox_WorkflowProgramCommercialAgencyContactEvaluationOffering_3ToolTipNormal = value
        End Set
    End Property
    ''' <summary>Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Programm-Workflow Handelsvertretung - Kontaktwertung Auftrag' an.</summary>
    <ComponentModel.Category("WorkflowProgramPhoneServerCommercialAgencyCostAllocation")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Programm-Workflow Handelsvertretung - Kontaktwertung Auftrag' an.")>
    Public Overridable Property CheckBox_WorkflowProgramCommercialAgencyContactEvaluationOrder_1Normal As String
        Get
            Return _CheckBox_WorkflowProgramCommercialAgencyContactEvaluationOrder_1Normal
        End Get
        Set(ByVal value As String)
            _CheckBox_WorkflowProgramCommercialAgencyContactEvaluationOrder_1Normal = value
        End Set
    End Property
    ''' <summary>Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Programm-Workflow Handelsvertretung - Kontaktwertung Auftrag' an.</summary>
    <ComponentModel.Category("WorkflowProgramPhoneServerCommercialAgencyCostAllocation")>
    <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Programm-Workflow Handelsvertretung - Kontaktwertung Auftrag' an.")>
    Public Overridable Property CheckBox_WorkflowProgramCommercialAgencyContactEvaluationOrder_3ToolTipNormal As String
        Get
            Return _CheckBox_WorkflowProgramCommercialAgencyContactEvaluationOrder_3ToolTipNormal
        End Get
        Set(ByVal value As String)
            _CheckBox_WorkflowProgramCommercialAgencyContactEvaluationOrder_3ToolTipNormal = value
        End Set
    End Property
    ''' <summary>Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Programm-Workflow Handelsvertretung - Kontaktwertung Lieferschein' an.</summary>
    <ComponentModel.Category("WorkflowProgramPhoneServerCommercialAgencyCostAllocation")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Programm-Workflow Handelsvertretung - Kontaktwertung Lieferschein' an.")>
    Public Overridable Property CheckBox_WorkflowProgramCommercialAgencyContactEvaluationDelivery_1Normal As String
        Get
            Return _CheckBox_WorkflowProgramCommercialAgencyContactEvaluationDelivery_1Normal
        End Get
        Set(ByVal value As String)
            _CheckBox_WorkflowProgramCommercialAgencyContactEvaluationDelivery_1Normal = value
        End Set
    End Property
    ''' <summary>Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Programm-Workflow Handelsvertretung - Kontaktwertung Lieferschein' an.</summary>
    <ComponentModel.Category("WorkflowProgramPhoneServerCommercialAgencyCostAllocation")>
    <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Programm-Workflow Handelsvertretung - Kontaktwertung Lieferschein' an.")>
    Public Overridable Property CheckBox_WorkflowProgramCommercialAgencyContactEvaluationDelivery_3ToolTipNormal As String
        Get
            Return _CheckBox_WorkflowProgramCommercialAgencyContactEvaluationDelivery_3ToolTipNormal
        End Get
        Set(ByVal value As String)
            _CheckBox_WorkflowProgramCommercialAgencyContactEvaluationDelivery_3ToolTipNormal = value
        End Set
    End Property
    ''' <summary>Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Programm-Workflow Handelsvertretung - Kontaktwertung Rechnung' an.</summary>
    <ComponentModel.Category("WorkflowProgramPhoneServerCommercialAgencyCostAllocation")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Programm-Workflow Handelsvertretung - Kontaktwertung Rechnung' an.")>
    Public Overridable Property CheckBox_WorkflowProgramCommercialAgencyContactEvaluationBill_1Normal As String
        Get
            Return _CheckBox_WorkflowProgramCommercialAgencyContactEvaluationBill_1Normal
        End Get
        Set(ByVal value As String)
            _CheckBox_WorkflowProgramCommercialAgencyContactEvaluationBill_1Normal = value
        End Set
    End Property
    ''' <summary>Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Programm-Workflow Handelsvertretung - Kontaktwertung Rechnung' an.</summary>
    <ComponentModel.Category("WorkflowProgramPhoneServerCommercialAgencyCostAllocation")>
    <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Programm-Workflow Handelsvertretung - Kontaktwertung Rechnung' an.")>
    Public Overridable Property CheckBox_WorkflowProgramCommercialAgencyContactEvaluationBill_3ToolTipNormal As String
        Get
            Return _CheckBox_WorkflowProgramCommercialAgencyContactEvaluationBill_3ToolTipNormal
        End Get
        Set(ByVal value As String)
            _CheckBox_WorkflowProgramCommercialAgencyContactEvaluationBill_3ToolTipNormal = value
        End Set
    End Property
    ''' <summary>Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Programm-Workflow Handelsvertretung - Kontaktwertung Gutschrift' an.</summary>
    <ComponentModel.Category("WorkflowProgramPhoneServerCommercialAgencyCostAllocation")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Programm-Workflow Handelsvertretung - Kontaktwertung Gutschrift' an.")>
    Public Overridable Property CheckBox_WorkflowProgramCommercialAgencyContactEvaluationCredit_1Normal As String
        Get
            Return _CheckBox_WorkflowProgramCommercialAgencyContactEvaluationCredit_1Normal
        End Get
        Set(ByVal value As String)
            _CheckBox_WorkflowProgramCommercialAgencyContactEvaluationCredit_1Normal = value
        End Set
    End Property
    ''' <summary>Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Programm-Workflow Handelsvertretung - Kontaktwertung Gutschrift' an.</summary>
    <ComponentModel.Category("WorkflowProgramPhoneServerCommercialAgencyCostAllocation")>
    <ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Programm-Workflow Handelsvertretung - Kontaktwertung Gutschrift' an.")>
    Public Overridable Property CheckBox_WorkflowProgramCommercialAgencyContactEvaluationCredit_3ToolTipNormal As String
        Get
            ' This tooltip closes the commercial-agency contact-scoring set. Entries added to it
            ' need the agency category string, not the billing one, or a property grid will show
            ' them in the wrong group.
            Return _CheckBox_WorkflowProgramCommercialAgencyContactEvaluationCredit_3ToolTipNormal
        End Get
        Set(ByVal value As String)
            _CheckBox_WorkflowProgramCommercialAgencyContactEvaluationCredit_3ToolTipNormal = value
        End Set
    End Property
#End Region
#End Region

#Region "Workflow_Program"
    ''' <summary>Hier geben Sie die Beschriftung für das TabPage 'Programm-Workflow Voreinstellung-Allgemein' an.</summary>
    <ComponentModel.Category("Workflow_Program")>
    <ComponentModel.Description("Hier geben Sie die Beschriftung für das TabPage 'Programm-Workflow Voreinstellung-Allgemein' an.")>
    Public Overridable Property TabPage_WorkflowProgramDefaultGeneral_1Normal As String
        Get
            ' No DisplayName attribute is applied, so a property grid labels this entry with the
            ' property name itself. Renaming the property changes what a translator sees in the
            ' grid. It also changes what every caller must write.
            Return _TabPage_WorkflowProgramDefaultGeneral_1Normal
        End Get
        Set(ByVal value As String)
            ' Unlike the check-box entries, this is the caption of a tab page. It has no tooltip
            ' partner under the _3ToolTipNormal pattern.
            _TabPage_WorkflowProgramDefaultGeneral_1Normal = value
        End Set
    End Property
#End Region

End Class
