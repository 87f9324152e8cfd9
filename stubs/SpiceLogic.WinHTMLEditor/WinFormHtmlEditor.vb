' Stand-in for the SpiceLogic WinForms HTML Editor: a plain text editor of the HTML source with its toolbars, search and replace, and the host's dialogs.
Imports System.Text.RegularExpressions
Imports SpiceLogic.HtmlEditorControl.Domain.BOs
Imports SpiceLogic.HtmlEditorControl.Domain.BOs.EditorEventArgs
Imports SpiceLogic.HtmlEditorControl.Domain.Dialogs

Namespace SpiceLogic.WinHTMLEditor.WinForm

    ''' <summary>
    ''' The dialogs the host puts in place of the editor's own.
    ''' </summary>
    Public Class EditorDialogs
        Public Property SearchDialog As ISearchDialog
        Public Property ImageDialog As IImageDialog
        Public Property SymbolDialog As ISymbolDialog
    End Class

    ''' <summary>
    ''' The toolbar items by function.
    ''' </summary>
    Public Class ToolbarItemList
        Private ReadOnly _Editor As WinFormHtmlEditor
        Friend Sub New(Editor As WinFormHtmlEditor)
            _Editor = Editor
        End Sub
        Public ReadOnly Property [New] As ToolStripItem
            Get
                Return _Editor.BtnNew
            End Get
        End Property
        Public ReadOnly Property Open As ToolStripItem
            Get
                Return _Editor.BtnOpen
            End Get
        End Property
        Public ReadOnly Property Save As ToolStripItem
            Get
                Return _Editor.BtnSave
            End Get
        End Property
        Public ReadOnly Property FontName As ToolStripItem
            Get
                Return _Editor.CmbFontName
            End Get
        End Property
        Public ReadOnly Property FontSize As ToolStripItem
            Get
                Return _Editor.CmbFontSize
            End Get
        End Property
        Public ReadOnly Property Cut As ToolStripItem
            Get
                Return _Editor.BtnCut
            End Get
        End Property
        Public ReadOnly Property Copy As ToolStripItem
            Get
                Return _Editor.BtnCopy
            End Get
        End Property
        Public ReadOnly Property Paste As ToolStripItem
            Get
                Return _Editor.BtnPaste
            End Get
        End Property
        Public ReadOnly Property PasteFromMSWord As ToolStripItem
            Get
                Return _Editor.BtnPasteFromMSWord
            End Get
        End Property
        Public ReadOnly Property Bold As ToolStripItem
            Get
                Return _Editor.BtnBold
            End Get
        End Property
        Public ReadOnly Property Italic As ToolStripItem
            Get
                Return _Editor.BtnItalic
            End Get
        End Property
        Public ReadOnly Property Underline As ToolStripItem
            Get
                Return _Editor.BtnUnderline
            End Get
        End Property
        Public ReadOnly Property FormatReset As ToolStripItem
            Get
                Return _Editor.BtnFormatReset
            End Get
        End Property
        Public ReadOnly Property Undo As ToolStripItem
            Get
                Return _Editor.BtnFormatUndo
            End Get
        End Property
        Public ReadOnly Property Redo As ToolStripItem
            Get
                Return _Editor.BtnFormatRedo
            End Get
        End Property
        Public ReadOnly Property Print As ToolStripItem
            Get
                Return _Editor.BtnPrint
            End Get
        End Property
        Public ReadOnly Property SpellCheck As ToolStripItem
            Get
                Return _Editor.BtnSpellCheck
            End Get
        End Property
        Public ReadOnly Property Search As ToolStripItem
            Get
                Return _Editor.BtnSearch
            End Get
        End Property
        Public ReadOnly Property TitleInsert As ToolStripItem
            Get
                Return _Editor.CmbTitleInsert
            End Get
        End Property
        Public ReadOnly Property HighlightColor As ToolStripItem
            Get
                Return _Editor.BtnHighlightColor
            End Get
        End Property
        Public ReadOnly Property FontColor As ToolStripItem
            Get
                Return _Editor.BtnFontColor
            End Get
        End Property
        Public ReadOnly Property Hyperlink As ToolStripItem
            Get
                Return _Editor.BtnHyperlink
            End Get
        End Property
        Public ReadOnly Property Image As ToolStripItem
            Get
                Return _Editor.BtnImage
            End Get
        End Property
        Public ReadOnly Property YouTubeVideo As ToolStripItem
            Get
                Return _Editor.BtnInsertYouTubeVideo
            End Get
        End Property
        Public ReadOnly Property Symbol As ToolStripItem
            Get
                Return _Editor.BtnSymbol
            End Get
        End Property
        Public ReadOnly Property HorizontalRule As ToolStripItem
            Get
                Return _Editor.BtnHorizontalRule
            End Get
        End Property
        Public ReadOnly Property OrderedList As ToolStripItem
            Get
                Return _Editor.BtnOrderedList
            End Get
        End Property
        Public ReadOnly Property UnOrderedList As ToolStripItem
            Get
                Return _Editor.BtnUnOrderedList
            End Get
        End Property
        Public ReadOnly Property AlignLeft As ToolStripItem
            Get
                Return _Editor.BtnAlignLeft
            End Get
        End Property
        Public ReadOnly Property AlignCenter As ToolStripItem
            Get
                Return _Editor.BtnAlignCenter
            End Get
        End Property
        Public ReadOnly Property AlignRight As ToolStripItem
            Get
                Return _Editor.BtnAlignRight
            End Get
        End Property
        Public ReadOnly Property Outdent As ToolStripItem
            Get
                Return _Editor.BtnOutdent
            End Get
        End Property
        Public ReadOnly Property Indent As ToolStripItem
            Get
                Return _Editor.BtnIndent
            End Get
        End Property
        Public ReadOnly Property StrikeThrough As ToolStripItem
            Get
                Return _Editor.BtnStrikeThrough
            End Get
        End Property
        Public ReadOnly Property SuperScript As ToolStripItem
            Get
                Return _Editor.BtnSuperScript
            End Get
        End Property
        Public ReadOnly Property Subscript As ToolStripItem
            Get
                Return _Editor.BtnSubscript
            End Get
        End Property
        Public ReadOnly Property BodyStyle As ToolStripItem
            Get
                Return _Editor.BtnBodyStyle
            End Get
        End Property
        Public ReadOnly Property WYSIWYGDesign As ToolStripItem
            Get
                Return _Editor.BtnDesign
            End Get
        End Property
        Public ReadOnly Property HTMLSourceEdit As ToolStripItem
            Get
                Return _Editor.BtnSource
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Open and Save raise these events for the host to handle.
    ''' </summary>
    Public Class ToolbarItemOverrider
        Public Event OpenButtonClicked As EventHandler
        Public Event SaveButtonClicked As EventHandler
        Public ReadOnly Property ToolbarItems As ToolbarItemList
        Friend Sub New(Editor As WinFormHtmlEditor)
            ToolbarItems = New ToolbarItemList(Editor)
        End Sub
        Friend Sub OnOpen(sender As Object, e As EventArgs)
            RaiseEvent OpenButtonClicked(sender, e)
        End Sub
        Friend Sub OnSave(sender As Object, e As EventArgs)
            RaiseEvent SaveButtonClicked(sender, e)
        End Sub
    End Class

    Public Class WinFormHtmlEditor
        Inherits UserControl

        Private WithEvents _Box As New TextBox With {.Multiline = True, .ScrollBars = ScrollBars.Both, .WordWrap = False, .Dock = DockStyle.Fill, .AcceptsReturn = True, .AcceptsTab = True, .Name = "EditorBox"}
        Private ReadOnly _Status As New ToolStripLabel With {.Name = "StatusLabel"}
        Private _EditorMode As EditorModes = EditorModes.Design
        Private _SearchDialog As ISearchDialog = Nothing

        Public ReadOnly Property BtnAlignCenter As New ToolStripButton
        Public ReadOnly Property BtnAlignLeft As New ToolStripButton
        Public ReadOnly Property BtnAlignRight As New ToolStripButton
        Public ReadOnly Property BtnBodyStyle As New ToolStripButton
        Public ReadOnly Property BtnBold As New ToolStripButton
        Public ReadOnly Property BtnCopy As New ToolStripButton
        Public ReadOnly Property BtnCut As New ToolStripButton
        Public ReadOnly Property BtnFontColor As New ToolStripButton
        Public ReadOnly Property BtnFormatRedo As New ToolStripButton
        Public ReadOnly Property BtnFormatReset As New ToolStripButton
        Public ReadOnly Property BtnFormatUndo As New ToolStripButton
        Public ReadOnly Property BtnHighlightColor As New ToolStripButton
        Public ReadOnly Property BtnHorizontalRule As New ToolStripButton
        Public ReadOnly Property BtnHyperlink As New ToolStripButton
        Public ReadOnly Property BtnImage As New ToolStripButton
        Public ReadOnly Property BtnIndent As New ToolStripButton
        Public ReadOnly Property BtnInsertYouTubeVideo As New ToolStripButton
        Public ReadOnly Property BtnItalic As New ToolStripButton
        Public ReadOnly Property BtnNew As New ToolStripButton
        Public ReadOnly Property BtnOpen As New ToolStripButton
        Public ReadOnly Property BtnOrderedList As New ToolStripButton
        Public ReadOnly Property BtnOutdent As New ToolStripButton
        Public ReadOnly Property BtnPaste As New ToolStripButton
        Public ReadOnly Property BtnPasteFromMSWord As New ToolStripButton
        Public ReadOnly Property BtnPrint As New ToolStripButton
        Public ReadOnly Property BtnSave As New ToolStripButton
        Public ReadOnly Property BtnSearch As New ToolStripButton
        Public ReadOnly Property BtnSpellCheck As New ToolStripButton
        Public ReadOnly Property BtnStrikeThrough As New ToolStripButton
        Public ReadOnly Property BtnSubscript As New ToolStripButton
        Public ReadOnly Property BtnSuperScript As New ToolStripButton
        Public ReadOnly Property BtnSymbol As New ToolStripButton
        Public ReadOnly Property BtnTable As New ToolStripButton
        Public ReadOnly Property BtnUnOrderedList As New ToolStripButton
        Public ReadOnly Property BtnUnderline As New ToolStripButton
        Public ReadOnly Property BtnDesign As New ToolStripButton With {.Text = "Design", .Name = "BtnDesign"}
        Public ReadOnly Property BtnSource As New ToolStripButton With {.Text = "HTML", .Name = "BtnSource"}
        Public ReadOnly Property CmbFontName As New ToolStripComboBox
        Public ReadOnly Property CmbFontSize As New ToolStripComboBox
        Public ReadOnly Property CmbTitleInsert As New ToolStripComboBox
        Public ReadOnly Property ToolStripSeparator1 As New ToolStripSeparator
        Public ReadOnly Property ToolStripSeparator2 As New ToolStripSeparator
        Public ReadOnly Property ToolStripSeparator3 As New ToolStripSeparator
        Public ReadOnly Property ToolStripSeparator4 As New ToolStripSeparator
        Public ReadOnly Property ToolStripSeparator5 As New ToolStripSeparator
        Public ReadOnly Property ToolStripSeparator6 As New ToolStripSeparator
        Public ReadOnly Property ToolStripSeparator7 As New ToolStripSeparator
        Public ReadOnly Property ToolStripSeparator8 As New ToolStripSeparator
        Public ReadOnly Property ToolStripSeparator9 As New ToolStripSeparator
        Public ReadOnly Property Toolbar1 As New ToolStrip With {.Dock = DockStyle.Top}
        Public ReadOnly Property Toolbar2 As New ToolStrip With {.Dock = DockStyle.Top}
        Public ReadOnly Property ToolbarFooter As New ToolStrip With {.Dock = DockStyle.Bottom}
        Public ReadOnly Property Options As New EditorOptions
        Public ReadOnly Property SpellCheckOptions As New SpellCheckOptions
        Public ReadOnly Property Dialog As New EditorDialogs
        Public ReadOnly Property ToolbarItemOverrider As ToolbarItemOverrider
        Public Property EditorContextMenuStrip As ContextMenuStrip
        Public Property ToolbarContextMenuStrip As ContextMenuStrip
        Public Property HeaderStyleContentElementID As String
        Public Property DefaultFontFamily As String
        Public Property DefaultFontSizeInPt As String
        Public Shadows Property HorizontalScroll As Object
        Public Shadows Property VerticalScroll As Object
        Public Property z__ignore As Boolean

        ''' <summary>
        ''' Only the buttons wired below do anything in this stub. Bold, Italic, Underline, Redo,
        ''' Print, SpellCheck, Table and the other formatting buttons get no handler and do nothing
        ''' when clicked, unlike the library's editor, where they act on the document.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            ToolbarItemOverrider = New ToolbarItemOverrider(Me)
            ToolbarFooter.Items.AddRange(New ToolStripItem() {BtnDesign, BtnSource, _Status})
            Controls.Add(_Box)
            Controls.Add(ToolbarFooter)
            Controls.Add(Toolbar2)
            Controls.Add(Toolbar1)
            AddHandler BtnOpen.Click, AddressOf ToolbarItemOverrider.OnOpen
            AddHandler BtnSave.Click, AddressOf ToolbarItemOverrider.OnSave
            AddHandler BtnNew.Click, Sub() DocumentHtml = ""
            AddHandler BtnCut.Click, Sub() _Box.Cut()
            AddHandler BtnCopy.Click, Sub() _Box.Copy()
            AddHandler BtnPaste.Click, Sub() _Box.Paste()
            AddHandler BtnFormatUndo.Click, Sub() _Box.Undo()
            AddHandler BtnSearch.Click, Sub() ShowSearchDialog()
            AddHandler BtnImage.Click, Sub() InsertFromImageDialog()
            AddHandler BtnSymbol.Click, Sub() InsertFromSymbolDialog()
            AddHandler BtnDesign.Click, Sub() If _EditorMode <> EditorModes.ReadOnly Then EditorMode = EditorModes.Design
            AddHandler BtnSource.Click, Sub() If _EditorMode <> EditorModes.ReadOnly Then EditorMode = EditorModes.Source
        End Sub

#Region " Text "

        ''' <summary>
        ''' The whole HTML document.
        ''' </summary>
        Public Property DocumentHtml As String
            Get
                Return _Box.Text
            End Get
            Set(value As String)
                _Box.Text = If(value, "")
            End Set
        End Property

        ''' <summary>
        ''' The content of the body; setting it makes a new document around it.
        ''' </summary>
        Public Property BodyHtml As String
            Get
                Dim oMatch = Regex.Match(_Box.Text, "<body[^>]*>(.*)</body>", RegexOptions.Singleline Or RegexOptions.IgnoreCase)
                Return If(oMatch.Success, oMatch.Groups(1).Value, _Box.Text)
            End Get
            Set(value As String)
                _Box.Text = "<html><body>" & value & "</body></html>"
            End Set
        End Property

        Public Property EditorMode As EditorModes
            Get
                Return _EditorMode
            End Get
            Set(value As EditorModes)
                ' In this stub, Design and Source show the same raw HTML text, and switching only
                ' sets the read-only flag and the button checks. The library's editor shows the
                ' rendered page in design mode.
                _EditorMode = value
                _Box.ReadOnly = (value = EditorModes.ReadOnly)
                BtnDesign.Checked = (value = EditorModes.Design)
                BtnSource.Checked = (value = EditorModes.Source)
            End Set
        End Property

        ''' <summary>
        ''' The last message of search or replace, shown in the footer.
        ''' </summary>
        Public ReadOnly Property StatusText As String
            Get
                Return _Status.Text
            End Get
        End Property

        Private Sub Insert(Text As String)
            If _Box.ReadOnly OrElse String.IsNullOrEmpty(Text) Then Exit Sub
            _Box.SelectedText = Text
        End Sub

#End Region

#Region " Dialogs "

        Private Sub InsertFromImageDialog()
            If Dialog.ImageDialog IsNot Nothing AndAlso Dialog.ImageDialog.ShowDialog() = DialogResult.OK Then
                Insert("<img src=""" & Dialog.ImageDialog.ImageSource & """ />")
            End If
        End Sub

        Private Sub InsertFromSymbolDialog()
            If Dialog.SymbolDialog IsNot Nothing AndAlso Dialog.SymbolDialog.ShowDialog() = DialogResult.OK Then
                Insert(Dialog.SymbolDialog.SelectedSymbol)
            End If
        End Sub

        ''' <summary>
        ''' Opens the search dialog with the selected text; its requests work on the HTML text.
        ''' </summary>
        Public Sub ShowSearchDialog()
            Dim oDialog As ISearchDialog = Dialog.SearchDialog
            If oDialog Is Nothing Then Exit Sub
            If oDialog IsNot _SearchDialog Then
                If _SearchDialog IsNot Nothing Then
                    RemoveHandler _SearchDialog.FindNextClicked, AddressOf Search_FindNext
                    RemoveHandler _SearchDialog.ReplaceClicked, AddressOf Search_Replace
                    RemoveHandler _SearchDialog.ReplaceAllClicked, AddressOf Search_ReplaceAll
                End If
                _SearchDialog = oDialog
                AddHandler oDialog.FindNextClicked, AddressOf Search_FindNext
                AddHandler oDialog.ReplaceClicked, AddressOf Search_Replace
                AddHandler oDialog.ReplaceAllClicked, AddressOf Search_ReplaceAll
            End If
            If _Box.SelectionLength > 0 Then oDialog.PreloadedSearchText = _Box.SelectedText
            oDialog.ShowDialog()
        End Sub

        Private Shared Function GetPattern(SearchText As String, MatchWholeWordOnly As Boolean) As String
            Dim sPattern As String = Regex.Escape(SearchText)
            Return If(MatchWholeWordOnly, "\b" & sPattern & "\b", sPattern)
        End Function

        Private Shared Function GetOptions(MatchCase As Boolean) As RegexOptions
            Return If(MatchCase, RegexOptions.None, RegexOptions.IgnoreCase)
        End Function

        ''' <summary>
        ''' Selects the next match after the selection (down) or the last one before it (up).
        ''' </summary>
        Private Function FindNext(e As SearchEventArg) As Boolean
            If String.IsNullOrEmpty(e.SearchText) Then Return False
            Dim oRegex As New Regex(GetPattern(e.SearchText, e.MatchWholeWordOnly), GetOptions(e.MatchCase))
            Dim oFound As Match = Nothing
            If e.Direction = SearchEventArg.SearchDirection.Down Then
                Dim oMatch = oRegex.Match(_Box.Text, Math.Min(_Box.SelectionStart + _Box.SelectionLength, _Box.TextLength))
                If oMatch.Success Then oFound = oMatch
            Else
                For Each oMatch As Match In oRegex.Matches(_Box.Text)
                    If oMatch.Index >= _Box.SelectionStart Then Exit For
                    oFound = oMatch
                Next
            End If
            If oFound Is Nothing Then
                _Status.Text = e.SearchFinishedMessage
                Return False
            End If
            _Box.Select(oFound.Index, oFound.Length)
            _Box.ScrollToCaret()
            _Status.Text = ""
            Return True
        End Function

        Private Sub Search_FindNext(sender As Object, e As SearchEventArg)
            FindNext(e)
        End Sub

        ''' <summary>
        ''' Replaces the selection when it is a match, then finds the next one.
        ''' </summary>
        Private Sub Search_Replace(sender As Object, e As ReplaceEventArg)
            If _Box.ReadOnly OrElse String.IsNullOrEmpty(e.SearchText) Then Exit Sub
            Dim oRegex As New Regex("^" & GetPattern(e.SearchText, e.MatchWholeWordOnly) & "$", GetOptions(e.MatchCase))
            If _Box.SelectionLength > 0 AndAlso oRegex.IsMatch(_Box.SelectedText) Then
                Dim iStart As Integer = _Box.SelectionStart
                _Box.SelectedText = If(e.ReplaceText, "")
                If e.Direction = SearchEventArg.SearchDirection.Up Then _Box.Select(iStart, 0)
            End If
            FindNext(e)
        End Sub

        Private Sub Search_ReplaceAll(sender As Object, e As ReplaceAllEventArg)
            If _Box.ReadOnly OrElse String.IsNullOrEmpty(e.SearchText) Then Exit Sub
            Dim oRegex As New Regex(GetPattern(e.SearchText, e.MatchWholeWordOnly), GetOptions(e.MatchCase))
            Dim iCount As Integer = oRegex.Matches(_Box.Text).Count
            Dim sReplace As String = If(e.ReplaceText, "")
            _Box.Text = oRegex.Replace(_Box.Text, Function(m) sReplace)
            _Status.Text = String.Format(If(String.IsNullOrEmpty(e.ReplaceFinishedMessage), "{0}", e.ReplaceFinishedMessage), iCount)
        End Sub

#End Region

    End Class

End Namespace
