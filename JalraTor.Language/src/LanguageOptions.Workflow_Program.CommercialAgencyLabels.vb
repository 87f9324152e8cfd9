' Holds caption and tooltip texts for labels covering document numbering at year change, the
' document types (request, offer, order, delivery note, invoice, credit note, cash), default
' payment, delivery and dispatch settings, and billing cost allocations with their sales-tax rate
' and texts. Each entry is a read/write String property backed by its own private field. The
' getter returns that field and the setter overwrites it, so no two properties share state and
' they can be set in any order. Each label has a pair of properties: a `_1Normal` caption and a
' `_3ToolTipNormal` tooltip. The System.ComponentModel Category and Description attributes let a
' PropertyGrid list every entry under "Workflow_Program" and show the German help text. Every
' property is Overridable, and the class declares that it implements iLanguage_KanBan.
Partial Public Class LanguageOptions
  Implements iLanguage_KanBan

#Region "Kategorie Workflow_Program"

#Region "Label_WorkflowProgramCommercialAgencyNumberingFollowingYear_1Normal"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Nummerierung bei Jahreswechsel' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Nummerierung bei Jahreswechsel' ein.")>
  Public Overridable Property Label_WorkflowProgramCommercialAgencyNumberingFollowingYear_1Normal() As String
    Get
      ' Returns the stored caption exactly as it was last assigned, with no lookup, fallback or
      ' translation at read time. If nothing was ever assigned, a String field is Nothing, so code
      ' that puts this text on a label should tolerate a null value.
      Return Me._Label_WorkflowProgramCommercialAgencyNumberingFollowingYear_1Normal
    End Get
    Set(ByVal value As String)
      ' Stores the value as given. Empty text, Nothing and a value equal to the current one are
      ' all accepted without checks, and the new value simply replaces the old one.
      Me._Label_WorkflowProgramCommercialAgencyNumberingFollowingYear_1Normal = value
    End Set
  End Property
#End Region

#Region "Label_WorkflowProgramCommercialAgencyNumberingFollowingYear_3ToolTipNormal"
  ''' <summary>
  ''' Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Nummerierung bei Jahreswechsel' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Nummerierung bei Jahreswechsel' ein.")>
  Public Overridable Property Label_WorkflowProgramCommercialAgencyNumberingFollowingYear_3ToolTipNormal() As String
    Get
      ' Reads only the tooltip field. The caption of the same label lives in a separate field, so
      ' the two texts can differ or one can be empty while the other is set.
      Return Me._Label_WorkflowProgramCommercialAgencyNumberingFollowingYear_3ToolTipNormal
    End Get
    Set(ByVal value As String)
      ' Replaces the tooltip text without raising any event. A control that already copied the old
      ' tooltip keeps showing it until something reads this property again.
      Me._Label_WorkflowProgramCommercialAgencyNumberingFollowingYear_3ToolTipNormal = value
    End Set
  End Property
#End Region

#Region "Label_WorkflowProgramCommercialAgencyRequest_1Normal"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Art Anfrage' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Art Anfrage' ein.")>
  Public Overridable Property Label_WorkflowProgramCommercialAgencyRequest_1Normal() As String
    Get
      ' Example: after this caption is set to "Anfrage", this getter returns "Anfrage" unchanged.
      ' No formatting or casing is applied, so any colon or spacing shown on screen must be part
      ' of the stored string.
      Return Me._Label_WorkflowProgramCommercialAgencyRequest_1Normal
    End Get
    Set(ByVal value As String)
      ' Assigning here affects only the request caption. Other document-type captions such as
      ' offer or order have their own fields and stay as they were.
      Me._Label_WorkflowProgramCommercialAgencyRequest_1Normal = value
    End Set
  End Property
#End Region

#Region "Label_WorkflowProgramCommercialAgencyRequest_3ToolTipNormal"
  ''' <summary>
  ''' Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Art Anfrage' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Art Anfrage' ein.")>
  Public Overridable Property Label_WorkflowProgramCommercialAgencyRequest_3ToolTipNormal() As String
    Get
      ' Returns the request tooltip as stored. Whether a tooltip appears at all when this is empty
      ' or Nothing depends on the consumer, not on this property.
      Return Me._Label_WorkflowProgramCommercialAgencyRequest_3ToolTipNormal
    End Get
    Set(ByVal value As String)
      ' Overwrites the request tooltip. Because the property is Overridable, a derived class that
      ' overrides it supplies both accessors and may store the text elsewhere, bypassing this
      ' field.
      Me._Label_WorkflowProgramCommercialAgencyRequest_3ToolTipNormal = value
    End Set
  End Property
#End Region

#Region "Label_WorkflowProgramCommercialAgencyOffering_1Normal"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Art Angebot' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Art Angebot' ein.")>
  Public Overridable Property Label_WorkflowProgramCommercialAgencyOffering_1Normal() As String
    Get
      ' Returns the offer caption unchanged. The PropertyGrid shows this entry in the
      ' "Workflow_Program" category because of the Category attribute, and its Description text
      ' appears in the grid's help area.
      Return Me._Label_WorkflowProgramCommercialAgencyOffering_1Normal
    End Get
    Set(ByVal value As String)
      ' Stores the offer caption. Editing it in a PropertyGrid goes through this setter, so a grid
      ' edit and a code assignment behave identically.
      Me._Label_WorkflowProgramCommercialAgencyOffering_1Normal = value
    End Set
  End Property
#End Region

#Region "Label_WorkflowProgramCommercialAgencyOffering_3ToolTipNormal"
  ''' <summary>
  ''' Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Art Angebot' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Art Angebot' ein.")>
  Public Overridable Property Label_WorkflowProgramCommercialAgencyOffering_3ToolTipNormal() As String
    Get
      ' Returns the offer tooltip field without any fallback to the caption. An unset tooltip
      ' yields Nothing even when the caption has text.
      Return Me._Label_WorkflowProgramCommercialAgencyOffering_3ToolTipNormal
    End Get
    Set(ByVal value As String)
      ' Replaces the offer tooltip. Assigning the same text twice leaves the field as it was after
      ' the first assignment, since nothing is appended or counted.
      Me._Label_WorkflowProgramCommercialAgencyOffering_3ToolTipNormal = value
    End Set
  End Property
#End Region

#Region "Label_WorkflowProgramCommercialAgencyOrder_1Normal"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Art Auftrag' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Art Auftrag' ein.")>
  Public Overridable Property Label_WorkflowProgramCommercialAgencyOrder_1Normal() As String
    Get
      ' Returns the order caption exactly as last assigned. Reading it has no side effects, so it
      ' can be called any number of times, in any order relative to the other properties.
      Return Me._Label_WorkflowProgramCommercialAgencyOrder_1Normal
    End Get
    Set(ByVal value As String)
      ' Writes the order caption. No length limit is enforced here, so a long text is kept in
      ' full, and how it fits on a label is up to the display code.
      Me._Label_WorkflowProgramCommercialAgencyOrder_1Normal = value
    End Set
  End Property
#End Region

#Region "Label_WorkflowProgramCommercialAgencyOrder_3ToolTipNormal"
  ''' <summary>
  ''' Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Art Auftrag' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Art Auftrag' ein.")>
  Public Overridable Property Label_WorkflowProgramCommercialAgencyOrder_3ToolTipNormal() As String
    Get
      ' Returns the order tooltip. This accessor and the setter below touch only this one field,
      ' which is what keeps every property pair independent.
      Return Me._Label_WorkflowProgramCommercialAgencyOrder_3ToolTipNormal
    End Get
    Set(ByVal value As String)
      ' Overwrites the order tooltip with the given text, Nothing included. A later read returns
      ' Nothing rather than an empty string in that case.
      Me._Label_WorkflowProgramCommercialAgencyOrder_3ToolTipNormal = value
    End Set
  End Property
#End Region

#Region "Label_WorkflowProgramCommercialAgencyDelivery_1Normal"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Art Lieferschein' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Art Lieferschein' ein.")>
  Public Overridable Property Label_WorkflowProgramCommercialAgencyDelivery_1Normal() As String
    Get
      ' Returns the delivery-note caption as stored. The property name says Delivery, while the
      ' document-type sense comes from the summary and Description text, not from any logic here.
      Return Me._Label_WorkflowProgramCommercialAgencyDelivery_1Normal
    End Get
    Set(ByVal value As String)
      ' Stores the delivery-note caption. The later DeliveryCondition caption is a different
      ' property with its own field, so setting this one does not change it.
      Me._Label_WorkflowProgramCommercialAgencyDelivery_1Normal = value
    End Set
  End Property
#End Region

#Region "Label_WorkflowProgramCommercialAgencyDelivery_3ToolTipNormal"
  ''' <summary>
  ''' Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Art Lieferschein' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Art Lieferschein' ein.")>
  Public Overridable Property Label_WorkflowProgramCommercialAgencyDelivery_3ToolTipNormal() As String
    Get
      ' Returns the delivery-note tooltip as stored, with no trimming of leading or trailing
      ' spaces.
      Return Me._Label_WorkflowProgramCommercialAgencyDelivery_3ToolTipNormal
    End Get
    Set(ByVal value As String)
      ' Replaces the delivery-note tooltip. No change notification is raised, so bound controls
      ' are not refreshed automatically.
      Me._Label_WorkflowProgramCommercialAgencyDelivery_3ToolTipNormal = value
    End Set
  End Property
#End Region

#Region "Label_WorkflowProgramCommercialAgencyBill_1Normal"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Art Rechnung' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Art Rechnung' ein.")>
  Public Overridable Property Label_WorkflowProgramCommercialAgencyBill_1Normal() As String
    Get
      ' Returns the invoice caption unchanged. The name uses Bill, while the German description
      ' names the invoice document type.
      Return Me._Label_WorkflowProgramCommercialAgencyBill_1Normal
    End Get
    Set(ByVal value As String)
      ' Stores the invoice caption as given. An empty string is kept as empty and is not replaced
      ' by a default text.
      Me._Label_WorkflowProgramCommercialAgencyBill_1Normal = value
    End Set
  End Property
#End Region

#Region "Label_WorkflowProgramCommercialAgencyBill_3ToolTipNormal"
  ''' <summary>
  ''' Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Art Rechnung' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Art Rechnung' ein.")>
  Public Overridable Property Label_WorkflowProgramCommercialAgencyBill_3ToolTipNormal() As String
    Get
      ' Returns the invoice tooltip field. Like every getter in this class, it never throws on an
      ' unset value and simply hands back Nothing.
      Return Me._Label_WorkflowProgramCommercialAgencyBill_3ToolTipNormal
    End Get
    Set(ByVal value As String)
      ' Overwrites the invoice tooltip. Changing it does not affect the BillingCostAllocation
      ' properties further down, despite the similar wording.
      Me._Label_WorkflowProgramCommercialAgencyBill_3ToolTipNormal = value
    End Set
  End Property
#End Region

#Region "Label_WorkflowProgramCommercialAgencyCredit_1Normal"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Art Gutschrift' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Art Gutschrift' ein.")>
  Public Overridable Property Label_WorkflowProgramCommercialAgencyCredit_1Normal() As String
    Get
      ' Returns the credit-note caption as last assigned. No conversion between the name "Credit"
      ' and the German term takes place in code.
      Return Me._Label_WorkflowProgramCommercialAgencyCredit_1Normal
    End Get
    Set(ByVal value As String)
      ' Stores the credit-note caption. Later assignments always win, because the setter keeps no
      ' history or previous value.
      Me._Label_WorkflowProgramCommercialAgencyCredit_1Normal = value
    End Set
  End Property
#End Region

#Region "Label_WorkflowProgramCommercialAgencyCredit_3ToolTipNormal"
  ''' <summary>
  ''' Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Art Gutschrift' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Art Gutschrift' ein.")>
  Public Overridable Property Label_WorkflowProgramCommercialAgencyCredit_3ToolTipNormal() As String
    Get
      ' Returns the credit-note tooltip. Example: after this tooltip is set to "" and the caption
      ' to "Gutschrift", this getter returns the empty string while the caption getter returns
      ' "Gutschrift".
      Return Me._Label_WorkflowProgramCommercialAgencyCredit_3ToolTipNormal
    End Get
    Set(ByVal value As String)
      ' Replaces the credit-note tooltip. Overriding classes may change this behaviour, but this
      ' base implementation only assigns the field.
      Me._Label_WorkflowProgramCommercialAgencyCredit_3ToolTipNormal = value
    End Set
  End Property
#End Region

#Region "Label_WorkflowProgramCommercialAgencyCash_1Normal"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Art Kasse' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Art Kasse' ein.")>
  Public Overridable Property Label_WorkflowProgramCommercialAgencyCash_1Normal() As String
    Get
      ' Returns the cash document-type caption as stored, closing the sequence of document-type
      ' captions that starts with the request caption.
      Return Me._Label_WorkflowProgramCommercialAgencyCash_1Normal
    End Get
    Set(ByVal value As String)
      ' Stores the cash caption. No check ties it to the other document-type captions, so two
      ' types may end up with the same text.
      Me._Label_WorkflowProgramCommercialAgencyCash_1Normal = value
    End Set
  End Property
#End Region

#Region "Label_WorkflowProgramCommercialAgencyCash_3ToolTipNormal"
  ''' <summary>
  ''' Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Art Kasse' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Art Kasse' ein.")>
  Public Overridable Property Label_WorkflowProgramCommercialAgencyCash_3ToolTipNormal() As String
    Get
      ' Returns the cash tooltip field unchanged.
      Return Me._Label_WorkflowProgramCommercialAgencyCash_3ToolTipNormal
    End Get
    Set(ByVal value As String)
      ' Overwrites the cash tooltip with whatever is passed, without validation.
      Me._Label_WorkflowProgramCommercialAgencyCash_3ToolTipNormal = value
    End Set
  End Property
#End Region

#Region "Label_WorkflowProgramCommercialAgencyPaymentPractice_1Normal"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Handelsvertretung Standard Zahlung-Art' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Handelsvertretung Standard Zahlung-Art' ein.")>
  Public Overridable Property Label_WorkflowProgramCommercialAgencyPaymentPractice_1Normal() As String
    Get
      ' Returns the caption for the default payment setting. From here on, the summaries refer to
      ' commercial-agency defaults rather than document types, but the accessor pattern is the
      ' same.
      Return Me._Label_WorkflowProgramCommercialAgencyPaymentPractice_1Normal
    End Get
    Set(ByVal value As String)
      ' Stores the payment caption. The texts are kept only in memory in this object; nothing here
      ' writes them to a file or database.
      Me._Label_WorkflowProgramCommercialAgencyPaymentPractice_1Normal = value
    End Set
  End Property
#End Region

#Region "Label_WorkflowProgramCommercialAgencyPaymentPractice_3ToolTipNormal"
  ''' <summary>
  ''' Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Handelsvertretung Standard Zahlung-Art' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Handelsvertretung Standard Zahlung-Art' ein.")>
  Public Overridable Property Label_WorkflowProgramCommercialAgencyPaymentPractice_3ToolTipNormal() As String
    Get
      ' Returns the payment tooltip. Its Description attribute carries the same German text as the
      ' summary, which is what a PropertyGrid displays.
      Return Me._Label_WorkflowProgramCommercialAgencyPaymentPractice_3ToolTipNormal
    End Get
    Set(ByVal value As String)
      ' Replaces the payment tooltip text. Nothing, empty and duplicate values are all accepted
      ' unchanged.
      Me._Label_WorkflowProgramCommercialAgencyPaymentPractice_3ToolTipNormal = value
    End Set
  End Property
#End Region

#Region "Label_WorkflowProgramCommercialAgencyDeliveryCondition_1Normal"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Handelsvertretung Standard Liefer-Art' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Handelsvertretung Standard Liefer-Art' ein.")>
  Public Overridable Property Label_WorkflowProgramCommercialAgencyDeliveryCondition_1Normal() As String
    Get
      ' Returns the delivery-condition caption. Its field is separate from the delivery-note
      ' caption field, so each can be changed without touching the other.
      Return Me._Label_WorkflowProgramCommercialAgencyDeliveryCondition_1Normal
    End Get
    Set(ByVal value As String)
      ' Stores the delivery-condition caption exactly as given.
      Me._Label_WorkflowProgramCommercialAgencyDeliveryCondition_1Normal = value
    End Set
  End Property
#End Region

#Region "Label_WorkflowProgramCommercialAgencyDeliveryCondition_3ToolTipNormal"
  ''' <summary>
  ''' Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Handelsvertretung Standard Liefer-Art' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Handelsvertretung Standard Liefer-Art' ein.")>
  Public Overridable Property Label_WorkflowProgramCommercialAgencyDeliveryCondition_3ToolTipNormal() As String
    Get
      ' Returns the delivery-condition tooltip as last assigned, or Nothing if it was never set.
      Return Me._Label_WorkflowProgramCommercialAgencyDeliveryCondition_3ToolTipNormal
    End Get
    Set(ByVal value As String)
      ' Overwrites the delivery-condition tooltip. No event is raised, so consumers must read the
      ' property again to see the new text.
      Me._Label_WorkflowProgramCommercialAgencyDeliveryCondition_3ToolTipNormal = value
    End Set
  End Property
#End Region

#Region "Label_WorkflowProgramCommercialAgencyDispatch_1Normal"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Handelsvertretung Standard Versand-Art' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Beleg-Handelsvertretung Standard Versand-Art' ein.")>
  Public Overridable Property Label_WorkflowProgramCommercialAgencyDispatch_1Normal() As String
    Get
      ' Returns the dispatch caption, the last of the three default-setting labels, unchanged.
      Return Me._Label_WorkflowProgramCommercialAgencyDispatch_1Normal
    End Get
    Set(ByVal value As String)
      ' Stores the dispatch caption with no trimming, casing or length checks.
      Me._Label_WorkflowProgramCommercialAgencyDispatch_1Normal = value
    End Set
  End Property
#End Region

#Region "Label_WorkflowProgramCommercialAgencyDispatch_3ToolTipNormal"
  ''' <summary>
  ''' Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Handelsvertretung Standard Versand-Art' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Beleg-Handelsvertretung Standard Versand-Art' ein.")>
  Public Overridable Property Label_WorkflowProgramCommercialAgencyDispatch_3ToolTipNormal() As String
    Get
      ' Returns the dispatch tooltip field. Reading it never changes any state.
      Return Me._Label_WorkflowProgramCommercialAgencyDispatch_3ToolTipNormal
    End Get
    Set(ByVal value As String)
      ' Replaces the dispatch tooltip. Each dispatch property touches only its own field.
      Me._Label_WorkflowProgramCommercialAgencyDispatch_3ToolTipNormal = value
    End Set
  End Property
#End Region

#Region "Label_WorkflowProgramBillingCostAllocationSalesTax_1Normal"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung eines Label-Feldes für 'Fakturation-Rechnungsumlagen MwSt.-Satz:' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Fakturation-Rechnungsumlagen MwSt.-Satz:' ein.")>
  Public Overridable Property Label_WorkflowProgramBillingCostAllocationSalesTax_1Normal() As String
    Get
      ' Returns the caption for the cost-allocation sales-tax rate label. The colon in the German
      ' description is part of that text, not something this getter adds.
      Return Me._Label_WorkflowProgramBillingCostAllocationSalesTax_1Normal
    End Get
    Set(ByVal value As String)
      ' Stores the sales-tax caption. This is only label text; no rate value is held or checked
      ' here.
      Me._Label_WorkflowProgramBillingCostAllocationSalesTax_1Normal = value
    End Set
  End Property
#End Region

#Region "Label_WorkflowProgramBillingCostAllocationSalesTax_3ToolTipNormal"
  ''' <summary>
  ''' Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Fakturation-Rechnungsumlagen MwSt.-Satz:' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Fakturation-Rechnungsumlagen MwSt.-Satz:' ein.")>
  Public Overridable Property Label_WorkflowProgramBillingCostAllocationSalesTax_3ToolTipNormal() As String
    Get
      ' Returns the sales-tax tooltip as stored.
      Return Me._Label_WorkflowProgramBillingCostAllocationSalesTax_3ToolTipNormal
    End Get
    Set(ByVal value As String)
      ' Overwrites the sales-tax tooltip without validation.
      Me._Label_WorkflowProgramBillingCostAllocationSalesTax_3ToolTipNormal = value
    End Set
  End Property
#End Region

#Region "Label_WorkflowProgramBillingCostAllocation1_1Normal"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung eines Label-Feldes für 'Fakturation-Rechnungsumlagen Rechnungsumlage 1' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Fakturation-Rechnungsumlagen Rechnungsumlage 1' ein.")>
  Public Overridable Property Label_WorkflowProgramBillingCostAllocation1_1Normal() As String
    Get
      ' Returns the caption for cost allocation 1, the first of ten numbered allocation labels.
      ' Each of the ten has its own caption and tooltip pair, 20 properties in all.
      Return Me._Label_WorkflowProgramBillingCostAllocation1_1Normal
    End Get
    Set(ByVal value As String)
      ' Stores the caption for cost allocation 1. The numbered allocations share no array or
      ' index, so allocation 1 can only be reached through this property name.
      Me._Label_WorkflowProgramBillingCostAllocation1_1Normal = value
    End Set
  End Property
#End Region

#Region "Label_WorkflowProgramBillingCostAllocation1_3ToolTipNormal"
  ''' <summary>
  ''' Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Fakturation-Rechnungsumlagen Rechnungsumlage 1' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Fakturation-Rechnungsumlagen Rechnungsumlage 1' ein.")>
  Public Overridable Property Label_WorkflowProgramBillingCostAllocation1_3ToolTipNormal() As String
    Get
      ' Returns the tooltip for cost allocation 1.
      Return Me._Label_WorkflowProgramBillingCostAllocation1_3ToolTipNormal
    End Get
    Set(ByVal value As String)
      ' Replaces the tooltip for cost allocation 1 with the given text.
      Me._Label_WorkflowProgramBillingCostAllocation1_3ToolTipNormal = value
    End Set
  End Property
#End Region

#Region "Label_WorkflowProgramBillingCostAllocation2_1Normal"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung eines Label-Feldes für 'Fakturation-Rechnungsumlagen Rechnungsumlage 2' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Fakturation-Rechnungsumlagen Rechnungsumlage 2' ein.")>
  Public Overridable Property Label_WorkflowProgramBillingCostAllocation2_1Normal() As String
    Get
      ' Returns the caption for cost allocation 2 as last assigned.
      Return Me._Label_WorkflowProgramBillingCostAllocation2_1Normal
    End Get
    Set(ByVal value As String)
      ' Stores the caption for cost allocation 2. Setting it leaves allocations 1 and 3 unchanged.
      Me._Label_WorkflowProgramBillingCostAllocation2_1Normal = value
    End Set
  End Property
#End Region

#Region "Label_WorkflowProgramBillingCostAllocation2_3ToolTipNormal"
  ''' <summary>
  ''' Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Fakturation-Rechnungsumlagen Rechnungsumlage 2' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Fakturation-Rechnungsumlagen Rechnungsumlage 2' ein.")>
  Public Overridable Property Label_WorkflowProgramBillingCostAllocation2_3ToolTipNormal() As String
    Get
      ' Returns the tooltip for cost allocation 2.
      Return Me._Label_WorkflowProgramBillingCostAllocation2_3ToolTipNormal
    End Get
    Set(ByVal value As String)
      ' Overwrites the tooltip for cost allocation 2.
      Me._Label_WorkflowProgramBillingCostAllocation2_3ToolTipNormal = value
    End Set
  End Property
#End Region

#Region "Label_WorkflowProgramBillingCostAllocation3_1Normal"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung eines Label-Feldes für 'Fakturation-Rechnungsumlagen Rechnungsumlage 3' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Fakturation-Rechnungsumlagen Rechnungsumlage 3' ein.")>
  Public Overridable Property Label_WorkflowProgramBillingCostAllocation3_1Normal() As String
    Get
      ' Returns the caption for cost allocation 3.
      Return Me._Label_WorkflowProgramBillingCostAllocation3_1Normal
    End Get
    Set(ByVal value As String)
      ' Stores the caption for cost allocation 3 as given.
      Me._Label_WorkflowProgramBillingCostAllocation3_1Normal = value
    End Set
  End Property
#End Region

#Region "Label_WorkflowProgramBillingCostAllocation3_3ToolTipNormal"
  ''' <summary>
  ''' Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Fakturation-Rechnungsumlagen Rechnungsumlage 3' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Fakturation-Rechnungsumlagen Rechnungsumlage 3' ein.")>
  Public Overridable Property Label_WorkflowProgramBillingCostAllocation3_3ToolTipNormal() As String
    Get
      ' Returns the tooltip for cost allocation 3.
      Return Me._Label_WorkflowProgramBillingCostAllocation3_3ToolTipNormal
    End Get
    Set(ByVal value As String)
      ' Replaces the tooltip for cost allocation 3.
      Me._Label_WorkflowProgramBillingCostAllocation3_3ToolTipNormal = value
    End Set
  End Property
#End Region

#Region "Label_WorkflowProgramBillingCostAllocation4_1Normal"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung eines Label-Feldes für 'Fakturation-Rechnungsumlagen Rechnungsumlage 4' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Fakturation-Rechnungsumlagen Rechnungsumlage 4' ein.")>
  Public Overridable Property Label_WorkflowProgramBillingCostAllocation4_1Normal() As String
    Get
      ' Returns the caption for cost allocation 4.
      Return Me._Label_WorkflowProgramBillingCostAllocation4_1Normal
    End Get
    Set(ByVal value As String)
      ' Stores the caption for cost allocation 4.
      Me._Label_WorkflowProgramBillingCostAllocation4_1Normal = value
    End Set
  End Property
#End Region

#Region "Label_WorkflowProgramBillingCostAllocation4_3ToolTipNormal"
  ''' <summary>
  ''' Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Fakturation-Rechnungsumlagen Rechnungsumlage 4' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Fakturation-Rechnungsumlagen Rechnungsumlage 4' ein.")>
  Public Overridable Property Label_WorkflowProgramBillingCostAllocation4_3ToolTipNormal() As String
    Get
      ' Returns the tooltip for cost allocation 4.
      Return Me._Label_WorkflowProgramBillingCostAllocation4_3ToolTipNormal
    End Get
    Set(ByVal value As String)
      ' Overwrites the tooltip for cost allocation 4.
      Me._Label_WorkflowProgramBillingCostAllocation4_3ToolTipNormal = value
    End Set
  End Property
#End Region

#Region "Label_WorkflowProgramBillingCostAllocation5_1Normal"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung eines Label-Feldes für 'Fakturation-Rechnungsumlagen Rechnungsumlage 5' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Fakturation-Rechnungsumlagen Rechnungsumlage 5' ein.")>
  Public Overridable Property Label_WorkflowProgramBillingCostAllocation5_1Normal() As String
    Get
      ' Returns the caption for cost allocation 5, the midpoint of the ten numbered allocation
      ' labels.
      Return Me._Label_WorkflowProgramBillingCostAllocation5_1Normal
    End Get
    Set(ByVal value As String)
      ' Stores the caption for cost allocation 5.
      Me._Label_WorkflowProgramBillingCostAllocation5_1Normal = value
    End Set
  End Property
#End Region

#Region "Label_WorkflowProgramBillingCostAllocation5_3ToolTipNormal"
  ''' <summary>
  ''' Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Fakturation-Rechnungsumlagen Rechnungsumlage 5' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Fakturation-Rechnungsumlagen Rechnungsumlage 5' ein.")>
  Public Overridable Property Label_WorkflowProgramBillingCostAllocation5_3ToolTipNormal() As String
    Get
      ' Returns the tooltip for cost allocation 5.
      Return Me._Label_WorkflowProgramBillingCostAllocation5_3ToolTipNormal
    End Get
    Set(ByVal value As String)
      ' Replaces the tooltip for cost allocation 5.
      Me._Label_WorkflowProgramBillingCostAllocation5_3ToolTipNormal = value
    End Set
  End Property
#End Region

#Region "Label_WorkflowProgramBillingCostAllocation6_1Normal"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung eines Label-Feldes für 'Fakturation-Rechnungsumlagen Rechnungsumlage 6' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Fakturation-Rechnungsumlagen Rechnungsumlage 6' ein.")>
  Public Overridable Property Label_WorkflowProgramBillingCostAllocation6_1Normal() As String
    Get
      ' Returns the caption for cost allocation 6.
      Return Me._Label_WorkflowProgramBillingCostAllocation6_1Normal
    End Get
    Set(ByVal value As String)
      ' Stores the caption for cost allocation 6.
      Me._Label_WorkflowProgramBillingCostAllocation6_1Normal = value
    End Set
  End Property
#End Region

#Region "Label_WorkflowProgramBillingCostAllocation6_3ToolTipNormal"
  ''' <summary>
  ''' Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Fakturation-Rechnungsumlagen Rechnungsumlage 6' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Fakturation-Rechnungsumlagen Rechnungsumlage 6' ein.")>
  Public Overridable Property Label_WorkflowProgramBillingCostAllocation6_3ToolTipNormal() As String
    Get
      ' Returns the tooltip for cost allocation 6.
      Return Me._Label_WorkflowProgramBillingCostAllocation6_3ToolTipNormal
    End Get
    Set(ByVal value As String)
      ' Overwrites the tooltip for cost allocation 6.
      Me._Label_WorkflowProgramBillingCostAllocation6_3ToolTipNormal = value
    End Set
  End Property
#End Region

#Region "Label_WorkflowProgramBillingCostAllocation7_1Normal"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung eines Label-Feldes für 'Fakturation-Rechnungsumlagen Rechnungsumlage 7' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Fakturation-Rechnungsumlagen Rechnungsumlage 7' ein.")>
  Public Overridable Property Label_WorkflowProgramBillingCostAllocation7_1Normal() As String
    Get
      ' Returns the caption for cost allocation 7.
      Return Me._Label_WorkflowProgramBillingCostAllocation7_1Normal
    End Get
    Set(ByVal value As String)
      ' Stores the caption for cost allocation 7.
      Me._Label_WorkflowProgramBillingCostAllocation7_1Normal = value
    End Set
  End Property
#End Region

#Region "Label_WorkflowProgramBillingCostAllocation7_3ToolTipNormal"
  ''' <summary>
  ''' Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Fakturation-Rechnungsumlagen Rechnungsumlage 7' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Fakturation-Rechnungsumlagen Rechnungsumlage 7' ein.")>
  Public Overridable Property Label_WorkflowProgramBillingCostAllocation7_3ToolTipNormal() As String
    Get
      ' Returns the tooltip for cost allocation 7.
      Return Me._Label_WorkflowProgramBillingCostAllocation7_3ToolTipNormal
    End Get
    Set(ByVal value As String)
      ' Replaces the tooltip for cost allocation 7.
      Me._Label_WorkflowProgramBillingCostAllocation7_3ToolTipNormal = value
    End Set
  End Property
#End Region

#Region "Label_WorkflowProgramBillingCostAllocation8_1Normal"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung eines Label-Feldes für 'Fakturation-Rechnungsumlagen Rechnungsumlage 8' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Fakturation-Rechnungsumlagen Rechnungsumlage 8' ein.")>
  Public Overridable Property Label_WorkflowProgramBillingCostAllocation8_1Normal() As String
    Get
      ' Returns the caption for cost allocation 8.
      Return Me._Label_WorkflowProgramBillingCostAllocation8_1Normal
    End Get
    Set(ByVal value As String)
      ' Stores the caption for cost allocation 8.
      Me._Label_WorkflowProgramBillingCostAllocation8_1Normal = value
    End Set
  End Property
#End Region

#Region "Label_WorkflowProgramBillingCostAllocation8_3ToolTipNormal"
  ''' <summary>
  ''' Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Fakturation-Rechnungsumlagen Rechnungsumlage 8' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Fakturation-Rechnungsumlagen Rechnungsumlage 8' ein.")>
  Public Overridable Property Label_WorkflowProgramBillingCostAllocation8_3ToolTipNormal() As String
    Get
      ' Returns the tooltip for cost allocation 8.
      Return Me._Label_WorkflowProgramBillingCostAllocation8_3ToolTipNormal
    End Get
    Set(ByVal value As String)
      ' Overwrites the tooltip for cost allocation 8.
      Me._Label_WorkflowProgramBillingCostAllocation8_3ToolTipNormal = value
    End Set
  End Property
#End Region

#Region "Label_WorkflowProgramBillingCostAllocation9_1Normal"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung eines Label-Feldes für 'Fakturation-Rechnungsumlagen Rechnungsumlage 9' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Fakturation-Rechnungsumlagen Rechnungsumlage 9' ein.")>
  Public Overridable Property Label_WorkflowProgramBillingCostAllocation9_1Normal() As String
    Get
      ' Returns the caption for cost allocation 9.
      Return Me._Label_WorkflowProgramBillingCostAllocation9_1Normal
    End Get
    Set(ByVal value As String)
      ' Stores the caption for cost allocation 9.
      Me._Label_WorkflowProgramBillingCostAllocation9_1Normal = value
    End Set
  End Property
#End Region

#Region "Label_WorkflowProgramBillingCostAllocation9_3ToolTipNormal"
  ''' <summary>
  ''' Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Fakturation-Rechnungsumlagen Rechnungsumlage 9' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Fakturation-Rechnungsumlagen Rechnungsumlage 9' ein.")>
  Public Overridable Property Label_WorkflowProgramBillingCostAllocation9_3ToolTipNormal() As String
    Get
      ' Returns the tooltip for cost allocation 9.
      Return Me._Label_WorkflowProgramBillingCostAllocation9_3ToolTipNormal
    End Get
    Set(ByVal value As String)
      ' Replaces the tooltip for cost allocation 9.
      Me._Label_WorkflowProgramBillingCostAllocation9_3ToolTipNormal = value
    End Set
  End Property
#End Region

#Region "Label_WorkflowProgramBillingCostAllocation10_1Normal"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung eines Label-Feldes für 'Fakturation-Rechnungsumlagen Rechnungsumlage 10' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Fakturation-Rechnungsumlagen Rechnungsumlage 10' ein.")>
  Public Overridable Property Label_WorkflowProgramBillingCostAllocation10_1Normal() As String
    Get
      ' Returns the caption for cost allocation 10, the last numbered allocation. Its field name
      ' ends in 10_1Normal, so the number is not capped at one digit.
      Return Me._Label_WorkflowProgramBillingCostAllocation10_1Normal
    End Get
    Set(ByVal value As String)
      ' Stores the caption for cost allocation 10. A new allocation label would need its own
      ' property and field following this same pattern.
      Me._Label_WorkflowProgramBillingCostAllocation10_1Normal = value
    End Set
  End Property
#End Region

#Region "Label_WorkflowProgramBillingCostAllocation10_3ToolTipNormal"
  ''' <summary>
  ''' Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Fakturation-Rechnungsumlagen Rechnungsumlage 10' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Fakturation-Rechnungsumlagen Rechnungsumlage 10' ein.")>
  Public Overridable Property Label_WorkflowProgramBillingCostAllocation10_3ToolTipNormal() As String
    Get
      ' Returns the tooltip for cost allocation 10.
      Return Me._Label_WorkflowProgramBillingCostAllocation10_3ToolTipNormal
    End Get
    Set(ByVal value As String)
      ' Overwrites the tooltip for cost allocation 10.
      Me._Label_WorkflowProgramBillingCostAllocation10_3ToolTipNormal = value
    End Set
  End Property
#End Region

#Region "Label_WorkflowProgramBillingCostAllocationText1_1Normal"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung eines Label-Feldes für 'Fakturation-Rechnungsumlagen Rechnungsumlage-Text 1' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Fakturation-Rechnungsumlagen Rechnungsumlage-Text 1' ein.")>
  Public Overridable Property Label_WorkflowProgramBillingCostAllocationText1_1Normal() As String
    Get
      ' Returns the caption for cost-allocation text 1. The three text labels form their own
      ' series, separate from the ten numbered allocation labels.
      Return Me._Label_WorkflowProgramBillingCostAllocationText1_1Normal
    End Get
    Set(ByVal value As String)
      ' Stores the caption for cost-allocation text 1. It is unrelated to the cost allocation 1
      ' caption despite the shared number.
      Me._Label_WorkflowProgramBillingCostAllocationText1_1Normal = value
    End Set
  End Property
#End Region

#Region "Label_WorkflowProgramBillingCostAllocationText1_3ToolTipNormal"
  ''' <summary>
  ''' Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Fakturation-Rechnungsumlagen Rechnungsumlage-Text 1' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Fakturation-Rechnungsumlagen Rechnungsumlage-Text 1' ein.")>
  Public Overridable Property Label_WorkflowProgramBillingCostAllocationText1_3ToolTipNormal() As String
    Get
      ' Returns the tooltip for cost-allocation text 1.
      Return Me._Label_WorkflowProgramBillingCostAllocationText1_3ToolTipNormal
    End Get
    Set(ByVal value As String)
      ' Replaces the tooltip for cost-allocation text 1.
      Me._Label_WorkflowProgramBillingCostAllocationText1_3ToolTipNormal = value
    End Set
  End Property
#End Region

#Region "Label_WorkflowProgramBillingCostAllocationText2_1Normal"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung eines Label-Feldes für 'Fakturation-Rechnungsumlagen Rechnungsumlage-Text 2' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Fakturation-Rechnungsumlagen Rechnungsumlage-Text 2' ein.")>
  Public Overridable Property Label_WorkflowProgramBillingCostAllocationText2_1Normal() As String
    Get
      ' Returns the caption for cost-allocation text 2.
      Return Me._Label_WorkflowProgramBillingCostAllocationText2_1Normal
    End Get
    Set(ByVal value As String)
      ' Stores the caption for cost-allocation text 2.
      Me._Label_WorkflowProgramBillingCostAllocationText2_1Normal = value
    End Set
  End Property
#End Region

#Region "Label_WorkflowProgramBillingCostAllocationText2_3ToolTipNormal"
  ''' <summary>
  ''' Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Fakturation-Rechnungsumlagen Rechnungsumlage-Text 2' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Fakturation-Rechnungsumlagen Rechnungsumlage-Text 2' ein.")>
  Public Overridable Property Label_WorkflowProgramBillingCostAllocationText2_3ToolTipNormal() As String
    Get
      ' Returns the tooltip for cost-allocation text 2.
      Return Me._Label_WorkflowProgramBillingCostAllocationText2_3ToolTipNormal
    End Get
    Set(ByVal value As String)
      ' Overwrites the tooltip for cost-allocation text 2.
      Me._Label_WorkflowProgramBillingCostAllocationText2_3ToolTipNormal = value
    End Set
  End Property
#End Region

#Region "Label_WorkflowProgramBillingCostAllocationText3_1Normal"
  ''' <summary>
  ''' Hier geben Sie die Beschriftung eines Label-Feldes für 'Fakturation-Rechnungsumlagen Rechnungsumlage-Text 3' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die Beschriftung eines Label-Feldes für 'Fakturation-Rechnungsumlagen Rechnungsumlage-Text 3' ein.")>
  Public Overridable Property Label_WorkflowProgramBillingCostAllocationText3_1Normal() As String
    Get
      ' Returns the caption for cost-allocation text 3, the last text label in this category.
      Return Me._Label_WorkflowProgramBillingCostAllocationText3_1Normal
    End Get
    Set(ByVal value As String)
      ' Stores the caption for cost-allocation text 3.
      Me._Label_WorkflowProgramBillingCostAllocationText3_1Normal = value
    End Set
  End Property
#End Region

#Region "Label_WorkflowProgramBillingCostAllocationText3_3ToolTipNormal"
  ''' <summary>
  ''' Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Fakturation-Rechnungsumlagen Rechnungsumlage-Text 3' ein.
  ''' </summary>
  <System.ComponentModel.Category("Workflow_Program")>
  <System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes 'Fakturation-Rechnungsumlagen Rechnungsumlage-Text 3' ein.")>
  Public Overridable Property Label_WorkflowProgramBillingCostAllocationText3_3ToolTipNormal() As String
    Get
      ' Returns the tooltip for cost-allocation text 3.
      Return Me._Label_WorkflowProgramBillingCostAllocationText3_3ToolTipNormal
    End Get
    Set(ByVal value As String)
      ' Replaces the tooltip for cost-allocation text 3. This is the final accessor in the
      ' Workflow_Program region.
      Me._Label_WorkflowProgramBillingCostAllocationText3_3ToolTipNormal = value
    End Set
  End Property
#End Region

#End Region

End Class
