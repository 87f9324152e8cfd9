' Find-and-replace dialog for the HTML editor control. It does no searching itself: it collects
' the search text, replacement text, case, whole-word and direction options and raises
' FindNextClicked, ReplaceClicked or ReplaceAllClicked with an argument object for the listener to
' act on. CsInitializeComponent loads localized captions and messages once per instance and copies
' them into every argument. A shared field keeps the search text of the last disposed dialog so
' the parameterless constructor can prefill it. The constructor that takes preloaded text instead
' runs one Find Next automatically when the form is first shown.
Imports SpiceLogic.HtmlEditorControl.Domain.BOs.EditorEventArgs
Imports JalraTor.Language
Imports JalraTor.Forms.Form

Namespace Dialog_Customization.Dialogs
Partial Public Class HTMLControl_SearchDialog
    Inherits CSForm
    Implements SpiceLogic.HtmlEditorControl.Domain.Dialogs.ISearchDialog

#Region "Properties"

    ''' <summary>
    ''' Reads and writes the search box directly, so setting it fires TextChanged, which updates the
    ''' buttons' enabled state.
    ''' </summary>
    Public Property PreloadedSearchText As String Implements SpiceLogic.HtmlEditorControl.Domain.Dialogs.ISearchDialog.PreloadedSearchText
        Get
            Return txtSearch.Text
        End Get
        Set(value As String)
            txtSearch.Text = value
        End Set
    End Property

#End Region

#Region "Events"

    Public Event FindNextClicked As EventHandler(Of SearchEventArg) Implements SpiceLogic.HtmlEditorControl.Domain.Dialogs.ISearchDialog.FindNextClicked
    Public Event ReplaceClicked As EventHandler(Of ReplaceEventArg) Implements SpiceLogic.HtmlEditorControl.Domain.Dialogs.ISearchDialog.ReplaceClicked
    Public Event ReplaceAllClicked As EventHandler(Of ReplaceAllEventArg) Implements SpiceLogic.HtmlEditorControl.Domain.Dialogs.ISearchDialog.ReplaceAllClicked
    Public Event DialogClosed As EventHandler(Of EventArgs) Implements SpiceLogic.HtmlEditorControl.Domain.Dialogs.ISearchDialog.DialogClosed

#End Region

#Region "constructors"
    ''' <summary>
    ''' Shared by all instances: holds the search text of the most recently disposed dialog and
    ''' stays Nothing until one has been disposed.
    ''' </summary>
    Private Shared _last As String

    ''' <summary>
    ''' These fields start empty, so event arguments carry empty captions and messages when no
    ''' language object is loaded.
    ''' </summary>
    Private _msg_Headline As String = ""
    Private _msg_SearchComplete As String = ""
    Private _msg_ReplaceComplete As String = ""

    Public Sub New()


        ' Diese Methode ist für den Windows Form-Designer erforderlich.
        Me.InitializeComponent()
        ' Must follow InitializeComponent because it assigns to controls created there.
        CsInitializeComponent()

        ' Only this constructor forces Down; the preloaded-text constructor leaves the direction
        ' as the designer set it.
        Me.radDirectionDown.Checked = True
        Me.txtSearch.Text = _last

        ' Called explicitly because assigning Text raises no TextChanged when the value is
        ' unchanged, which would leave the buttons in their designer state.
        Me.updateButtonsAvailability()

        AddHandler Me.Disposed, AddressOf SearchWindow_Disposed
    End Sub

    Private Sub CsInitializeComponent()

        ' Without a language object the controls keep their designer text and the three message
        ' fields stay empty.
        If Not JalraTor.Language.CSLanguageInit.CSlanguage Is Nothing Then
            Me.lblHeadline.Language = JalraTor.Language.CSLanguageInit.CSlanguage.lbl_HTMLControl_Search_Headline
            Me.lblSearch.Language = JalraTor.Language.CSLanguageInit.CSlanguage.lbl_HTMLControl_Search_Search
            Me.lblReplace.Language = JalraTor.Language.CSLanguageInit.CSlanguage.lbl_HTMLControl_Search_Replace
            Me.lblDirection.Language = JalraTor.Language.CSLanguageInit.CSlanguage.lbl_HTMLControl_Search_Direction

            Me.txtSearch.Language = JalraTor.Language.CSLanguageInit.CSlanguage.txt_HTMLControl_Search_Search
            Me.txtReplace.Language = JalraTor.Language.CSLanguageInit.CSlanguage.txt_HTMLControl_Search_Replace

            Me.chkMatchWholeWordOnly.Language = JalraTor.Language.CSLanguageInit.CSlanguage.chk_HTMLControl_Search_MatchWholeWordOnly
            Me.chkMatchCase.Language = JalraTor.Language.CSLanguageInit.CSlanguage.chk_HTMLControl_Search_MatchCase

            Me.radDirectionUp.Language = JalraTor.Language.CSLanguageInit.CSlanguage.rad_HTMLControl_Search_DirectionUp
            Me.radDirectionDown.Language = JalraTor.Language.CSLanguageInit.CSlanguage.rad_HTMLControl_Search_DirectionDown

            Me.btnFindNext.Language = JalraTor.Language.CSLanguageInit.CSlanguage.btn_HTMLControl_FindNext
            Me.btnReplace.Language = JalraTor.Language.CSLanguageInit.CSlanguage.btn_HTMLControl_Replace
            Me.btnReplaceAll.Language = JalraTor.Language.CSLanguageInit.CSlanguage.btn_HTMLControl_ReplaceAll
            Me.btnCancel.Language = JalraTor.Language.CSLanguageInit.CSlanguage.btn_Cancel


            _msg_Headline = JalraTor.Language.CSLanguageInit.CSlanguage.msg_HTMLControl_Search_SearchHeadline
            _msg_SearchComplete = JalraTor.Language.CSLanguageInit.CSlanguage.msg_HTMLControl_Search_SearchComplete
            ' Prepends a composite-format placeholder, so the message is a format string whose
            ' first argument appears before the localized text. The same string serves both
            ' Replace and Replace All.
            _msg_ReplaceComplete = "{0} " & JalraTor.Language.CSLanguageInit.CSlanguage.msg_HTMLControl_Search_ReplaceComplete


        End If


    End Sub

    ''' <summary>
    ''' Because this runs on disposal rather than on a search, the text is kept even when the dialog
    ''' was closed without searching.
    ''' </summary>
    Private Sub SearchWindow_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
        _last = Me.txtSearch.Text
    End Sub

    ''' <summary>
    ''' This constructor does not read _last, but the Disposed handler still saves this dialog's
    ''' text into it.
    ''' </summary>
    Public Sub New(preloadedSearchText As String)


        ' Diese Methode ist für den Windows Form-Designer erforderlich.
        Me.InitializeComponent()
        CsInitializeComponent()

        Me.txtSearch.Text = preloadedSearchText
        ' Consumed by SearchDialog_Shown. For example, New("abc") raises one FindNextClicked for
        ' "abc" before the user touches anything.
        _raisePreloadedSearch = True
    End Sub

    Private _raisePreloadedSearch As Boolean

    Private Sub SearchDialog_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' The flag is cleared before raising the event, so the automatic search cannot repeat on a
        ' later Shown.
        If _raisePreloadedSearch Then
            _raisePreloadedSearch = False
            ' Builds the same argument that btnFindNext_Click builds, so the automatic search and
            ' a button click behave alike.
            onFindNextClicked(Me, New SearchEventArg(Me.txtSearch.Text, Me) With {.Direction = If(Me.radDirectionDown.Checked, SearchEventArg.SearchDirection.Down, SearchEventArg.SearchDirection.Up), .MatchCase = Me.chkMatchCase.Checked, .MatchWholeWordOnly = Me.chkMatchWholeWordOnly.Checked, .SearchFinishedMessageBoxCaption = _msg_Headline, .SearchFinishedMessage = _msg_SearchComplete})
        End If
    End Sub

    Private Sub onDialogClosed(sender As Object, e As EventArgs)
        RaiseEvent DialogClosed(sender, e)
    End Sub

#End Region

#Region "FindNext"

    Private Sub btnFindNext_Click(sender As Object, e As EventArgs) Handles btnFindNext.Click
        Dim arg As New SearchEventArg(Me.txtSearch.Text, Me)
        arg.Direction = If(Me.radDirectionDown.Checked, SearchEventArg.SearchDirection.Down, SearchEventArg.SearchDirection.Up)
        arg.MatchCase = Me.chkMatchCase.Checked
        arg.MatchWholeWordOnly = Me.chkMatchWholeWordOnly.Checked
        arg.SearchFinishedMessageBoxCaption = _msg_Headline
        arg.SearchFinishedMessage = _msg_SearchComplete

        ' The sender here is the dialog, whereas the Replace and Replace All handlers pass the
        ' clicked button as the sender.
        onFindNextClicked(Me, arg)
    End Sub

    Private Sub onFindNextClicked(sender As Object, e As SearchEventArg)
        RaiseEvent FindNextClicked(sender, e)
    End Sub

#End Region

#Region "Replace"

    Private Sub btnReplace_Click(sender As Object, e As EventArgs) Handles btnReplace.Click
        Dim arg As New ReplaceEventArg(Me.txtSearch.Text, Me.txtReplace.Text, Me)
        arg.Direction = If(Me.radDirectionDown.Checked, ReplaceEventArg.SearchDirection.Down, ReplaceEventArg.SearchDirection.Up)
        arg.MatchCase = Me.chkMatchCase.Checked
        arg.MatchWholeWordOnly = Me.chkMatchWholeWordOnly.Checked
        arg.SearchFinishedMessageBoxCaption = _msg_Headline
        ' Replace reports with the replace-complete format string, not the search-complete
        ' message.
        arg.SearchFinishedMessage = _msg_ReplaceComplete

        onReplaceClicked(sender, arg)
    End Sub

    Private Sub onReplaceClicked(sender As Object, e As ReplaceEventArg)
        RaiseEvent ReplaceClicked(sender, e)
    End Sub

#End Region

#Region "Replace All"

    Private Sub btnReplaceAll_Click(sender As Object, e As EventArgs) Handles btnReplaceAll.Click
        ' Replace All sets no direction, unlike Find Next and Replace.
        Dim arg As New ReplaceAllEventArg(Me.txtSearch.Text, Me.txtReplace.Text, Me)
        arg.MatchCase = Me.chkMatchCase.Checked
        arg.MatchWholeWordOnly = Me.chkMatchWholeWordOnly.Checked
        arg.ReplaceFinishedMessageBoxCaption = _msg_Headline
        arg.ReplaceFinishedMessage = _msg_ReplaceComplete

        onReplaceAllClicked(sender, arg)
    End Sub

    Private Sub onReplaceAllClicked(sender As Object, e As ReplaceAllEventArg)
        RaiseEvent ReplaceAllClicked(sender, e)
    End Sub

#End Region

#Region "Actions"
    Private Sub updateButtonsAvailability()
        ' An empty search box disables all three action buttons: clearing the box disables them,
        ' and typing one character enables them again.
        Dim hasSearchText = Me.txtSearch.Text.Length > 0
        Me.btnFindNext.Enabled = hasSearchText
        Me.btnReplace.Enabled = hasSearchText
        Me.btnReplaceAll.Enabled = hasSearchText
    End Sub

    Private Sub txtSearchBox_TextChanged(sender As Object, e As EventArgs) Handles txtSearch.TextChanged
        updateButtonsAvailability()

    End Sub

#End Region

    ''' <summary>
    ''' Forwards the FormClosedEventArgs as the DialogClosed arguments, whether the form was closed
    ''' by Cancel or by the window frame.
    ''' </summary>
    Private Sub SearchDialog_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        RaiseEvent DialogClosed(Me, e)
    End Sub


    ''' <summary>
    ''' Overloads hides Form.ShowDialog so the interface member maps here; it simply shows the form
    ''' modally through the base class.
    ''' </summary>
    Public Overloads Function ShowDialog() As DialogResult Implements SpiceLogic.HtmlEditorControl.Domain.Dialogs.ISearchDialog.ShowDialog
        Return MyBase.ShowDialog()
    End Function

    ''' <summary>
    ''' Runs on every visibility change, so the search box takes focus each time the dialog appears.
    ''' </summary>
    Private Sub SearchWindow_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        Me.txtSearch.Focus()
    End Sub

End Class
End Namespace
