' Exposes caption values for one settings area as public, overridable properties of the partial
' LanguageOptions class, each a thin wrapper over its own backing field. There are two kinds. The
' Text-typed label properties have setters that discard Nothing, so a label can be replaced but
' never cleared. The String-typed radio-button captions and tooltips have setters that store any
' value, including Nothing. Every property carries Category and Description attributes, so a
' PropertyGrid groups them under Workflow_Program with German help text, and only the Text-typed
' ones also ask the designer to serialize their contents. No property reads or changes another's
' field, so they can be assigned in any order.
Imports System.ComponentModel

Partial Public Class LanguageOptions


#Region "Workflow - Program"

	''' <summary>
	''' Category puts this property in the Workflow_Program group of a PropertyGrid, like every
	''' other property in this region; changing the string on one property moves it to another
	''' group. The DesignerSerializationVisibility.Content attribute below makes the designer write
	''' out the members of the Text object rather than a new object reference, so the existing
	''' instance is filled in instead of being replaced.
	''' </summary>
	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Kunde - Standard Versand-Art' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_DefaultMainInlay_CustomerDispatch As Text
		Get
			' Returns the stored reference itself. Text must be a reference type, because the
			' setter compares it with IsNot Nothing, so a caller that changes members of the
			' returned object changes the label held here.
			Return _txt_Workflow_Program_DefaultMainInlay_CustomerDispatch
		End Get
		Set(value As Text)
			' Nothing is silently ignored and the field keeps its previous value. For example,
			' assigning a new Text and then Nothing leaves the new Text in place, and the getter
			' still returns it. No exception is raised, so a caller cannot tell that the
			' assignment was dropped.
			If value IsNot Nothing Then _txt_Workflow_Program_DefaultMainInlay_CustomerDispatch = value
		End Set
	End Property

	''' <summary>
	''' This and the dispatch label above are the only two customer-default Text labels in this
	''' region. The currency label follows the same guard rule, so a change to that rule should be
	''' repeated in every Text property here to keep them behaving alike.
	''' </summary>
	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Kunde - Standard Währung' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_DefaultMainInlay_CustomerCurrency As Text
		Get
			' Overridable lets a derived class replace this getter, and the setter too. An
			' override that skips the Nothing check no longer protects the field the way these
			' setters do.
			Return _txt_Workflow_Program_DefaultMainInlay_CustomerCurrency
		End Get
		Set(value As Text)
			' A Nothing value read from a language source never reaches the field. Whatever Text
			' was assigned earlier survives a partial or empty update of this label.
			If value IsNot Nothing Then _txt_Workflow_Program_DefaultMainInlay_CustomerCurrency = value
		End Set
	End Property

	''' <summary>
	''' Begins the seven distributor-default Text labels: state, language, main type, payment
	''' practice, delivery condition, dispatch and currency. They are independent fields, so setting
	''' one never touches the matching customer or producer label.
	''' </summary>
	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Lieferant - Standard Land' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_DefaultMainInlay_DistributorState As Text
		Get
			' Reads only this label's own field; nothing is computed or shared with the customer
			' or producer variants of the same setting.
			Return _txt_Workflow_Program_DefaultMainInlay_DistributorState
		End Get
		Set(value As Text)
			' The same Nothing guard as the other Text setters, so the distributor country label
			' stays at its last non-Nothing value.
			If value IsNot Nothing Then _txt_Workflow_Program_DefaultMainInlay_DistributorState = value
		End Set
	End Property

	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Lieferant - Standard Sprache' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_DefaultMainInlay_DistributorLanguage As Text
		Get
			' The getter has no fallback. If no Text was ever assigned, it returns whatever the
			' backing field started with.
			Return _txt_Workflow_Program_DefaultMainInlay_DistributorLanguage
		End Get
		Set(value As Text)
			' Dropping Nothing here keeps the language label stable when an incomplete set of
			' captions is applied over an existing one.
			If value IsNot Nothing Then _txt_Workflow_Program_DefaultMainInlay_DistributorLanguage = value
		End Set
	End Property

	''' <summary>
	''' The Description string is metadata shown as help text in the grid. Editing it changes
	''' nothing at run time, and the property name, not this text, is what code uses to reach the
	''' label.
	''' </summary>
	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Lieferant - Standard Stammsatz-Type (Lieferanten-Art)' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_DefaultMainInlay_DistributorMainType As Text
		Get
			Return _txt_Workflow_Program_DefaultMainInlay_DistributorMainType
		End Get
		Set(value As Text)
			' Only a non-Nothing Text replaces the stored label; any other assignment leaves the
			' distributor main-type caption unchanged.
			If value IsNot Nothing Then _txt_Workflow_Program_DefaultMainInlay_DistributorMainType = value
		End Set
	End Property

	''' <summary>
	''' Payment practice exists only for distributors in this region. No customer, producer, agent,
	''' association or user property of that kind appears here.
	''' </summary>
	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Lieferant - Standard Zahlungs-Art' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_DefaultMainInlay_DistributorPaymentPractice As Text
		Get
			Return _txt_Workflow_Program_DefaultMainInlay_DistributorPaymentPractice
		End Get
		Set(value As Text)
			' Ignores Nothing, like every Text setter in this file, so the payment-practice label
			' can be swapped but not removed through this property.
			If value IsNot Nothing Then _txt_Workflow_Program_DefaultMainInlay_DistributorPaymentPractice = value
		End Set
	End Property

	''' <summary>
	''' Delivery condition is also a distributor-only label in this region. It is stored separately
	''' and does not affect the dispatch label that follows.
	''' </summary>
	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Lieferant - Standard Liefer-Art' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_DefaultMainInlay_DistributorDeliveryCondition As Text
		Get
			Return _txt_Workflow_Program_DefaultMainInlay_DistributorDeliveryCondition
		End Get
		Set(value As Text)
			' A Nothing assignment is dropped before the field is touched, so the previous
			' delivery-condition Text stays valid.
			If value IsNot Nothing Then _txt_Workflow_Program_DefaultMainInlay_DistributorDeliveryCondition = value
		End Set
	End Property

	''' <summary>
	''' The distributor dispatch label is a separate field from the customer dispatch label at the
	''' top. The two can hold different Text objects, and updating one leaves the other as it was.
	''' </summary>
	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Lieferant - Standard Versand-Art' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_DefaultMainInlay_DistributorDispatch As Text
		Get
			Return _txt_Workflow_Program_DefaultMainInlay_DistributorDispatch
		End Get
		Set(value As Text)
			' Keeps the last non-Nothing Text. Assigning the same instance again simply stores it
			' again with no side effect.
			If value IsNot Nothing Then _txt_Workflow_Program_DefaultMainInlay_DistributorDispatch = value
		End Set
	End Property

	''' <summary>
	''' The distributor currency label mirrors the customer currency label, but only the field named
	''' here is read or written.
	''' </summary>
	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Lieferant - Standard Währung' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_DefaultMainInlay_DistributorCurrency As Text
		Get
			Return _txt_Workflow_Program_DefaultMainInlay_DistributorCurrency
		End Get
		Set(value As Text)
			' Same guard: Nothing leaves the distributor currency caption as it was.
			If value IsNot Nothing Then _txt_Workflow_Program_DefaultMainInlay_DistributorCurrency = value
		End Set
	End Property

	''' <summary>
	''' Begins the three producer-default Text labels: state, language and main type. The agent,
	''' association and user groups below repeat the same three-label pattern with their own fields.
	''' </summary>
	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Hersteller - Standard Land' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_DefaultMainInlay_ProducerState As Text
		Get
			Return _txt_Workflow_Program_DefaultMainInlay_ProducerState
		End Get
		Set(value As Text)
			' A Nothing value cannot reset the producer country label. Clearing it would need a
			' non-Nothing Text whose own members are emptied.
			If value IsNot Nothing Then _txt_Workflow_Program_DefaultMainInlay_ProducerState = value
		End Set
	End Property

	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Hersteller - Standard Sprache' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_DefaultMainInlay_ProducerLanguage As Text
		Get
			' Returns the producer language label without any lookup, so the value changes only
			' when this property's setter accepts a new Text.
			Return _txt_Workflow_Program_DefaultMainInlay_ProducerLanguage
		End Get
		Set(value As Text)
			If value IsNot Nothing Then _txt_Workflow_Program_DefaultMainInlay_ProducerLanguage = value
		End Set
	End Property

	''' <summary>
	''' The main-type label here is independent of the distributor and agent main-type labels; each
	''' group keeps its own backing field.
	''' </summary>
	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Hersteller - Standard Stammsatz-Type (Herstellers-Art)' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_DefaultMainInlay_ProducerMainType As Text
		Get
			Return _txt_Workflow_Program_DefaultMainInlay_ProducerMainType
		End Get
		Set(value As Text)
			' Dropping Nothing keeps the producer main-type caption assigned even if a later
			' update leaves it out.
			If value IsNot Nothing Then _txt_Workflow_Program_DefaultMainInlay_ProducerMainType = value
		End Set
	End Property

	''' <summary>
	''' Begins the agent group, the same state, language and main-type trio as the producer group,
	''' stored in separate fields.
	''' </summary>
	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Vertreter - Standard Land' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_DefaultMainInlay_AgentState As Text
		Get
			Return _txt_Workflow_Program_DefaultMainInlay_AgentState
		End Get
		Set(value As Text)
			' Rejects Nothing like the other Text setters, so the agent country label always keeps
			' a previously accepted value.
			If value IsNot Nothing Then _txt_Workflow_Program_DefaultMainInlay_AgentState = value
		End Set
	End Property

	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Vertreter - Standard Sprache' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_DefaultMainInlay_AgentLanguage As Text
		Get
			Return _txt_Workflow_Program_DefaultMainInlay_AgentLanguage
		End Get
		Set(value As Text)
			' A non-Nothing Text replaces the agent language label outright; the old instance is
			' no longer held by this property.
			If value IsNot Nothing Then _txt_Workflow_Program_DefaultMainInlay_AgentLanguage = value
		End Set
	End Property

	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Vertreter - Standard Stammsatz-Type (Vertreter-Art)' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_DefaultMainInlay_AgentMainType As Text
		Get
			Return _txt_Workflow_Program_DefaultMainInlay_AgentMainType
		End Get
		Set(value As Text)
			' Only non-Nothing values reach the agent main-type field, so the getter never returns
			' Nothing after a Text has been assigned once.
			If value IsNot Nothing Then _txt_Workflow_Program_DefaultMainInlay_AgentMainType = value
		End Set
	End Property

	''' <summary>
	''' Begins the association group, again a state, language and main-type trio with its own fields
	''' and the same Nothing guard.
	''' </summary>
	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Verband - Standard Land' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_DefaultMainInlay_AssociationState As Text
		Get
			Return _txt_Workflow_Program_DefaultMainInlay_AssociationState
		End Get
		Set(value As Text)
			' Assignments of Nothing are discarded here, so the association country label cannot
			' be cleared through this setter.
			If value IsNot Nothing Then _txt_Workflow_Program_DefaultMainInlay_AssociationState = value
		End Set
	End Property

	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Verband - Standard Sprache' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_DefaultMainInlay_AssociationLanguage As Text
		Get
			Return _txt_Workflow_Program_DefaultMainInlay_AssociationLanguage
		End Get
		Set(value As Text)
			' Keeps the earlier association language Text whenever Nothing is passed in.
			If value IsNot Nothing Then _txt_Workflow_Program_DefaultMainInlay_AssociationLanguage = value
		End Set
	End Property

	''' <summary>
	''' The association main type is the last of the four main-type labels before the user group,
	''' and each stays separate from the others.
	''' </summary>
	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Verband - Standard Stammsatz-Type (Verband-Art)' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_DefaultMainInlay_AssociationMainType As Text
		Get
			Return _txt_Workflow_Program_DefaultMainInlay_AssociationMainType
		End Get
		Set(value As Text)
			' Applies the Nothing guard to the association main-type label as well.
			If value IsNot Nothing Then _txt_Workflow_Program_DefaultMainInlay_AssociationMainType = value
		End Set
	End Property

	''' <summary>
	''' Begins the user group, the last trio of Text labels and the final properties that carry
	''' DesignerSerializationVisibility.Content in this region.
	''' </summary>
	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Mitarbeiter - Standard Land' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_DefaultMainInlay_UserState As Text
		Get
			Return _txt_Workflow_Program_DefaultMainInlay_UserState
		End Get
		Set(value As Text)
			' Nothing is ignored, so the user country label keeps its last accepted Text.
			If value IsNot Nothing Then _txt_Workflow_Program_DefaultMainInlay_UserState = value
		End Set
	End Property

	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Mitarbeiter - Standard Sprache' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_DefaultMainInlay_UserLanguage As Text
		Get
			Return _txt_Workflow_Program_DefaultMainInlay_UserLanguage
		End Get
		Set(value As Text)
			' Same rule for the user language label: only a non-Nothing Text changes what the
			' getter returns.
			If value IsNot Nothing Then _txt_Workflow_Program_DefaultMainInlay_UserLanguage = value
		End Set
	End Property

	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Workflow - Programm - Voreinstellung Mitarbeiter - Standard Stammsatz-Type (Mitarbeiter-Art)' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Workflow_Program_DefaultMainInlay_UserMainType As Text
		Get
			Return _txt_Workflow_Program_DefaultMainInlay_UserMainType
		End Get
		Set(value As Text)
			' Last of the guarded Text setters; the String properties that follow store whatever
			' they are given.
			If value IsNot Nothing Then _txt_Workflow_Program_DefaultMainInlay_UserMainType = value
		End Set
	End Property


	''' <summary>
	''' Radio-button captions are plain Strings with no DesignerSerializationVisibility attribute,
	''' so the designer serializes the string value itself. Each caption property ending in _1Normal
	''' pairs with one ending in _3ToolTipNormal for the same address kind.
	''' </summary>
	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Workflow - Programm - Voreinstellung Kunde - Standard-Anzeige der Adresse des Kunden: Besuchsadresse' an.")>
	Public Overridable Property RadioButton_Workflow_Program_DefaultMainInlayCustomerAddressCharacterVisitor_1Normal As String
		Get
			Return RadioButton_Workflow_Program_DefaultMainInlayCustomerAddressCharacterVisitor_1Normal_Private
		End Get
		Set(value As String)
			' Unlike the Text setters above, this stores any value, including Nothing, so code
			' that reads the caption must handle Nothing.
			RadioButton_Workflow_Program_DefaultMainInlayCustomerAddressCharacterVisitor_1Normal_Private = value
		End Set
	End Property

	''' <summary>
	''' The tooltip string is held in its own backing field, so changing the caption above never
	''' updates this tooltip, and the reverse is also true.
	''' </summary>
	<Category("Workflow_Program")>
	<Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Workflow - Programm - Voreinstellung Kunde - Standard-Anzeige der Adresse des Kunden: Besuchsadresse' an.")>
	Public Overridable Property RadioButton_Workflow_Program_DefaultMainInlayCustomerAddressCharacterVisitor_3ToolTipNormal As String
		Get
			Return RadioButton_Workflow_Program_DefaultMainInlayCustomerAddressCharacterVisitor_3ToolTipNormal_Private
		End Get
		Set(value As String)
			' Stores the value as given, without trimming, defaulting or a Nothing check.
			RadioButton_Workflow_Program_DefaultMainInlayCustomerAddressCharacterVisitor_3ToolTipNormal_Private = value
		End Set
	End Property

	''' <summary>
	''' The customer shipping-address caption. Visitor, shipping, billing and contact-person
	''' captions form four parallel pairs for customers, and the distributor group repeats the same
	''' structure.
	''' </summary>
	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Workflow - Programm - Voreinstellung Kunde - Standard-Anzeige der Adresse des Kunden: Lieferadresse' an.")>
	Public Overridable Property RadioButton_Workflow_Program_DefaultMainInlayCustomerAddressCharacterShipping_1Normal As String
		Get
			Return RadioButton_Workflow_Program_DefaultMainInlayCustomerAddressCharacterShipping_1Normal_Private
		End Get
		Set(value As String)
			' Any string, including an empty one or Nothing, replaces the stored caption.
			RadioButton_Workflow_Program_DefaultMainInlayCustomerAddressCharacterShipping_1Normal_Private = value
		End Set
	End Property

	<Category("Workflow_Program")>
	<Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Workflow - Programm - Voreinstellung Kunde - Standard-Anzeige der Adresse des Kunden: Lieferadresse' an.")>
	Public Overridable Property RadioButton_Workflow_Program_DefaultMainInlayCustomerAddressCharacterShipping_3ToolTipNormal As String
		Get
			Return RadioButton_Workflow_Program_DefaultMainInlayCustomerAddressCharacterShipping_3ToolTipNormal_Private
		End Get
		Set(value As String)
			' As with every String setter here, assigning Nothing clears the tooltip rather than
			' keeping the old text.
			RadioButton_Workflow_Program_DefaultMainInlayCustomerAddressCharacterShipping_3ToolTipNormal_Private = value
		End Set
	End Property

	''' <summary>
	''' The billing-address caption pair for customers follows the same unguarded get and set
	''' pattern as the visitor and shipping pairs.
	''' </summary>
	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Workflow - Programm - Voreinstellung Kunde - Standard-Anzeige der Adresse des Kunden: Rechnungsadresse' an.")>
	Public Overridable Property RadioButton_Workflow_Program_DefaultMainInlayCustomerAddressCharacterBilling_1Normal As String
		Get
			Return RadioButton_Workflow_Program_DefaultMainInlayCustomerAddressCharacterBilling_1Normal_Private
		End Get
		Set(value As String)
			RadioButton_Workflow_Program_DefaultMainInlayCustomerAddressCharacterBilling_1Normal_Private = value
		End Set
	End Property

	<Category("Workflow_Program")>
	<Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Workflow - Programm - Voreinstellung Kunde - Standard-Anzeige der Adresse des Kunden: Rechnungsadresse' an.")>
	Public Overridable Property RadioButton_Workflow_Program_DefaultMainInlayCustomerAddressCharacterBilling_3ToolTipNormal As String
		Get
			Return RadioButton_Workflow_Program_DefaultMainInlayCustomerAddressCharacterBilling_3ToolTipNormal_Private
		End Get
		Set(value As String)
			' Overwrites the billing tooltip unconditionally; the last assignment always wins.
			RadioButton_Workflow_Program_DefaultMainInlayCustomerAddressCharacterBilling_3ToolTipNormal_Private = value
		End Set
	End Property

	''' <summary>
	''' The contact-person pair closes the customer address captions. No property ties its values to
	''' the customer Text labels above.
	''' </summary>
	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Workflow - Programm - Voreinstellung Kunde - Standard-Anzeige der Adresse des Kunden: Ansprechpartner-Adresse' an.")>
	Public Overridable Property RadioButton_Workflow_Program_DefaultMainInlayCustomerAddressCharacterContactPerson_1Normal As String
		Get
			Return RadioButton_Workflow_Program_DefaultMainInlayCustomerAddressCharacterContactPerson_1Normal_Private
		End Get
		Set(value As String)
			RadioButton_Workflow_Program_DefaultMainInlayCustomerAddressCharacterContactPerson_1Normal_Private = value
		End Set
	End Property

	<Category("Workflow_Program")>
	<Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Workflow - Programm - Voreinstellung Kunde - Standard-Anzeige der Adresse des Kunden: Ansprechpartner-Adresse' an.")>
	Public Overridable Property RadioButton_Workflow_Program_DefaultMainInlayCustomerAddressCharacterContactPerson_3ToolTipNormal As String
		Get
			Return RadioButton_Workflow_Program_DefaultMainInlayCustomerAddressCharacterContactPerson_3ToolTipNormal_Private
		End Get
		Set(value As String)
			' Stores the tooltip directly into its own field, with no validation.
			RadioButton_Workflow_Program_DefaultMainInlayCustomerAddressCharacterContactPerson_3ToolTipNormal_Private = value
		End Set
	End Property

	''' <summary>
	''' Begins the distributor address captions, the same four caption and tooltip pairs as for
	''' customers, stored in separate fields, so the two groups can differ.
	''' </summary>
	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Workflow - Programm - Voreinstellung Lieferant - Standard-Anzeige der Adresse des Lieferanten: Besuchsadresse' an.")>
	Public Overridable Property RadioButton_Workflow_Program_DefaultMainInlayDistributorAddressCharacterVisitor_1Normal As String
		Get
			Return RadioButton_Workflow_Program_DefaultMainInlayDistributorAddressCharacterVisitor_1Normal_Private
		End Get
		Set(value As String)
			' Accepts Nothing, so clearing the distributor visitor caption is possible here,
			' unlike with the Text labels.
			RadioButton_Workflow_Program_DefaultMainInlayDistributorAddressCharacterVisitor_1Normal_Private = value
		End Set
	End Property

	<Category("Workflow_Program")>
	<Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Workflow - Programm - Voreinstellung Lieferant - Standard-Anzeige der Adresse des Lieferanten: Besuchsadresse' an.")>
	Public Overridable Property RadioButton_Workflow_Program_DefaultMainInlayDistributorAddressCharacterVisitor_3ToolTipNormal As String
		Get
			Return RadioButton_Workflow_Program_DefaultMainInlayDistributorAddressCharacterVisitor_3ToolTipNormal_Private
		End Get
		Set(value As String)
			' Writes the distributor visitor tooltip without touching the matching caption.
			RadioButton_Workflow_Program_DefaultMainInlayDistributorAddressCharacterVisitor_3ToolTipNormal_Private = value
		End Set
	End Property

	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Workflow - Programm - Voreinstellung Lieferant - Standard-Anzeige der Adresse des Lieferanten: Lieferadresse' an.")>
	Public Overridable Property RadioButton_Workflow_Program_DefaultMainInlayDistributorAddressCharacterShipping_1Normal As String
		Get
			Return RadioButton_Workflow_Program_DefaultMainInlayDistributorAddressCharacterShipping_1Normal_Private
		End Get
		Set(value As String)
			' Stores the distributor shipping caption as given.
			RadioButton_Workflow_Program_DefaultMainInlayDistributorAddressCharacterShipping_1Normal_Private = value
		End Set
	End Property

	<Category("Workflow_Program")>
	<Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Workflow - Programm - Voreinstellung Lieferant - Standard-Anzeige der Adresse des Lieferanten: Lieferadresse' an.")>
	Public Overridable Property RadioButton_Workflow_Program_DefaultMainInlayDistributorAddressCharacterShipping_3ToolTipNormal As String
		Get
			Return RadioButton_Workflow_Program_DefaultMainInlayDistributorAddressCharacterShipping_3ToolTipNormal_Private
		End Get
		Set(value As String)
			RadioButton_Workflow_Program_DefaultMainInlayDistributorAddressCharacterShipping_3ToolTipNormal_Private = value
		End Set
	End Property

	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Workflow - Programm - Voreinstellung Lieferant - Standard-Anzeige der Adresse des Lieferanten: Rechnungsadresse' an.")>
	Public Overridable Property RadioButton_Workflow_Program_DefaultMainInlayDistributorAddressCharacterBilling_1Normal As String
		Get
			Return RadioButton_Workflow_Program_DefaultMainInlayDistributorAddressCharacterBilling_1Normal_Private
		End Get
		Set(value As String)
			' Unconditional store of the distributor billing caption.
			RadioButton_Workflow_Program_DefaultMainInlayDistributorAddressCharacterBilling_1Normal_Private = value
		End Set
	End Property

	<Category("Workflow_Program")>
	<Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Workflow - Programm - Voreinstellung Lieferant - Standard-Anzeige der Adresse des Lieferanten: Rechnungsadresse' an.")>
	Public Overridable Property RadioButton_Workflow_Program_DefaultMainInlayDistributorAddressCharacterBilling_3ToolTipNormal As String
		Get
			Return RadioButton_Workflow_Program_DefaultMainInlayDistributorAddressCharacterBilling_3ToolTipNormal_Private
		End Get
		Set(value As String)
			RadioButton_Workflow_Program_DefaultMainInlayDistributorAddressCharacterBilling_3ToolTipNormal_Private = value
		End Set
	End Property

	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Workflow - Programm - Voreinstellung Lieferant - Standard-Anzeige der Adresse des Lieferanten: Ansprechpartner-Adresse' an.")>
	Public Overridable Property RadioButton_Workflow_Program_DefaultMainInlayDistributorAddressCharacterContactPerson_1Normal As String
		Get
			Return RadioButton_Workflow_Program_DefaultMainInlayDistributorAddressCharacterContactPerson_1Normal_Private
		End Get
		Set(value As String)
			' Stores the distributor contact-person caption; its tooltip is the next property.
			RadioButton_Workflow_Program_DefaultMainInlayDistributorAddressCharacterContactPerson_1Normal_Private = value
		End Set
	End Property

	<Category("Workflow_Program")>
	<Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Workflow - Programm - Voreinstellung Lieferant - Standard-Anzeige der Adresse des Lieferanten: Ansprechpartner-Adresse' an.")>
	Public Overridable Property RadioButton_Workflow_Program_DefaultMainInlayDistributorAddressCharacterContactPerson_3ToolTipNormal As String
		Get
			Return RadioButton_Workflow_Program_DefaultMainInlayDistributorAddressCharacterContactPerson_3ToolTipNormal_Private
		End Get
		Set(value As String)
			' Ends the distributor pairs; the value is kept as passed, Nothing included.
			RadioButton_Workflow_Program_DefaultMainInlayDistributorAddressCharacterContactPerson_3ToolTipNormal_Private = value
		End Set
	End Property

	''' <summary>
	''' Begins the producer address captions, which use their own fields, separate from the customer
	''' and distributor ones.
	''' </summary>
	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Workflow - Programm - Voreinstellung Hersteller - Standard-Anzeige der Adresse des Herstellers: Besuchsadresse' an.")>
	Public Overridable Property RadioButton_Workflow_Program_DefaultMainInlayProducerAddressCharacterVisitor_1Normal As String
		Get
			Return RadioButton_Workflow_Program_DefaultMainInlayProducerAddressCharacterVisitor_1Normal_Private
		End Get
		Set(value As String)
			' The producer visitor caption accepts any string, including Nothing.
			RadioButton_Workflow_Program_DefaultMainInlayProducerAddressCharacterVisitor_1Normal_Private = value
		End Set
	End Property

	<Category("Workflow_Program")>
	<Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Workflow - Programm - Voreinstellung Hersteller - Standard-Anzeige der Adresse des Herstellers: Besuchsadresse' an.")>
	Public Overridable Property RadioButton_Workflow_Program_DefaultMainInlayProducerAddressCharacterVisitor_3ToolTipNormal As String
		Get
			Return RadioButton_Workflow_Program_DefaultMainInlayProducerAddressCharacterVisitor_3ToolTipNormal_Private
		End Get
		Set(value As String)
			' Stores the producer visitor tooltip independently of its caption.
			RadioButton_Workflow_Program_DefaultMainInlayProducerAddressCharacterVisitor_3ToolTipNormal_Private = value
		End Set
	End Property

	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Workflow - Programm - Voreinstellung Hersteller - Standard-Anzeige der Adresse des Herstellers: Lieferadresse' an.")>
	Public Overridable Property RadioButton_Workflow_Program_DefaultMainInlayProducerAddressCharacterShipping_1Normal As String
		Get
			Return RadioButton_Workflow_Program_DefaultMainInlayProducerAddressCharacterShipping_1Normal_Private
		End Get
		Set(value As String)
			' Any assignment replaces the producer shipping caption.
			RadioButton_Workflow_Program_DefaultMainInlayProducerAddressCharacterShipping_1Normal_Private = value
		End Set
	End Property

	<Category("Workflow_Program")>
	<Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Workflow - Programm - Voreinstellung Hersteller - Standard-Anzeige der Adresse des Herstellers: Lieferadresse' an.")>
	Public Overridable Property RadioButton_Workflow_Program_DefaultMainInlayProducerAddressCharacterShipping_3ToolTipNormal As String
		Get
			Return RadioButton_Workflow_Program_DefaultMainInlayProducerAddressCharacterShipping_3ToolTipNormal_Private
		End Get
		Set(value As String)
			' Stores the producer shipping tooltip with no Nothing guard.
			RadioButton_Workflow_Program_DefaultMainInlayProducerAddressCharacterShipping_3ToolTipNormal_Private = value
		End Set
	End Property

	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Workflow - Programm - Voreinstellung Hersteller - Standard-Anzeige der Adresse des Herstellers: Rechnungsadresse' an.")>
	Public Overridable Property RadioButton_Workflow_Program_DefaultMainInlayProducerAddressCharacterBilling_1Normal As String
		Get
			Return RadioButton_Workflow_Program_DefaultMainInlayProducerAddressCharacterBilling_1Normal_Private
		End Get
		Set(value As String)
			' Stores the producer billing caption directly.
			RadioButton_Workflow_Program_DefaultMainInlayProducerAddressCharacterBilling_1Normal_Private = value
		End Set
	End Property

	<Category("Workflow_Program")>
	<Description("Hier geben Sie die ToolTip Beschriftung für Radio-Buttons im Bereich 'Workflow - Programm - Voreinstellung Hersteller - Standard-Anzeige der Adresse des Herstellers: Rechnungsadresse' an.")>
	Public Overridable Property RadioButton_Workflow_Program_DefaultMainInlayProducerAddressCharacterBilling_3ToolTipNormal As String
		Get
			Return RadioButton_Workflow_Program_DefaultMainInlayProducerAddressCharacterBilling_3ToolTipNormal_Private
		End Get
		Set(value As String)
			' Replaces the producer billing tooltip unconditionally.
			RadioButton_Workflow_Program_DefaultMainInlayProducerAddressCharacterBilling_3ToolTipNormal_Private = value
		End Set
	End Property

	''' <summary>
	''' The producer contact-person caption is the last property in this region, and it follows the
	''' same unguarded String pattern.
	''' </summary>
	<Category("Workflow_Program")>
	<Description("Hier geben Sie die Beschriftung für Radio-Buttons im Bereich 'Workflow - Programm - Voreinstellung Hersteller - Standard-Anzeige der Adresse des Herstellers: Ansprechpartner-Adresse' an.")>
	Public Overridable Property RadioButton_Workflow_Program_DefaultMainInlayProducerAddressCharacterContactPerson_1Normal As String
		Get
			Return RadioButton_Workflow_Program_DefaultMainInlayProducerAddressCharacterContactPerson_1Normal_Private
		End Get
		Set(value As String)
			' Stores the value as given; Nothing clears the caption.
			RadioButton_Workflow_Program_DefaultMainInlayProducerAddressCharacterContactPerson_1Normal_Private = value
		End Set
	End Property

#End Region

End Class
