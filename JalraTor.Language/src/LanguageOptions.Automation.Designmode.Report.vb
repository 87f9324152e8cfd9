' Holds the caption texts for two report search screens as overridable properties of the partial
' LanguageOptions class: the document search filter and the event search selection. Each property
' carries Category and Description attributes, so a property grid groups it under
' Report_SearchFilter_Document or Report_Event and shows its help line. Properties typed as Text
' are marked with DesignerSerializationVisibility.Content, so the designer writes out the members
' of the Text object rather than assigning a new reference. String properties carry no such
' attribute and are serialized as plain values. No property reads another, so they can be set and
' read in any order.
Imports CSLanguage
Imports System.ComponentModel


Partial Public Class LanguageOptions
	Implements iLanguage_KanBan


#Region "Variables/Properties"


#Region "Report - Search Filters"

	''' <summary>
	''' Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Belege - Zahlungseingang - Storno-Datum von' ein.
	''' </summary>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Belege - Zahlungseingang - Storno-Datum von' ein.")>
	<System.ComponentModel.Category("Report_SearchFilter_Document")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Report_SearchFilter_Document_IncomingPayments_CancelationDateFrom As Text
		Set(ByVal value As Text)
			' A Nothing value is silently ignored and the earlier Text object stays in the field.
			' Callers therefore cannot clear this caption by assigning Nothing, and the getter
			' keeps returning the previous object.
			If value IsNot Nothing Then _txt_Report_SearchFilter_Document_IncomingPayments_CancelationDateFrom = value
		End Set
		Get
			' Returns the field exactly as held, without copying. Changes a caller makes to the
			' returned Text's members show up in later reads.
			Return _txt_Report_SearchFilter_Document_IncomingPayments_CancelationDateFrom
		End Get
	End Property


	''' <summary>
	''' Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Belege - Zahlungseingang - Storno-Datum bis' ein.
	''' </summary>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Belege - Zahlungseingang - Storno-Datum bis' ein.")>
	<System.ComponentModel.Category("Report_SearchFilter_Document")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Report_SearchFilter_Document_IncomingPayments_CancelationDateTo As Text
		Set(ByVal value As Text)
			' The null guard matches the "von" caption above, so the from/to pair for the
			' cancellation date behaves the same when Nothing is assigned: the old Text is kept.
			If value IsNot Nothing Then _txt_Report_SearchFilter_Document_IncomingPayments_CancelationDateTo = value
		End Set
		Get
			' Returns the same object instance on each call until a non-Nothing value replaces it.
			Return _txt_Report_SearchFilter_Document_IncomingPayments_CancelationDateTo
		End Get
	End Property


	''' <summary>
	''' Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Belege - Zahlungseingang - Storno-Bemerkung' ein.
	''' </summary>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report-Auswahl - Suchfilter Belege - Zahlungseingang - Storno-Bemerkung' ein.")>
	<System.ComponentModel.Category("Report_SearchFilter_Document")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Report_SearchFilter_Document_IncomingPayments_CancelationComment As Text
		Set(ByVal value As Text)
			' Assigning Nothing is ignored, just as for the two date captions. Only a real Text
			' object can replace the stored cancellation comment caption.
			If value IsNot Nothing Then _txt_Report_SearchFilter_Document_IncomingPayments_CancelationComment = value
		End Set
		Get
			' Returns the stored Text as is. The auto-properties further down have no such guard
			' and accept Nothing.
			Return _txt_Report_SearchFilter_Document_IncomingPayments_CancelationComment
		End Get
	End Property


	''' <summary>
	''' Hier geben Sie die Beschriftung des Textfeldes für 'Report - Filter - Kontobewegung - Bewegungsdatum Start' ein.
	''' </summary>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Filter - Kontobewegung - Bewegungsdatum Start' ein.")>
	<System.ComponentModel.Category("Report_SearchFilter_Document")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_ReportSearch_AccountMovement_DateFrom As Text

	''' <summary>
	''' Hier geben Sie die Beschriftung des Textfeldes für 'Report - Filter - Kontobewegung - Bewegungsdatum Ende' ein.
	''' </summary>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Filter - Kontobewegung - Bewegungsdatum Ende' ein.")>
	<System.ComponentModel.Category("Report_SearchFilter_Document")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_ReportSearch_AccountMovement_DateTo As Text

	''' <summary>
	''' Hier geben Sie die Beschriftung des Textfeldes für 'Report - Filter - Kontobewegung - Kommentar der Kontobewegung' ein.
	''' </summary>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Filter - Kontobewegung - Kommentar der Kontobewegung' ein.")>
	<System.ComponentModel.Category("Report_SearchFilter_Document")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_ReportSearch_AccountMovement_Comment As Text


	''' <summary>
	''' Hier geben Sie die Beschriftung des Textfeldes für 'Suchfilter - Beleg - Suche nach Mahndatum 1., 2. oder 3. Mahnung - Start' ein.
	''' </summary>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Suchfilter - Beleg - Suche nach Mahndatum 1., 2. oder 3. Mahnung - Start' ein.")>
	<System.ComponentModel.Category("Report_SearchFilter_Document")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Report_SearchFilter_Document_DunningDate_From As Text

	''' <summary>
	''' Hier geben Sie die Beschriftung des Textfeldes für 'Suchfilter - Beleg - Suche nach Mahndatum 1., 2. oder 3. Mahnung - Ende' ein.
	''' </summary>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Suchfilter - Beleg - Suche nach Mahndatum 1., 2. oder 3. Mahnung - Ende' ein.")>
	<System.ComponentModel.Category("Report_SearchFilter_Document")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Report_SearchFilter_Document_DunningDate_To As Text


	''' <summary>
	''' This caption is a String with no DesignerSerializationVisibility attribute, so the designer
	''' serializes the string value itself. It pairs with the tooltip property that follows, which
	''' describes the same document-date checkbox group.
	''' </summary>
	<Category("Report_SearchFilter_Document")>
	<Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Auswahl nach Beleg-Datum' an.")>
	Public Overridable Property CheckBox_Report_SearchFilterQueryDocumentDate_1Normal() As String
		Set(ByVal value As String)
			' The value is stored without a null check, so assigning Nothing replaces the caption
			' with Nothing, unlike the guarded Text setters above.
			CheckBox_Report_SearchFilterQueryDocumentDate_1Normal_Private = value
		End Set
		Get
			' Returns whatever was last assigned, including Nothing or an empty string. Consumers
			' must handle both.
			Return CheckBox_Report_SearchFilterQueryDocumentDate_1Normal_Private
		End Get
	End Property


	''' <summary>
	''' The suffixes 1Normal and 3ToolTipNormal pair a checkbox caption with its tooltip. Each
	''' checkbox group below follows this caption-then-tooltip order.
	''' </summary>
	<Category("Report_SearchFilter_Document")>
	<Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Auswahl nach Beleg-Datum' an.")>
	Public Overridable Property CheckBox_Report_SearchFilterQueryDocumentDate_3ToolTipNormal() As String
		Set(ByVal value As String)
			' No validation: the tooltip text is taken as given, and Nothing is accepted.
			CheckBox_Report_SearchFilterQueryDocumentDate_3ToolTipNormal_Private = value
		End Set
		Get
			' Returns the stored tooltip text, which may be Nothing if it was never set or was set
			' to Nothing.
			Return CheckBox_Report_SearchFilterQueryDocumentDate_3ToolTipNormal_Private
		End Get
	End Property


	''' <summary>
	''' The property name says CreationDate, but the getter and setter use a field named with
	''' NewDate. Both accessors use the same field, so a rename must change both together or values
	''' will no longer round-trip.
	''' </summary>
	<Category("Report_SearchFilter_Document")>
	<Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Auswahl nach Erfassung-Datum' an.")>
	Public Overridable Property CheckBox_Report_SearchFilterQueryCreationDate_1Normal() As String
		Set(ByVal value As String)
			' Writes to the NewDate-named field, the one the getter below reads, so a value set
			' here is returned unchanged.
			CheckBox_Report_SearchFilterQueryNewDate_1Normal_Private = value
		End Set
		Get
			' Reads the same NewDate-named field the setter writes.
			Return CheckBox_Report_SearchFilterQueryNewDate_1Normal_Private
		End Get
	End Property


	''' <summary>
	''' Tooltip partner of the creation-date caption. It also maps to a NewDate-named field rather
	''' than one named after CreationDate.
	''' </summary>
	<Category("Report_SearchFilter_Document")>
	<Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Auswahl nach Erfassung-Datum' an.")>
	Public Overridable Property CheckBox_Report_SearchFilterQueryCreationDate_3ToolTipNormal() As String
		Set(ByVal value As String)
			' Stores into the NewDate tooltip field with no null check, so Nothing is kept as the
			' tooltip text.
			CheckBox_Report_SearchFilterQueryNewDate_3ToolTipNormal_Private = value
		End Set
		Get
			' Returns the NewDate tooltip field. Property and field names differ only in the
			' CreationDate/NewDate part.
			Return CheckBox_Report_SearchFilterQueryNewDate_3ToolTipNormal_Private
		End Get
	End Property


	''' <summary>
	''' Caption for the checkbox group that filters on the customer's document date. It is a
	''' separate field from the plain document-date caption, so the two can carry different texts.
	''' </summary>
	<Category("Report_SearchFilter_Document")>
	<Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Auswahl nach Beleg-Datum des Kunden' an.")>
	Public Overridable Property CheckBox_Report_SearchFilterQueryDocumentDateCustomer_1Normal() As String
		Set(ByVal value As String)
			' Plain assignment; an empty string or Nothing replaces the caption.
			CheckBox_Report_SearchFilterQueryDocumentDateCustomer_1Normal_Private = value
		End Set
		Get
			' Returns the customer document-date caption as stored.
			Return CheckBox_Report_SearchFilterQueryDocumentDateCustomer_1Normal_Private
		End Get
	End Property


	''' <summary>
	''' Tooltip for the customer document-date group. The setter and getter share one field.
	''' </summary>
	<Category("Report_SearchFilter_Document")>
	<Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Auswahl nach Beleg-Datum des Kunden' an.")>
	Public Overridable Property CheckBox_Report_SearchFilterQueryDocumentDateCustomer_3ToolTipNormal() As String
		Set(ByVal value As String)
			' Stored as given, with no trimming or null check.
			CheckBox_Report_SearchFilterQueryDocumentDateCustomer_3ToolTipNormal_Private = value
		End Set
		Get
			' Returns the tooltip text last assigned.
			Return CheckBox_Report_SearchFilterQueryDocumentDateCustomer_3ToolTipNormal_Private
		End Get
	End Property


	''' <summary>
	''' Caption for the incoming-payment-date checkbox group. It is kept apart from the
	''' cancellation-date captions that follow, which also sit under the incoming-payments naming.
	''' </summary>
	<Category("Report_SearchFilter_Document")>
	<Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Auswahl nach Zahlungseingangs-Datum' an.")>
	Public Overridable Property CheckBox_Report_SearchFilterQueryDocumentIncomingPaymentsDate_1Normal() As String
		Set(ByVal value As String)
			' Assignment replaces the caption unconditionally, including with Nothing.
			CheckBox_Report_SearchFilterQueryDocumentIncomingPaymentsDate_1Normal_Private = value
		End Set
		Get
			' Returns the incoming-payment-date caption field.
			Return CheckBox_Report_SearchFilterQueryDocumentIncomingPaymentsDate_1Normal_Private
		End Get
	End Property


	''' <summary>
	''' Tooltip partner of the incoming-payment-date caption, in the same
	''' Report_SearchFilter_Document category.
	''' </summary>
	<Category("Report_SearchFilter_Document")>
	<Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Auswahl nach Zahlungseingangs-Datum' an.")>
	Public Overridable Property CheckBox_Report_SearchFilterQueryDocumentIncomingPaymentsDate_3ToolTipNormal() As String
		Set(ByVal value As String)
			' No guard: Nothing or an empty string becomes the stored tooltip.
			CheckBox_Report_SearchFilterQueryDocumentIncomingPaymentsDate_3ToolTipNormal_Private = value
		End Set
		Get
			' Returns the stored tooltip unchanged.
			Return CheckBox_Report_SearchFilterQueryDocumentIncomingPaymentsDate_3ToolTipNormal_Private
		End Get
	End Property


	''' <summary>
	''' Caption for the cancellation-date checkbox. The cancellation-date text fields at the top of
	''' the file hold the from/to captions as Text, while this checkbox caption is a String.
	''' </summary>
	<Category("Report_SearchFilter_Document")>
	<Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Auswahl nach Storno-Datum' an.")>
	Public Overridable Property CheckBox_Report_SearchFilterQueryDocumentIncomingPaymentsCancelationDate_1Normal() As String
		Set(ByVal value As String)
			' Unlike the guarded Text setters for the cancellation-date fields, this setter
			' accepts Nothing.
			CheckBox_Report_SearchFilterQueryDocumentIncomingPaymentsCancelationDate_1Normal_Private = value
		End Set
		Get
			' Returns the cancellation-date checkbox caption.
			Return CheckBox_Report_SearchFilterQueryDocumentIncomingPaymentsCancelationDate_1Normal_Private
		End Get
	End Property


	''' <summary>
	''' Tooltip for the cancellation-date checkbox. It is stored and returned through one field.
	''' </summary>
	<Category("Report_SearchFilter_Document")>
	<Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Auswahl nach Storno-Datum' an.")>
	Public Overridable Property CheckBox_Report_SearchFilterQueryDocumentIncomingPaymentsCancelationDate_3ToolTipNormal() As String
		Set(ByVal value As String)
			' Stored as given.
			CheckBox_Report_SearchFilterQueryDocumentIncomingPaymentsCancelationDate_3ToolTipNormal_Private = value
		End Set
		Get
			' Returns the tooltip text last assigned.
			Return CheckBox_Report_SearchFilterQueryDocumentIncomingPaymentsCancelationDate_3ToolTipNormal_Private
		End Get
	End Property


	''' <summary>
	''' Caption for selecting by cancellation itself, as distinct from the cancellation-date caption
	''' above. The two use separate fields, so each can be set on its own.
	''' </summary>
	<Category("Report_SearchFilter_Document")>
	<Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Auswahl nach Storno' an.")>
	Public Overridable Property CheckBox_Report_SearchFilterQueryDocumentIncomingPaymentsCancelation_1Normal() As String
		Set(ByVal value As String)
			' Plain assignment with no null check.
			CheckBox_Report_SearchFilterQueryDocumentIncomingPaymentsCancelation_1Normal_Private = value
		End Set
		Get
			' Returns the cancellation caption field.
			Return CheckBox_Report_SearchFilterQueryDocumentIncomingPaymentsCancelation_1Normal_Private
		End Get
	End Property


	''' <summary>
	''' Tooltip partner of the cancellation caption.
	''' </summary>
	<Category("Report_SearchFilter_Document")>
	<Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Auswahl nach Storno' an.")>
	Public Overridable Property CheckBox_Report_SearchFilterQueryDocumentIncomingPaymentsCancelation_3ToolTipNormal() As String
		Set(ByVal value As String)
			' Any value, including Nothing, replaces the stored tooltip.
			CheckBox_Report_SearchFilterQueryDocumentIncomingPaymentsCancelation_3ToolTipNormal_Private = value
		End Set
		Get
			' Returns the stored tooltip.
			Return CheckBox_Report_SearchFilterQueryDocumentIncomingPaymentsCancelation_3ToolTipNormal_Private
		End Get
	End Property


	''' <summary>
	''' The print-selection captions come in two pairs: InPrint here and Unpressed below. Each pair
	''' has its own fields, so printed and not-printed texts are set separately.
	''' </summary>
	<Category("Report_SearchFilter_Document")>
	<Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Auswahl nach gedruckten Belegen' an.")>
	Public Overridable Property CheckBox_Report_SearchFilterQueryDocumentPrintSelection_InPrint_1Normal() As String
		Set(ByVal value As String)
			' Stores the printed-documents caption without validation.
			CheckBox_Report_SearchFilterQueryDocumentPrintSelection_InPrint_1Normal_Private = value
		End Set
		Get
			' Returns the printed-documents caption.
			Return CheckBox_Report_SearchFilterQueryDocumentPrintSelection_InPrint_1Normal_Private
		End Get
	End Property


	''' <summary>
	''' Tooltip for the printed-documents checkbox.
	''' </summary>
	<Category("Report_SearchFilter_Document")>
	<Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Auswahl nach gedruckten Belegen' an.")>
	Public Overridable Property CheckBox_Report_SearchFilterQueryDocumentPrintSelection_InPrint_3ToolTipNormal() As String
		Set(ByVal value As String)
			' Stored as given, Nothing included.
			CheckBox_Report_SearchFilterQueryDocumentPrintSelection_InPrint_3ToolTipNormal_Private = value
		End Set
		Get
			' Returns the stored tooltip text.
			Return CheckBox_Report_SearchFilterQueryDocumentPrintSelection_InPrint_3ToolTipNormal_Private
		End Get
	End Property


	''' <summary>
	''' Caption for the not-printed documents checkbox. The property name uses Unpressed, and its
	''' fields follow that same name.
	''' </summary>
	<Category("Report_SearchFilter_Document")>
	<Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Auswahl nach nicht gedruckten Belegen' an.")>
	Public Overridable Property CheckBox_Report_SearchFilterQueryDocumentPrintSelection_Unpressed_1Normal() As String
		Set(ByVal value As String)
			' Plain assignment; no null check.
			CheckBox_Report_SearchFilterQueryDocumentPrintSelection_Unpressed_1Normal_Private = value
		End Set
		Get
			' Returns the not-printed caption field.
			Return CheckBox_Report_SearchFilterQueryDocumentPrintSelection_Unpressed_1Normal_Private
		End Get
	End Property


	''' <summary>
	''' Tooltip partner of the not-printed caption.
	''' </summary>
	<Category("Report_SearchFilter_Document")>
	<Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Auswahl nach nicht gedruckten Belegen' an.")>
	Public Overridable Property CheckBox_Report_SearchFilterQueryDocumentPrintSelection_Unpressed_3ToolTipNormal() As String
		Set(ByVal value As String)
			' Any assigned value replaces the tooltip.
			CheckBox_Report_SearchFilterQueryDocumentPrintSelection_Unpressed_3ToolTipNormal_Private = value
		End Set
		Get
			' Returns the stored tooltip.
			Return CheckBox_Report_SearchFilterQueryDocumentPrintSelection_Unpressed_3ToolTipNormal_Private
		End Get
	End Property


	''' <summary>
	''' The identification selection has a Labeled pair here and an Unlabeled pair below, following
	''' the same caption-then-tooltip layout as the print selection.
	''' </summary>
	<Category("Report_SearchFilter_Document")>
	<Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Auswahl nach gekennzeichneten Belegen' an.")>
	Public Overridable Property CheckBox_Report_SearchFilterQueryDocumentIdentificationSelection_Labeled_1Normal() As String
		Set(ByVal value As String)
			' Stores the labeled-documents caption unconditionally.
			CheckBox_Report_SearchFilterQueryDocumentIdentificationSelection_Labeled_1Normal_Private = value
		End Set
		Get
			' Returns the labeled-documents caption.
			Return CheckBox_Report_SearchFilterQueryDocumentIdentificationSelection_Labeled_1Normal_Private
		End Get
	End Property


	''' <summary>
	''' Tooltip for the labeled-documents checkbox.
	''' </summary>
	<Category("Report_SearchFilter_Document")>
	<Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Auswahl nach gekennzeichneten Belegen' an.")>
	Public Overridable Property CheckBox_Report_SearchFilterQueryDocumentIdentificationSelection_Labeled_3ToolTipNormal() As String
		Set(ByVal value As String)
			' Stored as given.
			CheckBox_Report_SearchFilterQueryDocumentIdentificationSelection_Labeled_3ToolTipNormal_Private = value
		End Set
		Get
			' Returns the stored tooltip text.
			Return CheckBox_Report_SearchFilterQueryDocumentIdentificationSelection_Labeled_3ToolTipNormal_Private
		End Get
	End Property


	''' <summary>
	''' Caption for documents without identification. Its fields are separate from the Labeled pair.
	''' </summary>
	<Category("Report_SearchFilter_Document")>
	<Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Auswahl nach nicht gekennzeichneten Belegen' an.")>
	Public Overridable Property CheckBox_Report_SearchFilterQueryDocumentIdentificationSelection_Unlabeled_1Normal() As String
		Set(ByVal value As String)
			' Plain assignment, Nothing accepted.
			CheckBox_Report_SearchFilterQueryDocumentIdentificationSelection_Unlabeled_1Normal_Private = value
		End Set
		Get
			' Returns the unlabeled-documents caption.
			Return CheckBox_Report_SearchFilterQueryDocumentIdentificationSelection_Unlabeled_1Normal_Private
		End Get
	End Property


	''' <summary>
	''' Tooltip partner of the unlabeled caption.
	''' </summary>
	<Category("Report_SearchFilter_Document")>
	<Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Auswahl nach nicht gekennzeichneten Belegen' an.")>
	Public Overridable Property CheckBox_Report_SearchFilterQueryDocumentIdentificationSelection_Unlabeled_3ToolTipNormal() As String
		Set(ByVal value As String)
			' Any value replaces the tooltip.
			CheckBox_Report_SearchFilterQueryDocumentIdentificationSelection_Unlabeled_3ToolTipNormal_Private = value
		End Set
		Get
			' Returns the stored tooltip.
			Return CheckBox_Report_SearchFilterQueryDocumentIdentificationSelection_Unlabeled_3ToolTipNormal_Private
		End Get
	End Property


	''' <summary>
	''' The dunning selection has a Yes pair here and a No pair below. Each caption and tooltip has
	''' its own field.
	''' </summary>
	<Category("Report_SearchFilter_Document")>
	<Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Auswahl nach Belegen mit Mahnen Ja' an.")>
	Public Overridable Property CheckBox_Report_SearchFilterQueryDocumentDunning_Yes_1Normal() As String
		Set(ByVal value As String)
			' Stores the dunning-yes caption with no null check.
			CheckBox_Report_SearchFilterQueryDocumentDunning_Yes_1Normal_Private = value
		End Set
		Get
			' Returns the dunning-yes caption.
			Return CheckBox_Report_SearchFilterQueryDocumentDunning_Yes_1Normal_Private
		End Get
	End Property


	''' <summary>
	''' Tooltip for the dunning-yes checkbox.
	''' </summary>
	<Category("Report_SearchFilter_Document")>
	<Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Auswahl nach Belegen mit Mahnen Ja' an.")>
	Public Overridable Property CheckBox_Report_SearchFilterQueryDocumentDunning_Yes_3ToolTipNormal() As String
		Set(ByVal value As String)
			' Stored as given.
			CheckBox_Report_SearchFilterQueryDocumentDunning_Yes_3ToolTipNormal_Private = value
		End Set
		Get
			' Returns the stored tooltip text.
			Return CheckBox_Report_SearchFilterQueryDocumentDunning_Yes_3ToolTipNormal_Private
		End Get
	End Property


	''' <summary>
	''' Caption for documents with dunning switched off. It is kept separate from the Yes caption
	''' above.
	''' </summary>
	<Category("Report_SearchFilter_Document")>
	<Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Auswahl nach Belegen mit Mahnen Nein' an.")>
	Public Overridable Property CheckBox_Report_SearchFilterQueryDocumentDunning_No_1Normal() As String
		Set(ByVal value As String)
			' Plain assignment, Nothing included.
			CheckBox_Report_SearchFilterQueryDocumentDunning_No_1Normal_Private = value
		End Set
		Get
			' Returns the dunning-no caption.
			Return CheckBox_Report_SearchFilterQueryDocumentDunning_No_1Normal_Private
		End Get
	End Property


	''' <summary>
	''' Tooltip partner of the dunning-no caption.
	''' </summary>
	<Category("Report_SearchFilter_Document")>
	<Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Auswahl nach Belegen mit Mahnen Nein' an.")>
	Public Overridable Property CheckBox_Report_SearchFilterQueryDocumentDunning_No_3ToolTipNormal() As String
		Set(ByVal value As String)
			' Any value replaces the tooltip.
			CheckBox_Report_SearchFilterQueryDocumentDunning_No_3ToolTipNormal_Private = value
		End Set
		Get
			' Returns the stored tooltip.
			Return CheckBox_Report_SearchFilterQueryDocumentDunning_No_3ToolTipNormal_Private
		End Get
	End Property


	''' <summary>
	''' Caption for the checkbox that selects invoices not fully paid. It is the last
	''' caption/tooltip String pair before the Text-typed take-over status checkboxes.
	''' </summary>
	<Category("Report_SearchFilter_Document")>
	<Description("Hier geben Sie die Beschriftung für Check-Boxen im Bereich 'Auswahl - alle nicht komplett bezahlten Rechnungen' an.")>
	Public Overridable Property CheckBox_Report_SearchFilterQueryDocumentIncomingPaymentsNotOk_1Normal() As String
		Set(ByVal value As String)
			' Stores the caption without validation.
			CheckBox_Report_SearchFilterQueryDocumentIncomingPaymentsNotOk_1Normal_Private = value
		End Set
		Get
			' Returns the not-fully-paid caption.
			Return CheckBox_Report_SearchFilterQueryDocumentIncomingPaymentsNotOk_1Normal_Private
		End Get
	End Property


	''' <summary>
	''' Tooltip for the not-fully-paid checkbox. Later checkbox captions in this region are Text
	''' auto-properties with no separate tooltip property.
	''' </summary>
	<Category("Report_SearchFilter_Document")>
	<Description("Hier geben Sie die ToolTip Beschriftung für Check-Boxen im Bereich 'Auswahl - alle nicht komplett bezahlten Rechnungen' an.")>
	Public Overridable Property CheckBox_Report_SearchFilterQueryDocumentIncomingPaymentsNotOk_3ToolTipNormal() As String
		Set(ByVal value As String)
			' Stored as given; Nothing is accepted.
			CheckBox_Report_SearchFilterQueryDocumentIncomingPaymentsNotOk_3ToolTipNormal_Private = value
		End Set
		Get
			' Returns the stored tooltip, which may be Nothing if never assigned.
			Return CheckBox_Report_SearchFilterQueryDocumentIncomingPaymentsNotOk_3ToolTipNormal_Private
		End Get
	End Property


	''' <summary>
	''' Hier geben Sie die Beschriftung der Checkbox für 'Suchfilter - Beleg - Status der Beleg-Übernahme - Ohne Übernahme' ein.
	''' </summary>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Suchfilter - Beleg - Status der Beleg-Übernahme - Ohne Übernahme' ein.")>
	<System.ComponentModel.Category("Report_SearchFilter_Document")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property chk_Report_SearchFilter_Document_TakeOverStatus_None As Text

	''' <summary>
	''' Hier geben Sie die Beschriftung der Checkbox für 'Suchfilter - Beleg - Status der Beleg-Übernahme - Teilweise übernommen' ein.
	''' </summary>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Suchfilter - Beleg - Status der Beleg-Übernahme - Teilweise übernommen' ein.")>
	<System.ComponentModel.Category("Report_SearchFilter_Document")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property chk_Report_SearchFilter_Document_TakeOverStatus_Part As Text


	''' <summary>
	''' Hier geben Sie die Beschriftung der Checkbox für 'Suchfilter - Beleg - Status der Beleg-Übernahme - Komplett übernommen' ein.
	''' </summary>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Suchfilter - Beleg - Status der Beleg-Übernahme - Komplett übernommen' ein.")>
	<System.ComponentModel.Category("Report_SearchFilter_Document")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property chk_Report_SearchFilter_Document_TakeOverStatus_Complete As Text


	''' <summary>
	''' Hier geben Sie die Beschriftung der Checkbox für 'Suchfilter - Beleg - Auswahl nach Mahn-Datum' ein.
	''' </summary>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung der Checkbox für 'Suchfilter - Beleg - Auswahl nach Mahn-Datum' ein.")>
	<System.ComponentModel.Category("Report_SearchFilter_Document")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property chk_Report_SearchFilter_Document_DunningDate As Text


	''' <summary>
	''' Hier geben Sie einen Text für 'Zahlungseingang' an.
	''' </summary>
	<System.ComponentModel.Description("Hier geben Sie einen Text für 'Zahlungseingang' an.")>
	<System.ComponentModel.Category("Report_SearchFilter_Document")>
	Public Overridable Property des_IncomingPayments As String


	''' <summary>
	''' Hier geben Sie einen Text für 'Zahlungsausgang' an.
	''' </summary>
	<System.ComponentModel.Description("Hier geben Sie einen Text für 'Zahlungsausgang' an.")>
	<System.ComponentModel.Category("Report_SearchFilter_Document")>
	Public Overridable Property des_CashOut As String


	''' <summary>
	''' Hier geben Sie einen Text für 'Storno' an.
	''' </summary>
	<System.ComponentModel.Description("Hier geben Sie einen Text für 'Storno' an.")>
	<System.ComponentModel.Category("Report_SearchFilter_Document")>
	Public Overridable Property des_Cancelation As String

#End Region

#Region "Report - Event"


	''' <summary>
	''' Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Ereignis - Überschrift' ein.
	''' </summary>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Ereignis - Überschrift' ein.")>
	<System.ComponentModel.Category("Report_Event")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Report_Event_SearchFilter_Headline As Text


	''' <summary>
	''' Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Ereignis - Auswahl Negieren' ein.
	''' </summary>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Ereignis - Auswahl Negieren' ein.")>
	<System.ComponentModel.Category("Report_Event")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Report_Event_SearchFilter_SelectionNegatived As Text


	''' <summary>
	''' Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Ereignis - Erfassungs-Datum' ein.
	''' </summary>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Ereignis - Erfassungs-Datum' ein.")>
	<System.ComponentModel.Category("Report_Event")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Report_Event_SearchFilter_NewDate As Text


	''' <summary>
	''' Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Ereignis - Start-Datum' ein.
	''' </summary>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Ereignis - Start-Datum' ein.")>
	<System.ComponentModel.Category("Report_Event")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Report_Event_SearchFilter_StartDate As Text


	''' <summary>
	''' Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Ereignis - End-Datum' ein.
	''' </summary>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Ereignis - End-Datum' ein.")>
	<System.ComponentModel.Category("Report_Event")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Report_Event_SearchFilter_EndDate As Text


	''' <summary>
	''' Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Ereignis - Titel' ein.
	''' </summary>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Labels für 'Report - Suchauswahl - Ereignis - Titel' ein.")>
	<System.ComponentModel.Category("Report_Event")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Report_Event_SearchFilter_Title As Text


	''' <summary>
	''' Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Ereignis - Erfassungs-Datum von' ein.
	''' </summary>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Ereignis - Erfassungs-Datum von' ein.")>
	<System.ComponentModel.Category("Report_Event")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Report_Event_SearchFilter_NewDateFrom As Text


	''' <summary>
	''' Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Ereignis - Erfassungs-Datum bis' ein.
	''' </summary>
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Textfeldes für 'Report - Suchauswahl - Ereignis - Erfassungs-Datum bis' ein.")>
	<System.ComponentModel.Category("Report_Event")>
	<System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Content)>
	Public Overridable Property txt_Report_Event_SearchFilter_NewDateTo As Text

#End Region


#End Region


End Class
