' A masked text box for entering hours and minutes, or hours, minutes and seconds, that limits
' typing to digits, pads and fills the text when the control is validated, and styles itself from
' shared time-box and tooltip styles according to read-only and focus state. CSTimeBoxType picks
' the mask. The Validating handler, IsValidValue and Seconds all read the text by splitting it on
' colons, so they rely on the mask keeping that shape. The focus, key and read-only handlers
' restyle the box through SetCsStyle and raise SetHelpText with the translated text. Fonts are
' scaled by a factor read from the enclosing form, and that scale is applied again on the
' container's first Layout event.
Option Explicit On
Imports System.ComponentModel
Imports JalraTor.Controls.GroundControls.CSGroundControlStyles
Imports JalraTor.Forms.Form
Imports JalraTor.Language
Imports JalraTor.Shared.SharedFunctionLanguage
Imports JalraTor.Style
Public Class CSTimeBox
    Inherits MaskedTextBox
    ''' <summary>
    ''' Starts at 1x1, which AutoScaleValue treats the same as empty, meaning no scale has been
    ''' fetched yet.
    ''' </summary>
    Private _AutoScaleValue As SizeF = New SizeF(1, 1)
    Private ReadOnly Property AutoScaleValue As SizeF
        Get
            ' Asks the form for its scale whenever the cached value is empty or still exactly 1x1,
            ' so a control whose real scale is 1x1 asks again on every read; any other value is
            ' kept from then on.
            _AutoScaleValue = If(_AutoScaleValue.IsEmpty _
                Or (Not _AutoScaleValue.IsEmpty _
                    AndAlso _AutoScaleValue.Height = 1 _
                    AndAlso _AutoScaleValue.Width = 1), CSForm.GetScaleValue(Me), _AutoScaleValue)
            Return _AutoScaleValue
        End Get
    End Property
    ''' <summary>
    ''' Set once the Layout handler is attached to a container, so later parent changes attach
    ''' nothing more.
    ''' </summary>
    Private HasParentChange As Boolean = False
    ''' <summary>
    ''' When the control gets a parent, looks for its container and hooks its Layout event. If no
    ''' container is found yet, it hooks ParentChanged on the topmost ancestor, so this runs again
    ''' when that ancestor is placed, with sender then being that ancestor.
    ''' </summary>
    Private Sub _ParentChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ParentChanged
        If Not HasParentChange _
            AndAlso TypeOf sender Is Control Then
            If sender.Parent IsNot Nothing Then
                Dim oCTL As ContainerControl = CSForm.GetContainerControlByBaseControl(DirectCast(sender, Control))
                If oCTL IsNot Nothing Then
                    AddHandler oCTL.Layout, AddressOf ChangeLayout
                    HasParentChange = True
                Else
                    SetParentChangedAddHandler(Me.Parent)
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Climbs the parent chain recursively and subscribes to ParentChanged only on the ancestor
    ''' that has no parent.
    ''' </summary>
    Private Sub SetParentChangedAddHandler(ByVal target As Control)
        If target.Parent IsNot Nothing Then
            SetParentChangedAddHandler(target.Parent)
        Else
            AddHandler target.ParentChanged, AddressOf _ParentChanged
        End If
    End Sub
    ''' <summary>
    ''' Raised with the translated help text on focus, and when the box becomes editable while
    ''' focused; raised with an empty string when it turns read-only.
    ''' </summary>
    Public Event SetHelpText(ByVal Text As String)
    Private WithEvents MeToolTip As New ToolTip()
    Private _Text As String
    ''' <summary>
    ''' Holds the tooltip text from Language or SetLanguage; it is applied in SetLanguage and on
    ''' every LostFocus.
    ''' </summary>
    Private _TooltipTextText As Object
    Private _ErrorProvider As New ErrorProvider
    Private _NoError As Boolean = False
    ''' <summary>
    ''' Default messages; the constructor replaces both with texts from the shared language
    ''' settings.
    ''' </summary>
    Dim _ErrorMsgTimeKeyDown As String = "...es werden nur Zahlen zwischen 0 und 9 akzeptiert."
    Dim _ErrorMsgTime As String = "...Falsches Zeit-Format"
    Private _Language As JalraTor.Language.Text = Nothing
    Private _CsAutoSize As Boolean = False
    ''' <summary>
    ''' When FirstControl or LastControl is set, the Up or Down arrow no longer moves focus, though
    ''' the key is still swallowed.
    ''' </summary>
    Private _FirstControl As Boolean = False
    Private _LastControl As Boolean = False
    Private _TimeBoxSelectionCharacter As TimeBoxSelectionCharacter_Enum
    Private _TimeBoxDefault As TimeBoxDefault_Enum
    Private _CsTimeBoxType As enumTimeBoxType = enumTimeBoxType.TimeOfDay
    ''' <summary>
    ''' When True, the control's region is rounded to its current size on each styling pass and on
    ''' each resize.
    ''' </summary>
    Private CtrlRounded As Boolean = False
    Public Sub New()
        MyBase.New()
        AutoSize = _CsAutoSize
        ' Runs the setter so that the mask for the default TimeOfDay type, 90:00, is installed.
        CSTimeBoxType = _CsTimeBoxType
        ' A space prompt makes unfilled positions read as blanks, which is why the parsing code
        ' trims each part and treats blank parts as empty.
        PromptChar = " "c
        SetCsStyle()
        _ErrorMsgTime = CSLanguageInit.CSlanguage.MessageBoxControlTimeBoxTimeCheckError
        _ErrorMsgTimeKeyDown = CSLanguageInit.CSlanguage.MessageBoxControlTimeBoxTimeKeyDownError
    End Sub
    ''' <summary>
    ''' Releases the tooltip and error provider and clears their references, so the Nothing checks
    ''' in SetCsStyle and LostFocus skip them if events still arrive.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        _Language = Nothing
        If MeToolTip IsNot Nothing Then
            MeToolTip.Dispose()
            MeToolTip = Nothing
        End If
        If _ErrorProvider IsNot Nothing Then
            _ErrorProvider.Dispose()
            _ErrorProvider = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub
    <Category("JalraTor")> _
    Public Property Seconds As Integer
        Get
            ' Returns 0 for empty text, or when the text does not split into exactly three parts,
            ' so a two-part value such as 08:30 gives 0; 01:02:03 gives 3600 + 120 + 3 = 3723.
            Seconds = 0
            If Not String.IsNullOrWhiteSpace(Text) Then
                Dim _Time() As String = Text.Split(":")
                If _Time.Count = 3 Then
                    Seconds = CInt(CDbl(_Time(0)) * 60 * 60 + CDbl(_Time(1)) * 60 + CDbl(_Time(2)))
                End If
            End If
        End Get
        Set(value As Integer)
            ' Splits the value into hours, minutes and seconds: 3723 gives hour 1, mod_min 123,
            ' min 2, sec 3, so the text is 01:02:03. Each part below 10 gets a leading zero, and
            ' hours are not capped, so 90000 gives 25:00:00.
            Dim hour As Integer = CInt((value - value Mod 3600) / 3600)
            Dim mod_min As Integer = value Mod 3600
            Dim min As Integer = CInt((mod_min - mod_min Mod 60) / 60)
            Dim sec As Integer = mod_min Mod 60
            Text = (If(hour < 10, "0" & CStr(hour), hour) & ":" & If(min < 10, "0" & CStr(min), min) & ":" &
                    If(sec < 10, "0" & CStr(sec), sec))
        End Set
    End Property

    <Category("JalraTor")> _
    Public Property Language As JalraTor.Language.Text
        Get
            Return _Language
        End Get
        Set(ByVal Value As JalraTor.Language.Text)
            ' Copies the help text and tooltip text from the language object; assigning Nothing
            ' keeps the texts copied before.
            _Language = Value
            If _Language IsNot Nothing Then
                _Text = _Language.Text
                _TooltipTextText = _Language.TooltipText
            End If
        End Set
    End Property

    <Category("JalraTor")> _
    Public Property CsAutoSize As Boolean
        Get
            Return _CsAutoSize
        End Get
        Set(ByVal value As Boolean)
            ' Keeps the stored flag and the base AutoSize in step.
            _CsAutoSize = value
            AutoSize = value
        End Set
    End Property

    <Category("JalraTor")> _
    Public Property FirstControl As Boolean
        Get
            Return _FirstControl
        End Get
        Set(ByVal Value As Boolean)
            _FirstControl = Value
        End Set
    End Property

    <Category("JalraTor")> _
    Public Property LastControl As Boolean
        Get
            Return _LastControl
        End Get
        Set(ByVal Value As Boolean)
            _LastControl = Value
        End Set
    End Property

    ''' <summary>
    ''' Decides where the caret goes when the box gets focus, as handled in Me_GotFocus; NONE leaves
    ''' the caret where it is.
    ''' </summary>
    <Category("JalraTor")> _
    Public Property TimeBoxSelectionCharacter() As TimeBoxSelectionCharacter_Enum
        Get
            Return _TimeBoxSelectionCharacter
        End Get
        Set(ByVal SelectionCharacter As TimeBoxSelectionCharacter_Enum)
            _TimeBoxSelectionCharacter = SelectionCharacter
        End Set
    End Property
    Public Enum TimeBoxSelectionCharacter_Enum
        NONE = 0
        SELECTALL = 1
        SETCURSORBEGIN = 2
        SETCURSOREND = 3
    End Enum

    ''' <summary>
    ''' Decides what Validating writes when both the hour and the minute parts are blank.
    ''' </summary>
    <Category("JalraTor")> _
    Public Property TimeBoxDefault() As TimeBoxDefault_Enum
        Get
            Return _TimeBoxDefault
        End Get
        Set(ByVal TimeBoxDefault As TimeBoxDefault_Enum)
            _TimeBoxDefault = TimeBoxDefault
        End Set
    End Property
    Public Enum TimeBoxDefault_Enum
        NONE = 0
        ''' <summary>
        ''' Fills in the current time when the box is left blank, for TimeOfDay only.
        ''' </summary>
        [NOW] = 1
        ''' <summary>
        ''' Fills the box with zeros when it is left blank, in the layout that matches the type.
        ''' </summary>
        Siro = 2
    End Enum


    <Category("JalraTor")> _
        Public Property CSTimeBoxType As enumTimeBoxType
        Get
            Return _CsTimeBoxType
        End Get
        Set(ByVal value As enumTimeBoxType)
            _CsTimeBoxType = value
            ' Time uses a three-part mask; None and TimeOfDay both get the two-part one. In the
            ' mask, 9 marks an optional digit and 0 a required digit.
            Select Case CSTimeBoxType
                Case enumTimeBoxType.Time
                    Mask = "90:00:00"
                Case Else
                    Mask = "90:00"
            End Select
        End Set
    End Property
    Public Enum enumTimeBoxType
        None
        TimeOfDay
        Time
    End Enum

    ''' <summary>
    ''' Reading this property has side effects: when the check fails it shows the error on the box
    ''' and pulls focus back to it. Read-only boxes always pass.
    ''' </summary>
    <Category("JalraTor")> _
    Public ReadOnly Property IsValidValue() As Boolean
        Get
            Dim PassedCheck As Boolean = True
            Dim strErrorMsg As String = ""
            Dim strTime() As String = Text.Split(":")
            If [ReadOnly] = False Then
                strErrorMsg = CSLanguageInit.CSlanguage.MessageBoxControlTimeBoxTimeCheckError
                ' Blank hour and minute parts pass for every type, so an empty box is valid.
                If strTime(0).Trim = "" And strTime(1).Trim = "" Then
                    PassedCheck = True
                Else
                    ' For TimeOfDay the hour may be 0 to 24 and the minute 0 to 59; for Time only
                    ' minutes and seconds are range-checked, and any hour passes. Val reads
                    ' leading digits, so a blank part counts as 0. None matches neither branch and
                    ' fails unless it is blank.
                    If _CsTimeBoxType = CSTimeBox.enumTimeBoxType.TimeOfDay And (CDbl(Val(strTime(0))) >= 0 And CDbl(Val(strTime(0))) <= 24 And (CDbl(Val(strTime(1))) >= 0 And CDbl(Val(strTime(1))) <= 59)) Then
                        PassedCheck = True
                    ElseIf _CsTimeBoxType = CSTimeBox.enumTimeBoxType.Time AndAlso (CDbl(Val(strTime(1))) >= 0 And CDbl(Val(strTime(1))) <= 59 And (CDbl(Val(strTime(2))) >= 0 And CDbl(Val(strTime(2))) <= 59)) Then
                        PassedCheck = True
                    Else
                        _ErrorProvider.SetError(Me, strErrorMsg)
                        Focus()
                        PassedCheck = False
                    End If
                End If
            End If
            Return PassedCheck
        End Get
    End Property

    ''' <summary>
    ''' Chooses the disabled, focused or enabled style set from the read-only and focus state,
    ''' scales the style font by AutoScaleValue, then applies the tooltip colours. Nothing happens
    ''' while the control is disposing or disposed.
    ''' </summary>
    Public Sub SetCsStyle()
        If Not Me.Disposing AndAlso Not IsDisposed Then
            If [ReadOnly] Then
                Me.Font = CSForm.GetScaleFont(TimeBoxStyle.TextBox_Disabled.Font, AutoScaleValue)
                Me.BackColor = TimeBoxStyle.TextBox_Disabled.BackColor
                Me.ForeColor = TimeBoxStyle.TextBox_Disabled.ForeColor
                Me.BorderStyle = TimeBoxStyle.TextBox_Disabled.BorderStyle
            Else
                If Focused Then
                    Me.Font = CSForm.GetScaleFont(TimeBoxStyle.TextBox_Focused.Font, AutoScaleValue)
                    Me.BackColor = TimeBoxStyle.TextBox_Focused.BackColor
                    Me.ForeColor = TimeBoxStyle.TextBox_Focused.ForeColor
                    Me.BorderStyle = TimeBoxStyle.TextBox_Focused.BorderStyle
                Else
                    Me.Font = CSForm.GetScaleFont(TimeBoxStyle.TextBox_Enabled.Font, AutoScaleValue)
                    Me.BackColor = TimeBoxStyle.TextBox_Enabled.BackColor
                    Me.ForeColor = TimeBoxStyle.TextBox_Enabled.ForeColor
                    Me.BorderStyle = TimeBoxStyle.TextBox_Enabled.BorderStyle
                End If
            End If

            If MeToolTip IsNot Nothing Then
                If ToolTipStyle IsNot Nothing Then
                    MeToolTip.BackColor = ToolTipStyle.ToolTipBackColor
                    MeToolTip.ForeColor = ToolTipStyle.ToolTipForeColor
                    MeToolTip.IsBalloon = ToolTipStyle.ToolTipIsBalloon
                End If
            End If
            If CtrlRounded Then
                CsSharedFunctionLanguageInit.CsSharedFunctionLanguage.CtrlRound(Me, 0, 0, Width, Height)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Sets the help and tooltip text directly, and, unlike the Language setter, applies the
    ''' tooltip at once.
    ''' </summary>
    Public Sub SetLanguage(ByVal strTranslationNormal As String, ByVal strTranslationToolTipNormal As String)
        _Text = strTranslationNormal
        _TooltipTextText = strTranslationToolTipNormal
        MeToolTip.SetToolTip(Me, _TooltipTextText)
    End Sub
    Public Sub SetSelectionCharacter(ByVal SelectionCharacterNormal As TimeBoxSelectionCharacter_Enum)
        _TimeBoxSelectionCharacter = SelectionCharacterNormal
    End Sub

    ''' <summary>
    ''' Clears the language reference on disposal; the setter does nothing further when given
    ''' Nothing.
    ''' </summary>
    Private Sub Me_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        Language = Nothing
    End Sub
    ''' <summary>
    ''' Read-only boxes get no help text and no caret placement, only restyling.
    ''' </summary>
    Private Sub Me_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles Me.GotFocus
        If Not [ReadOnly] Then
            RaiseEvent SetHelpText(_Text)
            Select Case _TimeBoxSelectionCharacter
                Case TimeBoxSelectionCharacter_Enum.SELECTALL
                    SelectAll()
                Case TimeBoxSelectionCharacter_Enum.SETCURSORBEGIN
                    SelectionStart = 0
                Case TimeBoxSelectionCharacter_Enum.SETCURSOREND
                    SelectionStart = TextLength
            End Select
        End If
        SetCsStyle()
    End Sub

    Private Sub Me_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        ' Ctrl+A selects the whole text and is swallowed even when the box is read-only.
        If e.KeyCode = Keys.A And e.Control Then
            SelectAll()
            e.SuppressKeyPress = True
        End If
        If Not [ReadOnly] Then
            ' Any key in an editable box clears the previous error marker.
            _ErrorProvider.SetError(Me, "")
            Select Case e.KeyCode
                ' The Up and Down arrows act as Shift+Tab and Tab to move between fields, unless
                ' this box is marked first or last. The arrow itself is suppressed in every case.
                Case Keys.Up
                    If Not _FirstControl Then
                        SendKeys.SendWait("+{TAB}")
                    End If
                    e.SuppressKeyPress = True
                Case Keys.Down
                    If Not _LastControl Then
                        SendKeys.SendWait("{TAB}")
                    End If
                    e.SuppressKeyPress = True
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Enter moves to the next field and Escape clears the box. Any other character that is not a
    ''' digit, Backspace, Ctrl+C (3), Ctrl+X (24) or Ctrl+V (22) is replaced with ChrW(0) and raises
    ''' the digits-only error.
    ''' </summary>
    Private Sub Me_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Me.KeyPress
        If Not [ReadOnly] Then
            Select Case e.KeyChar
                Case ChrW(Keys.Return)                           'ZeilenEnde
                    SendKeys.SendWait("{TAB}")
                    e.Handled = True
                Case ChrW(Keys.Escape)                           'Escape
                    Me.Text = ""
                    e.Handled = True
                Case Else
                    If e.KeyChar <> ChrW(3) And e.KeyChar <> ChrW(24) And e.KeyChar <> ChrW(22) Then
                        If e.KeyChar <> ChrW(Keys.Escape) And e.KeyChar <> ChrW(Keys.Back) Then
                            If e.KeyChar <> "0" And e.KeyChar <> "1" And e.KeyChar <> "2" And e.KeyChar <> "3" And e.KeyChar <> "4" And e.KeyChar <> "5" And e.KeyChar <> "6" And e.KeyChar <> "7" And e.KeyChar <> "8" And e.KeyChar <> "9" Then
                                e.KeyChar = ChrW(0)
                                _ErrorProvider.SetError(Me, _ErrorMsgTimeKeyDown)
                            End If
                        End If
                    End If
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Restyles for the unfocused state, clears any error marker, applies the current tooltip text
    ''' again and hides a visible tooltip.
    ''' </summary>
    Private Sub Me_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles Me.LostFocus
        SetCsStyle()
        If _ErrorProvider IsNot Nothing Then
            _ErrorProvider.SetError(Me, "")
        End If
        If MeToolTip IsNot Nothing Then
            ' set the tooltip text
            MeToolTip.SetToolTip(Me, _TooltipTextText)
            MeToolTip.Hide(Me)
        End If
    End Sub

    ''' <summary>
    ''' Keeps the help text in line with editability: it is cleared when the box turns read-only and
    ''' restored only if the box has focus.
    ''' </summary>
    Private Sub Me_ReadOnlyChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ReadOnlyChanged
        If [ReadOnly] Then
            RaiseEvent SetHelpText("")
        Else
            If Focused Then
                RaiseEvent SetHelpText(_Text)
            End If
        End If
        SetCsStyle()
    End Sub

    ''' <summary>
    ''' Pads the text to full two-digit parts before checking it, then calls IsValidValue. The event
    ''' is never cancelled, so a bad value is handled by setting the error and calling Focus rather
    ''' than by e.Cancel.
    ''' </summary>
    Private Sub Me_Validating(sender As Object, e As CancelEventArgs) Handles Me.Validating
        Dim Time() As String = Text.Split(":")
        ' When the hour and minute are both blank, TimeBoxDefault decides the text. With NOW and
        ' any type other than TimeOfDay, the text is left as it is.
        If Time(0).Trim = "" And Time(1).Trim = "" Then
            Select Case TimeBoxDefault
                Case TimeBoxDefault_Enum.NOW
                    If _CsTimeBoxType = enumTimeBoxType.TimeOfDay Then
                        ' The short time string follows the current culture's short time pattern.
                        Text = Now.ToShortTimeString
                    End If
                Case TimeBoxDefault_Enum.Siro
                    If _CsTimeBoxType = enumTimeBoxType.Time Then
                        Text = "00:00:00"
                    Else
                        Text = "00:00"
                    End If
                Case Else
                    Text = ""
                End Select
        Else
            ' Time type with all three parts filled: each one-digit part gets a leading zero, so
            ' 1:5:30 becomes 01:05:30.
            If _CsTimeBoxType = enumTimeBoxType.Time Then
                If Time(0).Trim <> "" And Time(1).Trim <> "" And Time(2).Trim <> "" Then
                    ' Each pad step also pads its part, so the steps after it keep that padding.
                    If Time(0).Trim.Length < 2 Then
                        Text = "0" & Time(0).Trim & ":" & Time(1).Trim & ":" & Time(2).Trim
                        Time(0) = "0" & Time(0).Trim
                    End If
                    If Time(1).Trim.Length < 2 Then
                        Text = Time(0).Trim & ":" & "0" & Time(1).Trim & ":" & Time(2).Trim
                        Time(1) = "0" & Time(1).Trim
                    End If
                    If Time(2).Trim.Length < 2 Then
                        Text = Time(0).Trim & ":" & Time(1).Trim & ":" & "0" & Time(2).Trim
                    End If
                Else
                    ' At least one part is blank: blank parts become 00 and one-digit parts are
                    ' padded. For 7 with the rest blank, the text goes 07:: then 07:00: then
                    ' 07:00:00.
                    If Time(0).Trim <> "" And Time(0).Trim.Length < 2 Then
                        Text = "0" & Time(0).Trim & ":" & Time(1).Trim & ":" & Time(2).Trim
                        Time(0) = "0" & Time(0).Trim
                    ElseIf Time(0).Trim = "" Then
                        Text = "00:" & Time(1).Trim & ":" & Time(2).Trim
                        Time(0) = "00"
                    End If
                    If Time(1).Trim <> "" And Time(1).Trim.Length < 2 Then
                        Text = Time(0).Trim & ":" & "0" & Time(1).Trim & ":" & Time(2).Trim
                        Time(1) = "0" & Time(1).Trim
                    ElseIf Time(1).Trim = "" Then
                        Text = Time(0).Trim & ":" & "00:" & Time(2).Trim
                        Time(1) = "00"
                    End If
                    If Time(2).Trim <> "" And Time(2).Trim.Length < 2 Then
                        Text = Time(0).Trim & ":" & Time(1).Trim & ":" & "0" & Time(2).Trim
                    ElseIf Time(2).Trim = "" Then
                        Text = Time(0).Trim & ":" & Time(1).Trim & ":" & "00"
                    End If
                End If
            Else
                ' Both parts filled: an hour above 23 with a one-digit minute gets a 0 in front of
                ' the whole text, so the string assigned for 25:3 is 025:3. Otherwise each
                ' one-digit part is padded, so 8:5 becomes 08:05.
                If Time(0).Trim <> "" And Time(1).Trim <> "" Then
                    If Val(Time(0)) > 23 And Time(1).Trim.Length < 2 Then
                        Text = "0" & Text
                    Else
                        If Time(0).Trim.Length < 2 Then
                            Text = "0" & Time(0).Trim & ":" & Time(1).Trim
                            Time(0) = "0" & Time(0).Trim
                        End If
                        If Time(1).Trim.Length < 2 Then
                            Text = Time(0).Trim & ":" & "0" & Time(1).Trim
                        End If
                    End If
                ElseIf Time(0).Trim <> "" And Time(1).Trim = "" Then
                    ' Hour filled and minute blank: an hour above 23 gets a 0 in front and a 0
                    ' behind the whole text. Otherwise the hour is padded and the minute set to
                    ' 00, so 8 becomes 08:00.
                    If Val(Time(0)) > 23 Then
                        Text = "0" & Text & "0"
                    Else
                        If Time(0).Trim.Length < 2 Then
                            Text = "0" & Time(0).Trim & ":" & "00"
                        Else
                            Text = Time(0).Trim & ":" & "00"
                        End If
                    End If
                ElseIf Time(0).Trim <> "" Then
                    If Time(0).Trim.Length < 2 Then
                        Text = "0" & Time(0).Trim & ":" & Time(1).Trim
                    End If
                    Text = Time(0).Trim & ":" & "00"
                End If
            End If
        End If

        ' Focuses the box again when the padded text fails the check; IsValidValue has already set
        ' the error message.
        If Not IsValidValue Then Focus()
    End Sub

    ''' <summary>
    ''' Suppresses every popup of this tooltip while the global style option turns tooltips off.
    ''' </summary>
    Private Sub MeToolTip_Popup(sender As Object, e As PopupEventArgs) Handles MeToolTip.Popup
        e.Cancel = Not StyleSheetOptions.CSStyle.ToolTipShow
    End Sub

    ''' <summary>
    ''' Keeps the rounded region matched to the new size while rounding is on.
    ''' </summary>
    Private Sub CSTimeBox_SizeChanged(sender As Object, e As EventArgs) Handles MyBase.SizeChanged
        If CtrlRounded Then CsSharedFunctionLanguageInit.CsSharedFunctionLanguage.CtrlRound(Me, 0, 0, Width, Height)
    End Sub

    ''' <summary>
    ''' DoChangeLayout blocks re-entry while the font is being set, since a font change can raise
    ''' Layout again; HasChangedLayout limits the rescale to the first Layout event.
    ''' </summary>
    Private DoChangeLayout As Boolean = False
    Private HasChangedLayout As Boolean = False
    Private Sub ChangeLayout()
        If Not (DoChangeLayout OrElse HasChangedLayout) Then
            DoChangeLayout = True
            Dim newScale As SizeF = CSForm.GetScaleValue(Me)
            ' Compares a fresh scale with the cached field. The font is then scaled by
            ' AutoScaleValue, which takes the fresh value only when the cache is still empty or
            ' 1x1, and otherwise uses the value cached earlier.
            If newScale <> _AutoScaleValue Then Font = CSForm.GetScaleFont(Font, AutoScaleValue)
            DoChangeLayout = False
            HasChangedLayout = True
        End If
    End Sub
End Class
