Imports System.ComponentModel
Imports JalraTor.Shared.SharedStructure
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Runtime.Serialization.Formatters.Binary
Imports JalraTor.Shared.SharedFunctionLanguage
Imports JalraTor.Style

''' <summary>
''' Rich text box that takes its colours and border from the shared style for three states
''' (read-only, editable, focused), reports help text to its container, adds Ctrl-key focus
''' navigation, and accepts drops of plain strings or boilerplate objects.
''' </summary>
Public Class CSRichTextBox
    Inherits System.Windows.Forms.RichTextBox


    ''' <summary>
    ''' Raised on Ctrl+S while the box is editable and _rtfSelected is False; the keystroke is
    ''' swallowed, so saving is left entirely to the handler.
    ''' </summary>
    Public Event Save()
    ''' <summary>
    ''' Raised with _TranslationNormal when the editable box gains focus or becomes editable while
    ''' focused, and with an empty string when it becomes read-only.
    ''' </summary>
    Public Event SetHelpText(Text As String)


#Region "Declaration ToolTip"

    ''' <summary>
    ''' Declared WithEvents so MeToolTip_Popup can cancel popups; Dispose releases it and sets it to
    ''' Nothing, and Me_LostFocus checks for Nothing before using it.
    ''' </summary>
    Private WithEvents MeToolTip As ToolTip

#End Region

#Region "Declaration Translation"

    ''' <summary>
    ''' Help text sent through SetHelpText; stays Nothing until SetLanguage is called.
    ''' </summary>
    Private _TranslationNormal As String
    ''' <summary>
    ''' Tooltip text, applied by SetLanguage and applied again on every focus loss.
    ''' </summary>
    Private _TranslationToolTipNormal As String

#End Region

#Region "Declaration"

    ''' <summary>
    ''' Chooses what Me_GotFocus does with the caret or selection; NONE leaves the current selection
    ''' unchanged.
    ''' </summary>
    Public Enum TextBoxSelectionCharacter_Enum
        NONE = 0
        SELECTALL = 1
        SETCURSORBEGIN = 2
        SETCURSOREND = 3
    End Enum

    ''' <summary>
    ''' When True, Ctrl+Up and Ctrl+PageUp do not move focus backwards out of this box.
    ''' </summary>
    Private _FirstControl As Boolean = False
    ''' <summary>
    ''' When True, Ctrl+Down and Ctrl+PageDown do not move focus forwards; Ctrl+Enter still moves
    ''' forwards regardless.
    ''' </summary>
    Private _LastControl As Boolean = False
    Private _TextBoxSelectionCharacter As TextBoxSelectionCharacter_Enum = TextBoxSelectionCharacter_Enum.NONE
    ''' <summary>
    ''' When True, focus colouring, help text, caret placement and all keyboard shortcuts are
    ''' skipped, while read-only styling and drag-and-drop still apply.
    ''' </summary>
    Private _rtfSelected As Boolean = False

#End Region

#Region "Constructor"

    ''' <summary>
    ''' The tooltip must be created before SetCsStyle, because SetCsStyle writes the tooltip's
    ''' colours; AllowDrop is what lets the DragEnter and DragDrop handlers receive drops.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        MeToolTip = New ToolTip
        Me.AllowDrop = True
        Me.SetCsStyle()
    End Sub

#End Region

#Region "Dispose"

    ''' <summary>
    ''' The Finally block makes sure base disposal runs even if disposing the tooltip throws.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If MeToolTip IsNot Nothing Then
                MeToolTip.Dispose()
                MeToolTip = Nothing
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

#End Region

#Region "Properties"

    <Category("Northwind")> _
    Public Property FirstControl() As Boolean
        Get

            Return _FirstControl
        End Get
        Set(ByVal value As Boolean)
            _FirstControl = value
        End Set
    End Property

    <Category("Northwind")> _
    Public Property LastControl() As Boolean
        Get
            Return _LastControl
        End Get
        Set(ByVal value As Boolean)
            _LastControl = value
        End Set
    End Property

    <Category("Northwind")> _
    Public Property TextBoxSelectionCharacter() As TextBoxSelectionCharacter_Enum
        Get
            Return _TextBoxSelectionCharacter
        End Get
        Set(ByVal value As TextBoxSelectionCharacter_Enum)
            _TextBoxSelectionCharacter = value
        End Set
    End Property

    <Category("Northwind")> _
    Public Property rtfSelected() As Boolean
        Get
            Return _rtfSelected
        End Get
        Set(ByVal value As Boolean)
            _rtfSelected = value
        End Set
    End Property

#End Region

#Region "Befehl um die MeToolTips mit der Style-Datei zu verknüpfen"

    ''' <summary>
    ''' Only colours and border style are taken from the state styles, with Disabled used when
    ''' ReadOnly and Enabled otherwise; the font comes solely from the shared language object and is
    ''' left unchanged if any link in that chain is Nothing.
    ''' </summary>
    Public Sub SetCsStyle()
        If Me.ReadOnly Then
            Me.BackColor = CSGroundControlStyles.RichTextBoxStyle.TextBox_Disabled.BackColor
            Me.ForeColor = CSGroundControlStyles.RichTextBoxStyle.TextBox_Disabled.ForeColor
            Me.BorderStyle = CSGroundControlStyles.RichTextBoxStyle.TextBox_Disabled.BorderStyle
        Else
            Me.BackColor = CSGroundControlStyles.RichTextBoxStyle.TextBox_Enabled.BackColor
            Me.ForeColor = CSGroundControlStyles.RichTextBoxStyle.TextBox_Enabled.ForeColor
            Me.BorderStyle = CSGroundControlStyles.RichTextBoxStyle.TextBox_Enabled.BorderStyle
        End If
        MeToolTip.BackColor = CSGroundControlStyles.ToolTipStyle.ToolTipBackColor
        MeToolTip.ForeColor = CSGroundControlStyles.ToolTipStyle.ToolTipForeColor
        MeToolTip.IsBalloon = CSGroundControlStyles.ToolTipStyle.ToolTipIsBalloon
        If Not CsSharedFunctionLanguageInit.CsSharedFunctionLanguage.clsWorkflowProgram Is Nothing Then
            If Not CsSharedFunctionLanguageInit.CsSharedFunctionLanguage.clsWorkflowProgram.clsCSFont_RTF Is Nothing Then
                If Not CsSharedFunctionLanguageInit.CsSharedFunctionLanguage.clsWorkflowProgram.clsCSFont_RTF.Font Is Nothing Then
                    Me.Font = CsSharedFunctionLanguageInit.CsSharedFunctionLanguage.clsWorkflowProgram.clsCSFont_RTF.Font
                End If
            End If

        End If
    End Sub

#End Region

#Region "Set Language"

    ''' <summary>
    ''' The tooltip takes effect immediately, but the help text is only raised on the next focus or
    ''' read-only change.
    ''' </summary>
    Public Sub SetLanguage(ByVal strTranslationNormal As String, ByVal strTranslationToolTipNormal As String)
        Me._TranslationNormal = strTranslationNormal
        Me._TranslationToolTipNormal = strTranslationToolTipNormal
        Me.MeToolTip.SetToolTip(Me, Me._TranslationToolTipNormal)
    End Sub

#End Region

#Region "Declaration Eventhandlers"

    ''' <summary>
    ''' Example: with SETCURSOREND and a 12-character text, SelectionStart becomes 12, placing the
    ''' caret after the last character.
    ''' </summary>
    Private Sub Me_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.GotFocus
        If Not Me.ReadOnly And Not Me._rtfSelected Then
            RaiseEvent SetHelpText(Me._TranslationNormal)
            Me.BackColor = CSGroundControlStyles.RichTextBoxStyle.TextBox_Focused.BackColor
            Me.ForeColor = CSGroundControlStyles.RichTextBoxStyle.TextBox_Focused.ForeColor
            Me.BorderStyle = CSGroundControlStyles.RichTextBoxStyle.TextBox_Focused.BorderStyle
            Select Case _TextBoxSelectionCharacter
                Case TextBoxSelectionCharacter_Enum.SELECTALL
                    Me.SelectAll()
                Case TextBoxSelectionCharacter_Enum.SETCURSORBEGIN
                    Me.SelectionStart = 0
                Case TextBoxSelectionCharacter_Enum.SETCURSOREND
                    Me.SelectionStart = Me.TextLength
            End Select

        End If
    End Sub

    ''' <summary>
    ''' Focus moves by sending a simulated Tab or Shift+Tab through SendKeys, so the order follows
    ''' the form's tab order; SuppressKeyPress keeps the handled key out of the text.
    ''' </summary>
    Private Sub Me_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If Not Me.ReadOnly And Not Me._rtfSelected Then
            Select Case e.KeyCode
                Case Keys.Return
                    If e.Control Then
                        SendKeys.Send("{TAB}")
                        e.SuppressKeyPress = True
                    End If
                ' Keys.Prior is PageUp and Keys.Next is PageDown, so each shares its behaviour
                ' with Up and Down respectively.
                Case Keys.Prior
                    If e.Control Then
                        If Not _FirstControl Then
                            SendKeys.Send("+{TAB}")
                            e.SuppressKeyPress = True
                        End If
                    End If
                Case Keys.Up
                    If e.Control Then
                        If Not _FirstControl Then
                            SendKeys.Send("+{TAB}")
                            e.SuppressKeyPress = True
                        End If
                    End If
                Case Keys.Down
                    If e.Control Then
                        If Not _LastControl Then
                            SendKeys.Send("{TAB}")
                            e.SuppressKeyPress = True
                        End If
                    End If
                Case Keys.Next
                    If e.Control Then
                        If Not _LastControl Then
                            SendKeys.Send("{TAB}")
                            e.SuppressKeyPress = True
                        End If
                    End If
                Case Keys.S
                    If e.Control Then
                        RaiseEvent Save()
                        e.SuppressKeyPress = True
                    End If
                ' Shift+Esc clears the whole text; a plain Esc falls through untouched.
                Case Keys.Escape
                    If e.Shift Then
                        Me.Text = String.Empty
                        e.SuppressKeyPress = True
                    End If
                Case Else
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Restores the Enabled look only for editable boxes; the tooltip is reset and hidden even when
    ''' read-only.
    ''' </summary>
    Private Sub Me_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.LostFocus
        If Not Me.ReadOnly And Not Me._rtfSelected Then
            Me.BackColor = CSGroundControlStyles.RichTextBoxStyle.TextBox_Enabled.BackColor
            Me.ForeColor = CSGroundControlStyles.RichTextBoxStyle.TextBox_Enabled.ForeColor
            Me.BorderStyle = CSGroundControlStyles.RichTextBoxStyle.TextBox_Enabled.BorderStyle
        End If
        If Not MeToolTip Is Nothing Then
            MeToolTip.SetToolTip(Me, Me._TranslationToolTipNormal)
            MeToolTip.Hide(Me)
        End If
    End Sub

    ''' <summary>
    ''' Re-applies the look for the new state; unlike GotFocus this ignores _rtfSelected, so a
    ''' focused rtfSelected box that becomes editable still gets Focused styling and help text.
    ''' </summary>
    Private Sub Me_ReadOnlyChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReadOnlyChanged
        If Me.ReadOnly Then
            RaiseEvent SetHelpText(String.Empty)
            Me.BackColor = CSGroundControlStyles.RichTextBoxStyle.TextBox_Disabled.BackColor
            Me.ForeColor = CSGroundControlStyles.RichTextBoxStyle.TextBox_Disabled.ForeColor
            Me.BorderStyle = CSGroundControlStyles.RichTextBoxStyle.TextBox_Disabled.BorderStyle
        Else
            If Me.Focused Then
                RaiseEvent SetHelpText(Me._TranslationNormal)
                Me.BackColor = CSGroundControlStyles.RichTextBoxStyle.TextBox_Focused.BackColor
                Me.ForeColor = CSGroundControlStyles.RichTextBoxStyle.TextBox_Focused.ForeColor
                Me.BorderStyle = CSGroundControlStyles.RichTextBoxStyle.TextBox_Focused.BorderStyle
            Else
                Me.BackColor = CSGroundControlStyles.RichTextBoxStyle.TextBox_Enabled.BackColor
                Me.ForeColor = CSGroundControlStyles.RichTextBoxStyle.TextBox_Enabled.ForeColor
                Me.BorderStyle = CSGroundControlStyles.RichTextBoxStyle.TextBox_Enabled.BorderStyle
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copy is offered only for the boilerplate format or a string; for any other data the effect
    ''' stays as it was, so the drop is refused.
    ''' </summary>
    Private Sub Me_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Me.DragEnter
        If Not Me.ReadOnly Then
            If e.Data.GetDataPresent("JalraTor.Shared.SharedStructure.CSStructure+clsBoilerPlate") Or e.Data.GetDataPresent(GetType(String)) Then
                e.Effect = DragDropEffects.Copy
            End If
        End If
    End Sub

    ''' <summary>
    ''' The insertion point is the character under the mouse, found by converting the screen
    ''' coordinates to client coordinates; automatic drag-drop is turned off while the text is
    ''' inserted and turned back on afterwards. sender is this control, used late-bound.
    ''' </summary>
    Private Sub Me_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Me.DragDrop
        If Not Me.ReadOnly Then
            If e.Data.GetDataPresent("JalraTor.Shared.SharedStructure.CSStructure+clsBoilerPlate") Then
                Me.EnableAutoDragDrop = False
                Dim PointMouse As Point = CType(sender.PointToClient(New Point(e.X, e.Y)), System.Drawing.Point)
                Dim newSelStart As Integer = sender.GetCharIndexFromPosition(PointMouse)
                sender.SelectionStart = newSelStart
                ' A boilerplate's Text is inserted as RTF through SelectedRtf (late-bound, so the
                ' lower-case name still resolves), whereas a plain string goes in as SelectedText.
                sender.selectedrtf = CType(e.Data.GetData("JalraTor.Shared.SharedStructure.CSStructure+clsBoilerPlate"), CSStructure.clsBoilerPlate).Text
                Me.EnableAutoDragDrop = True
            Else
                If e.Data.GetDataPresent(GetType(String)) Then
                    Me.EnableAutoDragDrop = False
                    Dim PointMouse As Point = CType(sender.PointToClient(New Point(e.X, e.Y)), System.Drawing.Point)
                    Dim newSelStart As Integer = sender.GetCharIndexFromPosition(PointMouse)
                    sender.SelectionStart = newSelStart
                    sender.SelectedText = CType(e.Data.GetData(GetType(String)), String)
                    Me.EnableAutoDragDrop = True
                End If
            End If
        End If
    End Sub

    Private Sub MeToolTip_Popup(ByVal sender As Object, ByVal e As System.Windows.Forms.PopupEventArgs) Handles MeToolTip.Popup
        ' Cancels every popup while the global ToolTipShow option is off.
        e.Cancel = Not JalraTor.Style.StyleSheetOptions.CSStyle.ToolTipShow
    End Sub

    ''' <summary>
    ''' Opens the clicked link with the shell's default handler; any failure is swallowed.
    ''' </summary>
    Private Sub Me_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles MyBase.LinkClicked
        Try
            System.Diagnostics.Process.Start(e.LinkText)
        Catch ex As Exception
            'Der Link konnte nicht geöffnet werden.
        End Try
    End Sub

#End Region

End Class
