' Holds the caption texts for the columns of a document list, one String property per column, so
' the labels can be edited or swapped per language instead of being fixed in the view. Each
' property only reads or writes its own private field, with no validation, trimming or defaulting,
' so a getter returns exactly what was last assigned, including Nothing or an empty string. The
' System.ComponentModel attributes place every property here in the "Main_Document" group of a
' property grid and show an edit hint there. Calls may come in any order, and no property reads or
' writes another property's field.
Imports System.ComponentModel

''' <summary>
''' Die Language-Options zur Angabe der Bezeichnungen für Domain: 'CSLanguage'.
''' </summary>
Partial Public Class LanguageOptions
	Implements iLanguage_KanBan

#Region "KanBan"


#Region "Beleg"

#Region "DataList"

	''' <summary>
	''' Erstellungs-Datum
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Erstellungs-Datum' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Document_CreationDate As String
		Get
			' The getter hands back the stored caption as is; if nothing was ever assigned, the
			' String field still holds its default, Nothing, and callers must cope with that.
			Return _lsv_clm_Main_Document_CreationDate
		End Get
		Set(value As String)
			' Assignment is unchecked: setting "Erstellt am" and reading back yields "Erstellt
			' am", and setting Nothing or "" is kept the same way.
			_lsv_clm_Main_Document_CreationDate = value
		End Set
	End Property

	''' <summary>
	''' Beleg-Art
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Beleg-Art' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Document_Type As String
		Get
			' Because the property is Overridable, a derived class can replace this accessor and
			' return a different caption without touching the field shown here.
			Return _lsv_clm_Main_Document_Type
		End Get
		Set(value As String)
			' No change event is raised, so anything that already shows this caption keeps the old
			' text until it reads the property again.
			_lsv_clm_Main_Document_Type = value
		End Set
	End Property

	''' <summary>
	''' Beleg-Nummer
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Beleg-Nummer' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Document_Number As String
		Get
			' The number caption is independent of the type caption above; each column label has
			' its own field, so editing one never changes another.
			Return _lsv_clm_Main_Document_Number
		End Get
		Set(value As String)
			' Whitespace is not stripped: assigning " Nr. " keeps both spaces, and the column
			' header will show them.
			_lsv_clm_Main_Document_Number = value
		End Set
	End Property

	''' <summary>
	''' Lieferant
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Lieferant' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Document_Distributor As String
		Get
			' Returns the supplier-column caption exactly as stored, with no fallback text when
			' the field is empty.
			Return _lsv_clm_Main_Document_Distributor
		End Get
		Set(value As String)
			' Replaces the previous caption outright; there is no history or undo of earlier
			' values.
			_lsv_clm_Main_Document_Distributor = value
		End Set
	End Property

	''' <summary>
	''' Vertreter
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Vertreter' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Document_Agent As String
		Get
			' The first and second agent columns are separate: this accessor reads only the field
			' for the first one.
			Return _lsv_clm_Main_Document_Agent
		End Get
		Set(value As String)
			' Setting this caption leaves the caption for the second agent column untouched, so
			' both must be set if both columns should change.
			_lsv_clm_Main_Document_Agent = value
		End Set
	End Property

	''' <summary>
	''' Vertreter 2
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Vertreter 2' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Document_Agent2 As String
		Get
			' Reads only the second agent caption; a derived class overriding the first agent
			' property does not affect this one.
			Return _lsv_clm_Main_Document_Agent2
		End Get
		Set(value As String)
			' Stores the caption for the second agent column; an empty string is accepted and
			' yields a blank header.
			_lsv_clm_Main_Document_Agent2 = value
		End Set
	End Property

	''' <summary>
	''' Verband
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Verband' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Document_Association As String
		Get
			Return _lsv_clm_Main_Document_Association
		End Get
		Set(value As String)
			' A property grid writes edits through this setter, so a value typed there lands in
			' the field unchanged.
			_lsv_clm_Main_Document_Association = value
		End Set
	End Property

	''' <summary>
	''' Beleg-Merkmal
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Beleg-Merkmal' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Document_DocumentNote As String
		Get
			Return _lsv_clm_Main_Document_DocumentNote
		End Get
		Set(value As String)
			' Any string length is accepted; a long caption is stored whole and left to the
			' consumer to fit or cut.
			_lsv_clm_Main_Document_DocumentNote = value
		End Set
	End Property

	''' <summary>
	''' Projekt
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Projekt' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Document_Project As String
		Get
			' Project and project-info captions are read from distinct fields, so one can be blank
			' while the other is filled.
			Return _lsv_clm_Main_Document_Project
		End Get
		Set(value As String)
			_lsv_clm_Main_Document_Project = value
		End Set
	End Property

	''' <summary>
	''' Projekt-Info
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Projekt-Info' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Document_ProjectInfo As String
		Get
			Return _lsv_clm_Main_Document_ProjectInfo
		End Get
		Set(value As String)
			' Assigning here does not copy the text into the project caption; the two stay
			' independent.
			_lsv_clm_Main_Document_ProjectInfo = value
		End Set
	End Property

	''' <summary>
	''' Objekt
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Objekt' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Document_Object As String
		Get
			Return _lsv_clm_Main_Document_Object
		End Get
		Set(value As String)
			' The object caption has sibling captions for its info and end columns, each stored on
			' its own.
			_lsv_clm_Main_Document_Object = value
		End Set
	End Property

	''' <summary>
	''' Objek-Info
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Objek-Infot' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Document_ObjectInfo As String
		Get
			' Returns the object-info caption; the description text above is only shown as a grid
			' hint and is never returned by this getter.
			Return _lsv_clm_Main_Document_ObjectInfo
		End Get
		Set(value As String)
			_lsv_clm_Main_Document_ObjectInfo = value
		End Set
	End Property

	''' <summary>
	''' Objek-Beendet
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Objek-Beendet' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Document_ObjectEnd As String
		Get
			Return _lsv_clm_Main_Document_ObjectEnd
		End Get
		Set(value As String)
			' Stores the caption for the object-end column as plain text; this class does not read
			' or format any underlying end value.
			_lsv_clm_Main_Document_ObjectEnd = value
		End Set
	End Property

	''' <summary>
	''' Freie Beleg-Nummer
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Freie Beleg-Nummer' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Document_DocumentNumberFree As String
		Get
			Return _lsv_clm_Main_Document_DocumentNumberFree
		End Get
		Set(value As String)
			' The free document-number caption is separate from the plain number caption earlier
			' in this group.
			_lsv_clm_Main_Document_DocumentNumberFree = value
		End Set
	End Property

	''' <summary>
	''' Vorgangs-Nummer
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Vorgangs-Nummer' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Document_ProcessNumber As String
		Get
			Return _lsv_clm_Main_Document_ProcessNumber
		End Get
		Set(value As String)
			' Assignment overwrites the process-number caption with no comparison to the old
			' value.
			_lsv_clm_Main_Document_ProcessNumber = value
		End Set
	End Property

	''' <summary>
	''' Beleg-Dat. Kunde
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Beleg-Dat. Kunde' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Document_DateCustomer As String
		Get
			' The customer-date caption is kept apart from the creation-date caption at the top of
			' the group.
			Return _lsv_clm_Main_Document_DateCustomer
		End Get
		Set(value As String)
			_lsv_clm_Main_Document_DateCustomer = value
		End Set
	End Property

	''' <summary>
	''' Beleg-Nr. Kunde
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Beleg-Nr. Kunde' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Document_NumberCustomer As String
		Get
			Return _lsv_clm_Main_Document_NumberCustomer
		End Get
		Set(value As String)
			' Stores the customer document-number caption; a value of Nothing is kept and returned
			' as Nothing.
			_lsv_clm_Main_Document_NumberCustomer = value
		End Set
	End Property

	''' <summary>
	''' Kundezeichen
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Kundezeichen' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Document_CustomerMark As String
		Get
			Return _lsv_clm_Main_Document_CustomerMark
		End Get
		Set(value As String)
			' No check for duplicate captions exists: this may hold the same text as any other
			' column without complaint.
			_lsv_clm_Main_Document_CustomerMark = value
		End Set
	End Property

	''' <summary>
	''' Zahlungs-Art
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Zahlungs-Art' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Document_PaymentPractice As String
		Get
			' Payment-practice captions form a family: this base one plus booking-date, approval
			' and credit-card variants, each with its own field.
			Return _lsv_clm_Main_Document_PaymentPractice
		End Get
		Set(value As String)
			_lsv_clm_Main_Document_PaymentPractice = value
		End Set
	End Property

	''' <summary>
	''' Zahlungs-Art - Buchungsdatum
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Zahlungs-Art - Buchungsdatum' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Document_PaymentPractice_BookingFrom As String
		Get
			Return _lsv_clm_Main_Document_PaymentPractice_BookingFrom
		End Get
		Set(value As String)
			' Setting the booking-date caption leaves the base payment-practice caption as it was.
			_lsv_clm_Main_Document_PaymentPractice_BookingFrom = value
		End Set
	End Property

	''' <summary>
	''' Zahlungs-Art - Beleg freigegeben
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Zahlungs-Art - Beleg freigegeben' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Document_PaymentPractice_DocumentApproved As String
		Get
			Return _lsv_clm_Main_Document_PaymentPractice_DocumentApproved
		End Get
		Set(value As String)
			' The approval caption is stored as given; changing the base payment-practice caption
			' does not alter it.
			_lsv_clm_Main_Document_PaymentPractice_DocumentApproved = value
		End Set
	End Property

	''' <summary>
	''' Zahlungs-Art - Kreditkartenzahlung abgeschlossen
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Kreditkartenzahlung abgeschlossen' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Document_PaymentPractice_PerCreditCardClosed As String
		Get
			Return _lsv_clm_Main_Document_PaymentPractice_PerCreditCardClosed
		End Get
		Set(value As String)
			' Like the other payment-practice captions, this one is written without side effects
			' on its siblings.
			_lsv_clm_Main_Document_PaymentPractice_PerCreditCardClosed = value
		End Set
	End Property

	''' <summary>
	''' Liefer-Art
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Liefer-Art' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Document_DeliveryCondition As String
		Get
			Return _lsv_clm_Main_Document_DeliveryCondition
		End Get
		Set(value As String)
			' Delivery and dispatch captions are separate properties, so their column headers can
			' differ freely.
			_lsv_clm_Main_Document_DeliveryCondition = value
		End Set
	End Property

	''' <summary>
	''' Versand-Art
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Versand-Art' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Document_Dispatch As String
		Get
			Return _lsv_clm_Main_Document_Dispatch
		End Get
		Set(value As String)
			' Replaces the dispatch caption; the dispatch-info caption below keeps its own value.
			_lsv_clm_Main_Document_Dispatch = value
		End Set
	End Property

	''' <summary>
	''' Versand-Art-Info
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Versand-Art Info' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Document_DispatchInfo As String
		Get
			Return _lsv_clm_Main_Document_DispatchInfo
		End Get
		Set(value As String)
			_lsv_clm_Main_Document_DispatchInfo = value
		End Set
	End Property

	''' <summary>
	''' Voraussichliches Lieferdatum
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Voraussichliches Lieferdatum' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Document_ExpectedDeliveryDate As String
		Get
			' Expected delivery has three captions (date, calendar week, info), each read from its
			' own field.
			Return _lsv_clm_Main_Document_ExpectedDeliveryDate
		End Get
		Set(value As String)
			_lsv_clm_Main_Document_ExpectedDeliveryDate = value
		End Set
	End Property

	''' <summary>
	''' Voraussichliche Lieferwoche (KW)
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Voraussichliche Lieferwoche (KW)' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Document_ExpectedDeliveryCalendarWeek As String
		Get
			Return _lsv_clm_Main_Document_ExpectedDeliveryCalendarWeek
		End Get
		Set(value As String)
			' The week caption is only text; nothing here computes or validates a calendar week.
			_lsv_clm_Main_Document_ExpectedDeliveryCalendarWeek = value
		End Set
	End Property

	''' <summary>
	''' Voraussichliche Liefer-Info
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Voraussichliche Liefer-Info' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Document_ExpectedDeliveryInfo As String
		Get
			Return _lsv_clm_Main_Document_ExpectedDeliveryInfo
		End Get
		Set(value As String)
			' Stores the expected-delivery info caption independently of the date and week
			' captions.
			_lsv_clm_Main_Document_ExpectedDeliveryInfo = value
		End Set
	End Property

	''' <summary>
	''' Wunsch Lieferdatum
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Wunsch Lieferdatum' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Document_DesiredDeliveryDate As String
		Get
			Return _lsv_clm_Main_Document_DesiredDeliveryDate
		End Get
		Set(value As String)
			' Desired-delivery captions mirror the expected-delivery set, plus one more for the
			' fixed-date flag.
			_lsv_clm_Main_Document_DesiredDeliveryDate = value
		End Set
	End Property

	''' <summary>
	''' Wunsch Lieferwoche (KW)
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Wunsch Lieferwoche (KW)' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Document_DesiredDeliveryCalendarWeek As String
		Get
			Return _lsv_clm_Main_Document_DesiredDeliveryCalendarWeek
		End Get
		Set(value As String)
			' Setting the desired-week caption does not touch the expected-week caption, even if
			' both should read the same.
			_lsv_clm_Main_Document_DesiredDeliveryCalendarWeek = value
		End Set
	End Property

	''' <summary>
	''' Wunsch Lieferdatum = Fixdatum
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Wunsch Lieferdatum = Fixdatum' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Document_DesiredDeliveryDateIsFixDate As String
		Get
			Return _lsv_clm_Main_Document_DesiredDeliveryDateIsFixDate
		End Get
		Set(value As String)
			' Holds only the header text for the fixed-date column; the flag value itself is not
			' stored here.
			_lsv_clm_Main_Document_DesiredDeliveryDateIsFixDate = value
		End Set
	End Property

	''' <summary>
	''' Wunsch Liefer-Info
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Wunsch Liefer-Info' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Document_DesiredDeliveryInfo As String
		Get
			Return _lsv_clm_Main_Document_DesiredDeliveryInfo
		End Get
		Set(value As String)
			' Assigning an empty string gives a blank header for the desired-delivery info column.
			_lsv_clm_Main_Document_DesiredDeliveryInfo = value
		End Set
	End Property

	''' <summary>
	''' Saison
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Saison' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Document_Saison As String
		Get
			Return _lsv_clm_Main_Document_Saison
		End Get
		Set(value As String)
			' Season and season-year captions are separate fields; a derived language class may
			' override either one alone.
			_lsv_clm_Main_Document_Saison = value
		End Set
	End Property

	''' <summary>
	''' Saison-Jahr
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Saison-Jahr' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Document_SaisonYear As String
		Get
			Return _lsv_clm_Main_Document_SaisonYear
		End Get
		Set(value As String)
			' The year caption is stored as text; nothing in this class parses or checks a year.
			_lsv_clm_Main_Document_SaisonYear = value
		End Set
	End Property

	''' <summary>
	''' Summe
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Summe' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Document_Sum As String
		Get
			Return _lsv_clm_Main_Document_Sum
		End Get
		Set(value As String)
			' The sum captions that follow (plain, net, allowance, total and others) each have
			' their own field and do not depend on each other.
			_lsv_clm_Main_Document_Sum = value
		End Set
	End Property

	''' <summary>
	''' Netto-Summe
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Netto-Summe' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Document_SumNet As String
		Get
			Return _lsv_clm_Main_Document_SumNet
		End Get
		Set(value As String)
			' Only the net-sum header text is stored; no amount is calculated in this class.
			_lsv_clm_Main_Document_SumNet = value
		End Set
	End Property

	''' <summary>
	''' Rabatt-Summe
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Rabatt-Summe' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Document_SumAllowance As String
		Get
			Return _lsv_clm_Main_Document_SumAllowance
		End Get
		Set(value As String)
			' The first and second allowance captions are distinct properties, so each needs its
			' own assignment.
			_lsv_clm_Main_Document_SumAllowance = value
		End Set
	End Property

	''' <summary>
	''' Rabatt-Summe 2
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Rabatt-Summe 2' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Document_SumAllowance2 As String
		Get
			Return _lsv_clm_Main_Document_SumAllowance2
		End Get
		Set(value As String)
			_lsv_clm_Main_Document_SumAllowance2 = value
		End Set
	End Property

	''' <summary>
	''' Total-Summe
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Total-Summe' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Document_SumTotal As String
		Get
			Return _lsv_clm_Main_Document_SumTotal
		End Get
		Set(value As String)
			' Stores the total-sum caption; it is unrelated to the net-sum-total caption further
			' down, which has its own field.
			_lsv_clm_Main_Document_SumTotal = value
		End Set
	End Property

	''' <summary>
	''' Anzahl der Position
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Anzahl der Position' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Document_CountPosition As String
		Get
			Return _lsv_clm_Main_Document_CountPosition
		End Get
		Set(value As String)
			' Holds the header text for the position-count column; the count is supplied elsewhere
			' at display time.
			_lsv_clm_Main_Document_CountPosition = value
		End Set
	End Property

	''' <summary>
	''' Summe der Artikel
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Summe der Artikel' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Document_SumCountArticle As String
		Get
			Return _lsv_clm_Main_Document_SumCountArticle
		End Get
		Set(value As String)
			' The article-count caption is separate from the position-count caption, even though
			' both describe counts.
			_lsv_clm_Main_Document_SumCountArticle = value
		End Set
	End Property

	''' <summary>
	''' Gewicht-Summe
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Gewicht-Summe' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Document_SumWeight As String
		Get
			Return _lsv_clm_Main_Document_SumWeight
		End Get
		Set(value As String)
			' Stores the weight-sum caption as given, with no unit added or checked.
			_lsv_clm_Main_Document_SumWeight = value
		End Set
	End Property

	''' <summary>
	''' Teuerungszuschlag (Summe)
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Teuerungszuschlag (Summe)' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Document_AdditionSum As String
		Get
			Return _lsv_clm_Main_Document_AdditionSum
		End Get
		Set(value As String)
			' The surcharge-sum caption and the licence-surcharge-sum caption below are
			' independent fields.
			_lsv_clm_Main_Document_AdditionSum = value
		End Set
	End Property

	''' <summary>
	''' Lizenzzuschlag (Summe)
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Lizenzzuschlag (Summe)' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Document_AdditionLicenceSum As String
		Get
			Return _lsv_clm_Main_Document_AdditionLicenceSum
		End Get
		Set(value As String)
			' Assignment here changes only the licence-surcharge caption.
			_lsv_clm_Main_Document_AdditionLicenceSum = value
		End Set
	End Property

	''' <summary>
	''' Netto-Summe Gesamt
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Netto-Summe Gesamt' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Document_SumNetAll As String
		Get
			Return _lsv_clm_Main_Document_SumNetAll
		End Get
		Set(value As String)
			' This total net caption is kept apart from the plain net-sum caption, so the two
			' headers can differ.
			_lsv_clm_Main_Document_SumNetAll = value
		End Set
	End Property

	''' <summary>
	''' Summe Ag-Provision
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Summe Ag-Provision' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Document_SumAgencyProvision As String
		Get
			Return _lsv_clm_Main_Document_SumAgencyProvision
		End Get
		Set(value As String)
			' The two provision captions are independent; setting this one leaves the other
			' unchanged.
			_lsv_clm_Main_Document_SumAgencyProvision = value
		End Set
	End Property

	''' <summary>
	''' Summe Vt-Provision
	''' </summary>
	<Category("Main_Document")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Beleg - Summe Vt-Provision' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lsv_clm_Main_Document_SumAgentProvision As String
		Get
			Return _lsv_clm_Main_Document_SumAgentProvision
		End Get
		Set(value As String)
			' Last caption in the group; like all the others here, it stores the value directly
			' with no event or validation.
			_lsv_clm_Main_Document_SumAgentProvision = value
		End Set
	End Property

#End Region

#End Region

#End Region

End Class
