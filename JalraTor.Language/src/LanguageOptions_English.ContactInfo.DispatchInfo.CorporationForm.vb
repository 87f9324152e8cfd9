' Supplies the English values for the Department, ContactInfo, CorporationForm, DispatchInfo and
' EbayCategory captions and messages of the LanguageOptions base class. Every property here is a
' plain pass-through: the getter returns its underscore-prefixed field and the setter overwrites
' it without any check. Because each one Overrides a base member, values read or written through a
' LanguageOptions reference to an English instance go to these fields. Category groups the
' properties under five headings in a property grid, Description supplies the grid's help text,
' and DesignerSerializationVisibility.Content makes the designer serializer write out each value's
' contents. No call order is required.
Imports System.ComponentModel

Partial Public Class LanguageOptions_English
	Inherits LanguageOptions

#Region "Klassenausgaben - Language-Options-English"


#Region "Abteilung"

	''' <summary>
	''' The Department group holds five entries: one list view caption, one column header and three
	''' messages. The list view caption is a Text value, while the column header and the messages
	''' are plain strings.
	''' </summary>
	<Category("Department")>
	<Description("Hier geben Sie die Beschriftung des List-View für 'Abteilung - Auflistung' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_Department() As Text
		Get
			' No fallback or default text is substituted here, so a caption that was never
			' assigned comes back as whatever the field currently holds.
			Return _lsv_Department
		End Get
		Set(value As Text)
			' Assignment replaces the stored value outright and raises no change notification, so
			' anything that already read the old value is not told of the change.
			_lsv_Department = value
		End Set
	End Property

	''' <summary>
	''' Column header captions are plain Strings, unlike the list view caption above, so a header
	''' carries only its text.
	''' </summary>
	<Category("Department")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Abteilung - Matchcode' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_Department_Matchcode() As String
		Get
			' Returns the header string unchanged; no trimming, casing or default text is applied,
			' and an empty string comes back empty.
			Return _lsv_clm_Department_Matchcode
		End Get
		Set(value As String)
			_lsv_clm_Department_Matchcode = value
		End Set
	End Property

	''' <summary>
	''' The Delete message is stored raw, with its #return# marker still in place. This property
	''' does no replacement, so whatever displays the text has to turn each marker into a line
	''' break.
	''' </summary>
	<Category("Department")>
	<Description("Hier geben Sie die Nachricht für 'Abteilung - Löschen' ein." & vbNewLine &
					"Platzhalter #return# - für Umbruch")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property msg_Department_Delete() As String
		Get
			' Example: if the stored text is "Delete?#return#Sure?", this getter returns exactly
			' those twenty characters; a line break only appears once a caller replaces the
			' marker.
			Return _msg_Department_Delete
		End Get
		Set(value As String)
			' The setter does not check whether the message contains the marker or spells it
			' correctly, so a mistyped marker is stored and later returned as literal text.
			_msg_Department_Delete = value
		End Set
	End Property

	''' <summary>
	''' All three markers in the Killed message stay unresolved in the stored string; the deletion
	''' time and the user name are not known to this class and must be filled in before display.
	''' </summary>
	<Category("Department")>
	<Description("Hier geben Sie die Nachricht für 'Abteilung - Bereits Gelöscht' ein." & vbNewLine &
					"Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property msg_Department_Killed() As String
		Get
			' Example: a stored "Deleted at #Zeit# by #Benutzer#" comes back unchanged, and a
			' caller that replaces only #Zeit# would still show the literal #Benutzer#.
			Return _msg_Department_Killed
		End Get
		Set(value As String)
			' Any string is accepted, including one without markers; this setter does not require
			' #Zeit# or #Benutzer# to be present.
			_msg_Department_Killed = value
		End Set
	End Property

	''' <summary>
	''' DoubleRecord is declared without the empty parentheses used by its neighbours; in Visual
	''' Basic both forms declare the same parameterless property, so overriding and calling it work
	''' the same way.
	''' </summary>
	<Category("Department")>
	<Description("Hier geben Sie die Nachricht für 'Abteilung - Bereits Vorhanden' ein." & vbNewLine &
					"Platzhalter #return# - für Umbruch")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property msg_Department_DoubleRecord As String
		Get
			Return _msg_Department_DoubleRecord
		End Get
		Set(value As String)
			' As with every setter in this file, the value is only stored; nothing here checks it
			' for duplicates or cross-checks it against the Delete and Killed messages.
			_msg_Department_DoubleRecord = value
		End Set
	End Property

#End Region

#Region "Kontakt-Info"

	''' <summary>
	''' ContactInfo has thirteen entries: a button caption, four labels, two text boxes, a list
	''' view, a column header and three messages. The button caption is a TextType value, the other
	''' captions are Text values and the column header and messages are Strings, so the setter
	''' signatures cannot be swapped between them.
	''' </summary>
	<Category("ContactInfo")>
	<Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Kontakt-Info' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property btn_ContactInfo() As TextType
		Get
			' Reading btn_ContactInfo through a LanguageOptions variable that holds an English
			' instance reaches this getter, because the property overrides the base member.
			Return _btn_ContactInfo
		End Get
		Set(value As TextType)
			_btn_ContactInfo = value
		End Set
	End Property

	''' <summary>
	''' The Content visibility here means the designer serializes the members of the Text value
	''' rather than treating the whole value as one opaque setting.
	''' </summary>
	<Category("ContactInfo")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Kontakt-Info - Überschrift' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_ContactInfo_Headline() As Text
		Get
			Return _lbl_ContactInfo_Headline
		End Get
		Set(value As Text)
			_lbl_ContactInfo_Headline = value
		End Set
	End Property

	''' <summary>
	''' The Register, Search and Selection headlines each have their own field, so assigning one
	''' leaves the other two as they were.
	''' </summary>
	<Category("ContactInfo")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Kontakt-Info - Überschrift der Auflistung' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_ContactInfo_Headline_Register() As Text
		Get
			Return _lbl_ContactInfo_Headline_Register
		End Get
		Set(value As Text)
			_lbl_ContactInfo_Headline_Register = value
		End Set
	End Property

	<Category("ContactInfo")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Kontakt-Info - Überschrift der Auflistung' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_ContactInfo_Headline_Search() As Text
		Get
			' Returns only the Search headline field; it does not fall back to the Register or
			' main headline when this one was never set.
			Return _lbl_ContactInfo_Headline_Search
		End Get
		Set(value As Text)
			_lbl_ContactInfo_Headline_Search = value
		End Set
	End Property

	<Category("ContactInfo")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Kontakt-Info - Überschrift der Auflistung' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_ContactInfo_Headline_Selection() As Text
		Get
			' Same pass-through pattern as the other two list headlines, stored independently in
			' its own field.
			Return _lbl_ContactInfo_Headline_Selection
		End Get
		Set(value As Text)
			_lbl_ContactInfo_Headline_Selection = value
		End Set
	End Property

	''' <summary>
	''' The Matchcode label and the Matchcode text box further down are separate properties with
	''' separate fields, so their captions can differ.
	''' </summary>
	<Category("ContactInfo")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Kontakt-Info - Matchcode' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_ContactInfo_Matchcode() As Text
		Get
			Return _lbl_ContactInfo_Matchcode
		End Get
		Set(value As Text)
			_lbl_ContactInfo_Matchcode = value
		End Set
	End Property

	''' <summary>
	''' The Text label and the Text text box below form a second caption pair next to the Matchcode
	''' pair; DispatchInfo has the same pair, CorporationForm does not.
	''' </summary>
	<Category("ContactInfo")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Kontakt-Info - Text' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_ContactInfo_Text() As Text
		Get
			Return _lbl_ContactInfo_Text
		End Get
		Set(value As Text)
			_lbl_ContactInfo_Text = value
		End Set
	End Property

	''' <summary>
	''' Setting lbl_ContactInfo_Matchcode does not change this text box caption, and setting this
	''' one does not change the label.
	''' </summary>
	<Category("ContactInfo")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Kontakt-Info - Matchcode' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_ContactInfo_Matchcode() As Text
		Get
			Return _txt_ContactInfo_Matchcode
		End Get
		Set(value As Text)
			_txt_ContactInfo_Matchcode = value
		End Set
	End Property

	''' <summary>
	''' Paired with lbl_ContactInfo_Text in the same way the Matchcode text box is paired with its
	''' label; each is read and written separately.
	''' </summary>
	<Category("ContactInfo")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Kontakt-Info - Text' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_ContactInfo_Text() As Text
		Get
			Return _txt_ContactInfo_Text
		End Get
		Set(value As Text)
			_txt_ContactInfo_Text = value
		End Set
	End Property

	''' <summary>
	''' The list view caption is a Text value, while its Matchcode column header just below is a
	''' plain String.
	''' </summary>
	<Category("ContactInfo")>
	<Description("Hier geben Sie die Beschriftung des List-View für 'Kontakt-Info - Auflistung' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_ContactInfo() As Text
		Get
			Return _lsv_ContactInfo
		End Get
		Set(value As Text)
			_lsv_ContactInfo = value
		End Set
	End Property

	''' <summary>
	''' The only column header defined for the ContactInfo list view here; it is stored and returned
	''' as a bare string.
	''' </summary>
	<Category("ContactInfo")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Kontakt-Info - Matchcode' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_ContactInfo_Matchcode() As String
		Get
			Return _lsv_clm_ContactInfo_Matchcode
		End Get
		Set(value As String)
			_lsv_clm_ContactInfo_Matchcode = value
		End Set
	End Property

	''' <summary>
	''' The ContactInfo messages follow the Department pattern: the stored text keeps its #return#
	''' marker until a caller replaces it.
	''' </summary>
	<Category("ContactInfo")>
	<Description("Hier geben Sie die Nachricht für 'Kontakt-Info - Löschen' ein." & vbNewLine &
					"Platzhalter #return# - für Umbruch")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property msg_ContactInfo_Delete() As String
		Get
			Return _msg_ContactInfo_Delete
		End Get
		Set(value As String)
			_msg_ContactInfo_Delete = value
		End Set
	End Property

	''' <summary>
	''' Time and user markers stay literal in the stored string; this property neither formats a
	''' date nor looks up a user.
	''' </summary>
	<Category("ContactInfo")>
	<Description("Hier geben Sie die Nachricht für 'Kontakt-Info - Bereits Gelöscht' ein." & vbNewLine &
					"Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property msg_ContactInfo_Killed() As String
		Get
			Return _msg_ContactInfo_Killed
		End Get
		Set(value As String)
			_msg_ContactInfo_Killed = value
		End Set
	End Property

	''' <summary>
	''' DoubleRecord again omits the parentheses; the declaration is equivalent to the other
	''' property forms.
	''' </summary>
	<Category("ContactInfo")>
	<Description("Hier geben Sie die Nachricht für 'Kontakt-Info - Bereits Vorhanden' ein." & vbNewLine &
					"Platzhalter #return# - für Umbruch")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property msg_ContactInfo_DoubleRecord As String
		Get
			Return _msg_ContactInfo_DoubleRecord
		End Get
		Set(value As String)
			' The setter stores whatever it receives, including Nothing; any caller that later
			' replaces markers in this message has to handle that case itself.
			_msg_ContactInfo_DoubleRecord = value
		End Set
	End Property

#End Region

#Region "Geschäftsform"

	''' <summary>
	''' CorporationForm has eleven entries: the ContactInfo layout without the Text label and Text
	''' text box, so a view using these options has only Matchcode captions to look up.
	''' </summary>
	<Category("CorporationForm")>
	<Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Geschäftsform' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property btn_CorporationForm() As TextType
		Get
			' Returns the stored TextType value for the CorporationForm button unchanged.
			Return _btn_CorporationForm
		End Get
		Set(value As TextType)
			_btn_CorporationForm = value
		End Set
	End Property

	''' <summary>
	''' The main CorporationForm headline, independent of the three list headlines that follow.
	''' </summary>
	<Category("CorporationForm")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Geschäftsform - Überschrift' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_CorporationForm_Headline() As Text
		Get
			Return _lbl_CorporationForm_Headline
		End Get
		Set(value As Text)
			_lbl_CorporationForm_Headline = value
		End Set
	End Property

	''' <summary>
	''' The Register, Search and Selection headlines of CorporationForm are three independent fields
	''' with the same get and set behaviour.
	''' </summary>
	<Category("CorporationForm")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Geschäftsform - Überschrift der Auflistung' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_CorporationForm_Headline_Register() As Text
		Get
			Return _lbl_CorporationForm_Headline_Register
		End Get
		Set(value As Text)
			_lbl_CorporationForm_Headline_Register = value
		End Set
	End Property

	<Category("CorporationForm")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Geschäftsform - Überschrift der Auflistung' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_CorporationForm_Headline_Search() As Text
		Get
			Return _lbl_CorporationForm_Headline_Search
		End Get
		Set(value As Text)
			_lbl_CorporationForm_Headline_Search = value
		End Set
	End Property

	''' <summary>
	''' Like the other headlines, Selection has no link to the Register or Search captions; each
	''' must be set on its own.
	''' </summary>
	<Category("CorporationForm")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Geschäftsform - Überschrift der Auflistung' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_CorporationForm_Headline_Selection() As Text
		Get
			Return _lbl_CorporationForm_Headline_Selection
		End Get
		Set(value As Text)
			_lbl_CorporationForm_Headline_Selection = value
		End Set
	End Property

	''' <summary>
	''' The label caption; the text box caption with the same Matchcode suffix is a separate
	''' property below.
	''' </summary>
	<Category("CorporationForm")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Geschäftsform - Matchcode' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_CorporationForm_Matchcode() As Text
		Get
			Return _lbl_CorporationForm_Matchcode
		End Get
		Set(value As Text)
			_lbl_CorporationForm_Matchcode = value
		End Set
	End Property

	''' <summary>
	''' CorporationForm has just one text box caption, for Matchcode.
	''' </summary>
	<Category("CorporationForm")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Geschäftsform - Matchcode' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_CorporationForm_Matchcode() As Text
		Get
			Return _txt_CorporationForm_Matchcode
		End Get
		Set(value As Text)
			_txt_CorporationForm_Matchcode = value
		End Set
	End Property

	''' <summary>
	''' List view caption as a Text value; its column header below is a plain String.
	''' </summary>
	<Category("CorporationForm")>
	<Description("Hier geben Sie die Beschriftung des List-View für 'Geschäftsform - Auflistung' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_CorporationForm() As Text
		Get
			Return _lsv_CorporationForm
		End Get
		Set(value As Text)
			_lsv_CorporationForm = value
		End Set
	End Property

	''' <summary>
	''' The sole column header string for the CorporationForm list view in this file.
	''' </summary>
	<Category("CorporationForm")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Geschäftsform - Matchcode' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_CorporationForm_Matchcode() As String
		Get
			Return _lsv_clm_CorporationForm_Matchcode
		End Get
		Set(value As String)
			_lsv_clm_CorporationForm_Matchcode = value
		End Set
	End Property

	''' <summary>
	''' Stored with its #return# marker intact; no line break is inserted here.
	''' </summary>
	<Category("CorporationForm")>
	<Description("Hier geben Sie die Nachricht für 'Geschäftsform - Löschen' ein." & vbNewLine &
					"Platzhalter #return# - für Umbruch")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property msg_CorporationForm_Delete() As String
		Get
			Return _msg_CorporationForm_Delete
		End Get
		Set(value As String)
			_msg_CorporationForm_Delete = value
		End Set
	End Property

	''' <summary>
	''' Example: a stored "Removed #Zeit#" stays exactly that after a get; the time has to be put in
	''' by whoever shows the message.
	''' </summary>
	<Category("CorporationForm")>
	<Description("Hier geben Sie die Nachricht für 'Geschäftsform - Bereits Gelöscht' ein." & vbNewLine &
					"Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property msg_CorporationForm_Killed() As String
		Get
			Return _msg_CorporationForm_Killed
		End Get
		Set(value As String)
			_msg_CorporationForm_Killed = value
		End Set
	End Property

	''' <summary>
	''' The duplicate-record message is stored and returned as is, with no check that it differs
	''' from the Delete or Killed texts.
	''' </summary>
	<Category("CorporationForm")>
	<Description("Hier geben Sie die Nachricht für 'Geschäftsform - Bereits Vorhanden' ein." & vbNewLine &
					"Platzhalter #return# - für Umbruch")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property msg_CorporationForm_DoubleRecord As String
		Get
			Return _msg_CorporationForm_DoubleRecord
		End Get
		Set(value As String)
			_msg_CorporationForm_DoubleRecord = value
		End Set
	End Property

#End Region

#Region "Versand-Info"

	''' <summary>
	''' DispatchInfo mirrors ContactInfo entry for entry, thirteen properties with the same types,
	''' so code handling one group's captions can handle the other with only the names changed.
	''' </summary>
	<Category("DispatchInfo")>
	<Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Versand-Info' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property btn_DispatchInfo() As TextType
		Get
			' Overrides the base button property, so a base-typed reference to an English instance
			' returns this field.
			Return _btn_DispatchInfo
		End Get
		Set(value As TextType)
			_btn_DispatchInfo = value
		End Set
	End Property

	''' <summary>
	''' Main DispatchInfo headline, stored apart from the list headlines below.
	''' </summary>
	<Category("DispatchInfo")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Versand-Info - Überschrift' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_DispatchInfo_Headline() As Text
		Get
			Return _lbl_DispatchInfo_Headline
		End Get
		Set(value As Text)
			_lbl_DispatchInfo_Headline = value
		End Set
	End Property

	''' <summary>
	''' Register, Search and Selection headlines are three separate fields; setting one leaves the
	''' others untouched.
	''' </summary>
	<Category("DispatchInfo")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Versand-Info - Überschrift der Auflistung' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_DispatchInfo_Headline_Register() As Text
		Get
			Return _lbl_DispatchInfo_Headline_Register
		End Get
		Set(value As Text)
			_lbl_DispatchInfo_Headline_Register = value
		End Set
	End Property

	<Category("DispatchInfo")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Versand-Info - Überschrift der Auflistung' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_DispatchInfo_Headline_Search() As Text
		Get
			Return _lbl_DispatchInfo_Headline_Search
		End Get
		Set(value As Text)
			_lbl_DispatchInfo_Headline_Search = value
		End Set
	End Property

	<Category("DispatchInfo")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Versand-Info - Überschrift der Auflistung' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_DispatchInfo_Headline_Selection() As Text
		Get
			Return _lbl_DispatchInfo_Headline_Selection
		End Get
		Set(value As Text)
			_lbl_DispatchInfo_Headline_Selection = value
		End Set
	End Property

	''' <summary>
	''' Matchcode label caption; the text box caption is a separate property further down.
	''' </summary>
	<Category("DispatchInfo")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Versand-Info - Matchcode' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_DispatchInfo_Matchcode() As Text
		Get
			Return _lbl_DispatchInfo_Matchcode
		End Get
		Set(value As Text)
			_lbl_DispatchInfo_Matchcode = value
		End Set
	End Property

	''' <summary>
	''' The Text label and the Text text box below form DispatchInfo's second caption pair, as in
	''' ContactInfo.
	''' </summary>
	<Category("DispatchInfo")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Versand-Info - Text' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_DispatchInfo_Text() As Text
		Get
			Return _lbl_DispatchInfo_Text
		End Get
		Set(value As Text)
			_lbl_DispatchInfo_Text = value
		End Set
	End Property

	''' <summary>
	''' Independent of the Matchcode label above; each caption is read and written separately.
	''' </summary>
	<Category("DispatchInfo")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Versand-Info - Matchcode' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_DispatchInfo_Matchcode() As Text
		Get
			Return _txt_DispatchInfo_Matchcode
		End Get
		Set(value As Text)
			_txt_DispatchInfo_Matchcode = value
		End Set
	End Property

	<Category("DispatchInfo")>
	<Description("Hier geben Sie die Beschriftung des Textfeldes für 'Versand-Info - Text' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_DispatchInfo_Text() As Text
		Get
			Return _txt_DispatchInfo_Text
		End Get
		Set(value As Text)
			_txt_DispatchInfo_Text = value
		End Set
	End Property

	''' <summary>
	''' List view caption as a Text value; its column header below is a bare String.
	''' </summary>
	<Category("DispatchInfo")>
	<Description("Hier geben Sie die Beschriftung des List-View für 'Versand-Info - Auflistung' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_DispatchInfo() As Text
		Get
			Return _lsv_DispatchInfo
		End Get
		Set(value As Text)
			_lsv_DispatchInfo = value
		End Set
	End Property

	<Category("DispatchInfo")>
	<Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Versand-Info - Matchcode' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_DispatchInfo_Matchcode() As String
		Get
			Return _lsv_clm_DispatchInfo_Matchcode
		End Get
		Set(value As String)
			_lsv_clm_DispatchInfo_Matchcode = value
		End Set
	End Property

	''' <summary>
	''' Like every Delete message here, the text is kept raw, #return# marker included.
	''' </summary>
	<Category("DispatchInfo")>
	<Description("Hier geben Sie die Nachricht für 'Versand-Info - Löschen' ein." & vbNewLine &
					"Platzhalter #return# - für Umbruch")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property msg_DispatchInfo_Delete() As String
		Get
			Return _msg_DispatchInfo_Delete
		End Get
		Set(value As String)
			_msg_DispatchInfo_Delete = value
		End Set
	End Property

	''' <summary>
	''' No date formatting or user lookup happens here; the #Zeit# and #Benutzer# markers come back
	''' as stored.
	''' </summary>
	<Category("DispatchInfo")>
	<Description("Hier geben Sie die Nachricht für 'Versand-Info - Bereits Gelöscht' ein." & vbNewLine &
					"Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, #Benutzer# für den Benutzer, der den Datensatz gelöscht hat.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property msg_DispatchInfo_Killed() As String
		Get
			Return _msg_DispatchInfo_Killed
		End Get
		Set(value As String)
			_msg_DispatchInfo_Killed = value
		End Set
	End Property

	''' <summary>
	''' Any string is accepted and returned unchanged; nothing checks that it still has its #return#
	''' marker.
	''' </summary>
	<Category("DispatchInfo")>
	<Description("Hier geben Sie die Nachricht für 'Versand-Info - Bereits Vorhanden' ein." & vbNewLine &
					"Platzhalter #return# - für Umbruch")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property msg_DispatchInfo_DoubleRecord As String
		Get
			Return _msg_DispatchInfo_DoubleRecord
		End Get
		Set(value As String)
			_msg_DispatchInfo_DoubleRecord = value
		End Set
	End Property

#End Region

#Region "EbayKategorie"

	''' <summary>
	''' EbayCategory has five entries, a button caption and four headlines, and no Matchcode, list
	''' view, column or message properties in this file.
	''' </summary>
	<Category("EbayCategory")>
	<Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Ebay-Kategorie' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property btn_EbayCategory() As TextType
		Get
			' Returns the stored TextType value for the button unchanged, like the other button
			' properties.
			Return _btn_EbayCategory
		End Get
		Set(value As TextType)
			_btn_EbayCategory = value
		End Set
	End Property

	''' <summary>
	''' Main EbayCategory headline, independent of the three list headlines below it.
	''' </summary>
	<Category("EbayCategory")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Ebay-Kategorie - Überschrift' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_EbayCategory_Headline() As Text
		Get
			Return _lbl_EbayCategory_Headline
		End Get
		Set(value As Text)
			_lbl_EbayCategory_Headline = value
		End Set
	End Property

	''' <summary>
	''' Register, Search and Selection headlines are stored in three separate fields and are not
	''' kept in step with each other.
	''' </summary>
	<Category("EbayCategory")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Ebay-Kategorie - Überschrift der Auflistung' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_EbayCategory_Headline_Register() As Text
		Get
			Return _lbl_EbayCategory_Headline_Register
		End Get
		Set(value As Text)
			_lbl_EbayCategory_Headline_Register = value
		End Set
	End Property

	<Category("EbayCategory")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Ebay-Kategorie - Überschrift der Auflistung' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_EbayCategory_Headline_Search() As Text
		Get
			Return _lbl_EbayCategory_Headline_Search
		End Get
		Set(value As Text)
			_lbl_EbayCategory_Headline_Search = value
		End Set
	End Property

	<Category("EbayCategory")>
	<Description("Hier geben Sie die Beschriftung des Labels für 'Ebay-Kategorie - Überschrift der Auflistung' ein.")>
	<DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_EbayCategory_Headline_Selection() As Text
		Get
			Return _lbl_EbayCategory_Headline_Selection
		End Get
		Set(value As Text)
			' The last setter in the file follows the same rule as all the others: it stores the
			' value with no check and no notification.
			_lbl_EbayCategory_Headline_Selection = value
		End Set
	End Property

#End Region


#End Region

End Class
