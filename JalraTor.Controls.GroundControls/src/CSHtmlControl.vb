' Wraps the designer-placed HTML editor control in a user control. It localizes the editor's
' toolbar, swaps in the project's own search, image and symbol dialogs, and seeds the default font
' from a shared workflow font. Callers exchange content through HtmlText and lock the editor
' through ReadOnly. The ReadOnly flag is kept in a field that the focus handlers also read, so
' setting it changes both the toolbar state and how focus is shown. The toolbar's Open and Save
' buttons are routed to handlers that load a file into the document or write the document out
' through the project's file dialogs.
#Region "Imports"

Imports System.ComponentModel
Imports System.Text
Imports JalraTor.Shared.SharedFunctionLanguage
Imports JalraTor.Language

#End Region

Public Class CSHtmlControl
#Region "Property"
    ''' <summary>
    ''' Reading returns the editor's whole document HTML. Writing non-blank text replaces the whole
    ''' document, while blank text only resets the body to empty formatting tags built from the
    ''' shared HTML font. The value must not be Nothing, because Trim is called on it before
    ''' anything else.
    ''' </summary>
    <CategoryAttribute("JalraTor")> _
    Public Property HtmlText() As String
        Get
            Return Me.WinFormHtmlEditor1.DocumentHtml
        End Get

        Set(ByVal value As String)
            ' Trim makes whitespace-only input such as "   " take the blank branch, the same as an
            ' empty string.
            If value.Trim.Length > 0 Then
                Me.WinFormHtmlEditor1.DocumentHtml = value
            Else
                ' Each style found adds its opening tag at the front and its closing tag at the
                ' end, so later checks wrap the earlier ones. For example, bold plus underline
                ' yields "<u><strong></strong></u>", and strike, when set, is always the outermost
                ' pair.
                Dim str_Body As New StringBuilder
                If CsSharedFunctionLanguageInit.CsSharedFunctionLanguage.clsWorkflowProgram.clsCSFont_HTML.Font.Bold Then
                    str_Body.Insert(0, "<strong>")
                    str_Body.Append("</strong>")
                End If
                If CsSharedFunctionLanguageInit.CsSharedFunctionLanguage.clsWorkflowProgram.clsCSFont_HTML.Font.Italic Then
                    str_Body.Insert(0, "<em>")
                    str_Body.Append("</em>")
                End If
                If CsSharedFunctionLanguageInit.CsSharedFunctionLanguage.clsWorkflowProgram.clsCSFont_HTML.Font.Underline Then
                    str_Body.Insert(0, "<u>")
                    str_Body.Append("</u>")
                End If
                If CsSharedFunctionLanguageInit.CsSharedFunctionLanguage.clsWorkflowProgram.clsCSFont_HTML.Font.Strikeout Then
                    str_Body.Insert(0, "<strike>")
                    str_Body.Append("</strike>")
                End If
                ' Only BodyHtml is assigned here, whereas the non-blank branch assigns
                ' DocumentHtml. Whatever the editor keeps outside the body is therefore left as it
                ' was.
                Me.WinFormHtmlEditor1.BodyHtml = str_Body.ToString
            End If
        End Set
    End Property

    ''' <summary>
    ''' Backing flag for ReadOnly, also read by the GotFocus handler to decide whether focus is
    ''' highlighted.
    ''' </summary>
    Private _ReadOnly As Boolean = False
    ''' <summary>
    ''' Switches the editor between the two numeric EditorModes values used here: 2 when read-only
    ''' and 0 when editable. It also hides the design and source mode buttons and enables or
    ''' disables the listed toolbar items together.
    ''' </summary>
    <CategoryAttribute("JalraTor")> _
    Public Property [ReadOnly]() As Boolean
        Get
            Return _ReadOnly
        End Get
        Set(ByVal value As Boolean)
            _ReadOnly = value

            If _ReadOnly Then
                Me.WinFormHtmlEditor1.EditorMode = CType(2, SpiceLogic.HtmlEditorControl.Domain.BOs.EditorModes)

                ' Both mode buttons are hidden while read-only so the user cannot leave the mode
                ' set above from the toolbar.
                Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.WYSIWYGDesign.Visible = False 'Hidden Edit Mode
                Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.HTMLSourceEdit.Visible = False 'Hidden Source Mode
            Else
                Me.WinFormHtmlEditor1.EditorMode = CType(0, SpiceLogic.HtmlEditorControl.Domain.BOs.EditorModes)

                Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.WYSIWYGDesign.Visible = True
                Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.HTMLSourceEdit.Visible = True
            End If

            ' From here on, every listed item is enabled exactly when the control is not
            ' read-only. A toolbar item missing from this list keeps its previous state in both
            ' modes. New is also hidden permanently by the constructor, so toggling it here only
            ' affects its Enabled flag.
            Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.[New].Enabled = Not _ReadOnly
            Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.Open.Enabled = Not _ReadOnly
            Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.Save.Enabled = Not _ReadOnly

            Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.FontName.Enabled = Not _ReadOnly
            Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.FontSize.Enabled = Not _ReadOnly

            Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.Cut.Enabled = Not _ReadOnly
            Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.Copy.Enabled = Not _ReadOnly
            Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.Paste.Enabled = Not _ReadOnly
            Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.PasteFromMSWord.Enabled = Not _ReadOnly

            Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.Bold.Enabled = Not _ReadOnly
            Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.Italic.Enabled = Not _ReadOnly
            Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.Underline.Enabled = Not _ReadOnly
            Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.FormatReset.Enabled = Not _ReadOnly
            Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.Undo.Enabled = Not _ReadOnly
            Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.Redo.Enabled = Not _ReadOnly
            Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.Print.Enabled = Not _ReadOnly
            Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.SpellCheck.Enabled = Not _ReadOnly
            Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.Search.Enabled = Not _ReadOnly

            Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.TitleInsert.Enabled = Not _ReadOnly
            Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.HighlightColor.Enabled = Not _ReadOnly
            Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.FontColor.Enabled = Not _ReadOnly
            Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.Hyperlink.Enabled = Not _ReadOnly
            Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.Image.Enabled = Not _ReadOnly
            Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.YouTubeVideo.Enabled = Not _ReadOnly
            Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.Symbol.Enabled = Not _ReadOnly
            Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.HorizontalRule.Enabled = Not _ReadOnly

            Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.OrderedList.Enabled = Not _ReadOnly
            Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.UnOrderedList.Enabled = Not _ReadOnly
            Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.AlignLeft.Enabled = Not _ReadOnly
            Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.AlignCenter.Enabled = Not _ReadOnly
            Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.AlignRight.Enabled = Not _ReadOnly

            Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.Outdent.Enabled = Not _ReadOnly
            Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.Indent.Enabled = Not _ReadOnly

            Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.StrikeThrough.Enabled = Not _ReadOnly
            Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.SuperScript.Enabled = Not _ReadOnly
            Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.Subscript.Enabled = Not _ReadOnly
            Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.BodyStyle.Enabled = Not _ReadOnly

        End Set
    End Property

#End Region

    ''' <summary>
    ''' Configures the freshly built editor once. It hides New, hooks Open and Save to this
    ''' control's handlers, sets localized tooltips, replaces some button images and dialogs, and
    ''' then copies the shared font settings when they are available.
    ''' </summary>
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.[New].Visible = False
        ' The editor raises these events instead of running its own open and save logic, and the
        ' handlers below supply file dialogs and file I/O.
        AddHandler Me.WinFormHtmlEditor1.ToolbarItemOverrider.OpenButtonClicked, AddressOf ToolbarItemOverrider_OpenButtonClicked
        Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.Open.ToolTipText = CSlanguage.tt_TextEditor_Open

        AddHandler Me.WinFormHtmlEditor1.ToolbarItemOverrider.SaveButtonClicked, AddressOf ToolbarItemOverrider_SaveButtonClicked

        Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.Save.ToolTipText = CSlanguage.tt_TextEditor_Save

        Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.FontName.ToolTipText = CSlanguage.tt_TextEditor_FontName
        Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.FontSize.ToolTipText = CSlanguage.tt_TextEditor_FontSize

        Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.Cut.ToolTipText = CSlanguage.tt_TextEditor_Cut
        Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.Copy.ToolTipText = CSlanguage.tt_TextEditor_Copy
        Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.Paste.ToolTipText = CSlanguage.tt_TextEditor_Paste
        Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.PasteFromMSWord.ToolTipText = CSlanguage.tt_TextEditor_PasteFromMSWord

        Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.Bold.ToolTipText = CSlanguage.tt_TextEditor_Bold
        ' Only Bold, Italic, Underline and StrikeThrough get images from the shared style, and
        ' every other button keeps the editor's own icon.
        Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.Bold.Image = CSGroundControlStyles.HtmlControlStyle.img_TextProperty_Bold
        Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.Italic.ToolTipText = CSlanguage.tt_TextEditor_Italic
        Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.Italic.Image = CSGroundControlStyles.HtmlControlStyle.img_TextProperty_Italic
        Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.Underline.ToolTipText = CSlanguage.tt_TextEditor_Underline
        Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.Underline.Image = CSGroundControlStyles.HtmlControlStyle.img_TextProperty_Underline
        Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.FormatReset.ToolTipText = CSlanguage.tt_TextEditor_FormatReset
        Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.Undo.ToolTipText = CSlanguage.tt_TextEditor_Undo
        Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.Redo.ToolTipText = CSlanguage.tt_TextEditor_Redo
        Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.Print.ToolTipText = CSlanguage.tt_TextEditor_Print
        Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.SpellCheck.ToolTipText = CSlanguage.tt_TextEditor_SpellCheck
        ' Control / Handler
        Me.WinFormHtmlEditor1.Dialog.SearchDialog = New Dialog_Customization.Dialogs.HTMLControl_SearchDialog
        Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.Search.ToolTipText = CSlanguage.tt_TextEditor_Search
        Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.TitleInsert.ToolTipText = CSlanguage.tt_TextEditor_TitleInsert
        Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.HighlightColor.ToolTipText = CSlanguage.tt_TextEditor_HighlightColor
        Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.FontColor.ToolTipText = CSlanguage.tt_TextEditor_FontColor
        Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.Hyperlink.ToolTipText = CSlanguage.tt_TextEditor_Hyperlink
        Me.WinFormHtmlEditor1.Dialog.ImageDialog = New Dialog_Customization.Dialogs.HTMLControl_ImageDialog
        Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.Image.ToolTipText = CSlanguage.tt_TextEditor_Image
        Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.YouTubeVideo.ToolTipText = CSlanguage.tt_TextEditor_YouTubeVideo
        Me.WinFormHtmlEditor1.Dialog.SymbolDialog = New JalraTor.Controls.GroundControls.Dialog_Customization.Dialogs.HTMLControl_SymbolDialog
        Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.Symbol.ToolTipText = CSlanguage.tt_TextEditor_Symbol
        Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.HorizontalRule.ToolTipText = CSlanguage.tt_TextEditor_HorizontalRule
        Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.OrderedList.ToolTipText = CSlanguage.tt_TextEditor_OrderedList
        Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.UnOrderedList.ToolTipText = CSlanguage.tt_TextEditor_UnOrderedList
        Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.AlignLeft.ToolTipText = CSlanguage.tt_TextEditor_AlignLeft
        Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.AlignCenter.ToolTipText = CSlanguage.tt_TextEditor_AlignCenter
        Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.AlignRight.ToolTipText = CSlanguage.tt_TextEditor_AlignRight
        Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.Outdent.ToolTipText = CSlanguage.tt_TextEditor_Outdent
        Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.Indent.ToolTipText = CSlanguage.tt_TextEditor_Indent
        Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.StrikeThrough.ToolTipText = CSlanguage.tt_TextEditor_StrikeThrough
        Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.StrikeThrough.Image = CSGroundControlStyles.HtmlControlStyle.img_TextProperty_StrikeThrough
        Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.SuperScript.ToolTipText = CSlanguage.tt_TextEditor_SuperScript
        Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.Subscript.ToolTipText = CSlanguage.tt_TextEditor_Subscript
        Me.WinFormHtmlEditor1.ToolbarItemOverrider.ToolbarItems.BodyStyle.ToolTipText = CSlanguage.tt_TextEditor_BodyStyle

        ' Without a shared workflow program the format buttons and default font stay as the editor
        ' set them, so this block is skipped rather than failing.
        If CsSharedFunctionLanguage.clsWorkflowProgram IsNot Nothing Then
            'Font
            Me.WinFormHtmlEditor1.BtnBold.Checked = CsSharedFunctionLanguage.clsWorkflowProgram.clsCSFont_HTML.Font.Bold
            Me.WinFormHtmlEditor1.BtnItalic.Checked = CsSharedFunctionLanguage.clsWorkflowProgram.clsCSFont_HTML.Font.Italic
            Me.WinFormHtmlEditor1.BtnUnderline.Checked = CsSharedFunctionLanguage.clsWorkflowProgram.clsCSFont_HTML.Font.Underline
            Me.WinFormHtmlEditor1.BtnStrikeThrough.Checked = CsSharedFunctionLanguage.clsWorkflowProgram.clsCSFont_HTML.Font.Strikeout

            Me.WinFormHtmlEditor1.DefaultFontFamily = CsSharedFunctionLanguage.clsWorkflowProgram.clsCSFont_HTML.Font.FontFamily.Name()
            ' The font size, a Single, is turned into text with CStr under the current culture, so
            ' a size of 12 becomes "12".
            Me.WinFormHtmlEditor1.DefaultFontSizeInPt = CStr(CsSharedFunctionLanguage.clsWorkflowProgram.clsCSFont_HTML.Font.Size)
        End If
    End Sub
#Region "ToolbarItemOverrider"

    ''' <summary>
    ''' Lets the user pick an HTML or text file and loads its entire content as the new document
    ''' HTML, replacing what was there.
    ''' </summary>
    Private Sub ToolbarItemOverrider_OpenButtonClicked(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim tmp_FileStr() As String = New String() {"HTML|html", "Text|txt"}
        Dim tmp_FileLoad As New CsDialog_FileLoad("", "", tmp_FileStr, False)
        ' Any result other than OK, such as a cancelled dialog, leaves the document untouched.
        If tmp_FileLoad.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub

        ' The file is read with the system default encoding, the same one the Save handler writes
        ' with, so a file saved here reads back the same way.
        Dim tmp_Read As New System.IO.StreamReader(tmp_FileLoad.SelectedFile, System.Text.Encoding.Default)
        Dim tmp_Str As String = String.Empty
        ' Finally closes the file even if reading throws, and the exception still propagates to
        ' the caller.
        Try
            tmp_Str = tmp_Read.ReadToEnd
        Finally
            tmp_Read.Close()
        End Try
        tmp_Read = Nothing
        ' Text files are not converted, so their raw content is handed to the editor as HTML.
        Me.WinFormHtmlEditor1.DocumentHtml = tmp_Str
    End Sub
    ''' <summary>
    ''' Writes the current document HTML to a user-chosen .html file, with the save dialog starting
    ''' in the shared LastFolder.
    ''' </summary>
    Private Sub ToolbarItemOverrider_SaveButtonClicked(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim tmp_FileStr() As String = New String() {"HTML|html"}
        Dim tmp_SaveLoad As New CsDialog_FileSave("", CsSharedFunctionLanguageInit.CsSharedFunctionLanguage.LastFolder, tmp_FileStr, "", True)

        If tmp_SaveLoad.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub

        ' Passing False as the append argument overwrites an existing file instead of adding to
        ' it.
        Dim tmp_Writer As New System.IO.StreamWriter(tmp_SaveLoad.SelectedFile, False, System.Text.Encoding.Default)
        Try
            ' WriteLine adds a line break after the HTML, so the saved file ends with a newline
            ' that the document did not contain.
            tmp_Writer.WriteLine(Me.WinFormHtmlEditor1.DocumentHtml)
        Finally
            tmp_Writer.Close()
        End Try
    End Sub
    Private Sub ToolbarItemOverrider_SymbolButtonClicked(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub
#End Region

#Region "GotFocus/LostFocus Control Change Color"


    ''' <summary>
    ''' When read-only, focus leaves both toolbars and the footer in the normal colour and does not
    ''' activate the background panel. Otherwise, it activates the panel and switches all three bars
    ''' to the active colour.
    ''' </summary>
    Private Sub WinFormHtmlEditor1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles WinFormHtmlEditor1.GotFocus
        ' The panel is not touched in this branch, so it keeps whatever state the last LostFocus
        ' set, which is inactive.
        If _ReadOnly Then
            Me.WinFormHtmlEditor1.Toolbar1.BackColor = CSGroundControlStyles.HtmlEditorControlStyle.Panel_Normal.BackColor
            Me.WinFormHtmlEditor1.Toolbar2.BackColor = CSGroundControlStyles.HtmlEditorControlStyle.Panel_Normal.BackColor
            Me.WinFormHtmlEditor1.ToolbarFooter.BackColor = CSGroundControlStyles.HtmlEditorControlStyle.Panel_Normal.BackColor
            Exit Sub
        End If
        Me.pnlBackground.BackGroundActiv = True
        Me.WinFormHtmlEditor1.Toolbar1.BackColor = CSGroundControlStyles.HtmlEditorControlStyle.Panel_FunctionActive.BackColor
        Me.WinFormHtmlEditor1.Toolbar2.BackColor = CSGroundControlStyles.HtmlEditorControlStyle.Panel_FunctionActive.BackColor
        Me.WinFormHtmlEditor1.ToolbarFooter.BackColor = CSGroundControlStyles.HtmlEditorControlStyle.Panel_FunctionActive.BackColor
    End Sub
    ''' <summary>
    ''' Losing focus always deactivates the background panel and restores the normal colours,
    ''' whatever the ReadOnly state is. This undoes either branch of GotFocus.
    ''' </summary>
    Private Sub WinFormHtmlEditor1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles WinFormHtmlEditor1.LostFocus
        Me.pnlBackground.BackGroundActiv = False
        Me.WinFormHtmlEditor1.Toolbar1.BackColor = CSGroundControlStyles.HtmlEditorControlStyle.Panel_Normal.BackColor
        Me.WinFormHtmlEditor1.Toolbar2.BackColor = CSGroundControlStyles.HtmlEditorControlStyle.Panel_Normal.BackColor
        Me.WinFormHtmlEditor1.ToolbarFooter.BackColor = CSGroundControlStyles.HtmlEditorControlStyle.Panel_Normal.BackColor
    End Sub
#End Region

End Class
