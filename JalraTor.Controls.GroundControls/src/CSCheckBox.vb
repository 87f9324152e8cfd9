Imports System.ComponentModel
Imports JalraTor.Language

''' <summary>
''' A CheckBox that styles itself from the shared CSGroundControlStyles by CheckBoxArt, Enabled and
''' focus state. It takes its caption and tooltip from a Language text object or from plain strings,
''' and reports user-made check changes separately from changes made in code.
''' </summary>
Public Class CSCheckBox
    Inherits CheckBox
#Region "... Initialize ..."
    Public Sub New()
        ' The tooltip must exist before SetCsStyle runs, because SetCsStyle always writes the
        ' tooltip colors and balloon setting. With the art still None, that call styles only the
        ' tooltip.
        MeToolTip = New ToolTip()
        _CancelMode = False
        _Text = ""
        _TooltipTextText = ""
        _Language = Nothing
        FirstControl = False
        LastControl = False
        _CheckBoxArt = CheckBoxArt_Enum.None
        SetCsStyle()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' This goes through the Language setter. A Nothing value skips the text update, so this
        ' only drops the reference.
        Language = Nothing
        If MeToolTip IsNot Nothing Then
            MeToolTip.Dispose()
        End If
        MeToolTip = Nothing
        _Text = Nothing
        _TooltipTextText = Nothing
        MyBase.Dispose(disposing)
    End Sub

    Private _Language As JalraTor.Language.Text

    <Category("JalraTor")> _
    Public Property Language() As JalraTor.Language.Text
        Get
            Return _Language
        End Get
        Set(ByVal value As JalraTor.Language.Text)
            _Language = value
            If _Language IsNot Nothing Then
                _Text = _Language.Text
                _TooltipTextText = _Language.TooltipText
                SetLanguage()
            End If
        End Set
    End Property
#End Region

    ''' <summary>
    ''' Raised with the caption text when the control gains focus or is enabled while focused.
    ''' Raised with an empty string when it is disabled.
    ''' </summary>
    Public Event SetHelpText(ByVal Text As String)
    Private WithEvents MeToolTip As ToolTip
    ''' <summary>
    ''' Set by a mouse press or the Space key. It stays set until the next CheckedChanged, which
    ''' clears it and raises UserCheckedChange.
    ''' </summary>
    Private _UserActiv As Boolean
    ''' <summary>
    ''' True only while Cancel restores the old state, so that restore does not overwrite
    ''' _CancelCheck.
    ''' </summary>
    Private _CancelMode As Boolean
    ''' <summary>
    ''' Holds the Checked value from before the most recent change, which is the state Cancel
    ''' returns to.
    ''' </summary>
    Private _CancelCheck As Boolean

#Region "... Properties ..."
    ''' <summary>
    ''' Passes straight through to the base property.
    ''' </summary>
    Public Overrides Property BackColor() As Color
        Get
            Return MyBase.BackColor
        End Get
        Set(ByVal value As Color)
            MyBase.BackColor = value
        End Set
    End Property

    Private _Text As String
    Private _TooltipTextText As String
#End Region

#Region "... Public Properties ..."
    <Category("JalraTor")> _
    Public Property FirstControl() As Boolean
#End Region

    <Category("JalraTor")> _
    Public Property LastControl() As Boolean

    Public Enum CheckBoxArt_Enum
        None
        Normal
        [Global]
    End Enum

    Private _CheckBoxArt As CheckBoxArt_Enum

    <Category("JalraTor")> _
    Public Property CheckBoxArt() As CheckBoxArt_Enum
        Get
            Return _CheckBoxArt
        End Get
        Set(ByVal value As CheckBoxArt_Enum)
            ' Restyles only on a real change, so assigning the same art again does not reset
            ' colors.
            If _CheckBoxArt <> value Then
                _CheckBoxArt = value
                SetCsStyle()
            End If
        End Set
    End Property

#Region "... Functions ..."
    ''' <summary>
    ''' Picks the enabled or disabled style set for the current art. With art None, the control's
    ''' own font and colors are left untouched, but the tooltip style is still applied.
    ''' </summary>
    Sub SetCsStyle()
        Select Case _CheckBoxArt
            Case CheckBoxArt_Enum.Normal
                If Enabled Then
                    Me.Font = JalraTor.Controls.GroundControls.CSGroundControlStyles.CheckBoxStyle.CheckBox_Enabled.Font
                    Me.BackColor = JalraTor.Controls.GroundControls.CSGroundControlStyles.CheckBoxStyle.CheckBox_Enabled.BackColor
                    Me.ForeColor = JalraTor.Controls.GroundControls.CSGroundControlStyles.CheckBoxStyle.CheckBox_Enabled.ForeColor
                Else
                    Me.Font = JalraTor.Controls.GroundControls.CSGroundControlStyles.CheckBoxStyle.CheckBox_Disabled.Font
                    Me.BackColor = JalraTor.Controls.GroundControls.CSGroundControlStyles.CheckBoxStyle.CheckBox_Disabled.BackColor
                    Me.ForeColor = JalraTor.Controls.GroundControls.CSGroundControlStyles.CheckBoxStyle.CheckBox_Disabled.ForeColor
                End If
            Case CheckBoxArt_Enum.Global
                If Enabled Then
                    Me.Font = JalraTor.Controls.GroundControls.CSGroundControlStyles.CheckBoxStyle.CheckBox_GlobalEnabled.Font
                    Me.BackColor = JalraTor.Controls.GroundControls.CSGroundControlStyles.CheckBoxStyle.CheckBox_GlobalEnabled.BackColor
                    Me.ForeColor = JalraTor.Controls.GroundControls.CSGroundControlStyles.CheckBoxStyle.CheckBox_GlobalEnabled.ForeColor
                Else
                    Me.Font = JalraTor.Controls.GroundControls.CSGroundControlStyles.CheckBoxStyle.CheckBox_GlobalDisabled.Font
                    Me.BackColor = JalraTor.Controls.GroundControls.CSGroundControlStyles.CheckBoxStyle.CheckBox_GlobalDisabled.BackColor
                    Me.ForeColor = JalraTor.Controls.GroundControls.CSGroundControlStyles.CheckBoxStyle.CheckBox_GlobalDisabled.ForeColor
                End If
        End Select

        MeToolTip.BackColor = JalraTor.Controls.GroundControls.CSGroundControlStyles.ToolTipStyle.ToolTipBackColor
        MeToolTip.ForeColor = JalraTor.Controls.GroundControls.CSGroundControlStyles.ToolTipStyle.ToolTipForeColor
        MeToolTip.IsBalloon = JalraTor.Controls.GroundControls.CSGroundControlStyles.ToolTipStyle.ToolTipIsBalloon
    End Sub

    Sub SetLanguage()
        ' The tooltip text is registered before the caption is changed. Both come from the private
        ' fields, not from the Language object.
        MeToolTip.SetToolTip(Me, _TooltipTextText)
        Me.Text = _Text

    End Sub
    ''' <summary>
    ''' Sets the caption and tooltip from plain strings. The Language property keeps whatever object
    ''' it held before.
    ''' </summary>
    Sub SetLanguage(ByVal strTranslationNormal As String,
                    ByVal strTranslationToolTipNormal As String)
        _Text = strTranslationNormal
        _TooltipTextText = strTranslationToolTipNormal
        SetLanguage()
    End Sub
    ''' <summary>
    ''' Reverts only the last change. For example, if Checked went from False to True,
    ''' CheckedChanged stored False, so Checked is set back to False. While the mode flag is set,
    ''' that reverting change leaves _CancelCheck as False.
    ''' </summary>
    Sub Cancel()
        _CancelMode = True
        Checked = _CancelCheck
        _CancelMode = False
    End Sub
#End Region

#Region "... Control Events ..."

    Private Sub Me_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles Me.GotFocus
        ' Sends the caption out as help text. The style change below applies only to Normal and
        ' Global art.
        RaiseEvent SetHelpText(_Text)
        Select Case _CheckBoxArt
            Case CheckBoxArt_Enum.Normal
                Me.Font = JalraTor.Controls.GroundControls.CSGroundControlStyles.CheckBoxStyle.CheckBox_Focused.Font
                Me.BackColor = JalraTor.Controls.GroundControls.CSGroundControlStyles.CheckBoxStyle.CheckBox_Focused.BackColor
                Me.ForeColor = JalraTor.Controls.GroundControls.CSGroundControlStyles.CheckBoxStyle.CheckBox_Focused.ForeColor
            Case CheckBoxArt_Enum.Global
                Me.Font = JalraTor.Controls.GroundControls.CSGroundControlStyles.CheckBoxStyle.CheckBox_GlobalFocused.Font
                Me.BackColor = JalraTor.Controls.GroundControls.CSGroundControlStyles.CheckBoxStyle.CheckBox_GlobalFocused.BackColor
                Me.ForeColor = JalraTor.Controls.GroundControls.CSGroundControlStyles.CheckBoxStyle.CheckBox_GlobalFocused.ForeColor
        End Select
    End Sub

    ''' <summary>
    ''' On leaving, restores the enabled style of the current art, whatever the Enabled state is.
    ''' </summary>
    Private Sub Me_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles Me.LostFocus
        Select Case _CheckBoxArt
            Case CheckBoxArt_Enum.Normal
                Me.Font = JalraTor.Controls.GroundControls.CSGroundControlStyles.CheckBoxStyle.CheckBox_Enabled.Font
                Me.BackColor = JalraTor.Controls.GroundControls.CSGroundControlStyles.CheckBoxStyle.CheckBox_Enabled.BackColor
                Me.ForeColor = JalraTor.Controls.GroundControls.CSGroundControlStyles.CheckBoxStyle.CheckBox_Enabled.ForeColor
            Case CheckBoxArt_Enum.Global
                Me.Font = JalraTor.Controls.GroundControls.CSGroundControlStyles.CheckBoxStyle.CheckBox_GlobalEnabled.Font
                Me.BackColor = JalraTor.Controls.GroundControls.CSGroundControlStyles.CheckBoxStyle.CheckBox_GlobalEnabled.BackColor
                Me.ForeColor = JalraTor.Controls.GroundControls.CSGroundControlStyles.CheckBoxStyle.CheckBox_GlobalEnabled.ForeColor
        End Select

        If MeToolTip IsNot Nothing Then
            ' Registers the current tooltip text again and closes any tooltip still shown for this
            ' control.
            MeToolTip.SetToolTip(Me, _TooltipTextText)
            MeToolTip.Hide(Me)
        End If
    End Sub

    Private Sub Me_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Keys are handled only while the control is enabled.
        If Enabled Then
            Select Case e.KeyCode
                Case Keys.Enter
                    ' Enter moves focus to the next control by simulating Tab. The key is
                    ' suppressed so it does nothing else.
                    SendKeys.SendWait("{TAB}")
                    e.SuppressKeyPress = True
                Case Keys.Up
                    ' At the first control Up is swallowed without moving, so focus stays here
                    ' instead of wrapping backwards.
                    If Not FirstControl Then
                        SendKeys.SendWait("+{TAB}")
                    End If
                    e.SuppressKeyPress = True
                Case Keys.Down
                    ' At the last control Down is swallowed without moving, in the same way.
                    If Not LastControl Then
                        SendKeys.SendWait("{TAB}")
                    End If
                    e.SuppressKeyPress = True
                Case Keys.Space
                    ' Space toggles the check in the base control. The flag makes that toggle
                    ' count as a user change.
                    _UserActiv = True

            End Select
        End If
    End Sub

    Private Sub Me_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Me.CheckedChanged
        If Not _CancelMode Then
            ' Outside Cancel, stores the opposite of the new state, which for a two-state box is
            ' the state before the change.
            _CancelCheck = Not Checked
        End If
        If _UserActiv Then
            _UserActiv = False
            ' The state is read late-bound from sender, which is this control. Only changes that
            ' follow a mouse press or Space reach this event.
            RaiseEvent UserCheckedChange(sender, sender.checked)
        End If
    End Sub

    Private Sub Me_EnabledChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Me.EnabledChanged
        ' Disabling clears the help text and applies the disabled style of the current art.
        If Not Enabled Then
            RaiseEvent SetHelpText("")
            Select Case _CheckBoxArt
                Case CheckBoxArt_Enum.Normal
                    Font = JalraTor.Controls.GroundControls.CSGroundControlStyles.CheckBoxStyle.CheckBox_Disabled.Font
                    BackColor = JalraTor.Controls.GroundControls.CSGroundControlStyles.CheckBoxStyle.CheckBox_Disabled.BackColor
                    ForeColor = JalraTor.Controls.GroundControls.CSGroundControlStyles.CheckBoxStyle.CheckBox_Disabled.ForeColor
                Case CheckBoxArt_Enum.Global
                    Font = JalraTor.Controls.GroundControls.CSGroundControlStyles.CheckBoxStyle.CheckBox_GlobalDisabled.Font
                    BackColor = JalraTor.Controls.GroundControls.CSGroundControlStyles.CheckBoxStyle.CheckBox_GlobalDisabled.BackColor
                    ForeColor = JalraTor.Controls.GroundControls.CSGroundControlStyles.CheckBoxStyle.CheckBox_GlobalDisabled.ForeColor
            End Select

        Else
            ' Re-enabling while focused behaves like GotFocus, sending the help text and applying
            ' the focused style. Otherwise the plain enabled style is used.
            If Focused Then
                RaiseEvent SetHelpText(_Text)
                Select Case _CheckBoxArt
                    Case CheckBoxArt_Enum.Normal
                        Font = JalraTor.Controls.GroundControls.CSGroundControlStyles.CheckBoxStyle.CheckBox_Focused.Font
                        BackColor = JalraTor.Controls.GroundControls.CSGroundControlStyles.CheckBoxStyle.CheckBox_Focused.BackColor
                        ForeColor = JalraTor.Controls.GroundControls.CSGroundControlStyles.CheckBoxStyle.CheckBox_Focused.ForeColor
                    Case CheckBoxArt_Enum.Global
                        Font = JalraTor.Controls.GroundControls.CSGroundControlStyles.CheckBoxStyle.CheckBox_GlobalFocused.Font
                        BackColor = JalraTor.Controls.GroundControls.CSGroundControlStyles.CheckBoxStyle.CheckBox_GlobalFocused.BackColor
                        ForeColor = JalraTor.Controls.GroundControls.CSGroundControlStyles.CheckBoxStyle.CheckBox_GlobalFocused.ForeColor
                End Select

            Else
                Select Case _CheckBoxArt
                    Case CheckBoxArt_Enum.Normal
                        Font = JalraTor.Controls.GroundControls.CSGroundControlStyles.CheckBoxStyle.CheckBox_Enabled.Font
                        BackColor = JalraTor.Controls.GroundControls.CSGroundControlStyles.CheckBoxStyle.CheckBox_Enabled.BackColor
                        ForeColor = JalraTor.Controls.GroundControls.CSGroundControlStyles.CheckBoxStyle.CheckBox_Enabled.ForeColor
                    Case CheckBoxArt_Enum.Global
                        Font = JalraTor.Controls.GroundControls.CSGroundControlStyles.CheckBoxStyle.CheckBox_GlobalEnabled.Font
                        BackColor = JalraTor.Controls.GroundControls.CSGroundControlStyles.CheckBoxStyle.CheckBox_GlobalEnabled.BackColor
                        ForeColor = JalraTor.Controls.GroundControls.CSGroundControlStyles.CheckBoxStyle.CheckBox_GlobalEnabled.ForeColor
                End Select
            End If
        End If
    End Sub

    Private Sub Me_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        ' Any mouse press marks the next check change as user-made, even if the press does not
        ' toggle the box.
        _UserActiv = True
    End Sub

#End Region

#Region "... ToolTip Events ..."
    Private Sub MeToolTip_Popup(ByVal sender As System.Object, _
                                ByVal e As System.Windows.Forms.PopupEventArgs) Handles MeToolTip.Popup
        ' The global option is read each time a tooltip is about to open, so a change to it takes
        ' effect without restyling the control.
        e.Cancel = Not JalraTor.Style.StyleSheetOptions.CSStyle.ToolTipShow
    End Sub
#End Region

    Private Sub CSCheckBox_HandleCreated(sender As Object, e As EventArgs) Handles Me.HandleCreated
        ' Applies the style again once the window handle exists, so the Enabled state and art in
        ' effect at that point are shown.
        SetCsStyle()
    End Sub

    ''' <summary>
    ''' Carries the new Checked value. It is raised only from CheckedChanged when the user flag was
    ''' set.
    ''' </summary>
    Public Event UserCheckedChange(ByVal sender As Object, ByVal CheckedState As Boolean)
End Class
