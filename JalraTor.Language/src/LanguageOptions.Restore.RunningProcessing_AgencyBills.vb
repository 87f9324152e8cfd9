' Holds the editable captions and messages for the map, print-state, data-restore, running HV-bill
' processing and running document-processing screens. Each property is an Overridable pass-through
' to a matching underscore-prefixed field: reading returns what was last stored, and writing
' replaces it with no validation, conversion or notification. The Category and Description
' attributes group and explain each entry when the object is shown in a PropertyGrid. Most
' properties also carry DesignerSerializationVisibility.Content, so the designer serializer writes
' out the contents of the value. A derived class can override any single caption while inheriting
' all the others.
Imports System.ComponentModel

Partial Public Class LanguageOptions
	Implements iLanguage_KanBan

#Region "Map"


	''' <summary>
	''' Category places this entry in the Map group of a PropertyGrid, and the German Description
	''' becomes the help text shown there. The string is the notice that a captured map image file
	''' was saved.
	''' </summary>
	<Category("Map"), Description("Hier geben Sie die Beschriftung für 'Die Bilddatei wurde gespeichert' ein."),
	 DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property Other_Map_CaptureSuccessful As String
		Get
			' Returns the stored field directly with no fallback text, so callers get whatever the
			' field held last.
			Return _Other_Map_CaptureSuccessful
		End Get
		Set(value As String)
			' Assigns the incoming text unchanged, with no trimming, no Nothing check and no
			' change event, so a form that already read the caption keeps its old value until it
			' reads again.
			_Other_Map_CaptureSuccessful = value
		End Set
	End Property

	''' <summary>
	''' Holds the failure text that pairs with the capture-success text. Keeping it as its own
	''' property lets each language word success and failure independently.
	''' </summary>
	<Category("Map"), Description("Hier geben Sie die Beschriftung für 'Speichern der Bilddatei fehlgeschlagen' ein."),
	 DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property Other_Map_CaptureFailed As String
		Get
			Return _Other_Map_CaptureFailed
		End Get
		Set(value As String)
			_Other_Map_CaptureFailed = value
		End Set
	End Property

	''' <summary>
	''' Message text for a tour that could not be saved while it was being edited on the map.
	''' </summary>
	<Category("Map"), Description("Hier geben Sie die Meldung für einen SpeicherFehler der Tour an."),
	 DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property Other_Map_EditTourSaveError As String
		Get
			Return _Other_Map_EditTourSaveError
		End Get
		Set(value As String)
			_Other_Map_EditTourSaveError = value
		End Set
	End Property

	''' <summary>
	''' Message for adding a record to the tour it already belongs to. The next property covers a
	''' record that belongs to a different tour, so the two cases have separate wording.
	''' </summary>
	<Category("Map"), Description("Hier geben Sie die Meldung für 'Datensatz bereits in Tour' ein."),
	 DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property Other_Map_EditTourAddressInList As String
		Get
			Return _Other_Map_EditTourAddressInList
		End Get
		Set(value As String)
			_Other_Map_EditTourAddressInList = value
		End Set
	End Property

	''' <summary>
	''' Message for a record that is already part of another tour. The text is stored as a plain
	''' String, like the other Map entries.
	''' </summary>
	<Category("Map"), Description("Hier geben Sie die Meldung für 'Datensatz Teil einer anderen Tour' an."),
	 DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property Other_Map_EditTourAddressInOtherTour As String
		Get
			Return _Other_Map_EditTourAddressInOtherTour
		End Get
		Set(value As String)
			_Other_Map_EditTourAddressInOtherTour = value
		End Set
	End Property


#End Region

#Region "PrintState"

	''' <summary>
	''' Typed as Text rather than String. With DesignerSerializationVisibility.Content, the designer
	''' serializes the members of the Text value instead of replacing it as a single value.
	''' </summary>
	<Category("PrintState"), Description("Hier geben Sie die Beschriftung des Labels für 'Druckstatus - Auswahlbox - Überschrift' ein."),
	 DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_PrintStateSource_Selection_Headline As Text
		Get
			Return _lbl_PrintStateSource_Selection_Headline
		End Get
		Set(value As Text)
			_lbl_PrintStateSource_Selection_Headline = value
		End Set
	End Property


	''' <summary>
	''' This property carries no DesignerSerializationVisibility attribute, so the designer applies
	''' its default Visible serialization to the string value.
	''' </summary>
	<Category("PrintState"), Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Anzeige - Gedruckt' an.")>
	Public Overridable Property ListViewItem_PrintState_Printed_1Normal As String
		Get
			Return _ListViewItem_PrintState_Printed_1Normal
		End Get
		Set(value As String)
			_ListViewItem_PrintState_Printed_1Normal = value
		End Set
	End Property


	''' <summary>
	''' Caption for the list-view item about unprinted entries. Like the printed counterpart above,
	''' it relies on the default serialization visibility.
	''' </summary>
	<Category("PrintState"), Description("Hier geben Sie die Bezeichnung für List-View Item im Bereich 'Anzeige - Ungedruckt' an.")>
	Public Overridable Property ListViewItem_PrintStateUnprinted_1Normal As String
		Get
			Return _ListViewItem_PrintStateUnprinted_1Normal
		End Get
		Set(value As String)
			_ListViewItem_PrintStateUnprinted_1Normal = value
		End Set
	End Property
#End Region

#Region "Restore"

	''' <summary>
	''' Headline of the data-restore form. The Restore category gathers every text of that form into
	''' one PropertyGrid group.
	''' </summary>
	<Category("Restore"), Description("Hier geben Sie die Überschrift für das Formular 'Datenwiederherstellung' ein."),
	 DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Restore_Headline As Text
		Get
			Return _lbl_Restore_Headline
		End Get
		Set(value As Text)
			_lbl_Restore_Headline = value
		End Set
	End Property
	''' <summary>
	''' Caption over the field labelled as the source in the restore form, held as a Text value with
	''' Content serialization.
	''' </summary>
	<Category("Restore"), Description("Hier geben Sie die Überschrift für das Feld 'Quelle' ein."),
	 DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Restore_CaptionSource As Text
		Get
			Return _lbl_Restore_CaptionSource
		End Get
		Set(value As Text)
			_lbl_Restore_CaptionSource = value
		End Set
	End Property
	''' <summary>
	''' Caption over the field listing deleted records, separate from the sub-record caption so the
	''' two lists can be labelled differently.
	''' </summary>
	<Category("Restore"), Description("Hier geben Sie die Überschrift für das Feld 'Gelöschte Datensätze' ein."),
	 DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Restore_CaptionDataset As Text
		Get
			Return _lbl_Restore_CaptionDataset
		End Get
		Set(value As Text)
			_lbl_Restore_CaptionDataset = value
		End Set
	End Property
	''' <summary>
	''' Caption for the field of dependent sub-records belonging to a deleted record.
	''' </summary>
	<Category("Restore"), Description("Hier geben Sie die Überschrift für das Feld 'Abhängige UnterDatensätze' ein."),
	 DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property lbl_Restore_CaptionSubSet As Text
		Get
			Return _lbl_Restore_CaptionSubSet
		End Get
		Set(value As Text)
			_lbl_Restore_CaptionSubSet = value
		End Set
	End Property
	''' <summary>
	''' The restore buttons use TextType, unlike the Text captions above. This property holds the
	''' label of the button that starts the restore.
	''' </summary>
	<Category("Restore"), Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Wiederherstellung starten' ein."),
	 DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property btn_Restore_Start As TextType
		Get
			Return _btn_Restore_Start
		End Get
		Set(value As TextType)
			_btn_Restore_Start = value
		End Set
	End Property
	''' <summary>
	''' Label of the button that cancels the restore, stored as its own TextType so start and cancel
	''' can be captioned independently.
	''' </summary>
	<Category("Restore"), Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Wiederherstellung abbrechen' ein."),
	 DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property btn_Restore_Cancel As TextType
		Get
			Return _btn_Restore_Cancel
		End Get
		Set(value As TextType)
			_btn_Restore_Cancel = value
		End Set
	End Property

	''' <summary>
	''' Wording used for an employee that cannot be identified. It is a plain String, and no
	''' formatting is applied in this property.
	''' </summary>
	<Category("Restore"), Description("Hier geben Sie die Beschriftung für das Element 'Unbekannter Mitarbeiter' ein."),
	 DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property Other_Restore_UnknownUser As String
		Get
			Return _Other_Restore_UnknownUser
		End Get
		Set(value As String)
			_Other_Restore_UnknownUser = value
		End Set
	End Property
	''' <summary>
	''' Wording for a record whose matchcode is empty.
	''' </summary>
	<Category("Restore"), Description("Hier geben Sie die Beschriftung für das Element 'Leerer Matchcode' ein."),
	 DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property Other_Restore_NoMatchcode As String
		Get
			Return _Other_Restore_NoMatchcode
		End Get
		Set(value As String)
			_Other_Restore_NoMatchcode = value
		End Set
	End Property
	''' <summary>
	''' Together with the ToMany text below, this covers the two marking states in which exactly one
	''' record is not selected: none marked, or several marked.
	''' </summary>
	<Category("Restore"), Description("Hier geben Sie die Beschriftung für das Element 'Kein Datensatz markiert' ein."),
	 DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property Other_Restore_Marked_None As String
		Get
			Return _Other_Restore_Marked_None
		End Get
		Set(value As String)
			_Other_Restore_Marked_None = value
		End Set
	End Property
	''' <summary>
	''' Wording for the case where more than one record is marked.
	''' </summary>
	<Category("Restore"), Description("Hier geben Sie die Beschriftung für das Element 'Mehrere Datensätze markiert' ein."),
	 DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property Other_Restore_Marked_ToMany As String
		Get
			Return _Other_Restore_Marked_ToMany
		End Get
		Set(value As String)
			_Other_Restore_Marked_ToMany = value
		End Set
	End Property
	''' <summary>
	''' Wait notice text, stored unchanged like every other String entry here.
	''' </summary>
	<Category("Restore"), Description("Hier geben Sie die Beschriftung für das Element 'Bitte warten' ein."),
	 DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property Other_Restore_PleaseWait As String
		Get
			Return _Other_Restore_PleaseWait
		End Get
		Set(value As String)
			_Other_Restore_PleaseWait = value
		End Set
	End Property
	''' <summary>
	''' Warning text about records being restored. It is kept separate from the finished-info text
	''' that follows.
	''' </summary>
	<Category("Restore"), Description("Hier geben Sie die Beschriftung für das Element 'Warnung Datensätze werden wiederhergestellt' ein."),
	 DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property Other_Restore_StartWarning As String
		Get
			Return _Other_Restore_StartWarning
		End Get
		Set(value As String)
			_Other_Restore_StartWarning = value
		End Set
	End Property
	''' <summary>
	''' Information text reporting that records were restored.
	''' </summary>
	<Category("Restore"), Description("Hier geben Sie die Beschriftung für das Element 'Info Datensätze wiederhergestellt' ein."),
	 DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property Other_Restore_FinishedInfo As String
		Get
			Return _Other_Restore_FinishedInfo
		End Get
		Set(value As String)
			_Other_Restore_FinishedInfo = value
		End Set
	End Property

	''' <summary>
	''' None, One and More are three separate strings, so a language can word zero, one and several
	''' records differently. This property only stores the wording and does not decide which one
	''' applies.
	''' </summary>
	<Category("Restore"), Description("Hier geben Sie die Beschriftung für das Element 'Kein Datensatz' ein."),
	 DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property Other_Restore_ElementCount_None As String
		Get
			Return _Other_Restore_ElementCount_None
		End Get
		Set(value As String)
			_Other_Restore_ElementCount_None = value
		End Set
	End Property
	''' <summary>
	''' Wording for exactly one record.
	''' </summary>
	<Category("Restore"), Description("Hier geben Sie die Beschriftung für das Element 'Ein Datensatz' ein."),
	 DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property Other_Restore_ElementCount_One As String
		Get
			Return _Other_Restore_ElementCount_One
		End Get
		Set(value As String)
			_Other_Restore_ElementCount_One = value
		End Set
	End Property
	''' <summary>
	''' Wording for more than one record.
	''' </summary>
	<Category("Restore"), Description("Hier geben Sie die Beschriftung für das Element 'Mehr Datensätze' ein."),
	 DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property Other_Restore_ElementCount_More As String
		Get
			Return _Other_Restore_ElementCount_More
		End Get
		Set(value As String)
			_Other_Restore_ElementCount_More = value
		End Set
	End Property


	''' <summary>
	''' The four ListCaption properties each name one list element and share no state. This one is
	''' the caption for the icon element.
	''' </summary>
	<Category("Restore"), Description("Hier geben Sie die Beschriftung für das Element 'Icon' ein."),
	 DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property Other_Restore_ListCaption_Icon As String
		Get
			Return _Other_Restore_ListCaption_Icon
		End Get
		Set(value As String)
			_Other_Restore_ListCaption_Icon = value
		End Set
	End Property
	''' <summary>
	''' Caption for the element giving the date a record was deleted.
	''' </summary>
	<Category("Restore"), Description("Hier geben Sie die Beschriftung für das Element 'Gelöscht am' ein."),
	 DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property Other_Restore_ListCaption_DeleteDate As String
		Get
			Return _Other_Restore_ListCaption_DeleteDate
		End Get
		Set(value As String)
			_Other_Restore_ListCaption_DeleteDate = value
		End Set
	End Property
	''' <summary>
	''' Caption for the element naming who deleted the record.
	''' </summary>
	<Category("Restore"), Description("Hier geben Sie die Beschriftung für das Element 'Gelöscht durch' ein."),
	 DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property Other_Restore_ListCaption_DeleteUser As String
		Get
			Return _Other_Restore_ListCaption_DeleteUser
		End Get
		Set(value As String)
			_Other_Restore_ListCaption_DeleteUser = value
		End Set
	End Property
	''' <summary>
	''' Caption for the matchcode element. It is separate from the empty-matchcode text above, which
	''' is wording for a missing value rather than a caption.
	''' </summary>
	<Category("Restore"), Description("Hier geben Sie die Beschriftung für das Element 'Matchcode' ein."),
	 DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property Other_Restore_ListCaption_Matchcode As String
		Get
			Return _Other_Restore_ListCaption_Matchcode
		End Get
		Set(value As String)
			_Other_Restore_ListCaption_Matchcode = value
		End Set
	End Property

	''' <summary>
	''' First of the SourceItem texts, which name kinds of records by their descriptions: customer,
	''' distributor, agent, association, employee, manufacturer, object and article. Each is an
	''' independent String, with no ordering or shared state between them.
	''' </summary>
	<Category("Restore"), Description("Hier geben Sie die Beschriftung für das Element 'Kunde' ein."),
	 DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property Other_Restore_SourceItem_Customer As String
		Get
			Return _Other_Restore_SourceItem_Customer
		End Get
		Set(value As String)
			_Other_Restore_SourceItem_Customer = value
		End Set
	End Property
	''' <summary>
	''' Wording for the distributor entry.
	''' </summary>
	<Category("Restore"), Description("Hier geben Sie die Beschriftung für das Element 'Lieferant' ein."),
	 DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property Other_Restore_SourceItem_Distributor As String
		Get
			Return _Other_Restore_SourceItem_Distributor
		End Get
		Set(value As String)
			_Other_Restore_SourceItem_Distributor = value
		End Set
	End Property
	''' <summary>
	''' Wording for the agent entry.
	''' </summary>
	<Category("Restore"), Description("Hier geben Sie die Beschriftung für das Element 'Vertreter' ein."),
	 DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property Other_Restore_SourceItem_Agent As String
		Get
			Return _Other_Restore_SourceItem_Agent
		End Get
		Set(value As String)
			_Other_Restore_SourceItem_Agent = value
		End Set
	End Property
	''' <summary>
	''' Wording for the association entry.
	''' </summary>
	<Category("Restore"), Description("Hier geben Sie die Beschriftung für das Element 'Verband' ein."),
	 DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property Other_Restore_SourceItem_Association As String
		Get
			Return _Other_Restore_SourceItem_Association
		End Get
		Set(value As String)
			_Other_Restore_SourceItem_Association = value
		End Set
	End Property
	''' <summary>
	''' Wording for the employee entry. It is distinct from the unknown-employee text, which covers
	''' an employee that cannot be identified.
	''' </summary>
	<Category("Restore"), Description("Hier geben Sie die Beschriftung für das Element 'Mitarbeiter' ein."),
	 DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property Other_Restore_SourceItem_User As String
		Get
			Return _Other_Restore_SourceItem_User
		End Get
		Set(value As String)
			_Other_Restore_SourceItem_User = value
		End Set
	End Property
	''' <summary>
	''' Wording for the manufacturer entry.
	''' </summary>
	<Category("Restore"), Description("Hier geben Sie die Beschriftung für das Element 'Hersteller' ein."),
	 DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property Other_Restore_SourceItem_Manufacturer As String
		Get
			Return _Other_Restore_SourceItem_Manufacturer
		End Get
		Set(value As String)
			_Other_Restore_SourceItem_Manufacturer = value
		End Set
	End Property
	''' <summary>
	''' Wording for the object entry.
	''' </summary>
	<Category("Restore"), Description("Hier geben Sie die Beschriftung für das Element 'Objekt' ein."),
	 DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property Other_Restore_SourceItem_Object As String
		Get
			Return _Other_Restore_SourceItem_Object
		End Get
		Set(value As String)
			_Other_Restore_SourceItem_Object = value
		End Set
	End Property
	''' <summary>
	''' Wording for the article entry, the last of the SourceItem texts.
	''' </summary>
	<Category("Restore"), Description("Hier geben Sie die Beschriftung für das Element 'Artikel' ein."),
	 DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property Other_Restore_SourceItem_Article As String
		Get
			Return _Other_Restore_SourceItem_Article
		End Get
		Set(value As String)
			_Other_Restore_SourceItem_Article = value
		End Set
	End Property

#End Region

#Region "RunningProcessing_AgencyBills - fortlaufende Bearbeitungen - HV-Rechnungen"


	''' <summary>
	''' Headline label of the running-processing screen for HV bills. The category name matches the
	''' region and keeps these entries together in a PropertyGrid.
	''' </summary>
	<Category("RunningProcessing_AgencyBills"), Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Bearbeitungen fortlaufend - HV-Rechnungen' an."),
	 DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property LabelHeadline_RunningProcessing_AgencyBills As Text
		Get
			Return _LabelHeadline_RunningProcessing_AgencyBills
		End Get
		Set
			_LabelHeadline_RunningProcessing_AgencyBills = Value
		End Set
	End Property

	''' <summary>
	''' Caption above the pay-state filter, held as Text with Content serialization like the other
	''' captions.
	''' </summary>
	<Category("RunningProcessing_AgencyBills"), Description("Hier geben Sie die Beschriftung der Überschrift des Filters 'Zahlungsstatus'."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property Label_RunningProcessing_AgencyBills_CaptionFilter_PayState As Text
		Get
			Return _Label_RunningProcessing_AgencyBills_CaptionFilter_PayState
		End Get
		Set(value As Text)
			_Label_RunningProcessing_AgencyBills_CaptionFilter_PayState = value
		End Set
	End Property

	''' <summary>
	''' The All, Payed and Unpayed texts label the three options of the pay-state filter. Each is
	''' its own Text, so every option can be captioned separately.
	''' </summary>
	<Category("RunningProcessing_AgencyBills"), Description("Hier geben Sie die Beschriftung der Filters 'Zahlungsstatus - Alle'."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property RadioButton_RunningProcessing_AgencyBills_FilterPayState_All As Text
		Get
			Return _RadioButton_RunningProcessing_AgencyBills_FilterPayState_All
		End Get
		Set(value As Text)
			_RadioButton_RunningProcessing_AgencyBills_FilterPayState_All = value
		End Set
	End Property

	''' <summary>
	''' Caption of the filter option for paid bills.
	''' </summary>
	<Category("RunningProcessing_AgencyBills"), Description("Hier geben Sie die Beschriftung der Filters 'Zahlungsstatus - Bezahlt'."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property RadioButton_RunningProcessing_AgencyBills_FilterPayState_Payed As Text
		Get
			Return _RadioButton_RunningProcessing_AgencyBills_FilterPayState_Payed
		End Get
		Set(value As Text)
			_RadioButton_RunningProcessing_AgencyBills_FilterPayState_Payed = value
		End Set
	End Property

	''' <summary>
	''' Caption of the filter option for open bills.
	''' </summary>
	<Category("RunningProcessing_AgencyBills"), Description("Hier geben Sie die Beschriftung der Filters 'Zahlungsstatus - Offen'."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property RadioButton_RunningProcessing_AgencyBills_FilterPayState_Unpayed As Text
		Get
			Return _RadioButton_RunningProcessing_AgencyBills_FilterPayState_Unpayed
		End Get
		Set(value As Text)
			_RadioButton_RunningProcessing_AgencyBills_FilterPayState_Unpayed = value
		End Set
	End Property

	''' <summary>
	''' Button labels use TextType like the restore buttons. Mark-as-paid and mark-as-open are
	''' separate properties so each action has its own caption.
	''' </summary>
	<Category("RunningProcessing_AgencyBills"), Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Bearbeitungen fortlaufend - HV-Rechnungen - Bezahlt' ein."),
	 DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property Button_RunningProcessing_AgencyBills_MarkAsPayed As TextType
		Get
			Return _Button_RunningProcessing_AgencyBills_MarkAsPayed
		End Get
		Set(value As TextType)
			_Button_RunningProcessing_AgencyBills_MarkAsPayed = value
		End Set
	End Property

	''' <summary>
	''' Label of the button that marks bills as open again.
	''' </summary>
	<Category("RunningProcessing_AgencyBills"), Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Bearbeitungen fortlaufend - HV-Rechnungen - Offen' ein."),
	 DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property Button_RunningProcessing_AgencyBills_MarkAsUnpayed As TextType
		Get
			Return _Button_RunningProcessing_AgencyBills_MarkAsUnpayed
		End Get
		Set(value As TextType)
			_Button_RunningProcessing_AgencyBills_MarkAsUnpayed = value
		End Set
	End Property

	''' <summary>
	''' Label of the button that refreshes the bill list.
	''' </summary>
	<Category("RunningProcessing_AgencyBills"), Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Bearbeitungen fortlaufend - HV-Rechnungen - Aktualisieren' ein."),
	 DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property Button_RunningProcessing_AgencyBills_Refresh As TextType
		Get
			Return _Button_RunningProcessing_AgencyBills_Refresh
		End Get
		Set(value As TextType)
			_Button_RunningProcessing_AgencyBills_Refresh = value
		End Set
	End Property

	''' <summary>
	''' Message text, a plain String, for starting to mark bills as paid. No placeholder
	''' substitution happens in this property.
	''' </summary>
	<Category("RunningProcessing_AgencyBills"), Description("Hier geben Sie die Nachricht für 'Bearbeitung fortlaufend - Als bezahlt markieren"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property MsgBox_RunningProcessing_AgencyBills_StartSetPayed As String
		Get
			Return _MsgBox_RunningProcessing_AgencyBills_StartSetPayed
		End Get
		Set(value As String)
			_MsgBox_RunningProcessing_AgencyBills_StartSetPayed = value
		End Set
	End Property
	''' <summary>
	''' Message text for starting to mark bills as open, the counterpart of the paid message above.
	''' </summary>
	<Category("RunningProcessing_AgencyBills"), Description("Hier geben Sie die Nachricht für 'Bearbeitung fortlaufend - Als offen markieren"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property MsgBox_RunningProcessing_AgencyBills_StartSetUnpayed As String
		Get
			Return _MsgBox_RunningProcessing_AgencyBills_StartSetUnpayed
		End Get
		Set(value As String)
			_MsgBox_RunningProcessing_AgencyBills_StartSetUnpayed = value
		End Set
	End Property
	''' <summary>
	''' Message text for the case where no bill is selected.
	''' </summary>
	<Category("RunningProcessing_AgencyBills"), Description("Hier geben Sie die Nachricht für 'Bearbeitung fortlaufend - Als offen markieren"), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property MsgBox_RunningProcessing_AgencyBills_NoBillSelected As String
		Get
			Return _MsgBox_RunningProcessing_AgencyBills_NoBillSelected
		End Get
		Set(value As String)
			_MsgBox_RunningProcessing_AgencyBills_NoBillSelected = value
		End Set
	End Property
#End Region


#Region "RunningProcessing_Documents - fortlaufende Bearbeitungen - Belegverarbeitung"


	''' <summary>
	''' Headline label of the running document-processing screen. Its entries form their own
	''' RunningProcessing_Documents group in a PropertyGrid.
	''' </summary>
	<Category("RunningProcessing_Documents"), Description("Hier geben Sie die Beschriftung eines Überschrift Label-Feldes für 'Bearbeitungen fortlaufend - Belegverarbeitung' an."),
	 DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property LabelHeadline_RunningProcessing_Documents As Text
		Get
			Return _LabelHeadline_RunningProcessing_Documents
		End Get
		Set
			_LabelHeadline_RunningProcessing_Documents = Value
		End Set
	End Property


	''' <summary>
	''' Caption above the date-range filter of the document-processing screen.
	''' </summary>
	<Category("RunningProcessing_Documents"), Description("Hier geben Sie die Beschriftung der Überschrift des Filters 'Zeitraum'."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property Label_RunningProcessing_Documents_CaptionFilter_DateRange As Text
		Get
			Return _Label_RunningProcessing_Documents_CaptionFilter_DateRange
		End Get
		Set(value As Text)
			_Label_RunningProcessing_Documents_CaptionFilter_DateRange = value
		End Set
	End Property

	''' <summary>
	''' Caption for the start of the date range. It is a separate Text from the overall range
	''' caption, so each can be labelled on its own.
	''' </summary>
	<Category("RunningProcessing_Documents"), Description("Hier geben Sie die Beschriftung der Überschrift des Filters 'Zeitraum Von'."), DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overridable Property Label_RunningProcessing_Documents_CaptionFilter_DateRangeStart As Text
		Get
			Return _Label_RunningProcessing_Documents_CaptionFilter_DateRangeStart
		End Get
		Set(value As Text)
			_Label_RunningProcessing_Documents_CaptionFilter_DateRangeStart = value
		End Set
	End Property


#End Region



End Class
