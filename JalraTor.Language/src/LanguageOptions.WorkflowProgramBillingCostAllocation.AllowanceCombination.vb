Partial Public Class LanguageOptions : Implements Global.JalraTor.Language.iLanguage_KanBan


#Region "WorkflowProgramBillingCostAllocation(WAVComponent) -> Icon: 'WorkflowProgramBillingCostAllocation.ico'"

    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 6 in Kombination mit Lieferbedingung' an.
    ''' </summary>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 6 in Kombination mit Lieferbedingung' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationDeliveryCondition6_1Normal As String
        Get
            ' The getter returns whatever was last stored, exactly as stored. No default text,
            ' trimming or fallback is applied here, so an empty string reaches the caption as
            ' empty.
            Return Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationDeliveryCondition6_1Normal
        End Get
        Set(value As String)
            ' The setter stores the value as given, including Nothing or an empty string. It does
            ' no validation and raises no event, so anything already showing the old text must be
            ' refreshed by its own means.
            Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationDeliveryCondition6_1Normal = value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 6 in Kombination mit Lieferbedingung' an.
    ''' </summary>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"),
        System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 6 in Kombination mit Lieferbedingung' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationDeliveryCondition6_3ToolTipNormal As String
        Get
            ' The number before the underscore is the surcharge number in the description. The
            ' part after it tells caption (1Normal) from tooltip (3ToolTipNormal). Here
            ' 6_3ToolTipNormal is the tooltip that pairs with the 6_1Normal caption.
            Return Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationDeliveryCondition6_3ToolTipNormal
        End Get
        Set(value As String)
            ' A derived class may override this Overridable setter. Code in this class that writes
            ' the field directly skips any such override, so use the property when an override
            ' must see the change.
            Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationDeliveryCondition6_3ToolTipNormal = value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 7 in Kombination mit Lieferbedingung' an.
    ''' </summary>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 7 in Kombination mit Lieferbedingung' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationDeliveryCondition7_1Normal As String
        Get
            ' There is no DisplayName attribute, so the property editor lists this entry under its
            ' property name. Renaming the property changes what the editor shows.
            Return Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationDeliveryCondition7_1Normal
        End Get
        Set(value As String)
            ' The editor groups these entries by the Category string. It must match the other
            ' entries in this region exactly, or this entry lands in a group of its own.
            Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationDeliveryCondition7_1Normal = value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 7 in Kombination mit Lieferbedingung' an.
    ''' </summary>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"),
        System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 7 in Kombination mit Lieferbedingung' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationDeliveryCondition7_3ToolTipNormal As String
        Get
            ' The editor shows the Description attribute text, not the XML summary. When the
            ' wording changes, both have to be edited together.
            Return Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationDeliveryCondition7_3ToolTipNormal
        End Get
        Set(value As String)
            ' .NET strings are immutable, so keeping the caller's reference is enough. Nothing
            ' done to the caller's variable later can change the stored text.
            Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationDeliveryCondition7_3ToolTipNormal = value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 8 in Kombination mit Lieferbedingung' an.
    ''' </summary>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 8 in Kombination mit Lieferbedingung' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationDeliveryCondition8_1Normal As String
        Get
            ' VB binds a property to an interface member only through an Implements clause. This
            ' property has none, so as declared it is reached through the class, not through
            ' iLanguage_KanBan.
            Return Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationDeliveryCondition8_1Normal
        End Get
        Set(value As String)
            ' Assigning the same text again simply overwrites the field. No comparison or change
            ' tracking takes place.
            Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationDeliveryCondition8_1Normal = value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 8 in Kombination mit Lieferbedingung' an.
    ''' </summary>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"),
        System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 8 in Kombination mit Lieferbedingung' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationDeliveryCondition8_3ToolTipNormal As String
        Get
            ' This is the tooltip for surcharge 8 with a delivery condition. Its setter behaves
            ' exactly like the caption's, so empty and Nothing are kept as given.
            Return Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationDeliveryCondition8_3ToolTipNormal
        End Get
        Set(value As String)
            ' This setter has no side effects, so the order in which caption and tooltip are
            ' assigned does not matter.
            Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationDeliveryCondition8_3ToolTipNormal = value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 9 in Kombination mit Lieferbedingung' an.
    ''' </summary>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 9 in Kombination mit Lieferbedingung' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationDeliveryCondition9_1Normal As String
        Get
            ' This is the caption for surcharge 9 with a delivery condition. The getter never
            ' computes or formats the text, so any placeholders in it are left for the caller.
            Return Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationDeliveryCondition9_1Normal
        End Get
        Set(value As String)
            ' No length limit is enforced. A long caption is stored in full, and any clipping is
            ' up to the control that shows it.
            Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationDeliveryCondition9_1Normal = value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 9 in Kombination mit Lieferbedingung' an.
    ''' </summary>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"),
        System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 9 in Kombination mit Lieferbedingung' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationDeliveryCondition9_3ToolTipNormal As String
        Get
            ' This is the tooltip for surcharge 9 with a delivery condition, paired with 9_1Normal
            ' above.
            Return Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationDeliveryCondition9_3ToolTipNormal
        End Get
        Set(value As String)
            ' The setter is Public, so any holder of this object can replace the text. No lock
            ' guards the field, so concurrent writers see last-write-wins.
            Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationDeliveryCondition9_3ToolTipNormal = value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 10 in Kombination mit Lieferbedingung' an.
    ''' </summary>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 10 in Kombination mit Lieferbedingung' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationDeliveryCondition10_1Normal As String
        Get
            ' Surcharge 10 is the highest number in the delivery-condition group. The number is
            ' part of the name, so "10_1" and "1_1" are distinct properties, not a sorted index.
            Return Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationDeliveryCondition10_1Normal
        End Get
        Set(value As String)
            ' The setter stores the caption for surcharge 10 with a delivery condition, unchanged.
            Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationDeliveryCondition10_1Normal = value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 10 in Kombination mit Lieferbedingung' an.
    ''' </summary>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"),
        System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 10 in Kombination mit Lieferbedingung' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationDeliveryCondition10_3ToolTipNormal As String
        Get
            ' This is the tooltip for surcharge 10 with a delivery condition, paired with
            ' 10_1Normal.
            Return Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationDeliveryCondition10_3ToolTipNormal
        End Get
        Set(value As String)
            ' This is a plain field write. Overriding classes that add behaviour should call
            ' MyBase so this field stays in step.
            Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationDeliveryCondition10_3ToolTipNormal = value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 1 in Kombination mit Rabatteintrag des Haupt-Datensatzes' an.
    ''' </summary>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 1 in Kombination mit Rabatteintrag des Haupt-Datensatzes' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance1_1Normal As String
        Get
            ' The allowance group restarts at 1. Numbers count within each combination, so
            ' surcharge 1 with an allowance and surcharge 1 with cash on delivery are separate
            ' properties with separate texts.
            Return Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance1_1Normal
        End Get
        Set(value As String)
            ' The setter stores the caption for surcharge 1 combined with the discount entry of
            ' the main record.
            Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance1_1Normal = value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 1 in Kombination mit Rabatteintrag des Haupt-Datensatzes' an.
    ''' </summary>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"),
        System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 1 in Kombination mit Rabatteintrag des Haupt-Datensatzes' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance1_3ToolTipNormal As String
        Get
            ' This is the tooltip for allowance surcharge 1. Only the combination word in the name
            ' (Allowance) tells it apart from the other groups' tooltip 1.
            Return Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance1_3ToolTipNormal
        End Get
        Set(value As String)
            ' Nothing is stored as Nothing. Callers that concatenate or measure this text should
            ' expect that.
            Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance1_3ToolTipNormal = value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 2 in Kombination mit Rabatteintrag des Haupt-Datensatzes' an.
    ''' </summary>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 2 in Kombination mit Rabatteintrag des Haupt-Datensatzes' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance2_1Normal As String
        Get
            ' This is the caption for allowance surcharge 2. The Category and Description patterns
            ' are the same as for the delivery-condition entries, so the editor lists both
            ' combinations in one group.
            Return Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance2_1Normal
        End Get
        Set(value As String)
            ' The setter stores the caption for allowance surcharge 2 as given.
            Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance2_1Normal = value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 2 in Kombination mit Rabatteintrag des Haupt-Datensatzes' an.
    ''' </summary>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"),
        System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 2 in Kombination mit Rabatteintrag des Haupt-Datensatzes' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance2_3ToolTipNormal As String
        Get
            ' This is the tooltip for allowance surcharge 2.
            Return Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance2_3ToolTipNormal
        End Get
        Set(value As String)
            ' The setter stores the tooltip for allowance surcharge 2 as given.
            Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance2_3ToolTipNormal = value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 3 in Kombination mit Rabatteintrag des Haupt-Datensatzes' an.
    ''' </summary>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 3 in Kombination mit Rabatteintrag des Haupt-Datensatzes' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance3_1Normal As String
        Get
            ' This is the caption for allowance surcharge 3.
            Return Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance3_1Normal
        End Get
        Set(value As String)
            ' The setter stores the caption for allowance surcharge 3 with no checks.
            Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance3_1Normal = value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 3 in Kombination mit Rabatteintrag des Haupt-Datensatzes' an.
    ''' </summary>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"),
        System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 3 in Kombination mit Rabatteintrag des Haupt-Datensatzes' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance3_3ToolTipNormal As String
        Get
            ' This is the tooltip for allowance surcharge 3.
            Return Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance3_3ToolTipNormal
        End Get
        Set(value As String)
            ' The setter stores the tooltip for allowance surcharge 3 with no checks.
            Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance3_3ToolTipNormal = value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 4 in Kombination mit Rabatteintrag des Haupt-Datensatzes' an.
    ''' </summary>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 4 in Kombination mit Rabatteintrag des Haupt-Datensatzes' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance4_1Normal As String
        Get
            ' This is the caption for allowance surcharge 4. The getter is Overridable, so a
            ' subclass may return a different text than the one stored here.
            Return Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance4_1Normal
        End Get
        Set(value As String)
            ' The setter stores the caption for allowance surcharge 4.
            Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance4_1Normal = value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 4 in Kombination mit Rabatteintrag des Haupt-Datensatzes' an.
    ''' </summary>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"),
        System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 4 in Kombination mit Rabatteintrag des Haupt-Datensatzes' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance4_3ToolTipNormal As String
        Get
            ' This is the tooltip for allowance surcharge 4.
            Return Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance4_3ToolTipNormal
        End Get
        Set(value As String)
            ' The setter stores the tooltip for allowance surcharge 4.
            Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance4_3ToolTipNormal = value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 5 in Kombination mit Rabatteintrag des Haupt-Datensatzes' an.
    ''' </summary>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 5 in Kombination mit Rabatteintrag des Haupt-Datensatzes' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance5_1Normal As String
        Get
            ' This is the caption for allowance surcharge 5.
            Return Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance5_1Normal
        End Get
        Set(value As String)
            ' The setter stores the caption for allowance surcharge 5.
            Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance5_1Normal = value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 5 in Kombination mit Rabatteintrag des Haupt-Datensatzes' an.
    ''' </summary>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"),
        System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 5 in Kombination mit Rabatteintrag des Haupt-Datensatzes' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance5_3ToolTipNormal As String
        Get
            ' This is the tooltip for allowance surcharge 5.
            Return Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance5_3ToolTipNormal
        End Get
        Set(value As String)
            ' The setter stores the tooltip for allowance surcharge 5.
            Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance5_3ToolTipNormal = value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 6 in Kombination mit Rabatteintrag des Haupt-Datensatzes' an.
    ''' </summary>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 6 in Kombination mit Rabatteintrag des Haupt-Datensatzes' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance6_1Normal As String
        Get
            ' This is the caption for allowance surcharge 6. It is distinct from
            ' DeliveryCondition6_1Normal above, even though both describe surcharge 6.
            Return Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance6_1Normal
        End Get
        Set(value As String)
            ' The setter stores the caption for allowance surcharge 6.
            Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance6_1Normal = value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 6 in Kombination mit Rabatteintrag des Haupt-Datensatzes' an.
    ''' </summary>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"),
        System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 6 in Kombination mit Rabatteintrag des Haupt-Datensatzes' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance6_3ToolTipNormal As String
        Get
            ' This is the tooltip for allowance surcharge 6.
            Return Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance6_3ToolTipNormal
        End Get
        Set(value As String)
            ' The setter stores the tooltip for allowance surcharge 6.
            Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance6_3ToolTipNormal = value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 7 in Kombination mit Rabatteintrag des Haupt-Datensatzes' an.
    ''' </summary>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 7 in Kombination mit Rabatteintrag des Haupt-Datensatzes' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance7_1Normal As String
        Get
            ' This is the caption for allowance surcharge 7.
            Return Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance7_1Normal
        End Get
        Set(value As String)
            ' The setter stores the caption for allowance surcharge 7.
            Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance7_1Normal = value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 7 in Kombination mit Rabatteintrag des Haupt-Datensatzes' an.
    ''' </summary>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"),
        System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 7 in Kombination mit Rabatteintrag des Haupt-Datensatzes' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance7_3ToolTipNormal As String
        Get
            ' This is the tooltip for allowance surcharge 7.
            Return Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance7_3ToolTipNormal
        End Get
        Set(value As String)
            ' The setter stores the tooltip for allowance surcharge 7.
            Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance7_3ToolTipNormal = value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 8 in Kombination mit Rabatteintrag des Haupt-Datensatzes' an.
    ''' </summary>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 8 in Kombination mit Rabatteintrag des Haupt-Datensatzes' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance8_1Normal As String
        Get
            ' This is the caption for allowance surcharge 8.
            Return Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance8_1Normal
        End Get
        Set(value As String)
            ' The setter stores the caption for allowance surcharge 8.
            Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance8_1Normal = value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 8 in Kombination mit Rabatteintrag des Haupt-Datensatzes' an.
    ''' </summary>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"),
        System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 8 in Kombination mit Rabatteintrag des Haupt-Datensatzes' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance8_3ToolTipNormal As String
        Get
            ' This is the tooltip for allowance surcharge 8.
            Return Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance8_3ToolTipNormal
        End Get
        Set(value As String)
            ' The setter stores the tooltip for allowance surcharge 8.
            Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance8_3ToolTipNormal = value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 9 in Kombination mit Rabatteintrag des Haupt-Datensatzes' an.
    ''' </summary>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 9 in Kombination mit Rabatteintrag des Haupt-Datensatzes' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance9_1Normal As String
        Get
            ' This is the caption for allowance surcharge 9.
            Return Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance9_1Normal
        End Get
        Set(value As String)
            ' The setter stores the caption for allowance surcharge 9.
            Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance9_1Normal = value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 9 in Kombination mit Rabatteintrag des Haupt-Datensatzes' an.
    ''' </summary>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"),
        System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 9 in Kombination mit Rabatteintrag des Haupt-Datensatzes' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance9_3ToolTipNormal As String
        Get
            ' This is the tooltip for allowance surcharge 9.
            Return Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance9_3ToolTipNormal
        End Get
        Set(value As String)
            ' The setter stores the tooltip for allowance surcharge 9.
            Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance9_3ToolTipNormal = value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 10 in Kombination mit Rabatteintrag des Haupt-Datensatzes' an.
    ''' </summary>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 10 in Kombination mit Rabatteintrag des Haupt-Datensatzes' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance10_1Normal As String
        Get
            ' Surcharge 10 is the highest number in the allowance group. In the editor's
            ' alphabetical order, "10_" sorts before "1_3" and after "1_1", because names compare
            ' as text, not as numbers.
            Return Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance10_1Normal
        End Get
        Set(value As String)
            ' The setter stores the caption for allowance surcharge 10.
            Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance10_1Normal = value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 10 in Kombination mit Rabatteintrag des Haupt-Datensatzes' an.
    ''' </summary>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"),
        System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 10 in Kombination mit Rabatteintrag des Haupt-Datensatzes' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance10_3ToolTipNormal As String
        Get
            ' This is the tooltip for allowance surcharge 10.
            Return Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance10_3ToolTipNormal
        End Get
        Set(value As String)
            ' The setter stores the tooltip for allowance surcharge 10.
            Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationAllowance10_3ToolTipNormal = value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 1 in Kombination mit Nachnahme' an.
    ''' </summary>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 1 in Kombination mit Nachnahme' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationCashOnDeliveryCharge1_1Normal As String
        Get
            ' The cash-on-delivery group restarts at 1. Its texts are independent of the
            ' same-numbered surcharges in the other two combinations.
            Return Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationCashOnDeliveryCharge1_1Normal
        End Get
        Set(value As String)
            ' The setter stores the caption for surcharge 1 combined with cash on delivery,
            ' unchanged.
            Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationCashOnDeliveryCharge1_1Normal = value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 1 in Kombination mit Nachnahme' an.
    ''' </summary>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"),
        System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 1 in Kombination mit Nachnahme' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationCashOnDeliveryCharge1_3ToolTipNormal As String
        Get
            ' This is the tooltip for cash-on-delivery surcharge 1, paired with
            ' CashOnDeliveryCharge1_1Normal.
            Return Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationCashOnDeliveryCharge1_3ToolTipNormal
        End Get
        Set(value As String)
            ' The setter stores the tooltip for cash-on-delivery surcharge 1 unchanged.
            Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationCashOnDeliveryCharge1_3ToolTipNormal = value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 2 in Kombination mit Nachnahme' an.
    ''' </summary>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 2 in Kombination mit Nachnahme' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationCashOnDeliveryCharge2_1Normal As String
        Get
            ' This is the caption for cash-on-delivery surcharge 2.
            Return Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationCashOnDeliveryCharge2_1Normal
        End Get
        Set(value As String)
            ' The setter stores the caption for cash-on-delivery surcharge 2.
            Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationCashOnDeliveryCharge2_1Normal = value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 2 in Kombination mit Nachnahme' an.
    ''' </summary>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"),
        System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 2 in Kombination mit Nachnahme' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationCashOnDeliveryCharge2_3ToolTipNormal As String
        Get
            ' This is the tooltip for cash-on-delivery surcharge 2.
            Return Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationCashOnDeliveryCharge2_3ToolTipNormal
        End Get
        Set(value As String)
            ' The setter stores the tooltip for cash-on-delivery surcharge 2.
            Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationCashOnDeliveryCharge2_3ToolTipNormal = value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 3 in Kombination mit Nachnahme' an.
    ''' </summary>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 3 in Kombination mit Nachnahme' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationCashOnDeliveryCharge3_1Normal As String
        Get
            ' This is the caption for cash-on-delivery surcharge 3.
            Return Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationCashOnDeliveryCharge3_1Normal
        End Get
        Set(value As String)
            ' The setter stores the caption for cash-on-delivery surcharge 3.
            Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationCashOnDeliveryCharge3_1Normal = value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 3 in Kombination mit Nachnahme' an.
    ''' </summary>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"),
        System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 3 in Kombination mit Nachnahme' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationCashOnDeliveryCharge3_3ToolTipNormal As String
        Get
            ' This is the tooltip for cash-on-delivery surcharge 3.
            Return Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationCashOnDeliveryCharge3_3ToolTipNormal
        End Get
        Set(value As String)
            ' The setter stores the tooltip for cash-on-delivery surcharge 3.
            Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationCashOnDeliveryCharge3_3ToolTipNormal = value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 4 in Kombination mit Nachnahme' an.
    ''' </summary>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 4 in Kombination mit Nachnahme' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationCashOnDeliveryCharge4_1Normal As String
        Get
            ' This is the caption for cash-on-delivery surcharge 4.
            Return Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationCashOnDeliveryCharge4_1Normal
        End Get
        Set(value As String)
            ' The setter stores the caption for cash-on-delivery surcharge 4.
            Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationCashOnDeliveryCharge4_1Normal = value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 4 in Kombination mit Nachnahme' an.
    ''' </summary>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"),
        System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 4 in Kombination mit Nachnahme' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationCashOnDeliveryCharge4_3ToolTipNormal As String
        Get
            ' This is the tooltip for cash-on-delivery surcharge 4.
            Return Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationCashOnDeliveryCharge4_3ToolTipNormal
        End Get
        Set(value As String)
            ' The setter stores the tooltip for cash-on-delivery surcharge 4.
            Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationCashOnDeliveryCharge4_3ToolTipNormal = value
        End Set
    End Property
    ''' <summary>
    ''' Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 5 in Kombination mit Nachnahme' an.
    ''' </summary>
    <System.ComponentModel.Category("WorkflowProgramBillingCostAllocation"),
        System.ComponentModel.Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Fakturation-Rechnungsumlagen Rechnungsumlage 5 in Kombination mit Nachnahme' an.")>
    Public Overridable Property CheckBox_WorkflowProgramBillingCostAllocationCombinationCashOnDeliveryCharge5_1Normal As String
        Get
            ' This is the caption for cash-on-delivery surcharge 5. Like every entry in this
            ' region, it is grouped under the WorkflowProgramBillingCostAllocation category.
            Return Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationCashOnDeliveryCharge5_1Normal
        End Get
        Set(value As String)
            ' The setter stores the caption for cash-on-delivery surcharge 5 as given, including
            ' Nothing.
            Me._CheckBox_WorkflowProgramBillingCostAllocationCombinationCashOnDeliveryCharge5_1Normal = value
        End Set
    End Property

#End Region

End Class
