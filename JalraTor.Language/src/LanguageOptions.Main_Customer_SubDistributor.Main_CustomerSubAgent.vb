' Holds the captions, tooltips, list-view column headings and message-box texts for a customer's
' distributor records and agent records, each as a read-write property of LanguageOptions that an
' editor such as a PropertyGrid can show and change. CategoryAttribute groups properties by
' comparing its exact string, and DescriptionAttribute supplies the German help text shown for the
' selected entry. Most properties read and write a matching field ending in _Private, while the
' rest are auto-properties whose storage the compiler generates. No property reads another, and no
' order of calls is required: each value is stored on the instance and returned unchanged.
Option Explicit On
Option Infer On
Option Strict On

Imports System.ComponentModel

Partial Public Class LanguageOptions
	Implements iLanguage_KanBan

#Region "Main_Customer_SubDistributor"

	''' <summary>
	''' Auto-property of type Text marked DesignerSerializationVisibility.Content, so a designer
	''' serializer writes out the members of the object this returns instead of assigning a new
	''' reference. If the property is still Nothing there is no content to write. Nothing in this
	''' declaration creates an instance.
	''' </summary>
	<CategoryAttribute("Main_Customer_SubDistributor"),
	DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Kunde - Lieferantinfo - Kontakt-Info' ein."),
	DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_MainCustomerSubDistributor_ContactInfo As Text

	''' <summary>
	''' Carries the same category string as its neighbours. A PropertyGrid groups by comparing that
	''' text, so any other spelling would place this caption under a separate heading.
	''' </summary>
	<CategoryAttribute("Main_Customer_SubDistributor"),
	DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Kunde - Lieferantinfo - Umsatzplan' ein."),
	DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_MainCustomerSubDistributor_SalesPlan As Text

	''' <summary>
	''' Being Overridable, a derived class can replace this property. The override must stay
	''' read-write, because a ReadOnly or WriteOnly property cannot override a read-write one.
	''' </summary>
	<CategoryAttribute("Main_Customer_SubDistributor"),
	DescriptionAttribute("Hier geben Sie die Beschriftung des Labels für 'Kunde - Lieferantinfo - nächster Kontakt am (Datum)' ein."),
	DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_MainCustomerSubDistributor_ContactNextDate As Text

	''' <summary>
	''' Unlike the Text captions above, this is a plain String held in an explicit backing field. It
	''' has no DesignerSerializationVisibility attribute, so the designer uses the default Visible
	''' mode and serializes the string value itself.
	''' </summary>
	<CategoryAttribute("Main_Customer_SubDistributor"),
 DescriptionAttribute("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Produktlistung' an.")>
	Public Overridable Property CheckBoxMainCustomerSubDistributorProductListing_1Normal As String
		Get
			' Returns the field exactly as stored. No fallback text is substituted, so a caller
			' that reads this before anything was assigned gets whatever the field held initially.
			Return CheckBoxMainCustomerSubDistributorProductListing_1Normal_Private
		End Get
		Set(value As String)
			' Stores the value without any check, so Nothing and empty strings are kept and handed
			' back by the getter. The getter and setter must keep naming the same field, or reads
			' and writes would drift apart.
			CheckBoxMainCustomerSubDistributorProductListing_1Normal_Private = value
		End Set
	End Property

	''' <summary>
	''' The _3ToolTipNormal suffix marks the tooltip text that pairs with the _1Normal caption of
	''' the same area, as the two descriptions show. The two values are stored separately, so
	''' setting one leaves the other unchanged.
	''' </summary>
	<CategoryAttribute("Main_Customer_SubDistributor"),
 DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Produktlistung' an.")>
	Public Overridable Property CheckBoxMainCustomerSubDistributorProductListing_3ToolTipNormal As String
		Get
			Return CheckBoxMainCustomerSubDistributorProductListing_3ToolTipNormal_Private
		End Get
		Set(value As String)
			CheckBoxMainCustomerSubDistributorProductListing_3ToolTipNormal_Private = value
		End Set
	End Property

	''' <summary>
	''' Caption for the customer-lock check box, followed by its tooltip. Both use the same category
	''' string, so a grouped editor lists them next to each other.
	''' </summary>
	<CategoryAttribute("Main_Customer_SubDistributor"),
 DescriptionAttribute("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Kunde gesperrt' an.")>
	Public Overridable Property CheckBoxMainCustomerSubDistributorCustomerLock_1Normal As String
		Get
			Return CheckBoxMainCustomerSubDistributorCustomerLock_1Normal_Private
		End Get
		Set(value As String)
			' Plain assignment that raises no change notification. Code already showing the old
			' caption only sees the new one when it reads the property again.
			CheckBoxMainCustomerSubDistributorCustomerLock_1Normal_Private = value
		End Set
	End Property

	<CategoryAttribute("Main_Customer_SubDistributor"),
 DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Kunden-Sperre' an.")>
	Public Overridable Property CheckBoxMainCustomerSubDistributorCustomerLock_3ToolTipNormal As String
		Get
			Return CheckBoxMainCustomerSubDistributorCustomerLock_3ToolTipNormal_Private
		End Get
		Set(value As String)
			CheckBoxMainCustomerSubDistributorCustomerLock_3ToolTipNormal_Private = value
		End Set
	End Property


	''' <summary>
	''' No access modifier is written here. A property declared without one in a Visual Basic class
	''' is Public, so these list-view headings are as reachable as the explicitly Public properties
	''' above.
	''' </summary>
	<CategoryAttribute("Main_Customer_SubDistributor"),
	DescriptionAttribute("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Lieferant' an.")>
	Overridable Property ListViewHeadlineSearchMainCustomerSubDistributorDistributor_1Normal As String
		Get
			Return ListViewHeadlineSearchMainCustomerSubDistributorDistributor_1Normal_Private
		End Get
		Set(value As String)
			ListViewHeadlineSearchMainCustomerSubDistributorDistributor_1Normal_Private = value
		End Set
	End Property

	''' <summary>
	''' Each heading in this run has the same shape: the getter returns its own _Private field and
	''' the setter overwrites it. No heading reads or depends on another.
	''' </summary>
	<CategoryAttribute("Main_Customer_SubDistributor"),
	DescriptionAttribute("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Vertreter' an.")>
	Overridable Property ListViewHeadlineSearchMainCustomerSubDistributorAgent_1Normal As String
		Get
			Return ListViewHeadlineSearchMainCustomerSubDistributorAgent_1Normal_Private
		End Get
		Set(value As String)
			ListViewHeadlineSearchMainCustomerSubDistributorAgent_1Normal_Private = value
		End Set
	End Property

	''' <summary>
	''' Heading for the customer number as kept for the distributor. It is stored apart from the
	''' agent-side number heading further down, so the two screens can label that column
	''' differently.
	''' </summary>
	<CategoryAttribute("Main_Customer_SubDistributor"),
	DescriptionAttribute("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Kunden-Nummer (Lieferant)' an.")>
	Overridable Property ListViewHeadlineSearchMainCustomerSubDistributorNumber_1Normal As String
		Get
			Return ListViewHeadlineSearchMainCustomerSubDistributorNumber_1Normal_Private
		End Get
		Set(value As String)
			ListViewHeadlineSearchMainCustomerSubDistributorNumber_1Normal_Private = value
		End Set
	End Property

	''' <summary>
	''' Adding a new search column follows this pattern: one more property with its own _Private
	''' field, and the same category string so it joins this group.
	''' </summary>
	<CategoryAttribute("Main_Customer_SubDistributor"),
	DescriptionAttribute("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Kategorie' an.")>
	Overridable Property ListViewHeadlineSearchMainCustomerSubDistributorCategory_1Normal As String
		Get
			Return ListViewHeadlineSearchMainCustomerSubDistributorCategory_1Normal_Private
		End Get
		Set(value As String)
			' Overwrites only this heading. The stored text is not trimmed or validated, so
			' leading spaces or an empty value reach the list view unchanged.
			ListViewHeadlineSearchMainCustomerSubDistributorCategory_1Normal_Private = value
		End Set
	End Property

	<CategoryAttribute("Main_Customer_SubDistributor"),
	DescriptionAttribute("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Kunden-Art' an.")>
	Overridable Property ListViewHeadlineSearchMainCustomerSubDistributorCustomerCharacter_1Normal As String
		Get
			Return ListViewHeadlineSearchMainCustomerSubDistributorCustomerCharacter_1Normal_Private
		End Get
		Set(value As String)
			ListViewHeadlineSearchMainCustomerSubDistributorCustomerCharacter_1Normal_Private = value
		End Set
	End Property

	''' <summary>
	''' Holds only the heading text for the 'since' column. It carries no format for the dates shown
	''' beneath it.
	''' </summary>
	<CategoryAttribute("Main_Customer_SubDistributor"),
	DescriptionAttribute("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - seit' an.")>
	Overridable Property ListViewHeadlineSearchMainCustomerSubDistributorSince_1Normal As String
		Get
			Return ListViewHeadlineSearchMainCustomerSubDistributorSince_1Normal_Private
		End Get
		Set(value As String)
			ListViewHeadlineSearchMainCustomerSubDistributorSince_1Normal_Private = value
		End Set
	End Property

	''' <summary>
	''' Payment, delivery and dispatch headings follow. Each is independent, so renaming one
	''' property leaves the others and their fields untouched.
	''' </summary>
	<CategoryAttribute("Main_Customer_SubDistributor"),
	DescriptionAttribute("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Zahlung-Art' an.")>
	Overridable Property ListViewHeadlineSearchMainCustomerSubDistributorPaymentPractice_1Normal As String
		Get
			Return ListViewHeadlineSearchMainCustomerSubDistributorPaymentPractice_1Normal_Private
		End Get
		Set(value As String)
			ListViewHeadlineSearchMainCustomerSubDistributorPaymentPractice_1Normal_Private = value
		End Set
	End Property

	<CategoryAttribute("Main_Customer_SubDistributor"),
	DescriptionAttribute("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Liefer-Art' an.")>
	Overridable Property ListViewHeadlineSearchMainCustomerSubDistributorDeliveryCondition_1Normal As String
		Get
			Return ListViewHeadlineSearchMainCustomerSubDistributorDeliveryCondition_1Normal_Private
		End Get
		Set(value As String)
			ListViewHeadlineSearchMainCustomerSubDistributorDeliveryCondition_1Normal_Private = value
		End Set
	End Property


	''' <summary>
	''' The blank line above is cosmetic. This property belongs to the same category as the headings
	''' before it.
	''' </summary>
	<CategoryAttribute("Main_Customer_SubDistributor"),
	DescriptionAttribute("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Versand-Art' an.")>
	Overridable Property ListViewHeadlineSearchMainCustomerSubDistributorDispatch_1Normal As String
		Get
			Return ListViewHeadlineSearchMainCustomerSubDistributorDispatch_1Normal_Private
		End Get
		Set(value As String)
			ListViewHeadlineSearchMainCustomerSubDistributorDispatch_1Normal_Private = value
		End Set
	End Property

	<CategoryAttribute("Main_Customer_SubDistributor"),
	DescriptionAttribute("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Beleg-Merkmal' an.")>
	Overridable Property ListViewHeadlineSearchMainCustomerSubDistributorDocumentNote_1Normal As String
		Get
			Return ListViewHeadlineSearchMainCustomerSubDistributorDocumentNote_1Normal_Private
		End Get
		Set(value As String)
			ListViewHeadlineSearchMainCustomerSubDistributorDocumentNote_1Normal_Private = value
		End Set
	End Property

	''' <summary>
	''' Heading text only. The limit value itself is neither stored nor checked by this property.
	''' </summary>
	<CategoryAttribute("Main_Customer_SubDistributor"),
	DescriptionAttribute("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Limit' an.")>
	Overridable Property ListViewHeadlineSearchMainCustomerSubDistributorLimit_1Normal As String
		Get
			Return ListViewHeadlineSearchMainCustomerSubDistributorLimit_1Normal_Private
		End Get
		Set(value As String)
			ListViewHeadlineSearchMainCustomerSubDistributorLimit_1Normal_Private = value
		End Set
	End Property

	''' <summary>
	''' Heading for who assigned the limit. It is kept separate from the limit heading above, so the
	''' two columns can be relabelled independently.
	''' </summary>
	<CategoryAttribute("Main_Customer_SubDistributor"),
	DescriptionAttribute("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Limit vergeben von' an.")>
	Overridable Property ListViewHeadlineSearchMainCustomerSubDistributorLimitAssignedBy_1Normal As String
		Get
			Return ListViewHeadlineSearchMainCustomerSubDistributorLimitAssignedBy_1Normal_Private
		End Get
		Set(value As String)
			ListViewHeadlineSearchMainCustomerSubDistributorLimitAssignedBy_1Normal_Private = value
		End Set
	End Property

	''' <summary>
	''' Price-category heading, using the same getter and setter pattern with its own backing field.
	''' </summary>
	<CategoryAttribute("Main_Customer_SubDistributor"),
	DescriptionAttribute("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Preis-Kategorie' an.")>
	Overridable Property ListViewHeadlineSearchMainCustomerSubDistributorPriceCategory_1Normal As String
		Get
			Return ListViewHeadlineSearchMainCustomerSubDistributorPriceCategory_1Normal_Private
		End Get
		Set(value As String)
			ListViewHeadlineSearchMainCustomerSubDistributorPriceCategory_1Normal_Private = value
		End Set
	End Property


	''' <summary>
	''' Independent of the product-listing check-box caption earlier in this region. The two share a
	''' subject but no storage, so changing one leaves the other as it was.
	''' </summary>
	<CategoryAttribute("Main_Customer_SubDistributor"),
	DescriptionAttribute("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Artikel-Listung' an.")>
	Overridable Property ListViewHeadlineSearchMainCustomerSubDistributorProductListing_1Normal As String
		Get
			Return ListViewHeadlineSearchMainCustomerSubDistributorProductListing_1Normal_Private
		End Get
		Set(value As String)
			ListViewHeadlineSearchMainCustomerSubDistributorProductListing_1Normal_Private = value
		End Set
	End Property

	<CategoryAttribute("Main_Customer_SubDistributor"),
	DescriptionAttribute("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Währung' an.")>
	Overridable Property ListViewHeadlineSearchMainCustomerSubDistributorCurrency_1Normal As String
		Get
			Return ListViewHeadlineSearchMainCustomerSubDistributorCurrency_1Normal_Private
		End Get
		Set(value As String)
			' Replaces the stored currency heading. A Nothing value is accepted and then returned
			' by the getter.
			ListViewHeadlineSearchMainCustomerSubDistributorCurrency_1Normal_Private = value
		End Set
	End Property

	''' <summary>
	''' Heading for the allowance column, grouped under the same category as the other search
	''' headings.
	''' </summary>
	<CategoryAttribute("Main_Customer_SubDistributor"),
	DescriptionAttribute("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Rabatt' an.")>
	Overridable Property ListViewHeadlineSearchMainCustomerSubDistributorAllowance_1Normal As String
		Get
			Return ListViewHeadlineSearchMainCustomerSubDistributorAllowance_1Normal_Private
		End Get
		Set(value As String)
			ListViewHeadlineSearchMainCustomerSubDistributorAllowance_1Normal_Private = value
		End Set
	End Property


	''' <summary>
	''' The lock heading and the lock-reason heading that follows are two separate strings. A list
	''' showing both columns has to read both properties.
	''' </summary>
	<CategoryAttribute("Main_Customer_SubDistributor"),
	DescriptionAttribute("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Sperre' an.")>
	Overridable Property ListViewHeadlineSearchMainCustomerSubDistributorLock_1Normal As String
		Get
			Return ListViewHeadlineSearchMainCustomerSubDistributorLock_1Normal_Private
		End Get
		Set(value As String)
			ListViewHeadlineSearchMainCustomerSubDistributorLock_1Normal_Private = value
		End Set
	End Property

	<CategoryAttribute("Main_Customer_SubDistributor"),
	DescriptionAttribute("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Sperrgrund' an.")>
	Overridable Property ListViewHeadlineSearchMainCustomerSubDistributorLockInfo_1Normal As String
		Get
			Return ListViewHeadlineSearchMainCustomerSubDistributorLockInfo_1Normal_Private
		End Get
		Set(value As String)
			ListViewHeadlineSearchMainCustomerSubDistributorLockInfo_1Normal_Private = value
		End Set
	End Property


	''' <summary>
	''' First of three free-text headings numbered 1 to 3. The number is only part of the name, so
	''' code that chooses a heading by index has to map the index to the matching property itself.
	''' </summary>
	<CategoryAttribute("Main_Customer_SubDistributor"),
	DescriptionAttribute("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Sonstige Info 1' an.")>
	Overridable Property ListViewHeadlineSearchMainCustomerSubDistributorOtherInfo1_1Normal As String
		Get
			Return ListViewHeadlineSearchMainCustomerSubDistributorOtherInfo1_1Normal_Private
		End Get
		Set(value As String)
			ListViewHeadlineSearchMainCustomerSubDistributorOtherInfo1_1Normal_Private = value
		End Set
	End Property

	<CategoryAttribute("Main_Customer_SubDistributor"),
	DescriptionAttribute("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Sonstige Info 2' an.")>
	Overridable Property ListViewHeadlineSearchMainCustomerSubDistributorOtherInfo2_1Normal As String
		Get
			Return ListViewHeadlineSearchMainCustomerSubDistributorOtherInfo2_1Normal_Private
		End Get
		Set(value As String)
			ListViewHeadlineSearchMainCustomerSubDistributorOtherInfo2_1Normal_Private = value
		End Set
	End Property


	''' <summary>
	''' Third free-text heading, and the last of the explicit-field search headings in this region.
	''' </summary>
	<CategoryAttribute("Main_Customer_SubDistributor"),
	DescriptionAttribute("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Sonstige Info 3' an.")>
	Overridable Property ListViewHeadlineSearchMainCustomerSubDistributorOtherInfo3_1Normal As String
		Get
			Return ListViewHeadlineSearchMainCustomerSubDistributorOtherInfo3_1Normal_Private
		End Get
		Set(value As String)
			ListViewHeadlineSearchMainCustomerSubDistributorOtherInfo3_1Normal_Private = value
		End Set
	End Property

	''' <summary>
	''' Auto-property with no written backing field. The compiler names its hidden storage
	''' _lsv_clm_Main_Customer_SubDistributor_Contact_Start, so no other member of the class may use
	''' that name.
	''' </summary>
	<CategoryAttribute("Main_Customer_SubDistributor"),
	DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Suchoption - Kontakt-Startdatum' ein."),
	DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Overridable Property lsv_clm_Main_Customer_SubDistributor_Contact_Start As String

	''' <summary>
	''' Column caption for the contact end date. Together with the start-date caption above it forms
	''' the pair of contact-period columns.
	''' </summary>
	<CategoryAttribute("Main_Customer_SubDistributor"),
	DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Suchoption - Kontakt-Enddatum' ein."),
	DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Overridable Property lsv_clm_Main_Customer_SubDistributor_Contact_End As String

	''' <summary>
	''' Column caption for the contact rhythm, stored in the same auto-property way as the other
	''' column captions in this run.
	''' </summary>
	<CategoryAttribute("Main_Customer_SubDistributor"),
	DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Suchoption - Kontakt-Rhythmus' ein."),
	DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Overridable Property lsv_clm_Main_Customer_SubDistributor_Contact_Rhythmus As String

	''' <summary>
	''' Column caption for the next-contact date. It parallels
	''' lbl_MainCustomerSubDistributor_ContactNextDate but is a String rather than a Text, so the
	''' two are read and assigned differently.
	''' </summary>
	<CategoryAttribute("Main_Customer_SubDistributor"),
	DescriptionAttribute("Hier geben Sie die Beschriftung des List-View-Columns für 'Suchoption - nächster Kontakt' ein."),
	DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
	Overridable Property lsv_clm_Main_Customer_SubDistributor_Contact_NextDate As String

	''' <summary>
	''' Supplies only the wording of the confirmation shown before a distributor record is deleted.
	''' Displaying the box and acting on the answer are not done by this property.
	''' </summary>
	<CategoryAttribute("Main_Customer_SubDistributor"),
	 DescriptionAttribute("Hier geben Sie die Nachricht einer Message-Box für das Löschen einer Lieferantinfo des Kunden ein.")>
	Overridable Property MessageBoxDataSetMainCustomerSubDistributorDelete As String
		Get
			Return MessageBoxDataSetMainCustomerSubDistributorDelete_Private
		End Get
		Set(value As String)
			MessageBoxDataSetMainCustomerSubDistributorDelete_Private = value
		End Set
	End Property

	''' <summary>
	''' Wording for a distributor that is already recorded for the customer. The duplicate check
	''' itself is not made here; this property only returns the stored text.
	''' </summary>
	<CategoryAttribute("Main_Customer_SubDistributor"),
	DescriptionAttribute("Hier geben Sie die Nachricht ein, wenn der eigegebene Lieferant bereits bei dem Kunde hinterlegt wurde.")>
	Overridable Property MessageBoxNoDoubleDistributorRecords As String
		Get
			Return MessageBoxNoDoubleDistributorRecords_Private
		End Get
		Set(value As String)
			MessageBoxNoDoubleDistributorRecords_Private = value
		End Set
	End Property

	''' <summary>
	''' Wording for when no distributor has been entered. Like the other message texts it is
	''' returned verbatim, with no placeholders filled in.
	''' </summary>
	<CategoryAttribute("Main_Customer_SubDistributor"),
	DescriptionAttribute("Hier geben Sie die Nachricht ein, wenn kein Lieferant hinterlegt wurde.")>
	Overridable Property MessageBoxMissingDistributor As String
		Get
			Return MessageBoxMissingDistributor_Private
		End Get
		Set(value As String)
			MessageBoxMissingDistributor_Private = value
		End Set
	End Property

#End Region

#Region "Main CustomerSubAgent"

	''' <summary>
	''' The agent area uses the category string 'Main CustomerSubAgent', with a space, unlike the
	''' underscore form above. A grouped editor therefore lists these properties under a heading of
	''' their own, apart from the distributor properties.
	''' </summary>
	<CategoryAttribute("Main CustomerSubAgent"),
	DescriptionAttribute("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Vertreterinformation des Kunden' an.")>
	Overridable Property LabelHeadlineMainCustomerSubAgent_1Normal As String
		Get
			Return LabelHeadlineMainCustomerSubAgent_1Normal_Private
		End Get
		Set(value As String)
			LabelHeadlineMainCustomerSubAgent_1Normal_Private = value
		End Set
	End Property

	''' <summary>
	''' Tooltip paired with the agent headline caption. It is stored separately, so leaving it empty
	''' does not affect the caption.
	''' </summary>
	<CategoryAttribute("Main CustomerSubAgent"),
	DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Vertreterinformation des Kunden' an.")>
	Overridable Property LabelHeadlineMainCustomerSubAgent_3ToolTipNormal As String
		Get
			Return LabelHeadlineMainCustomerSubAgent_3ToolTipNormal_Private
		End Get
		Set(value As String)
			LabelHeadlineMainCustomerSubAgent_3ToolTipNormal_Private = value
		End Set
	End Property

	''' <summary>
	''' Headline for the list of agent records already entered for the customer. It is distinct from
	''' the headline above, which labels the entry area.
	''' </summary>
	<CategoryAttribute("Main CustomerSubAgent"),
	DescriptionAttribute("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Angelegte Vertreterinformationen des Kunden' an.")>
	Overridable Property LabelHeadlineMainCustomerSubAgentRegister_1Normal As String
		Get
			Return LabelHeadlineMainCustomerSubAgentRegister_1Normal_Private
		End Get
		Set(value As String)
			LabelHeadlineMainCustomerSubAgentRegister_1Normal_Private = value
		End Set
	End Property

	''' <summary>
	''' Tooltip for the registered-agents headline, following the caption and tooltip pairing.
	''' </summary>
	<CategoryAttribute("Main CustomerSubAgent"),
	DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Überschrift Label-Feldes für 'Angelegte Vertreterinformationen des Kunden' an.")>
	Overridable Property LabelHeadlineMainCustomerSubAgentRegister_3ToolTipNormal As String
		Get
			Return LabelHeadlineMainCustomerSubAgentRegister_3ToolTipNormal_Private
		End Get
		Set(value As String)
			LabelHeadlineMainCustomerSubAgentRegister_3ToolTipNormal_Private = value
		End Set
	End Property

	''' <summary>
	''' Caption for the agent field. The next property is its tooltip, linked only by the shared
	''' name stem.
	''' </summary>
	<CategoryAttribute("Main CustomerSubAgent"),
	DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Vertreter' an.")>
	Overridable Property LabelMainCustomerSubAgentAgent_1Normal As String
		Get
			Return LabelMainCustomerSubAgentAgent_1Normal_Private
		End Get
		Set(value As String)
			LabelMainCustomerSubAgentAgent_1Normal_Private = value
		End Set
	End Property

	<CategoryAttribute("Main CustomerSubAgent"),
	DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Lieferant' an.")>
	Overridable Property LabelMainCustomerSubAgentAgent_3ToolTipNormal As String
		Get
			Return LabelMainCustomerSubAgentAgent_3ToolTipNormal_Private
		End Get
		Set(value As String)
			LabelMainCustomerSubAgentAgent_3ToolTipNormal_Private = value
		End Set
	End Property

	''' <summary>
	''' Caption for the customer number on the agent side, separate from the distributor-side number
	''' heading.
	''' </summary>
	<CategoryAttribute("Main CustomerSubAgent"),
	DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Kunden-Nummer' an.")>
	Overridable Property LabelMainCustomerSubAgentNumber_1Normal As String
		Get
			Return LabelMainCustomerSubAgentNumber_1Normal_Private
		End Get
		Set(value As String)
			LabelMainCustomerSubAgentNumber_1Normal_Private = value
		End Set
	End Property

	<CategoryAttribute("Main CustomerSubAgent"),
	DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Kunden-Nummer' an.")>
	Overridable Property LabelMainCustomerSubAgentNumber_3ToolTipNormal As String
		Get
			Return LabelMainCustomerSubAgentNumber_3ToolTipNormal_Private
		End Get
		Set(value As String)
			LabelMainCustomerSubAgentNumber_3ToolTipNormal_Private = value
		End Set
	End Property

	''' <summary>
	''' Category caption for the agent area. Its tooltip follows with the _3ToolTipNormal suffix.
	''' </summary>
	<CategoryAttribute("Main CustomerSubAgent"),
	DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Kategorie' an.")>
	Overridable Property LabelMainCustomerSubAgentCategory_1Normal As String
		Get
			Return LabelMainCustomerSubAgentCategory_1Normal_Private
		End Get
		Set(value As String)
			LabelMainCustomerSubAgentCategory_1Normal_Private = value
		End Set
	End Property

	<CategoryAttribute("Main CustomerSubAgent"),
	DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Kategorie' an.")>
	Overridable Property LabelMainCustomerSubAgentCategory_3ToolTipNormal As String
		Get
			Return LabelMainCustomerSubAgentCategory_3ToolTipNormal_Private
		End Get
		Set(value As String)
			LabelMainCustomerSubAgentCategory_3ToolTipNormal_Private = value
		End Set
	End Property

	''' <summary>
	''' The category string switches here to 'Customer CustomerSubAgent'. This property and every
	''' label through the contact-info tooltip are grouped under that heading, not under 'Main
	''' CustomerSubAgent' with the earlier agent labels.
	''' </summary>
	<CategoryAttribute("Customer CustomerSubAgent"),
DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Vertreter seit' an.")>
	Overridable Property LabelMainCustomerSubAgentSince_1Normal As String
		Get
			Return LabelMainCustomerSubAgentSince_1Normal_Private
		End Get
		Set(value As String)
			LabelMainCustomerSubAgentSince_1Normal_Private = value
		End Set
	End Property

	<CategoryAttribute("Customer CustomerSubAgent"),
	DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Vertreter seit' an.")>
	Overridable Property LabelMainCustomerSubAgentSince_3ToolTipNormal As String
		Get
			Return LabelMainCustomerSubAgentSince_3ToolTipNormal_Private
		End Get
		Set(value As String)
			LabelMainCustomerSubAgentSince_3ToolTipNormal_Private = value
		End Set
	End Property

	''' <summary>
	''' Caption for the tour field, in the same 'Customer CustomerSubAgent' group as the 'since'
	''' label above.
	''' </summary>
	<CategoryAttribute("Customer CustomerSubAgent"),
	DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Tour' an.")>
	Overridable Property LabelMainCustomerSubAgentTour_1Normal As String
		Get
			Return LabelMainCustomerSubAgentTour_1Normal_Private
		End Get
		Set(value As String)
			LabelMainCustomerSubAgentTour_1Normal_Private = value
		End Set
	End Property

	<CategoryAttribute("Customer CustomerSubAgent"),
	DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Tour' an.")>
	Overridable Property LabelMainCustomerSubAgentTour_3ToolTipNormal As String
		Get
			Return LabelMainCustomerSubAgentTour_3ToolTipNormal_Private
		End Get
		Set(value As String)
			LabelMainCustomerSubAgentTour_3ToolTipNormal_Private = value
		End Set
	End Property

	''' <summary>
	''' Caption for the tour sort order. It is a separate string from the tour caption, so both must
	''' be set for a screen that shows both.
	''' </summary>
	<CategoryAttribute("Customer CustomerSubAgent"),
	DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Tour-Sortierung' an.")>
	Overridable Property LabelMainCustomerSubAgentTourSort_1Normal As String
		Get
			Return LabelMainCustomerSubAgentTourSort_1Normal_Private
		End Get
		Set(value As String)
			LabelMainCustomerSubAgentTourSort_1Normal_Private = value
		End Set
	End Property

	<CategoryAttribute("Customer CustomerSubAgent"),
	DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Tour-Sortierung' an.")>
	Overridable Property LabelMainCustomerSubAgentTourSort_3ToolTipNormal As String
		Get
			Return LabelMainCustomerSubAgentTourSort_3ToolTipNormal_Private
		End Get
		Set(value As String)
			LabelMainCustomerSubAgentTourSort_3ToolTipNormal_Private = value
		End Set
	End Property

	''' <summary>
	''' Caption for the contact-rhythm field on the agent side. It is independent of the
	''' distributor-side rhythm column caption.
	''' </summary>
	<CategoryAttribute("Customer CustomerSubAgent"),
	DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Kontakt-Rhythmus' an.")>
	Overridable Property LabelMainCustomerSubAgentContactFrequency_1Normal As String
		Get
			Return LabelMainCustomerSubAgentContactFrequency_1Normal_Private
		End Get
		Set(value As String)
			LabelMainCustomerSubAgentContactFrequency_1Normal_Private = value
		End Set
	End Property

	<CategoryAttribute("Customer CustomerSubAgent"),
	DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Kontakt-Rhythmus' an.")>
	Overridable Property LabelMainCustomerSubAgentContactFrequency_3ToolTipNormal As String
		Get
			Return LabelMainCustomerSubAgentContactFrequency_3ToolTipNormal_Private
		End Get
		Set(value As String)
			LabelMainCustomerSubAgentContactFrequency_3ToolTipNormal_Private = value
		End Set
	End Property

	''' <summary>
	''' Caption for the agent contact information, the last pair placed under 'Customer
	''' CustomerSubAgent'.
	''' </summary>
	<CategoryAttribute("Customer CustomerSubAgent"),
	DescriptionAttribute("Hier geben Sie die Beschriftung eines Label-Feldes für 'Kontakt-Information' an.")>
	Overridable Property LabelMainCustomerSubAgentContactInfo_1Normal As String
		Get
			Return LabelMainCustomerSubAgentContactInfo_1Normal_Private
		End Get
		Set(value As String)
			LabelMainCustomerSubAgentContactInfo_1Normal_Private = value
		End Set
	End Property

	<CategoryAttribute("Customer CustomerSubAgent"),
	DescriptionAttribute("Hier geben Sie die ToolTip Beschriftung eines Label-Feldes für 'Kontakt-Information' an.")>
	Overridable Property LabelMainCustomerSubAgentContactInfo_3ToolTipNormal As String
		Get
			Return LabelMainCustomerSubAgentContactInfo_3ToolTipNormal_Private
		End Get
		Set(value As String)
			LabelMainCustomerSubAgentContactInfo_3ToolTipNormal_Private = value
		End Set
	End Property


	''' <summary>
	''' Returns to the 'Main CustomerSubAgent' category, so these two list-view headings join the
	''' first agent labels rather than the group just above.
	''' </summary>
	<CategoryAttribute("Main CustomerSubAgent"),
	DescriptionAttribute("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Vertreter' an.")>
	Overridable Property ListViewHeadlineSearchMainCustomerSubAgentAgent_1Normal As String
		Get
			Return ListViewHeadlineSearchMainCustomerSubAgentAgent_1Normal_Private
		End Get
		Set(value As String)
			ListViewHeadlineSearchMainCustomerSubAgentAgent_1Normal_Private = value
		End Set
	End Property

	''' <summary>
	''' Agent-side customer-number heading. It has its own field, so changing it leaves the
	''' distributor-side number heading unchanged.
	''' </summary>
	<CategoryAttribute("Main CustomerSubAgent"),
	DescriptionAttribute("Hier geben Sie die Überschrift für List-View Elemente im Bereich 'Suchoption - Kunden-Nummer' an.")>
	Overridable Property ListViewHeadlineSearchMainCustomerSubAgentNumber_1Normal As String
		Get
			Return ListViewHeadlineSearchMainCustomerSubAgentNumber_1Normal_Private
		End Get
		Set(value As String)
			' Last setter in the class. Like every other setter here, it overwrites its field
			' directly and returns nothing.
			ListViewHeadlineSearchMainCustomerSubAgentNumber_1Normal_Private = value
		End Set
	End Property

#End Region


End Class
