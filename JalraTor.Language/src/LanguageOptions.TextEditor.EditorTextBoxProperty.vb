' Declares the localizable interface strings for a rich-text editor as members of the partial
' LanguageOptions class: tooltips for one toolbar, tooltips for a second set of editor buttons,
' and one checkbox caption. The component-model attributes put each member under a named Category
' with a German Description, so a PropertyGrid or the Windows Forms designer can list and edit
' them grouped by category. Members in the first region are auto-implemented and hold Nothing
' until assigned. Those in the second region pass values straight through to their own _Private
' fields, with no checks and no change notification. None of the properties here carries an
' Implements clause, so none of them is bound to a member of iLanguage_KanBan.
Imports System.ComponentModel

Partial Public Class LanguageOptions
    Implements iLanguage_KanBan

#Region "TextEditor"

    ''' <summary>
    ''' Category puts the member under the 'TextEditor' heading in a property grid, and Description
    ''' is the help text shown when it is selected. DesignerSerializationVisibility.Content tells
    ''' the designer code serializer to write out the value's contents rather than assign the
    ''' property as a whole. As an auto-property it holds Nothing until something sets it.
    ''' </summary>
    <Category("TextEditor"),
         Description("Hier geben Sie den Tooltip für 'Text-Editor - Einfügen aus Zwischenablage von MS-Word' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property tt_TextEditor_PasteFromMSWord As String

    ''' <summary>
    ''' This bold tooltip is independent of Button_TextEditorPropertyFontBold_3ToolTipNormal further
    ''' down. Each one has its own storage, so a translation set on one does not appear in the
    ''' other.
    ''' </summary>
    <Category("TextEditor"),
         Description("Hier geben Sie den Tooltip für 'Text-Editor - Fett' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property tt_TextEditor_Bold As String

    ''' <summary>
    ''' This has its own storage, apart from Button_TextEditorPropertyFontItalic_3ToolTipNormal, so
    ''' both italic tooltips must be localized separately.
    ''' </summary>
    <Category("TextEditor"),
         Description("Hier geben Sie den Tooltip für 'Text-Editor - Kursiv' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property tt_TextEditor_Italic As String


    ''' <summary>
    ''' This is stored apart from Button_TextEditorPropertyFontUnderline_3ToolTipNormal, and
    ''' changing one leaves the other as it was.
    ''' </summary>
    <Category("TextEditor"),
         Description("Hier geben Sie den Tooltip für 'Text-Editor - Unterstrichen' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property tt_TextEditor_Underline As String

    ''' <summary>
    ''' Format reset has no matching button property in the EditorTextBoxProperty region, so its
    ''' tooltip text is kept only here.
    ''' </summary>
    <Category("TextEditor"),
         Description("Hier geben Sie den Tooltip für 'Text-Editor - Format aufheben' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property tt_TextEditor_FormatReset As String

    ''' <summary>
    ''' This is separate from Button_TextEditorPropertyUndo_3ToolTipNormal. Both hold an undo
    ''' tooltip, but they share no field.
    ''' </summary>
    <Category("TextEditor"),
         Description("Hier geben Sie den Tooltip für 'Text-Editor - Rückgängig' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property tt_TextEditor_Undo As String

    ''' <summary>
    ''' This is separate from Button_TextEditorPropertyRedo_3ToolTipNormal, and the two redo texts
    ''' can differ.
    ''' </summary>
    <Category("TextEditor"),
         Description("Hier geben Sie den Tooltip für 'Text-Editor - Wiederholen' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property tt_TextEditor_Redo As String

    ''' <summary>
    ''' Print has no counterpart in the EditorTextBoxProperty region, so this is the only print
    ''' tooltip in this class part.
    ''' </summary>
    <Category("TextEditor"),
         Description("Hier geben Sie den Tooltip für 'Text-Editor - Drucken' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property tt_TextEditor_Print As String

    ''' <summary>
    ''' Spell check appears only in this region. A null value here is returned as Nothing to
    ''' whatever reads it.
    ''' </summary>
    <Category("TextEditor"),
         Description("Hier geben Sie den Tooltip für 'Text-Editor - Rechtschreibprüfung' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property tt_TextEditor_SpellCheck As String

    ''' <summary>
    ''' Search appears only in this region. It has no button counterpart below.
    ''' </summary>
    <Category("TextEditor"),
         Description("Hier geben Sie den Tooltip für 'Text-Editor - Suchen' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property tt_TextEditor_Search As String

    ''' <summary>
    ''' Title insertion appears only in this region and has no button tooltip below.
    ''' </summary>
    <Category("TextEditor"),
         Description("Hier geben Sie den Tooltip für 'Text-Editor - Titel einfügen' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property tt_TextEditor_TitleInsert As String

    ''' <summary>
    ''' The highlight tooltip shares no storage with
    ''' Button_TextEditorPropertyFontBackColor_3ToolTipNormal, even though both concern colouring
    ''' behind the text.
    ''' </summary>
    <Category("TextEditor"),
         Description("Hier geben Sie den Tooltip für 'Text-Editor - Texthervorhebungsfarbe' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property tt_TextEditor_HighlightColor As String

    ''' <summary>
    ''' This is stored apart from Button_TextEditorPropertyFontForeColor_3ToolTipNormal, so two
    ''' font-colour tooltips exist side by side.
    ''' </summary>
    <Category("TextEditor"),
         Description("Hier geben Sie den Tooltip für 'Text-Editor - Schriftfarbe' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property tt_TextEditor_FontColor As String

    ''' <summary>
    ''' Hyperlink insertion appears only in this region.
    ''' </summary>
    <Category("TextEditor"),
         Description("Hier geben Sie den Tooltip für 'Text-Editor - Hyperlink einfügen' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property tt_TextEditor_Hyperlink As String

    ''' <summary>
    ''' This is separate from Button_TextEditorPropertyFontImageInsert_3ToolTipNormal. Both describe
    ''' inserting an image, but each keeps its own value.
    ''' </summary>
    <Category("TextEditor"),
         Description("Hier geben Sie den Tooltip für 'Text-Editor - Bild einfügen' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property tt_TextEditor_Image As String

    ''' <summary>
    ''' Video insertion appears only in this region. Its Description names the service the button
    ''' targets.
    ''' </summary>
    <Category("TextEditor"),
         Description("Hier geben Sie den Tooltip für 'Text-Editor - YouTubeVideo einfügen' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property tt_TextEditor_YouTubeVideo As String

    ''' <summary>
    ''' Symbol insertion appears only in this region.
    ''' </summary>
    <Category("TextEditor"),
         Description("Hier geben Sie den Tooltip für 'Text-Editor - Symbol einfügen' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property tt_TextEditor_Symbol As String

    ''' <summary>
    ''' Horizontal-rule insertion appears only in this region.
    ''' </summary>
    <Category("TextEditor"),
         Description("Hier geben Sie den Tooltip für 'Text-Editor - Horizontale Linie einfügen' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property tt_TextEditor_HorizontalRule As String

    ''' <summary>
    ''' This is stored apart from Button_TextEditorPropertyOrderedList_3ToolTipNormal, although both
    ''' label numbered lists.
    ''' </summary>
    <Category("TextEditor"),
         Description("Hier geben Sie den Tooltip für 'Text-Editor - Nummerierung' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property tt_TextEditor_OrderedList As String

    ''' <summary>
    ''' This is stored apart from Button_TextEditorPropertyUnorderedList_3ToolTipNormal, although
    ''' both label bullet lists.
    ''' </summary>
    <Category("TextEditor"),
         Description("Hier geben Sie den Tooltip für 'Text-Editor - Aufzählungszeichen' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property tt_TextEditor_UnOrderedList As String

    ''' <summary>
    ''' This is independent of Button_TextEditorPropertyFontAlignmentLeft_3ToolTipNormal.
    ''' </summary>
    <Category("TextEditor"),
         Description("Hier geben Sie den Tooltip für 'Text-Editor - Linksbündig ausrichten' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property tt_TextEditor_AlignLeft As String

    ''' <summary>
    ''' This is independent of Button_TextEditorPropertyFontAlignmentCenter_3ToolTipNormal.
    ''' </summary>
    <Category("TextEditor"),
         Description("Hier geben Sie den Tooltip für 'Text-Editor - Zentrieren' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property tt_TextEditor_AlignCenter As String


    ''' <summary>
    ''' This is independent of Button_TextEditorPropertyFontAlignmentRight_3ToolTipNormal. This
    ''' region has no justified-alignment entry, unlike the button region.
    ''' </summary>
    <Category("TextEditor"),
         Description("Hier geben Sie den Tooltip für 'Text-Editor - Rechtsbündig ausrichten' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property tt_TextEditor_AlignRight As String

    ''' <summary>
    ''' This is independent of Button_TextEditorPropertyOutdent_3ToolTipNormal.
    ''' </summary>
    <Category("TextEditor"),
         Description("Hier geben Sie den Tooltip für 'Text-Editor - Einzug verkleinern' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property tt_TextEditor_Outdent As String

    ''' <summary>
    ''' This is independent of Button_TextEditorPropertyIndent_3ToolTipNormal.
    ''' </summary>
    <Category("TextEditor"),
         Description("Hier geben Sie den Tooltip für 'Text-Editor - Einzug vergrößern' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property tt_TextEditor_Indent As String

    ''' <summary>
    ''' This is paired by meaning with Button_TextEditorPropertyFontStrikeThru_3ToolTipNormal, whose
    ''' name spells the word differently. The two do not share storage.
    ''' </summary>
    <Category("TextEditor"),
         Description("Hier geben Sie den Tooltip für 'Text-Editor - Durchgestrichen' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property tt_TextEditor_StrikeThrough As String

    ''' <summary>
    ''' This is paired by meaning with Button_TextEditorPropertyFontSuperior_3ToolTipNormal, whose
    ''' Description also says 'Hochgestellt'. The values are kept separately.
    ''' </summary>
    <Category("TextEditor"),
         Description("Hier geben Sie den Tooltip für 'Text-Editor - Hochgestellt' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property tt_TextEditor_SuperScript As String

    ''' <summary>
    ''' This is paired by meaning with Button_TextEditorPropertyFontInferior_3ToolTipNormal, whose
    ''' Description also says 'Tiefgestellt'. The values are kept separately.
    ''' </summary>
    <Category("TextEditor"),
         Description("Hier geben Sie den Tooltip für 'Text-Editor - Tiefgestellt' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property tt_TextEditor_Subscript As String

    ''' <summary>
    ''' The grid lists this member by its property name, BodyStyle, while the Description shown to
    ''' the editor refers only to 'Style'.
    ''' </summary>
    <Category("TextEditor"),
         Description("Hier geben Sie den Tooltip für 'Text-Editor - Style' ein."),
         DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property tt_TextEditor_BodyStyle As String

#End Region

#Region "EditorTextBoxProperty"

    ''' <summary>
    ''' Unlike the TextEditor region, members here carry no DesignerSerializationVisibility
    ''' attribute, so the designer applies the default Visible mode and serializes the string value
    ''' itself. Each getter and setter hands the value straight to a matching _Private field, with
    ''' no trimming, validation or change notification.
    ''' </summary>
    <Category("EditorTextBoxProperty"),
        Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Schriftart' an.")>
    Public Overridable Property Button_TextEditorPropertyFontArt_3ToolTipNormal As String
        Get
            ' This returns the backing field unchanged. No fallback text is supplied when nothing
            ' has been assigned.
            Return Button_TextEditorPropertyFontArt_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Any value is accepted, including Nothing or an empty string, and it replaces the
            ' previous one outright.
            Button_TextEditorPropertyFontArt_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Schriftfarbe' an.
    ''' </summary>
    <Category("EditorTextBoxProperty"),
    Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Schriftfarbe' an.")>
    Public Overridable Property Button_TextEditorPropertyFontForeColor_3ToolTipNormal As String
        Get
            ' The font-colour button keeps its text here, apart from tt_TextEditor_FontColor
            ' above.
            Return Button_TextEditorPropertyFontForeColor_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' A derived class that overrides the property can bypass this field, because the field
            ' is reached only through this setter and getter.
            Button_TextEditorPropertyFontForeColor_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Hintergrundfarbe der Schrift' an.
    ''' </summary>
    <Category("EditorTextBoxProperty"),
    Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Hintergrundfarbe der Schrift' an.")>
    Public Overridable Property Button_TextEditorPropertyFontBackColor_3ToolTipNormal As String
        Get
            ' The background-colour button text is read from its own field. It is not derived from
            ' tt_TextEditor_HighlightColor.
            Return Button_TextEditorPropertyFontBackColor_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Button_TextEditorPropertyFontBackColor_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Fettdruck' an.
    ''' </summary>
    <Category("EditorTextBoxProperty"),
    Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Fettdruck' an.")>
    Public Overridable Property Button_TextEditorPropertyFontBold_3ToolTipNormal As String
        Get
            ' This returns the bold-button text, which is independent of tt_TextEditor_Bold.
            Return Button_TextEditorPropertyFontBold_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Button_TextEditorPropertyFontBold_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Kursiv' an.
    ''' </summary>
    <Category("EditorTextBoxProperty"),
    Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Kursiv' an.")>
    Public Overridable Property Button_TextEditorPropertyFontItalic_3ToolTipNormal As String
        Get
            Return Button_TextEditorPropertyFontItalic_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' Assigning here affects only this italic tooltip. tt_TextEditor_Italic keeps its own
            ' value.
            Button_TextEditorPropertyFontItalic_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Unterstrichen' an.
    ''' </summary>
    <Category("EditorTextBoxProperty"),
    Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Unterstrichen' an.")>
    Public Overridable Property Button_TextEditorPropertyFontUnderline_3ToolTipNormal As String
        Get
            Return Button_TextEditorPropertyFontUnderline_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Button_TextEditorPropertyFontUnderline_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Durchgestrichen' an.
    ''' </summary>
    <Category("EditorTextBoxProperty"),
    Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Durchgestrichen' an.")>
    Public Overridable Property Button_TextEditorPropertyFontStrikeThru_3ToolTipNormal As String
        Get
            ' Strikethrough is spelled StrikeThru in this name but StrikeThrough in
            ' tt_TextEditor_StrikeThrough. Searches for one spelling will miss the other.
            Return Button_TextEditorPropertyFontStrikeThru_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Button_TextEditorPropertyFontStrikeThru_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Hochgestellt' an.
    ''' </summary>
    <Category("EditorTextBoxProperty"),
    Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Hochgestellt' an.")>
    Public Overridable Property Button_TextEditorPropertyFontSuperior_3ToolTipNormal As String
        Get
            ' The name says Superior, but the Description identifies the button as 'Hochgestellt'
            ' (superscript).
            Return Button_TextEditorPropertyFontSuperior_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Button_TextEditorPropertyFontSuperior_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Tiefgestellt' an.
    ''' </summary>
    <Category("EditorTextBoxProperty"),
    Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Tiefgestellt' an.")>
    Public Overridable Property Button_TextEditorPropertyFontInferior_3ToolTipNormal As String
        Get
            ' The name says Inferior, but the Description identifies the button as 'Tiefgestellt'
            ' (subscript).
            Return Button_TextEditorPropertyFontInferior_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Button_TextEditorPropertyFontInferior_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Linksbündig' an.
    ''' </summary>
    <Category("EditorTextBoxProperty"),
    Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Linksbündig' an.")>
    Public Overridable Property Button_TextEditorPropertyFontAlignmentLeft_3ToolTipNormal As String
        Get
            Return Button_TextEditorPropertyFontAlignmentLeft_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Button_TextEditorPropertyFontAlignmentLeft_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Zentriert' an.
    ''' </summary>
    <Category("EditorTextBoxProperty"),
    Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Zentriert' an.")>
    Public Overridable Property Button_TextEditorPropertyFontAlignmentCenter_3ToolTipNormal As String
        Get
            Return Button_TextEditorPropertyFontAlignmentCenter_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Button_TextEditorPropertyFontAlignmentCenter_3ToolTipNormal_Private = value
        End Set
    End Property


    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Rechtsbündig' an.
    ''' </summary>
    <Category("EditorTextBoxProperty"),
    Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Rechtsbündig' an.")>
    Public Overridable Property Button_TextEditorPropertyFontAlignmentRight_3ToolTipNormal As String
        Get
            Return Button_TextEditorPropertyFontAlignmentRight_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Button_TextEditorPropertyFontAlignmentRight_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Blockschrift' an.
    ''' </summary>
    <Category("EditorTextBoxProperty"),
    Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Blockschrift' an.")>
    Public Overridable Property Button_TextEditorPropertyFontAlignmentFull_3ToolTipNormal As String
        Get
            ' Justified alignment ('Blockschrift') has a tooltip only in this region. No
            ' tt_TextEditor_ member holds it.
            Return Button_TextEditorPropertyFontAlignmentFull_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Button_TextEditorPropertyFontAlignmentFull_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Bild einfügen' an.
    ''' </summary>
    <Category("EditorTextBoxProperty"),
    Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Bild einfügen' an.")>
    Public Overridable Property Button_TextEditorPropertyFontImageInsert_3ToolTipNormal As String
        Get
            ' The image-insert button text is kept here, separate from tt_TextEditor_Image.
            Return Button_TextEditorPropertyFontImageInsert_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Button_TextEditorPropertyFontImageInsert_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Text löschen' an.
    ''' </summary>
    <Category("EditorTextBoxProperty"),
    Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Text löschen' an.")>
    Public Overridable Property Button_TextEditorPropertyTextDelete_3ToolTipNormal As String
        Get
            ' The text-delete button has no counterpart in the TextEditor region.
            Return Button_TextEditorPropertyTextDelete_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Button_TextEditorPropertyTextDelete_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Text ausschneiden' an.
    ''' </summary>
    <Category("EditorTextBoxProperty"),
    Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Text ausschneiden' an.")>
    Public Overridable Property Button_TextEditorPropertyTextCut_3ToolTipNormal As String
        Get
            ' Cut has a tooltip only in this region.
            Return Button_TextEditorPropertyTextCut_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Button_TextEditorPropertyTextCut_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Text kopieren' an.
    ''' </summary>
    <Category("EditorTextBoxProperty"),
    Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Text kopieren' an.")>
    Public Overridable Property Button_TextEditorPropertyTextCopy_3ToolTipNormal As String
        Get
            ' Copy has a tooltip only in this region.
            Return Button_TextEditorPropertyTextCopy_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Button_TextEditorPropertyTextCopy_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Text einfügen' an.
    ''' </summary>
    <Category("EditorTextBoxProperty"),
    Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Text einfügen' an.")>
    Public Overridable Property Button_TextEditorPropertyTextPaste_3ToolTipNormal As String
        Get
            ' This plain paste tooltip is distinct from tt_TextEditor_PasteFromMSWord, which
            ' labels pasting from a word processor.
            Return Button_TextEditorPropertyTextPaste_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Button_TextEditorPropertyTextPaste_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Rückgängig' an.
    ''' </summary>
    <Category("EditorTextBoxProperty"),
    Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Rückgängig' an.")>
    Public Overridable Property Button_TextEditorPropertyUndo_3ToolTipNormal As String
        Get
            Return Button_TextEditorPropertyUndo_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Button_TextEditorPropertyUndo_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Wiederholen' an.
    ''' </summary>
    <Category("EditorTextBoxProperty"),
    Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Wiederholen' an.")>
    Public Overridable Property Button_TextEditorPropertyRedo_3ToolTipNormal As String
        Get
            Return Button_TextEditorPropertyRedo_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Button_TextEditorPropertyRedo_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Geordnete Auflistung' an.
    ''' </summary>
    <Category("EditorTextBoxProperty"),
    Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Geordnete Auflistung' an.")>
    Public Overridable Property Button_TextEditorPropertyOrderedList_3ToolTipNormal As String
        Get
            Return Button_TextEditorPropertyOrderedList_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Button_TextEditorPropertyOrderedList_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Ungeordnete Auflistung' an.
    ''' </summary>
    <Category("EditorTextBoxProperty"),
    Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Ungeordnete Auflistung' an.")>
    Public Overridable Property Button_TextEditorPropertyUnorderedList_3ToolTipNormal As String
        Get
            Return Button_TextEditorPropertyUnorderedList_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Button_TextEditorPropertyUnorderedList_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Einrücken' an.
    ''' </summary>
    <Category("EditorTextBoxProperty"),
    Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Einrücken' an.")>
    Public Overridable Property Button_TextEditorPropertyIndent_3ToolTipNormal As String
        Get
            Return Button_TextEditorPropertyIndent_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Button_TextEditorPropertyIndent_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Ausrücken' an.
    ''' </summary>
    <Category("EditorTextBoxProperty"),
    Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Ausrücken' an.")>
    Public Overridable Property Button_TextEditorPropertyOutdent_3ToolTipNormal As String
        Get
            Return Button_TextEditorPropertyOutdent_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Button_TextEditorPropertyOutdent_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Code anzeigen' an.
    ''' </summary>
    <Category("EditorTextBoxProperty"),
    Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Code anzeigen' an.")>
    Public Overridable Property Button_TextEditorPropertyCode_3ToolTipNormal As String
        Get
            ' The code-view button has no counterpart in the TextEditor region.
            Return Button_TextEditorPropertyCode_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Button_TextEditorPropertyCode_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Zoom +' an.
    ''' </summary>
    <Category("EditorTextBoxProperty"),
    Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Zoom +' an.")>
    Public Overridable Property Button_TextEditorPropertyZoomPlus_3ToolTipNormal As String
        Get
            ' The zoom-in button appears only in this region.
            Return Button_TextEditorPropertyZoomPlus_3ToolTipNormal_Private
        End Get
        Set(value As String)
            Button_TextEditorPropertyZoomPlus_3ToolTipNormal_Private = value
        End Set
    End Property

    ''' <summary>
    ''' Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Zoom -' an.
    ''' </summary>
    <Category("EditorTextBoxProperty"),
    Description("Hier geben Sie die ToolTip Beschriftung für die Schaltfläche 'Zoom -' an.")>
    Public Overridable Property Button_TextEditorPropertyZoomMinus_3ToolTipNormal As String
        Get
            ' The zoom-out button appears only in this region, paired with the zoom-in property
            ' above.
            Return Button_TextEditorPropertyZoomMinus_3ToolTipNormal_Private
        End Get
        Set(value As String)
            ' As with the other setters, a value assigned here is not copied into any
            ' TextEditor-region member.
            Button_TextEditorPropertyZoomMinus_3ToolTipNormal_Private = value
        End Set
    End Property

#End Region

#Region "Artikel_FastInput : "

    ''' <summary>
    ''' The grid groups this member under 'Article_FastInput', the Category string, and the region
    ''' name has no effect at run time. It is typed as Text rather than String, so with Content
    ''' visibility the designer serializes the members of the assigned object. The property holds
    ''' Nothing until an instance is assigned.
    ''' </summary>
    <Category("Article_FastInput"),
     Description("Hier geben Sie die Beschriftung der Checkbox für 'Texteditor - automatischer Zeilenumbruch' ein."),
     DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
    Public Overridable Property chk_TextEditorProperty_WordWrap As Text

#End Region



End Class
