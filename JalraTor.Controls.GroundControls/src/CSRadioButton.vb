''' <summary>
''' Radiobutton
''' </summary>
Public Class CSRadioButton
    Inherits RadioButton

    ''' <summary>
    ''' Selects which style block SetCsStyle applies: NORMAL and FUNCTION each copy back colour,
    ''' fore colour and font from their own style entry, while NONE leaves those three properties
    ''' untouched and only the tooltip colours are set.
    ''' </summary>
    Enum RadioButtonArt_Enum
        NONE
        NORMAL
        [FUNCTION]
    End Enum

    ''' <summary>
    ''' Declared WithEvents so that MeToolTip_Popup can cancel each popup; the instance belongs to
    ''' this control and is released in Dispose.
    ''' </summary>
    Private WithEvents MeToolTip As New ToolTip
    ''' <summary>
    ''' _Text and _TooltipTextText hold the last applied caption and tooltip. SetLanguage()
    ''' re-applies them, GotFocus reports _Text as help text, and LostFocus re-sets the tooltip from
    ''' _TooltipTextText.
    ''' </summary>
    Private _Text As String = String.Empty
    Private _TooltipTextText As String = String.Empty
    ''' <summary>
    ''' When set, KeyDown does not move focus backwards (FirstControl) or forwards (LastControl)
    ''' past this control.
    ''' </summary>
    Private _FirstControl As Boolean = False
    Private _LastControl As Boolean = False
    Private _Language As JalraTor.Language.Text = Nothing
    ''' <summary>
    ''' A new enum value defaults to 0, which is NONE, so a fresh control takes no colours or font
    ''' from the shared styles until RadioButtonArt is set.
    ''' </summary>
    Private _RadioButtonArt As New RadioButtonArt_Enum

    ''' <summary>
    ''' Raised with the caption when the control gains focus, and with an empty string when it is
    ''' disabled.
    ''' </summary>
    Public Event SetHelpText(Text As String)

    Public Sub New()
        MyBase.New()
        ' At this point the art is still NONE, so this call only styles the tooltip.
        SetCsStyle()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Assigning Nothing through the property only drops the reference; the setter changes text
        ' and tooltip only for a non-null value.
        Language = Nothing
        If Not MeToolTip Is Nothing Then
            MeToolTip.Dispose()
        End If
        MeToolTip = Nothing
        _Text = Nothing
        _TooltipTextText = Nothing
        MyBase.Dispose(disposing)
    End Sub

    <ComponentModel.Category("JalraTor")>
    Public Property FirstControl As Boolean
        Get
            Return _FirstControl
        End Get
        Set(value As Boolean)
            _FirstControl = value
        End Set
    End Property

    <ComponentModel.Category("JalraTor")>
    Public Property LastControl As Boolean
        Get
            Return _LastControl
        End Get
        Set(value As Boolean)
            _LastControl = value
        End Set
    End Property

    <ComponentModel.Category("JalraTor")>
    Public Property Language As JalraTor.Language.Text
        Get
            Return _Language
        End Get
        Set(value As JalraTor.Language.Text)
            ' A non-null value both stores the strings for later re-application and shows them at
            ' once.
            _Language = value
            If Not _Language Is Nothing Then
                _Text = _Language.Text
                _TooltipTextText = _Language.TooltipText
                Text = _Language.Text
                MeToolTip.SetToolTip(Me, _Language.TooltipText)
            End If
        End Set
    End Property

    <ComponentModel.Category("JalraTor")>
    Public Property RadioButtonArt As RadioButtonArt_Enum
        Get
            Return _RadioButtonArt
        End Get
        Set(value As RadioButtonArt_Enum)
            _RadioButtonArt = value
            SetCsStyle()
        End Set
    End Property

    ''' <summary>
    ''' Values are read from the shared CSGroundControlStyles when this runs. Later changes to those
    ''' styles reach this control only when this method is called again, for example through the
    ''' RadioButtonArt setter.
    ''' </summary>
    Public Sub SetCsStyle()
        Select Case _RadioButtonArt
            Case RadioButtonArt_Enum.NORMAL
                BackColor = CSGroundControlStyles.RadioButtonStyle.RadioButton_Normal_Enabled.BackColor
                ForeColor = CSGroundControlStyles.RadioButtonStyle.RadioButton_Normal_Enabled.ForeColor
                Font = CSGroundControlStyles.RadioButtonStyle.RadioButton_Normal_Enabled.Font
            Case RadioButtonArt_Enum.FUNCTION
                BackColor = CSGroundControlStyles.RadioButtonStyle.RadioButton_Function_Enabled.BackColor
                ForeColor = CSGroundControlStyles.RadioButtonStyle.RadioButton_Function_Enabled.ForeColor
                Font = CSGroundControlStyles.RadioButtonStyle.RadioButton_Function_Enabled.Font
        End Select
        MeToolTip.BackColor = CSGroundControlStyles.ToolTipStyle.ToolTipBackColor
        MeToolTip.ForeColor = CSGroundControlStyles.ToolTipStyle.ToolTipForeColor
        MeToolTip.IsBalloon = CSGroundControlStyles.ToolTipStyle.ToolTipIsBalloon
    End Sub

    Public Sub SetLanguage()
        MeToolTip.SetToolTip(Me, _TooltipTextText)
        Text = _Text
    End Sub

    ''' <summary>
    ''' Stores the given strings first so that later focus and tooltip handling uses them, then
    ''' applies them through the parameterless overload.
    ''' </summary>
    Public Sub SetLanguage(strTranslationNormal As String, strTranslationToolTipNormal As String)
        _Text = strTranslationNormal
        _TooltipTextText = strTranslationToolTipNormal
        SetLanguage()
    End Sub

    Private Sub Me_GotFocus(sender As Object, e As EventArgs) Handles MyBase.GotFocus
        RaiseEvent SetHelpText(_Text)
    End Sub

    Private Sub CSRadioButton_LostFocus(sender As Object, e As EventArgs) Handles MyBase.LostFocus
        If Not MeToolTip Is Nothing Then
            MeToolTip.SetToolTip(Me, _TooltipTextText)
            ' Hiding the tooltip on focus loss keeps a tooltip opened while focused from remaining
            ' on screen.
            MeToolTip.Hide(Me)
        End If
    End Sub

    ''' <summary>
    ''' Enter and Down send Tab and Up sends Shift+Tab, so these keys move focus between controls.
    ''' The keypress is suppressed even when FirstControl or LastControl blocks the move, so at the
    ''' ends of the chain the key does nothing.
    ''' </summary>
    Private Sub CSRadioButton_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If Enabled = True Then
            Select Case e.KeyCode
                Case Keys.Enter, Keys.Return
                    If _LastControl = False Then SendKeys.SendWait("{TAB}")
                    e.SuppressKeyPress = True
                Case Keys.Up
                    If _FirstControl = False Then SendKeys.SendWait("+{TAB}")
                    e.SuppressKeyPress = True
                Case Keys.Down
                    If _LastControl = False Then SendKeys.SendWait("{TAB}")
                    e.SuppressKeyPress = True
            End Select
        End If
    End Sub

    Private Sub CSRadioButton_EnabledChanged(sender As Object, e As EventArgs) Handles MyBase.EnabledChanged
        If Enabled = False Then
            ' A disabled control clears the help text; re-enabling restores it only if this
            ' control still has focus.
            RaiseEvent SetHelpText("")
        Else
            If Focused = True Then RaiseEvent SetHelpText(_Text)
        End If
    End Sub

    Private Sub MeToolTip_Popup(sender As Object, e As PopupEventArgs) Handles MeToolTip.Popup
        ' The global ToolTipShow option is checked each time a popup is about to appear, so
        ' switching it takes effect without restyling the control.
        e.Cancel = Not JalraTor.Style.StyleSheetOptions.CSStyle.ToolTipShow
    End Sub
End Class
