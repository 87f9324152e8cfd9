' Holds, as part of LanguageOptions, the editable captions and tooltips for a placeholder text
' box's context menu: fore colour, colour selection, colour-like, font, alignment with its left,
' centre and right entries, move, resize and delete. It also holds the help labels and tooltips
' for the placeholder fields (label, currency, weight, volume, percent, match code, three company
' lines, address parts, selection) and five Text-typed entries for a contact-person block. Each
' property passes straight through to one backing field: the getter returns it and the setter
' overwrites it, with no validation, events or required order of calls. Category and Description
' attributes group the properties under "TextBoxPlaceHolder" in a property grid and supply German
' help text. Captions carry the _1Normal suffix and tooltips _3ToolTipNormal, paired per menu
' entry or field.
Imports System.ComponentModel

Partial Public Class LanguageOptions
	Implements iLanguage_KanBan

#Region "CheckedListBox"

#Region "TextBoxPlaceHolder"


#Region "Menu"
#Region "Menu ForeColor"
	'--- GetSet ----------


	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Schriftfarbe' an.")> _
	Public Overridable Property Menu_TextBoxPlaceHolder_ForeColor_1Normal() As String
		Get
			' The getter returns the backing field exactly as stored and has no fallback text. If
			' no language data has been assigned, the caption is whatever the field was
			' initialised to, so callers must handle Nothing or an empty string themselves.
			Return Menu_TextBoxPlaceHolder_ForeColor_1Normal_Private
		End Get
		Set(value As String)
			' Assignment overwrites the field without trimming, validation or a change event. For
			' example, setting this to "Schriftfarbe" and reading it back returns "Schriftfarbe".
			' The tooltip property below keeps its earlier value because it lives in a separate
			' field.
			Menu_TextBoxPlaceHolder_ForeColor_1Normal_Private = value
		End Set
	End Property

	''' <summary>
	''' This is the tooltip partner of the caption above. Both use the Category string
	''' "TextBoxPlaceHolder", which a property grid uses for grouping. The string must match
	''' exactly: a different spelling would put the entry under a heading of its own.
	''' </summary>
	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für das Menü 'Schriftfarbe' an.")> _
	Public Overridable Property Menu_TextBoxPlaceHolder_ForeColor_3ToolTipNormal() As String
		Get
			' None of the properties here carries an Implements clause, so none of them fulfils a
			' member of iLanguage_KanBan. They are reached through a LanguageOptions reference or
			' a derived type.
			Return Menu_TextBoxPlaceHolder_ForeColor_3ToolTipNormal_Private
		End Get
		Set(value As String)
			' The property is Overridable, so a derived language class may replace it. If such an
			' override ignores this field, values written through the setter are no longer what
			' the getter returns.
			Menu_TextBoxPlaceHolder_ForeColor_3ToolTipNormal_Private = value
		End Set
	End Property

#End Region
#Region "Menu ForeColorColorSelection"
	'--- GetSet ----------

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Schriftfarbe-Farbauswahl' an.")> _
	Public Overridable Property Menu_TextBoxPlaceHolder_ForeColorColorSelection_1Normal() As String
		Get
			' This is the caption for the colour-selection entry of the same menu. Every String
			' property in this file reads one field and writes one field, so the order in which
			' captions and tooltips are assigned has no effect on the result.
			Return Menu_TextBoxPlaceHolder_ForeColorColorSelection_1Normal_Private
		End Get
		Set(value As String)
			' Strings are immutable, so reassigning the caller's variable after this call cannot
			' alter the stored caption. Only another call to this setter changes it.
			Menu_TextBoxPlaceHolder_ForeColorColorSelection_1Normal_Private = value
		End Set
	End Property

	''' <summary>
	''' The Description text is metadata that the property grid shows as help while the value is
	''' edited. Editing the Description changes nothing the menu displays at run time.
	''' </summary>
	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für das Menü 'Schriftfarbe-Farbauswahl' an.")> _
	Public Overridable Property Menu_TextBoxPlaceHolder_ForeColorColorSelection_3ToolTipNormal() As String
		Get
			' If a translation fills only the caption, this getter still returns the old tooltip.
			' Each half of a pair has to be assigned for a language to be complete.
			Return Menu_TextBoxPlaceHolder_ForeColorColorSelection_3ToolTipNormal_Private
		End Get
		Set(value As String)
			Menu_TextBoxPlaceHolder_ForeColorColorSelection_3ToolTipNormal_Private = value
		End Set
	End Property

#End Region
#Region "Menu ForeColorColorLikeForeColor"
	'--- GetSet ----------

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Farbe wie Hintergrund-Schriftfarbe' an.")> _
	Public Overridable Property Menu_TextBoxPlaceHolder_ForeColorColorLikeForeColor_1Normal() As String
		Get
			' This is the caption for the third colour entry. It follows the same numbering as the
			' others: 1 marks the visible caption and 3 marks the tooltip, each in its own field.
			Return Menu_TextBoxPlaceHolder_ForeColorColorLikeForeColor_1Normal_Private
		End Get
		Set(value As String)
			Menu_TextBoxPlaceHolder_ForeColorColorLikeForeColor_1Normal_Private = value
		End Set
	End Property

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für das Menü 'Farbe wie Hintergrund-Schriftfarbe' an.")> _
	Public Overridable Property Menu_TextBoxPlaceHolder_ForeColorColorLikeForeColor_3ToolTipNormal() As String
		Get
			' Each read goes straight to the field, with no caching or lazy loading. Consecutive
			' reads return the same value unless a setter call happened in between.
			Return Menu_TextBoxPlaceHolder_ForeColorColorLikeForeColor_3ToolTipNormal_Private
		End Get
		Set(value As String)
			Menu_TextBoxPlaceHolder_ForeColorColorLikeForeColor_3ToolTipNormal_Private = value
		End Set
	End Property

#End Region
#Region "Menu Font"
	'--- GetSet ----------

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Schrift' an.")> _
	Public Overridable Property Menu_TextBoxPlaceHolder_Font_1Normal() As String
		Get
			' This is the caption for the font entry. Like the colour entries, it is independent
			' of every other property, so translating one menu entry never touches another.
			Return Menu_TextBoxPlaceHolder_Font_1Normal_Private
		End Get
		Set(value As String)
			Menu_TextBoxPlaceHolder_Font_1Normal_Private = value
		End Set
	End Property

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für das Menü 'Schrift' an.")> _
	Public Overridable Property Menu_TextBoxPlaceHolder_Font_3ToolTipNormal() As String
		Get
			' The tooltip is returned verbatim. Any line breaks or placeholders inside the stored
			' string reach the caller unchanged, because nothing here formats or splits the text.
			Return Menu_TextBoxPlaceHolder_Font_3ToolTipNormal_Private
		End Get
		Set(value As String)
			Menu_TextBoxPlaceHolder_Font_3ToolTipNormal_Private = value
		End Set
	End Property

#End Region
#Region "Menu Align"
	'--- GetSet ----------

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Ausrichtung' an.")> _
	Public Overridable Property Menu_TextBoxPlaceHolder_Align_1Normal() As String
		Get
			' This is the caption for the alignment parent entry. The left, centre and right
			' entries that follow are separate strings, and nothing here links them, so the parent
			' text can be translated without touching the sub-entries.
			Return Menu_TextBoxPlaceHolder_Align_1Normal_Private
		End Get
		Set(value As String)
			Menu_TextBoxPlaceHolder_Align_1Normal_Private = value
		End Set
	End Property

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für das Menü 'Ausrichtung' an.")> _
	Public Overridable Property Menu_TextBoxPlaceHolder_Align_3ToolTipNormal() As String
		Get
			Return Menu_TextBoxPlaceHolder_Align_3ToolTipNormal_Private
		End Get
		Set(value As String)
			Menu_TextBoxPlaceHolder_Align_3ToolTipNormal_Private = value
		End Set
	End Property

#End Region
#Region "Menu AlignLeft"
	'--- GetSet ----------

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Ausrichtung links' an.")> _
	Public Overridable Property Menu_TextBoxPlaceHolder_AlignLeft_1Normal() As String
		Get
			' This is the caption for left alignment. For example, setting it to "Links" makes
			' this getter return "Links", while the centre and right captions keep whatever their
			' own fields hold.
			Return Menu_TextBoxPlaceHolder_AlignLeft_1Normal_Private
		End Get
		Set(value As String)
			Menu_TextBoxPlaceHolder_AlignLeft_1Normal_Private = value
		End Set
	End Property

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für das Menü 'Ausrichtung links' an.")> _
	Public Overridable Property Menu_TextBoxPlaceHolder_AlignLeft_3ToolTipNormal() As String
		Get
			Return Menu_TextBoxPlaceHolder_AlignLeft_3ToolTipNormal_Private
		End Get
		Set(value As String)
			Menu_TextBoxPlaceHolder_AlignLeft_3ToolTipNormal_Private = value
		End Set
	End Property

#End Region
#Region "Menu AlignCenter"
	'--- GetSet ----------

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Ausrichtung zentriert' an.")> _
	Public Overridable Property Menu_TextBoxPlaceHolder_AlignCenter_1Normal() As String
		Get
			' This is the caption for centred alignment. Its field is separate from both the left
			' and the right entries.
			Return Menu_TextBoxPlaceHolder_AlignCenter_1Normal_Private
		End Get
		Set(value As String)
			Menu_TextBoxPlaceHolder_AlignCenter_1Normal_Private = value
		End Set
	End Property

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für das Menü 'Ausrichtung zentriert' an.")> _
	Public Overridable Property Menu_TextBoxPlaceHolder_AlignCenter_3ToolTipNormal() As String
		Get
			Return Menu_TextBoxPlaceHolder_AlignCenter_3ToolTipNormal_Private
		End Get
		Set(value As String)
			Menu_TextBoxPlaceHolder_AlignCenter_3ToolTipNormal_Private = value
		End Set
	End Property

#End Region
#Region "Menu AlignRight"
	'--- GetSet ----------

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Ausrichtung rechts' an.")> _
	Public Overridable Property Menu_TextBoxPlaceHolder_AlignRight_1Normal() As String
		Get
			' This is the caption for right alignment. It completes the three sub-entries of the
			' alignment group above.
			Return Menu_TextBoxPlaceHolder_AlignRight_1Normal_Private
		End Get
		Set(value As String)
			Menu_TextBoxPlaceHolder_AlignRight_1Normal_Private = value
		End Set
	End Property

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für das Menü 'Ausrichtung rechts' an.")> _
	Public Overridable Property Menu_TextBoxPlaceHolder_AlignRight_3ToolTipNormal() As String
		Get
			Return Menu_TextBoxPlaceHolder_AlignRight_3ToolTipNormal_Private
		End Get
		Set(value As String)
			Menu_TextBoxPlaceHolder_AlignRight_3ToolTipNormal_Private = value
		End Set
	End Property

#End Region
#Region "Menu Moveable"
	'--- GetSet ----------

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Verschieben' an.")> _
	Public Overridable Property Menu_TextBoxPlaceHolder_Moveable_1Normal() As String
		Get
			' This is the caption for the move entry. Like the resize and delete entries that
			' follow, it stores only text; whether moving is enabled is decided outside this
			' property.
			Return Menu_TextBoxPlaceHolder_Moveable_1Normal_Private
		End Get
		Set(value As String)
			Menu_TextBoxPlaceHolder_Moveable_1Normal_Private = value
		End Set
	End Property

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für das Menü 'Verschieben' an.")> _
	Public Overridable Property Menu_TextBoxPlaceHolder_Moveable_3ToolTipNormal() As String
		Get
			Return Menu_TextBoxPlaceHolder_Moveable_3ToolTipNormal_Private
		End Get
		Set(value As String)
			Menu_TextBoxPlaceHolder_Moveable_3ToolTipNormal_Private = value
		End Set
	End Property

#End Region
#Region "Menu Sizeable"
	'--- GetSet ----------

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Größe ändern' an.")> _
	Public Overridable Property Menu_TextBoxPlaceHolder_Sizeable_1Normal() As String
		Get
			' This is the caption for the resize entry. The getter neither reads nor depends on
			' the move caption next to it.
			Return Menu_TextBoxPlaceHolder_Sizeable_1Normal_Private
		End Get
		Set(value As String)
			Menu_TextBoxPlaceHolder_Sizeable_1Normal_Private = value
		End Set
	End Property

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für das Menü 'Größe ändern' an.")> _
	Public Overridable Property Menu_TextBoxPlaceHolder_Sizeable_3ToolTipNormal() As String
		Get
			Return Menu_TextBoxPlaceHolder_Sizeable_3ToolTipNormal_Private
		End Get
		Set(value As String)
			Menu_TextBoxPlaceHolder_Sizeable_3ToolTipNormal_Private = value
		End Set
	End Property

#End Region
#Region "Menu Delete"
	'--- GetSet ----------

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung für das Menü 'Entfernen' an.")> _
	Public Overridable Property Menu_TextBoxPlaceHolder_Delete_1Normal() As String
		Get
			' This is the caption for the delete entry, the last menu pair. The #End Region lines
			' after it only close folding regions in the editor and have no effect on the compiled
			' class.
			Return Menu_TextBoxPlaceHolder_Delete_1Normal_Private
		End Get
		Set(value As String)
			Menu_TextBoxPlaceHolder_Delete_1Normal_Private = value
		End Set
	End Property

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung für das Menü 'Entfernen' an.")> _
	Public Overridable Property Menu_TextBoxPlaceHolder_Delete_3ToolTipNormal() As String
		Get
			' This is the tooltip for the delete entry. As with the other tooltips, an unassigned
			' field yields whatever it was initialised to.
			Return Menu_TextBoxPlaceHolder_Delete_3ToolTipNormal_Private
		End Get
		Set(value As String)
			Menu_TextBoxPlaceHolder_Delete_3ToolTipNormal_Private = value
		End Set
	End Property

#End Region
#End Region
#Region "Text ..."

#Region "Text_TextBoxPlaceHolder_Label"

	'--- GetSet ----------

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Eigene Beschriftung' ein.")> _
	Public Overridable Property txt_TextBoxPlaceHolder_Label_1Normal() As String
		Get
			' The public name uses the txt_ prefix, while the backing field uses Text_. Renaming
			' the property does not rename the field. Code that looks the property up by name,
			' such as reflection or data binding, must use the txt_ spelling.
			Return Text_TextBoxPlaceHolder_Label_1Normal_Private
		End Get
		Set(value As String)
			Text_TextBoxPlaceHolder_Label_1Normal_Private = value
		End Set
	End Property

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Eigene Beschriftung' ein.")> _
	Public Overridable Property Text_TextBoxPlaceHolder_Label_3ToolTipNormal() As String
		Get
			' The tooltip property of this pair uses the Text_ prefix, while the caption above
			' uses txt_. Any lookup that pairs caption and tooltip by swapping only the suffix
			' would therefore miss its partner.
			Return Text_TextBoxPlaceHolder_Label_3ToolTipNormal_Private
		End Get
		Set(value As String)
			Text_TextBoxPlaceHolder_Label_3ToolTipNormal_Private = value
		End Set
	End Property

#End Region
#Region "Text_TextBoxPlaceHolder_Currency"

	'--- GetSet ----------

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Standard-Währung' ein.")> _
	Public Overridable Property txt_TextBoxPlaceHolder_LabelCurrency_1Normal() As String
		Get
			' The currency label has the same txt_ versus Text_ split between the caption property
			' and its field. Only the tooltip's property name matches its field prefix.
			Return Text_TextBoxPlaceHolder_LabelCurrency_1Normal_Private
		End Get
		Set(value As String)
			Text_TextBoxPlaceHolder_LabelCurrency_1Normal_Private = value
		End Set
	End Property

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Standard-Währung' ein.")> _
	Public Overridable Property Text_TextBoxPlaceHolder_LabelCurrency_3ToolTipNormal() As String
		Get
			Return Text_TextBoxPlaceHolder_LabelCurrency_3ToolTipNormal_Private
		End Get
		Set(value As String)
			Text_TextBoxPlaceHolder_LabelCurrency_3ToolTipNormal_Private = value
		End Set
	End Property

#End Region
#Region "Text_TextBoxPlaceHolder_LabelWeight"

	'--- GetSet ----------

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Standard-Gewicht' ein.")> _
	Public Overridable Property Text_TextBoxPlaceHolder_LabelWeight_1Normal() As String
		Get
			' From the weight label onward, both the property and its field use the Text_ prefix.
			' The name of each property therefore predicts its field name directly.
			Return Text_TextBoxPlaceHolder_LabelWeight_1Normal_Private
		End Get
		Set(value As String)
			Text_TextBoxPlaceHolder_LabelWeight_1Normal_Private = value
		End Set
	End Property

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Standard-Gewicht' ein.")> _
	Public Overridable Property Text_TextBoxPlaceHolder_LabelWeight_3ToolTipNormal() As String
		Get
			Return Text_TextBoxPlaceHolder_LabelWeight_3ToolTipNormal_Private
		End Get
		Set(value As String)
			Text_TextBoxPlaceHolder_LabelWeight_3ToolTipNormal_Private = value
		End Set
	End Property

#End Region
#Region "Text_TextBoxPlaceHolder_LabelVolume"

	'--- GetSet ----------

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Standard-Volumen m³' ein.")> _
	Public Overridable Property Text_TextBoxPlaceHolder_LabelVolume_1Normal() As String
		Get
			' The volume label is free text. Nothing here checks that it mentions a unit, so the
			' m³ in the Description is only guidance for whoever edits it.
			Return Text_TextBoxPlaceHolder_LabelVolume_1Normal_Private
		End Get
		Set(value As String)
			Text_TextBoxPlaceHolder_LabelVolume_1Normal_Private = value
		End Set
	End Property

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Standard-Volumen m³' ein.")> _
	Public Overridable Property Text_TextBoxPlaceHolder_LabelVolume_3ToolTipNormal() As String
		Get
			Return Text_TextBoxPlaceHolder_LabelVolume_3ToolTipNormal_Private
		End Get
		Set(value As String)
			Text_TextBoxPlaceHolder_LabelVolume_3ToolTipNormal_Private = value
		End Set
	End Property

#End Region
#Region "Text_TextBoxPlaceHolder_LabelPercent"

	'--- GetSet ----------

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Standard-Prozent' ein.")> _
	Public Overridable Property Text_TextBoxPlaceHolder_LabelPercent_1Normal() As String
		Get
			' The percent label stores only text. No number, sign or format is parsed or checked,
			' so any string is accepted.
			Return Text_TextBoxPlaceHolder_LabelPercent_1Normal_Private
		End Get
		Set(value As String)
			Text_TextBoxPlaceHolder_LabelPercent_1Normal_Private = value
		End Set
	End Property

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Standard-Prozent' ein.")> _
	Public Overridable Property Text_TextBoxPlaceHolder_LabelPercent_3ToolTipNormal() As String
		Get
			Return Text_TextBoxPlaceHolder_LabelPercent_3ToolTipNormal_Private
		End Get
		Set(value As String)
			Text_TextBoxPlaceHolder_LabelPercent_3ToolTipNormal_Private = value
		End Set
	End Property

#End Region
#Region "Text_TextBoxPlaceHolder_MatchCode"

	'--- GetSet ----------

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'MatchCode' ein.")> _
	Public Overridable Property Text_TextBoxPlaceHolder_MatchCode_1Normal() As String
		Get
			' This is the label for the match-code field. It is stored and returned unchanged,
			' exactly like its neighbours.
			Return Text_TextBoxPlaceHolder_MatchCode_1Normal_Private
		End Get
		Set(value As String)
			Text_TextBoxPlaceHolder_MatchCode_1Normal_Private = value
		End Set
	End Property

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'MatchCode' ein.")> _
	Public Overridable Property Text_TextBoxPlaceHolder_MatchCode_3ToolTipNormal() As String
		Get
			Return Text_TextBoxPlaceHolder_MatchCode_3ToolTipNormal_Private
		End Get
		Set(value As String)
			Text_TextBoxPlaceHolder_MatchCode_3ToolTipNormal_Private = value
		End Set
	End Property

#End Region
#Region "Text_TextBoxPlaceHolder_Company1"

	'--- GetSet ----------

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Firmenbezeichnung 1' ein.")> _
	Public Overridable Property Text_TextBoxPlaceHolder_Company1_1Normal() As String
		Get
			Return Text_TextBoxPlaceHolder_Company1_1Normal_Private
		End Get
		Set(value As String)
			Text_TextBoxPlaceHolder_Company1_1Normal_Private = value
		End Set
	End Property

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Firmenbezeichnung 1' ein.")> _
	Public Overridable Property Text_TextBoxPlaceHolder_Company1_3ToolTipNormal() As String
		Get
			Return Text_TextBoxPlaceHolder_Company1_3ToolTipNormal_Private
		End Get
		Set(value As String)
			Text_TextBoxPlaceHolder_Company1_3ToolTipNormal_Private = value
		End Set
	End Property

#End Region
#Region "Text_TextBoxPlaceHolder_Company2"

	'--- GetSet ----------

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Firmenbezeichnung 2' ein.")> _
	Public Overridable Property Text_TextBoxPlaceHolder_Company2_1Normal() As String
		Get
			Return Text_TextBoxPlaceHolder_Company2_1Normal_Private
		End Get
		Set(value As String)
			Text_TextBoxPlaceHolder_Company2_1Normal_Private = value
		End Set
	End Property

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Firmenbezeichnung 2' ein.")> _
	Public Overridable Property Text_TextBoxPlaceHolder_Company2_3ToolTipNormal() As String
		Get
			Return Text_TextBoxPlaceHolder_Company2_3ToolTipNormal_Private
		End Get
		Set(value As String)
			Text_TextBoxPlaceHolder_Company2_3ToolTipNormal_Private = value
		End Set
	End Property

#End Region
#Region "Text_TextBoxPlaceHolder_Company3"

	'--- GetSet ----------

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Firmenbezeichnung 3' ein.")> _
	Public Overridable Property Text_TextBoxPlaceHolder_Company3_1Normal() As String
		Get
			' This is the third company-name caption, the last of the group. Like the others, it
			' reads and writes a single field.
			Return Text_TextBoxPlaceHolder_Company3_1Normal_Private
		End Get
		Set(value As String)
			Text_TextBoxPlaceHolder_Company3_1Normal_Private = value
		End Set
	End Property

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Firmenbezeichnung 3' ein.")> _
	Public Overridable Property Text_TextBoxPlaceHolder_Company3_3ToolTipNormal() As String
		Get
			Return Text_TextBoxPlaceHolder_Company3_3ToolTipNormal_Private
		End Get
		Set(value As String)
			Text_TextBoxPlaceHolder_Company3_3ToolTipNormal_Private = value
		End Set
	End Property

#End Region
#Region "Text_TextBoxPlaceHolder_Street"

	'--- GetSet ----------

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Strasse / Hausnummer / Zusatz' ein.")> _
	Public Overridable Property Text_TextBoxPlaceHolder_Street_1Normal() As String
		Get
			' The street label covers street, house number and addition in a single string. The
			' property splits nothing into parts.
			Return Text_TextBoxPlaceHolder_Street_1Normal_Private
		End Get
		Set(value As String)
			Text_TextBoxPlaceHolder_Street_1Normal_Private = value
		End Set
	End Property

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Strasse / Hausnummer / Zusatz' ein.")> _
	Public Overridable Property Text_TextBoxPlaceHolder_Street_3ToolTipNormal() As String
		Get
			Return Text_TextBoxPlaceHolder_Street_3ToolTipNormal_Private
		End Get
		Set(value As String)
			Text_TextBoxPlaceHolder_Street_3ToolTipNormal_Private = value
		End Set
	End Property

#End Region
#Region "Text_TextBoxPlaceHolder_PostCode"

	'--- GetSet ----------

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Postleitzahl' ein.")> _
	Public Overridable Property Text_TextBoxPlaceHolder_PostCode_1Normal() As String
		Get
			' This is the postcode label. It is text only, and no format or length rule is applied
			' when it is set.
			Return Text_TextBoxPlaceHolder_PostCode_1Normal_Private
		End Get
		Set(value As String)
			Text_TextBoxPlaceHolder_PostCode_1Normal_Private = value
		End Set
	End Property

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Postleitzahl' ein.")> _
	Public Overridable Property Text_TextBoxPlaceHolder_PostCode_3ToolTipNormal() As String
		Get
			Return Text_TextBoxPlaceHolder_PostCode_3ToolTipNormal_Private
		End Get
		Set(value As String)
			Text_TextBoxPlaceHolder_PostCode_3ToolTipNormal_Private = value
		End Set
	End Property

#End Region
#Region "Text_TextBoxPlaceHolder_City"

	'--- GetSet ----------

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Ort' ein.")> _
	Public Overridable Property Text_TextBoxPlaceHolder_City_1Normal() As String
		Get
			' This is the city label. It is a plain pass-through with no dependence on the
			' postcode or street entries.
			Return Text_TextBoxPlaceHolder_City_1Normal_Private
		End Get
		Set(value As String)
			Text_TextBoxPlaceHolder_City_1Normal_Private = value
		End Set
	End Property

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Ort' ein.")> _
	Public Overridable Property Text_TextBoxPlaceHolder_City_3ToolTipNormal() As String
		Get
			Return Text_TextBoxPlaceHolder_City_3ToolTipNormal_Private
		End Get
		Set(value As String)
			Text_TextBoxPlaceHolder_City_3ToolTipNormal_Private = value
		End Set
	End Property

#End Region
#Region "Text_TextBoxPlaceHolder_State"

	'--- GetSet ----------

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Land' ein.")> _
	Public Overridable Property Text_TextBoxPlaceHolder_State_1Normal() As String
		Get
			' The getter returns the label text for this field as stored, using the wording from
			' the Description as its guide.
			Return Text_TextBoxPlaceHolder_State_1Normal_Private
		End Get
		Set(value As String)
			Text_TextBoxPlaceHolder_State_1Normal_Private = value
		End Set
	End Property

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Land' ein.")> _
	Public Overridable Property Text_TextBoxPlaceHolder_State_3ToolTipNormal() As String
		Get
			Return Text_TextBoxPlaceHolder_State_3ToolTipNormal_Private
		End Get
		Set(value As String)
			Text_TextBoxPlaceHolder_State_3ToolTipNormal_Private = value
		End Set
	End Property

#End Region
#Region "Text_TextBoxPlaceHolder_StateIdentifier"

	'--- GetSet ----------

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Länder-Kennung' ein.")> _
	Public Overridable Property Text_TextBoxPlaceHolder_StateIdentifier_1Normal() As String
		Get
			' This is the label for the identifier field that belongs with the entry above. It is
			' a separate string, so the two labels can differ freely.
			Return Text_TextBoxPlaceHolder_StateIdentifier_1Normal_Private
		End Get
		Set(value As String)
			Text_TextBoxPlaceHolder_StateIdentifier_1Normal_Private = value
		End Set
	End Property

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Länder-Kennung' ein.")> _
	Public Overridable Property Text_TextBoxPlaceHolder_StateIdentifier_3ToolTipNormal() As String
		Get
			Return Text_TextBoxPlaceHolder_StateIdentifier_3ToolTipNormal_Private
		End Get
		Set(value As String)
			Text_TextBoxPlaceHolder_StateIdentifier_3ToolTipNormal_Private = value
		End Set
	End Property

#End Region
#Region "Text_TextBoxPlaceHolder_FederalState"

	'--- GetSet ----------

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Bundesland' ein.")> _
	Public Overridable Property Text_TextBoxPlaceHolder_FederalState_1Normal() As String
		Get
			' This is the label for the federal-state field. It is stored independently of both
			' the entries above.
			Return Text_TextBoxPlaceHolder_FederalState_1Normal_Private
		End Get
		Set(value As String)
			Text_TextBoxPlaceHolder_FederalState_1Normal_Private = value
		End Set
	End Property

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Bundesland' ein.")> _
	Public Overridable Property Text_TextBoxPlaceHolder_FederalState_3ToolTipNormal() As String
		Get
			Return Text_TextBoxPlaceHolder_FederalState_3ToolTipNormal_Private
		End Get
		Set(value As String)
			Text_TextBoxPlaceHolder_FederalState_3ToolTipNormal_Private = value
		End Set
	End Property

#End Region
#Region "Text_TextBoxPlaceHolder_Selection"

	'--- GetSet ----------

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die Hilfe-Beschriftung des Platzhalter-Textfeldes für 'Selektion' ein.")> _
	Public Overridable Property Text_TextBoxPlaceHolder_Selection_1Normal() As String
		Get
			' This is the label for the selection field, the last of the String-typed help labels.
			' The Text-typed contact-person entries follow.
			Return Text_TextBoxPlaceHolder_Selection_1Normal_Private
		End Get
		Set(value As String)
			Text_TextBoxPlaceHolder_Selection_1Normal_Private = value
		End Set
	End Property

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die ToolTip Beschriftung des Platzhalter-Textfeldes 'Selektion' ein.")> _
	Public Overridable Property Text_TextBoxPlaceHolder_Selection_3ToolTipNormal() As String
		Get
			Return Text_TextBoxPlaceHolder_Selection_3ToolTipNormal_Private
		End Get
		Set(value As String)
			Text_TextBoxPlaceHolder_Selection_3ToolTipNormal_Private = value
		End Set
	End Property

#End Region
#Region "txt_TextBoxPlaceHolder_ContactPersonBlock"

	'--- GetSet ----------

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Ansprechpartner-Block' ein.")> _
	<System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
	Public Overridable Property txt_TextBoxPlaceHolder_ContactPersonBlock() As Text
		Get
			' DesignerSerializationVisibility.Content, resolved through the Imports at the top of
			' the file, tells a designer serializer to write out the members of the value this
			' getter returns, rather than the property as a single value. The getter is therefore
			' what the serializer reads from.
			Return _txt_TextBoxPlaceHolder_ContactPersonBlock
		End Get
		Set(value As Text)
			' The setter replaces the stored Text value as a whole and accepts Nothing without
			' complaint. The getter returns exactly what was last assigned here.
			_txt_TextBoxPlaceHolder_ContactPersonBlock = value
		End Set
	End Property

#End Region
#Region "txt_ContactPersonBlock_Phone"

	'--- GetSet ----------

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Partner-Block - Telefon' ein.")> _
	<System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
	Public Overridable Property txt_ContactPersonBlock_Phone() As Text
		Get
			' The phone entry follows the same Text-typed pattern. Its field uses a leading
			' underscore instead of the _Private suffix used by the String properties.
			Return _txt_ContactPersonBlock_Phone
		End Get
		Set(value As Text)
			' Assigning here affects only the phone entry. The mobile, fax and e-mail entries keep
			' their own fields.
			_txt_ContactPersonBlock_Phone = value
		End Set
	End Property

#End Region
#Region "txt_ContactPersonBlock_Handy"

	'--- GetSet ----------

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Partner-Block - Handy' ein.")> _
	<System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
	Public Overridable Property txt_ContactPersonBlock_Handy() As Text
		Get
			' This is the mobile-phone entry, serialised by content like the other contact-person
			' entries, so its members are what a designer persists.
			Return _txt_ContactPersonBlock_Handy
		End Get
		Set(value As Text)
			_txt_ContactPersonBlock_Handy = value
		End Set
	End Property

#End Region
#Region "txt_ContactPersonBlock_Fax"

	'--- GetSet ----------

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Partner-Block - Telefax' ein.")> _
	<System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
	Public Overridable Property txt_ContactPersonBlock_Fax() As Text
		Get
			' This is the fax entry. It is read straight from its field with no default
			' substituted.
			Return _txt_ContactPersonBlock_Fax
		End Get
		Set(value As Text)
			_txt_ContactPersonBlock_Fax = value
		End Set
	End Property

#End Region
#Region "txt_ContactPersonBlock_EMail"

	'--- GetSet ----------

	<System.ComponentModel.Category("TextBoxPlaceHolder")> _
	<System.ComponentModel.Description("Hier geben Sie die Beschriftung des Platzhalter-Textfeldes für 'Partner-Block - E-Mail' ein.")> _
	<System.ComponentModel.DesignerSerializationVisibility(DesignerSerializationVisibility.Content)> _
	Public Overridable Property txt_ContactPersonBlock_EMail() As Text
		Get
			' The e-mail entry is the last property of the class in this file. Like the others, it
			' has Content serialization and a direct field read.
			Return _txt_ContactPersonBlock_EMail
		End Get
		Set(value As Text)
			' Assignment stores the value unchanged. For example, assigning Nothing makes this
			' getter return Nothing until another value is set.
			_txt_ContactPersonBlock_EMail = value
		End Set
	End Property

#End Region
#End Region

#End Region

#End Region

End Class
