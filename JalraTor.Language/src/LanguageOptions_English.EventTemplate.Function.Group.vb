' Supplies the English captions and messages for the Text, EventTemplate, Function and Group
' screens by overriding properties of LanguageOptions, each of which reads and writes a backing
' member named after it with a leading underscore. The System.ComponentModel attributes shape how
' a PropertyGrid or the designer treats each entry. Category sorts the entries into one heading
' per screen, Description supplies the help text, and DesignerSerializationVisibility.Content asks
' the serializer to write out the contents of the returned object. No accessor transforms or
' validates anything, so a read always returns what the last write stored, and the calls need no
' particular order.
Imports System.ComponentModel

Partial Public Class LanguageOptions_English
	Inherits LanguageOptions

#Region "Text"
	''' <summary>
	''' Category puts this entry under the Text heading when a PropertyGrid is in categorized view,
	''' and the grid's help pane shows the Description string for the selected entry. Both are read
	''' by reflection at run time, so editing either string changes only the grid display and leaves
	''' callers untouched.
	''' </summary>
	<Category("Text"), _
	Description("Hier geben Sie die Beschriftung des Labels für 'Texte - Matchcode' ein."), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_Text_Matchcode As Text
		Get
			' Returns the backing member exactly as it is currently held, with no fallback or lazy
			' creation.
			Return _lbl_Text_Matchcode
		End Get
		Set(ByVal value As Text)
			' Stores the incoming value without checks, so Nothing or an empty caption is accepted
			' and handed back by the next read.
			_lbl_Text_Matchcode = value
		End Set
	End Property

	''' <summary>
	''' This follows the same override pattern as the matchcode label above. The accessor pair only
	''' forwards to its own backing member, which meets the base class's contract without extra
	''' logic.
	''' </summary>
	<Category("Text"), _
	Description("Hier geben Sie die Beschriftung des Labels für 'Texte - Text' ein."), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_Text_Text As Text
		Get
			Return _lbl_Text_Text
		End Get
		Set(ByVal value As Text)
			' Overwrites the previous caption; nothing else in the class observes or reacts to the
			' change.
			_lbl_Text_Text = value
		End Set
	End Property

	''' <summary>
	''' With Content visibility, designer-generated code sets members on the object this getter
	''' returns rather than assigning a new one through the setter. The getter must therefore hand
	''' back the stored object itself and not a copy.
	''' </summary>
	<Category("Text"), _
	Description("Hier geben Sie die Beschriftung des Textfeldes für 'Texte - Matchcode' ein."), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Text_Matchcode As Text
		Get
			Return _txt_Text_Matchcode
		End Get
		Set(ByVal value As Text)
			_txt_Text_Matchcode = value
		End Set
	End Property

	''' <summary>
	''' Like the other text field entries in every region, this is typed Text, the same as the
	''' labels.
	''' </summary>
	<Category("Text"), _
	Description("Hier geben Sie die Beschriftung des Textfeldes für 'Texte - Text' ein."), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Text_Text As Text
		Get
			Return _txt_Text_Text
		End Get
		Set(ByVal value As Text)
			_txt_Text_Text = value
		End Set
	End Property

	''' <summary>
	''' The list view caption is also typed Text. The column captions that follow are plain String.
	''' </summary>
	<Category("Text"), _
	Description("Hier geben Sie die Beschriftung des List-View für 'Texte - Auflistung' ein."), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_Text As Text
		Get
			Return _lsv_Text
		End Get
		Set(ByVal value As Text)
			_lsv_Text = value
		End Set
	End Property

	''' <summary>
	''' This column caption is a String, so it holds the caption directly rather than wrapping it in
	''' a Text value.
	''' </summary>
	<Category("Text"), _
	Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Texte - Matchcode' ein."), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_Text_Matchcode As String
		Get
			Return _lsv_clm_Text_Matchcode
		End Get
		Set(ByVal value As String)
			_lsv_clm_Text_Matchcode = value
		End Set
	End Property

	''' <summary>
	''' The Description is built with &amp; and vbNewLine, which is legal inside an attribute
	''' argument because vbNewLine is a constant. It places the placeholder hint on its own line in
	''' the help pane.
	''' </summary>
	<Category("Text"), _
	Description("Hier geben Sie die Nachricht für 'Texte - Löschen' ein." & vbNewLine & _
	"Platzhalter #return# - für Umbruch"), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property msg_Text_Delete As String
		Get
			' Returns the raw message. A stored value such as "Delete this
			' entry?#return#Continue?" comes back with #return# still literal, so the marker has
			' to be replaced before the message is displayed.
			Return _msg_Text_Delete
		End Get
		Set(ByVal value As String)
			_msg_Text_Delete = value
		End Set
	End Property

	''' <summary>
	''' Unlike the Delete and DoubleRecord messages, this Description documents three placeholders:
	''' #return#, #Zeit# and #Benutzer#. An edited text should keep the markers it relies on,
	''' because nothing here checks that they are present.
	''' </summary>
	<Category("Text"), _
	Description("Hier geben Sie die Nachricht für 'Texte - Bereits Gelöscht' ein." & vbNewLine & _
	"Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, " & _
				"#Benutzer# für den Benutzer, der den Datensatz gelöscht hat."), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property msg_Text_Killed As String
		Get
			' Returned untouched, so #Zeit# and #Benutzer# remain literal text until they are
			' filled in for display.
			Return _msg_Text_Killed
		End Get
		Set(ByVal value As String)
			_msg_Text_Killed = value
		End Set
	End Property

	''' <summary>
	''' Only #return# is documented for this message, the same as for the Delete message.
	''' </summary>
	<Category("Text"), _
	Description("Hier geben Sie die Nachricht für 'Texte - Bereits Vorhanden' ein." & vbNewLine & _
	"Platzhalter #return# - für Umbruch"), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property msg_Text_DoubleRecord As String
		Get
			Return _msg_Text_DoubleRecord
		End Get
		Set(ByVal value As String)
			' The string is stored as given, without trimming or placeholder checks.
			_msg_Text_DoubleRecord = value
		End Set
	End Property
#End Region

#Region "EventTemplate"
	''' <summary>
	''' Button entries use TextType instead of Text. The EventTemplate, Function and Group regions
	''' each open with one such entry, followed by Text captions and String messages.
	''' </summary>
	<Category("EventTemplate"), _
	Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Ereignis-Vorlagen' ein."), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property btn_EventTemplate As TextType
		Get
			' Returns the stored button caption object as it is.
			Return _btn_EventTemplate
		End Get
		Set(ByVal value As TextType)
			_btn_EventTemplate = value
		End Set
	End Property

	''' <summary>
	''' The EventTemplate category collects every entry from here to the end of this region under
	''' one grid heading, because each entry repeats the same Category string.
	''' </summary>
	<Category("EventTemplate"), _
	Description("Hier geben Sie die Beschriftung des Labels für 'Ereignis-Vorlagen - Überschrift' ein."), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_EventTemplate_Headline As Text
		Get
			Return _lbl_EventTemplate_Headline
		End Get
		Set(ByVal value As Text)
			_lbl_EventTemplate_Headline = value
		End Set
	End Property

	''' <summary>
	''' The Description is split into two literals joined with &amp;. The split only keeps the
	''' source line short and is not visible in the grid.
	''' </summary>
	<Category("EventTemplate"), _
	Description("Hier geben Sie die Beschriftung des Labels für 'Ereignis-Vorlagen - " & _
	"Überschrift der Auflistung' ein."), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_EventTemplate_Headline_Register As Text
		Get
			Return _lbl_EventTemplate_Headline_Register
		End Get
		Set(ByVal value As Text)
			_lbl_EventTemplate_Headline_Register = value
		End Set
	End Property

	''' <summary>
	''' The search headline is a separate Text entry from the register headline, so each can carry
	''' its own caption.
	''' </summary>
	<Category("EventTemplate"), _
	Description("Hier geben Sie die Beschriftung des Labels für 'Ereignis-Vorlage - " & _
	"Überschrift der Auflistung' ein."), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_EventTemplate_Headline_Search As Text
		Get
			Return _lbl_EventTemplate_Headline_Search
		End Get
		Set(ByVal value As Text)
			_lbl_EventTemplate_Headline_Search = value
		End Set
	End Property

	''' <summary>
	''' The selection headline is stored independently of the search and register headlines.
	''' Changing one does not affect the others.
	''' </summary>
	<Category("EventTemplate"), _
	Description("Hier geben Sie die Beschriftung des Labels für 'Ereignis-Vorlage - " & _
	"Überschrift der Auflistung' ein."), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_EventTemplate_Headline_Selection As Text
		Get
			Return _lbl_EventTemplate_Headline_Selection
		End Get
		Set(ByVal value As Text)
			_lbl_EventTemplate_Headline_Selection = value
		End Set
	End Property

	''' <summary>
	''' Label caption for the matchcode field of an event template.
	''' </summary>
	<Category("EventTemplate"), _
	Description("Hier geben Sie die Beschriftung des Labels für 'Ereignis-Vorlage - Matchcode' ein."), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_EventTemplate_Matchcode As Text
		Get
			Return _lbl_EventTemplate_Matchcode
		End Get
		Set(ByVal value As Text)
			_lbl_EventTemplate_Matchcode = value
		End Set
	End Property

	''' <summary>
	''' Label caption for the title field. The matching text field entry follows below.
	''' </summary>
	<Category("EventTemplate"), _
	Description("Hier geben Sie die Beschriftung des Labels für 'Ereignis-Vorlage - Title' ein."), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_EventTemplate_Title As Text
		Get
			Return _lbl_EventTemplate_Title
		End Get
		Set(ByVal value As Text)
			_lbl_EventTemplate_Title = value
		End Set
	End Property

	''' <summary>
	''' The text label is independent of txt_EventTemplate_Text, and the two are assigned
	''' separately.
	''' </summary>
	<Category("EventTemplate"), _
	Description("Hier geben Sie die Beschriftung des Labels für 'Ereignis-Vorlage - Text' ein."), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_EventTemplate_Text As Text
		Get
			Return _lbl_EventTemplate_Text
		End Get
		Set(ByVal value As Text)
			_lbl_EventTemplate_Text = value
		End Set
	End Property

	''' <summary>
	''' Label caption for the event type field, typed Text like the other labels.
	''' </summary>
	<Category("EventTemplate"), _
	Description("Hier geben Sie die Beschriftung des Labels für 'Ereignis-Vorlage - Type' ein."), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_EventTemplate_EventType As Text
		Get
			Return _lbl_EventTemplate_EventType
		End Get
		Set(ByVal value As Text)
			_lbl_EventTemplate_EventType = value
		End Set
	End Property

	''' <summary>
	''' Text field entries use the same Text type and Content serialization as the labels, so they
	''' persist in the same way.
	''' </summary>
	<Category("EventTemplate"), _
	Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ereignis-Vorlage - " & _
	"Matchcode' ein."), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_EventTemplate_Matchcode As Text
		Get
			Return _txt_EventTemplate_Matchcode
		End Get
		Set(ByVal value As Text)
			_txt_EventTemplate_Matchcode = value
		End Set
	End Property

	''' <summary>
	''' The event type text field caption is kept apart from the matchcode one, even though both
	''' share the Text type.
	''' </summary>
	<Category("EventTemplate"), _
	Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ereignis-Vorlage - " & _
	"Matchcode' ein."), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_EventTemplate_EventType As Text
		Get
			Return _txt_EventTemplate_EventType
		End Get
		Set(ByVal value As Text)
			_txt_EventTemplate_EventType = value
		End Set
	End Property

	''' <summary>
	''' Caption for the title text field. It is stored as is, like every other entry in this class.
	''' </summary>
	<Category("EventTemplate"), _
	Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ereignis-Vorlage - " & _
	"Subject' ein."), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_EventTemplate_Title As Text
		Get
			Return _txt_EventTemplate_Title
		End Get
		Set(ByVal value As Text)
			_txt_EventTemplate_Title = value
		End Set
	End Property

	''' <summary>
	''' Caption for the body text field of an event template.
	''' </summary>
	<Category("EventTemplate"), _
	Description("Hier geben Sie die Beschriftung des Textfeldes für 'Ereignis-Vorlage - " & _
	"Text' ein."), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_EventTemplate_Text As Text
		Get
			Return _txt_EventTemplate_Text
		End Get
		Set(ByVal value As Text)
			_txt_EventTemplate_Text = value
		End Set
	End Property

	''' <summary>
	''' The list view caption is a Text value, while its column captions below are Strings.
	''' </summary>
	<Category("EventTemplate"), _
	Description("Hier geben Sie die Beschriftung des List-View für 'Ereignis-Vorlage - " & _
	"Auflistung' ein."), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_EventTemplate As Text
		Get
			Return _lsv_EventTemplate
		End Get
		Set(ByVal value As Text)
			_lsv_EventTemplate = value
		End Set
	End Property

	''' <summary>
	''' By default a PropertyGrid sorts entries alphabetically within a category, so the order of
	''' declaration here does not decide where an entry appears in the grid.
	''' </summary>
	<Category("EventTemplate"), _
	Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Ereignis-Vorlage - " & _
	"Matchcode' ein."), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_EventTemplate_Matchcode As String
		Get
			Return _lsv_clm_EventTemplate_Matchcode
		End Get
		Set(ByVal value As String)
			_lsv_clm_EventTemplate_Matchcode = value
		End Set
	End Property

	''' <summary>
	''' Column caption for the type, stored as a plain String.
	''' </summary>
	<Category("EventTemplate"), _
	Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Ereignis-Vorlage - " & _
	"Type' ein."), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_EventTemplate_Type As String
		Get
			Return _lsv_clm_EventTemplate_Type
		End Get
		Set(ByVal value As String)
			_lsv_clm_EventTemplate_Type = value
		End Set
	End Property

	''' <summary>
	''' Column caption for the title. Its getter and setter simply forward to
	''' _lsv_clm_EventTemplate_Title.
	''' </summary>
	<Category("EventTemplate"), _
	Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Ereignis-Vorlage - " & _
	"Titel' ein."), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_EventTemplate_Title As String
		Get
			Return _lsv_clm_EventTemplate_Title
		End Get
		Set(ByVal value As String)
			_lsv_clm_EventTemplate_Title = value
		End Set
	End Property

	''' <summary>
	''' This message uses the same #return# convention as the Text area's delete message and is not
	''' transformed on read or write.
	''' </summary>
	<Category("EventTemplate"), _
	Description("Hier geben Sie die Nachricht für 'Ereignis-Vorlage - Löschen' ein." & _
	vbNewLine & "Platzhalter #return# - für Umbruch"), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property msg_EventTemplate_Delete As String
		Get
			Return _msg_EventTemplate_Delete
		End Get
		Set(ByVal value As String)
			_msg_EventTemplate_Delete = value
		End Set
	End Property

	''' <summary>
	''' The Killed message again lists #return#, #Zeit# and #Benutzer#. Keep all three markers if
	''' the text is meant to show the time and the user.
	''' </summary>
	<Category("EventTemplate"), _
	Description("Hier geben Sie die Nachricht für 'Ereignis-Vorlage - Bereits Gelöscht' ein." & _
	vbNewLine & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, " & _
				"#Benutzer# für den Benutzer, der den Datensatz gelöscht hat."), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property msg_EventTemplate_Killed As String
		Get
			Return _msg_EventTemplate_Killed
		End Get
		Set(ByVal value As String)
			_msg_EventTemplate_Killed = value
		End Set
	End Property

	''' <summary>
	''' The double-record message documents only #return#.
	''' </summary>
	<Category("EventTemplate"), _
	Description("Hier geben Sie die Nachricht für 'Ereignis-Vorlage - Bereits Vorhanden' ein." & _
	vbNewLine & "Platzhalter #return# - für Umbruch"), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property msg_EventTemplate_DoubleRecord As String
		Get
			Return _msg_EventTemplate_DoubleRecord
		End Get
		Set(ByVal value As String)
			' Whatever string is assigned here, including Nothing, is what the next read returns.
			_msg_EventTemplate_DoubleRecord = value
		End Set
	End Property
#End Region

#Region "Function"
	''' <summary>
	''' The Function region has the same shape as EventTemplate: a TextType button, Text captions,
	''' String column captions and messages.
	''' </summary>
	<Category("Function"), _
	Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Funktion' ein."), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property btn_Function As TextType
		Get
			Return _btn_Function
		End Get
		Set(ByVal value As TextType)
			_btn_Function = value
		End Set
	End Property

	''' <summary>
	''' Headline label caption for the Function screen.
	''' </summary>
	<Category("Function"), _
	Description("Hier geben Sie die Beschriftung des Labels für 'Funktion - " & _
	"Überschrift' ein."), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_Function_Headline As Text
		Get
			Return _lbl_Function_Headline
		End Get
		Set(ByVal value As Text)
			_lbl_Function_Headline = value
		End Set
	End Property

	''' <summary>
	''' Register headline, stored separately from the search and selection headlines that follow.
	''' </summary>
	<Category("Function"), _
	Description("Hier geben Sie die Beschriftung des Labels für 'Funktion - " & _
	"Überschrift der Auflistung' ein."), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_Function_Headline_Register As Text
		Get
			Return _lbl_Function_Headline_Register
		End Get
		Set(ByVal value As Text)
			_lbl_Function_Headline_Register = value
		End Set
	End Property

	''' <summary>
	''' Search headline for the Function screen.
	''' </summary>
	<Category("Function"), _
	Description("Hier geben Sie die Beschriftung des Labels für 'Funktion - " & _
	"Überschrift der Auflistung' ein."), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_Function_Headline_Search As Text
		Get
			Return _lbl_Function_Headline_Search
		End Get
		Set(ByVal value As Text)
			_lbl_Function_Headline_Search = value
		End Set
	End Property

	''' <summary>
	''' Selection headline, another independent Text entry.
	''' </summary>
	<Category("Function"), _
	Description("Hier geben Sie die Beschriftung des Labels für 'Funktion - " & _
	"Überschrift der Auflistung' ein."), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_Function_Headline_Selection As Text
		Get
			Return _lbl_Function_Headline_Selection
		End Get
		Set(ByVal value As Text)
			_lbl_Function_Headline_Selection = value
		End Set
	End Property

	''' <summary>
	''' Matchcode label caption. It pairs with the text field entry below.
	''' </summary>
	<Category("Function"), _
	Description("Hier geben Sie die Beschriftung des Labels für 'Funktion - " & _
	"Matchcode' ein."), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_Function_Matchcode As Text
		Get
			Return _lbl_Function_Matchcode
		End Get
		Set(ByVal value As Text)
			_lbl_Function_Matchcode = value
		End Set
	End Property

	''' <summary>
	''' The matchcode text field caption is stored apart from the label caption above, so the two
	''' can differ.
	''' </summary>
	<Category("Function"), _
	Description("Hier geben Sie die Beschriftung des Textfeldes für 'Funktion - " & _
	"Matchcode' ein."), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Function_Matchcode As Text
		Get
			Return _txt_Function_Matchcode
		End Get
		Set(ByVal value As Text)
			_txt_Function_Matchcode = value
		End Set
	End Property

	''' <summary>
	''' List view caption for the Function screen.
	''' </summary>
	<Category("Function"), _
	Description("Hier geben Sie die Beschriftung des List-View für " & _
	"'Funktion - Auflistung' ein."), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_Function As Text
		Get
			Return _lsv_Function
		End Get
		Set(ByVal value As Text)
			_lsv_Function = value
		End Set
	End Property

	''' <summary>
	''' This is the only column caption in the Function region, a String like the other column
	''' captions.
	''' </summary>
	<Category("Function"), _
	Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Funktion - Matchcode' ein."), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_Function_Matchcode As String
		Get
			Return _lsv_clm_Function_Matchcode
		End Get
		Set(ByVal value As String)
			_lsv_clm_Function_Matchcode = value
		End Set
	End Property

	''' <summary>
	''' The delete message documents only #return#, which the caller replaces before display.
	''' </summary>
	<Category("Function"), _
	Description("Hier geben Sie die Nachricht für 'Funktion - Löschen' ein." & _
	vbNewLine & "Platzhalter #return# - für Umbruch"), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property msg_Function_Delete As String
		Get
			Return _msg_Function_Delete
		End Get
		Set(ByVal value As String)
			_msg_Function_Delete = value
		End Set
	End Property

	''' <summary>
	''' This Killed message carries the same three documented placeholders as the Text and
	''' EventTemplate variants.
	''' </summary>
	<Category("Function"), _
	Description("Hier geben Sie die Nachricht für 'Funktion - Bereits Gelöscht' ein." & _
	vbNewLine & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, " & _
				"#Benutzer# für den Benutzer, der den Datensatz gelöscht hat."), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property msg_Function_Killed As String
		Get
			Return _msg_Function_Killed
		End Get
		Set(ByVal value As String)
			_msg_Function_Killed = value
		End Set
	End Property

	''' <summary>
	''' The double-record message for Function documents only #return#.
	''' </summary>
	<Category("Function"), _
	Description("Hier geben Sie die Nachricht für 'Funktion - Bereits Vorhanden' ein." & _
	vbNewLine & "Platzhalter #return# - für Umbruch"), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property msg_Function_DoubleRecord As String
		Get
			Return _msg_Function_DoubleRecord
		End Get
		Set(ByVal value As String)
			_msg_Function_DoubleRecord = value
		End Set
	End Property
#End Region

#Region "Group"
	''' <summary>
	''' The Group region repeats the pattern once more, under its own Category heading in the grid.
	''' </summary>
	<Category("Group"), _
	Description("Hier geben Sie die Beschriftung für die Schaltfläche 'Gruppe' ein."), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property btn_Group As TextType
		Get
			Return _btn_Group
		End Get
		Set(ByVal value As TextType)
			_btn_Group = value
		End Set
	End Property

	''' <summary>
	''' Headline label caption for the Group screen.
	''' </summary>
	<Category("Group"), _
	Description("Hier geben Sie die Beschriftung des Labels für 'Gruppe - " & _
	"Überschrift' ein."), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_Group_Headline As Text
		Get
			Return _lbl_Group_Headline
		End Get
		Set(ByVal value As Text)
			_lbl_Group_Headline = value
		End Set
	End Property

	''' <summary>
	''' Register headline for the Group screen.
	''' </summary>
	<Category("Group"), _
	Description("Hier geben Sie die Beschriftung des Labels für 'Gruppe - " & _
	"Überschrift der Auflistung' ein."), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_Group_Headline_Register As Text
		Get
			Return _lbl_Group_Headline_Register
		End Get
		Set(ByVal value As Text)
			_lbl_Group_Headline_Register = value
		End Set
	End Property

	''' <summary>
	''' Search headline, stored independently of the register headline.
	''' </summary>
	<Category("Group"), _
	Description("Hier geben Sie die Beschriftung des Labels für 'Gruppe - " & _
	"Überschrift der Auflistung' ein."), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_Group_Headline_Search As Text
		Get
			Return _lbl_Group_Headline_Search
		End Get
		Set(ByVal value As Text)
			_lbl_Group_Headline_Search = value
		End Set
	End Property

	''' <summary>
	''' Selection headline for the Group screen.
	''' </summary>
	<Category("Group"), _
	Description("Hier geben Sie die Beschriftung des Labels für 'Gruppe - " & _
	"Überschrift der Auflistung' ein."), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_Group_Headline_Selection As Text
		Get
			Return _lbl_Group_Headline_Selection
		End Get
		Set(ByVal value As Text)
			_lbl_Group_Headline_Selection = value
		End Set
	End Property

	''' <summary>
	''' Matchcode label caption for the Group screen.
	''' </summary>
	<Category("Group"), _
	Description("Hier geben Sie die Beschriftung des Labels für 'Gruppe - " & _
	"Matchcode' ein."), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lbl_Group_Matchcode As Text
		Get
			Return _lbl_Group_Matchcode
		End Get
		Set(ByVal value As Text)
			_lbl_Group_Matchcode = value
		End Set
	End Property

	''' <summary>
	''' Matchcode text field caption, with the same Text type and Content serialization as the
	''' label.
	''' </summary>
	<Category("Group"), _
	Description("Hier geben Sie die Beschriftung des Textfeldes für 'Gruppe - " & _
	"Matchcode' ein."), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property txt_Group_Matchcode As Text
		Get
			Return _txt_Group_Matchcode
		End Get
		Set(ByVal value As Text)
			_txt_Group_Matchcode = value
		End Set
	End Property

	''' <summary>
	''' List view caption for the Group screen.
	''' </summary>
	<Category("Group"), _
	Description("Hier geben Sie die Beschriftung des List-View für 'Gruppe - " & _
	"Auflistung' ein."), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_Group As Text
		Get
			Return _lsv_Group
		End Get
		Set(ByVal value As Text)
			_lsv_Group = value
		End Set
	End Property

	''' <summary>
	''' Single column caption of the Group list, a String.
	''' </summary>
	<Category("Group"), _
	Description("Hier geben Sie die Beschriftung des List-View-Columns für 'Gruppe - Matchcode' ein."), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property lsv_clm_Group_Matchcode As String
		Get
			Return _lsv_clm_Group_Matchcode
		End Get
		Set(ByVal value As String)
			_lsv_clm_Group_Matchcode = value
		End Set
	End Property

	''' <summary>
	''' The delete message for Group documents only #return#.
	''' </summary>
	<Category("Group"), _
	Description("Hier geben Sie die Nachricht für 'Gruppe - Löschen' ein." & _
	vbNewLine & "Platzhalter #return# - für Umbruch"), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property msg_Group_Delete As String
		Get
			Return _msg_Group_Delete
		End Get
		Set(ByVal value As String)
			_msg_Group_Delete = value
		End Set
	End Property

	''' <summary>
	''' The last Group message documents #return#, #Zeit# and #Benutzer#, and like every other
	''' message it is stored and returned unchanged.
	''' </summary>
	<Category("Group"), _
	Description("Hier geben Sie die Nachricht für 'Gruppe - Bereits Gelöscht' ein." & _
	vbNewLine & "Platzhalter #return# - für Umbruch, #Zeit# - für Löschdatum und Zeit, " & _
				"#Benutzer# für den Benutzer, der den Datensatz gelöscht hat."), _
	DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
	Public Overrides Property msg_Group_Killed As String
		Get
			Return _msg_Group_Killed
		End Get
		Set(ByVal value As String)
			_msg_Group_Killed = value
		End Set
	End Property
#End Region

End Class
