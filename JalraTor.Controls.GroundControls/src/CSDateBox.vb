' A masked date-entry text box that keeps day, month and an optional year in fixed digit
' positions. It also scales its font to the hosting form and restyles itself from shared style
' settings on focus, loss of focus and read-only changes. On leaving the field it fills in
' defaults, pads and completes the typed parts, and then validates them. Small icons docked at the
' right edge mark a required empty field, an input error, or open a popup calendar. The help text
' of the owning form is driven through the SetHelpText event.
Imports System.ComponentModel

Partial Public Class CSDateBox

    ''' <summary>
    ''' Cached scale factor for this control; the (1,1) start value means "not yet resolved", not
    ''' "unscaled".
    ''' </summary>
    Private _AutoScaleValue As SizeF = New SizeF(1, 1)
    Private ReadOnly Property AutoScaleValue As SizeF
        Get
            ' Re-queries the scale while the cache is empty or still (1,1), so an early call made
            ' before the control sits on a scaled form does not fix the value for good. Once a
            ' non-unit scale is found, it stays cached.
            If _AutoScaleValue.IsEmpty Or (Not _AutoScaleValue.IsEmpty AndAlso _AutoScaleValue.Height = 1 AndAlso _AutoScaleValue.Width = 1) Then
                _AutoScaleValue = JalraTor.Forms.Form.CSForm.GetScaleValue(Me)
            End If
            Return _AutoScaleValue
        End Get
    End Property

    ''' <summary>
    ''' Set once the Layout handler of the containing dialog has been attached, so that hooking
    ''' happens at most once per control.
    ''' </summary>
    Private HasParentChange As Boolean = False
    ''' <summary>
    ''' Reentrancy guard for CSDateBox_Layout, since setting Font inside it can raise further layout
    ''' passes.
    ''' </summary>
    Private DoChangeLayout As Boolean = False
    ''' <summary>
    ''' Marks that the one-time font rescale on layout has run.
    ''' </summary>
    Private HasChangedLayout As Boolean = False

    ''' <summary>
    ''' Finds the dialog hosting this control and subscribes to its Layout event, so the font can be
    ''' rescaled once real scaling is known. When no container is found yet, it listens to the
    ''' topmost ancestor's ParentChanged and retries when that ancestor is attached somewhere.
    ''' </summary>
    Private Sub _ParentChanged(sender As Object, e As EventArgs) Handles Me.ParentChanged
        If Not HasParentChange Then
            If TypeOf sender Is Control Then
                If sender.Parent IsNot Nothing Then
                    ' Sender may be this box or, after SetParentChangedAddHandler, a detached
                    ' ancestor; the container search starts from whichever raised the event.
                    Dim ctrlDlg As ContainerControl = JalraTor.Forms.Form.CSForm.GetContainerControlByBaseControl(DirectCast(sender, Control))
                    If ctrlDlg IsNot Nothing Then
                        AddHandler ctrlDlg.Layout, AddressOf CSDateBox_Layout
                        HasParentChange = True
                    Else
                        ' No container exists yet, so the wait moves up to the root of the current
                        ' control chain.
                        SetParentChangedAddHandler(Me.Parent)
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Recurses to the topmost ancestor, which is the only one whose ParentChanged will fire when
    ''' the whole chain is later placed on a form.
    ''' </summary>
    Private Sub SetParentChangedAddHandler(target As Control)
        If target.Parent IsNot Nothing Then
            SetParentChangedAddHandler(target.Parent)
        Else
            AddHandler target.ParentChanged, AddressOf _ParentChanged
        End If
    End Sub

    ''' <summary>
    ''' Runs only once per control and never recursively.
    ''' </summary>
    Private Sub CSDateBox_Layout()
        If Not DoChangeLayout AndAlso Not HasChangedLayout Then
            DoChangeLayout = True
            Dim NewScaleValue As SizeF = JalraTor.Forms.Form.CSForm.GetScaleValue(Me)
            ' Compares against the raw field, not the property, so a still-unresolved (1,1) cache
            ' counts as a change. Example: cache (1,1), new (1.25,1.25) differ, the property then
            ' refreshes to (1.25,1.25) and the font is scaled by it.
            If NewScaleValue <> _AutoScaleValue Then
                Me.Font = JalraTor.Forms.Form.CSForm.GetScaleFont(Me.Font, AutoScaleValue)
            End If
            DoChangeLayout = False
            HasChangedLayout = True
        End If
    End Sub

    ''' <summary>
    ''' Raised with the translated field text on gaining focus, and with "" on losing focus or
    ''' turning read-only.
    ''' </summary>
    Public Event SetHelpText(Text As String)

#Region "Properties"
    Private _NoError As Boolean = False
    ''' <summary>
    ''' Fallback messages; the constructor replaces both with the current language's texts.
    ''' </summary>
    Private _ErrorMsgDateKeyDown As String = "...es werden nur Zahlen zwischen 0 und 9 akzeptiert."
    Private _ErrorMsgDate As String = "...Falsches Datum-Format"
    ''' <summary>
    ''' Translated field name, used as help text and returned by isEmptyError.
    ''' </summary>
    Private _Text As String 'Normaltext
    Private _TooltipTextText As String 'Tooltiptext Normaltext
    Private _Separator As String = _Separator
    ''' <summary>
    ''' Kept only as a reference; its Text and TooltipText are copied into _Text and
    ''' _TooltipTextText when assigned.
    ''' </summary>
    Private _Language As JalraTor.Language.Text = Nothing
    Private _IsEmptyNotAllowed As Boolean = False
    Private _CSAutoSize As Boolean = False
    Private _DateBoxWithoutYear As Boolean = False
    Private _FirstControl As Boolean = False
    Private _LastControl As Boolean = False

    ''' <summary>
    ''' Caret placement applied on GotFocus.
    ''' </summary>
    Private _DateBoxSelectionCharacter As DateBoxSelectionCharacter_Enum = DateBoxSelectionCharacter_Enum.NONE
    ''' <summary>
    ''' Value written by setDefault when the field is left empty.
    ''' </summary>
    Private _DateBoxDefault As DateBoxDefault_Enum = DateBoxDefault_Enum.NONE
    ''' <summary>
    ''' Taken from the active style in SetCsStyle; when true, the control's shape is rounded there
    ''' and again on every resize.
    ''' </summary>
    Private CtrlRounded As Boolean = False
#End Region

#Region "New"
    ''' <summary>
    ''' The mask must be in place before the separator is read from Text below.
    ''' </summary>
    Public Sub New()
        Me.AutoSize = _CSAutoSize
        ' Day/month/year layout with two digits for day, two for month and four for year. The
        ' mask's "/" shows the culture's date separator.
        Me.Mask = "00/00/0000"
        Me.PromptChar = " "c

        ''Setzt den Style, sowie die Farben auf die StyleProperties
        SetCsStyle()

        _ErrorMsgDate = JalraTor.Language.CSLanguageInit.CSlanguage.MessageBoxControlDateBoxDateCheckError
        _ErrorMsgDateKeyDown = JalraTor.Language.CSLanguageInit.CSlanguage.MessageBoxControlDateBoxDateKeyDownError

        _picIsEmptyNotAllowedToolTip.SetToolTip(_picIsEmptyNotAllowed, JalraTor.Language.CSLanguageInit.CSlanguage.MessageBoxControlTextBoxIsEmptyNotAllowed)

        ' With no input, Text holds only blanks and the mask literals, so after trimming the first
        ' character is the separator actually displayed. Every Split call in this class depends on
        ' it.
        _Separator = Me.Text.Trim.Substring(0, 1)
    End Sub
#End Region

#Region "Language"
    ''' <summary>
    ''' Assigning a non-null value copies its Text and TooltipText. Assigning Nothing keeps the
    ''' previously copied strings.
    ''' </summary>
    <Category("JalraTor")>
    Public Property Language As JalraTor.Language.Text
        Get
            Return _Language
        End Get
        Set(value As JalraTor.Language.Text)
            _Language = value
            If _Language IsNot Nothing Then
                _Text = _Language.Text
                _TooltipTextText = _Language.TooltipText
            End If
        End Set
    End Property
    ''' <summary>
    ''' Text für das Dragvisual, sowie den MessageBoxControlTextBoxIsEmptyNotAllowed
    ''' Die Übersetzung wird direkt übergeben, statt immer wieder diese aus dem Language-File zu ziehen,
    ''' da dieses Control mehrfach (und auch sehr breitflächig) vorkommt, könnten LanguageFiles die größe der ZIP-Datai immens vergrößern, es kann
    ''' auch durch aus passieren, das die Dateien mehr als ein Megabyte groß sind
    ''' </summary>
    ''' <param name="strTranslationNormal"></param>
    ''' <param name="strTranslationToolTipNormal"></param>
    ''' <remarks></remarks>
    Public Sub SetLanguage(strTranslationNormal As String, strTranslationToolTipNormal As String)
        ' Unlike the Language setter, this applies the tooltip right away instead of waiting for
        ' the next LostFocus.
        _Text = strTranslationNormal
        _TooltipTextText = strTranslationToolTipNormal
        MeToolTip.SetToolTip(Me, _TooltipTextText)
    End Sub
#End Region

#Region "Property IsEmptyNotAllowed"
    ''' <summary>
    ''' Gibt an ob das Control IsEmpty ist, oder nicht
    ''' </summary>
    ''' <remarks></remarks>
    <Category("JalraTor")>
    Public Property IsEmptyNotAllowed() As Boolean
        Get
            Return _IsEmptyNotAllowed
        End Get
        Set(value As Boolean)
            ' Work happens only on an actual change, so assigning the same value does not re-add
            ' controls or restyle.
            If Not Object.Equals(_IsEmptyNotAllowed, value) Then
                _IsEmptyNotAllowed = value
                If _IsEmptyNotAllowed And Not Me.ReadOnly Then
                    ' Matches a field that holds nothing but its separators, so the required icon
                    ' appears only when nothing was typed.
                    If Me.Text.Replace(_Separator, "").Trim = "" Then
                        Me.Controls.Add(_picIsEmptyNotAllowed)
                    Else
                        Me.Controls.Remove(_picIsEmptyNotAllowed)
                    End If
                Else
                    Me.Controls.Remove(_picIsEmptyNotAllowed)
                End If
                ' Restyling also sizes the required icon to the current height.
                SetCsStyle()
            End If
        End Set
    End Property
#End Region

#Region "Property CsAutoSize"
    <Category("JalraTor")>
    Public Property CsAutoSize As Boolean
        Get
            Return _CSAutoSize
        End Get
        Set(Value As Boolean)
            ' Kept in step with AutoSize, which the constructor initialises from this field.
            _CSAutoSize = Value
            Me.AutoSize = Value
        End Set
    End Property
#End Region

#Region "Property DateBoxWithoutYear"
    <Category("JalraTor")>
    Public Property DateBoxWithoutYear() As Boolean
        Get
            Return _DateBoxWithoutYear
        End Get
        Set(value As Boolean)
            If Not Object.Equals(_DateBoxWithoutYear, value) Then
                _DateBoxWithoutYear = value
                ' Switches between a day/month mask and the full date mask. The Split-based checks
                ' then expect two or three parts respectively.
                If (_DateBoxWithoutYear) Then
                    Me.Mask = "00/00"
                Else
                    Me.Mask = "00/00/0000"
                End If
                SetCsStyle()
            End If
        End Set
    End Property
#End Region

#Region "Property IsValidValue"
    ''' <summary>
    ''' Validates the current text and, as a side effect, shows the error icon with its tooltip and
    ''' puts focus back on the box when the text is invalid. A read-only box or a box with no digits
    ''' typed counts as valid; required-ness is checked by isEmptyError instead.
    ''' </summary>
    <Category("JalraTor")>
    Public ReadOnly Property IsValidValue As Boolean
        Get
            Dim NoError As Boolean = True
            Dim ErrorMsg As String = ""
            If Not Me.ReadOnly Then
                ''Beim Verlassen des Feldes überprüfen, ob das eingegebene ein Datum ist
                ErrorMsg = JalraTor.Language.CSLanguageInit.CSlanguage.MessageBoxControlDateBoxDateCheckError
                If _DateBoxWithoutYear Then
                    ' All parts blank means nothing was typed, which is accepted here.
                    If Me.Text.Split(_Separator)(0).Trim = "" And Me.Text.Split(_Separator)(1).Trim = "" Then
                        NoError = True
                    Else
                        ' Day and month are tested against the current year, so a 29th of February
                        ' is rejected in years that are not leap years.
                        If Not IsDate(Me.Text & _Separator & Now.Date.Year) Then
                            _picErrorToolTip.SetToolTip(_picError, ErrorMsg)
                            Me.Controls.Add(_picError)
                            Me.Focus()
                            NoError = False
                        End If
                    End If
                Else
                    ''mit dem Separator ersten wert (Tag) auswerten
                    If Me.Text.Split(_Separator)(0).Trim = "" And Me.Text.Split(_Separator)(1).Trim = "" And Me.Text.Split(_Separator)(2).Trim = "" Then
                        NoError = True
                    Else
                        ' A partly typed date, for example only a day and a month with a blank
                        ' year, fails here.
                        If Not IsDate(Me.Text) Then
                            _picErrorToolTip.SetToolTip(_picError, ErrorMsg)
                            Me.Controls.Add(_picError)
                            Me.Focus()
                            NoError = False
                        Else
                            Dim DateTimePickerValue As Date = CType(Me.Text, Date)
                            ' Dates that parse but lie outside the years 1800 to 9999 are also
                            ' rejected.
                            If DateTimePickerValue.Year < 1800 Or DateTimePickerValue.Year > 9999 Then
                                _picErrorToolTip.SetToolTip(_picError, ErrorMsg)
                                Me.Controls.Add(_picError)
                                Me.Focus()
                                NoError = False
                            End If
                        End If
                    End If
                End If
            End If
            Return NoError
        End Get
    End Property
#End Region

#Region "Property FirstControl, LastControl"
    ''' <summary>
    ''' When true, the Up key does not move focus backwards out of this box.
    ''' </summary>
    <Category("JalraTor")>
    Public Property FirstControl As Boolean
        Get
            Return _FirstControl
        End Get
        Set(Value As Boolean)
            _FirstControl = Value
        End Set
    End Property

    ''' <summary>
    ''' When true, the Down key does not move focus forward out of this box.
    ''' </summary>
    <Category("JalraTor")>
    Public Property LastControl As Boolean
        Get
            Return _LastControl
        End Get
        Set(Value As Boolean)
            _LastControl = Value
        End Set
    End Property
#End Region

#Region "Enum DateBoxSelectionCharacter"
    ''' <summary>
    ''' Caret placement on focus: none, select all, start, or end (end only when the text is a
    ''' complete date).
    ''' </summary>
    Public Enum DateBoxSelectionCharacter_Enum
        NONE
        SELECTALL
        SETCURSORBEGIN
        SETCURSOREND
    End Enum
    ''' <summary>
    ''' Changing it restyles; SetSelectionCharacter sets the same field without restyling.
    ''' </summary>
    <Category("JalraTor")>
    Public Property DateBoxSelectionCharacter As DateBoxSelectionCharacter_Enum
        Get
            Return _DateBoxSelectionCharacter
        End Get
        Set(value As DateBoxSelectionCharacter_Enum)
            If Not value = _DateBoxSelectionCharacter Then
                _DateBoxSelectionCharacter = value
                SetCsStyle()
            End If
        End Set
    End Property
#End Region

#Region "Enum DateBoxDefault_Enum"
    ''' <summary>
    ''' Value that setDefault writes into an empty field: nothing, the current day, or the first or
    ''' last day of the current year.
    ''' </summary>
    Public Enum DateBoxDefault_Enum
        NONE
        TODAY
        YEARBEGIN
        YEAREND
    End Enum

    <Category("JalraTor")>
    Public Property DateBoxDefault As DateBoxDefault_Enum
        Get
            Return _DateBoxDefault
        End Get
        Set(value As DateBoxDefault_Enum)
            If Not _DateBoxDefault = value Then
                _DateBoxDefault = value
                SetCsStyle()
            End If
        End Set
    End Property
#End Region

#Region "Set Control Style"
    ''' <summary>
    ''' ''Setzt den Style, sowie die Farben auf die StyleProperties
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetCsStyle()
        ' Picks one of three style sets in order: read-only uses the disabled style, otherwise
        ' focus decides between focused and enabled. The font from the chosen style is scaled by
        ' AutoScaleValue each time.
        If Me.ReadOnly Then
            Me.Font = JalraTor.Forms.Form.CSForm.GetScaleFont(CSGroundControlStyles.DateBoxStyle.TextBox_Disabled.Font, AutoScaleValue)
            Me.BackColor = CSGroundControlStyles.DateBoxStyle.TextBox_Disabled.BackColor
            Me.ForeColor = CSGroundControlStyles.DateBoxStyle.TextBox_Disabled.ForeColor
            Me.BorderStyle = CSGroundControlStyles.DateBoxStyle.TextBox_Disabled.BorderStyle
            CtrlRounded = CSGroundControlStyles.DateBoxStyle.TextBox_Disabled.Rounded
        Else
            If Me.Focused Then
                Me.Font = JalraTor.Forms.Form.CSForm.GetScaleFont(CSGroundControlStyles.DateBoxStyle.TextBox_Focused.Font, AutoScaleValue)
                Me.BackColor = CSGroundControlStyles.DateBoxStyle.TextBox_Focused.BackColor
                Me.ForeColor = CSGroundControlStyles.DateBoxStyle.TextBox_Focused.ForeColor
                Me.BorderStyle = CSGroundControlStyles.DateBoxStyle.TextBox_Focused.BorderStyle
                CtrlRounded = CSGroundControlStyles.DateBoxStyle.TextBox_Focused.Rounded
            Else
                Me.Font = JalraTor.Forms.Form.CSForm.GetScaleFont(CSGroundControlStyles.DateBoxStyle.TextBox_Enabled.Font, AutoScaleValue)
                Me.BackColor = CSGroundControlStyles.DateBoxStyle.TextBox_Enabled.BackColor
                Me.ForeColor = CSGroundControlStyles.DateBoxStyle.TextBox_Enabled.ForeColor
                Me.BorderStyle = CSGroundControlStyles.DateBoxStyle.TextBox_Enabled.BorderStyle
                CtrlRounded = CSGroundControlStyles.DateBoxStyle.TextBox_Enabled.Rounded
            End If
        End If
        ''Setzen der Controls

        'ToolTip
        MeToolTip.BackColor = CSGroundControlStyles.ToolTipStyle.ToolTipBackColor
        MeToolTip.ForeColor = CSGroundControlStyles.ToolTipStyle.ToolTipForeColor
        MeToolTip.IsBalloon = CSGroundControlStyles.ToolTipStyle.ToolTipIsBalloon

        _picIsEmptyNotAllowedToolTip.BackColor = CSGroundControlStyles.ToolTipStyle.ToolTipBackColor
        _picIsEmptyNotAllowedToolTip.ForeColor = CSGroundControlStyles.ToolTipStyle.ToolTipForeColor
        _picIsEmptyNotAllowedToolTip.IsBalloon = CSGroundControlStyles.ToolTipStyle.ToolTipIsBalloon

        ' Each icon is square with the control's height and docked right, so whichever icons are
        ' added sit side by side at the right edge.
        _picIsEmptyNotAllowed.BackColor = Color.Transparent
        _picIsEmptyNotAllowed.Height = Me.Height
        _picIsEmptyNotAllowed.Width = Me.Height
        _picIsEmptyNotAllowed.Dock = DockStyle.Right
        _picIsEmptyNotAllowed.SizeMode = PictureBoxSizeMode.Zoom
        _picIsEmptyNotAllowed.Cursor = Cursors.Arrow
        ' Tooltip text is cleared on each restyle; the validation paths set the error text again
        ' when they show the error icon.
        _picIsEmptyNotAllowedToolTip.SetToolTip(_picIsEmptyNotAllowed, "")
        _picIsEmptyNotAllowed.Image = CSGroundControlStyles.DateBoxStyle.img_TextBox_IsEmptyNotAllowed

        _picShowCalendarToolTip.BackColor = CSGroundControlStyles.ToolTipStyle.ToolTipBackColor
        _picShowCalendarToolTip.ForeColor = CSGroundControlStyles.ToolTipStyle.ToolTipForeColor
        _picShowCalendarToolTip.IsBalloon = CSGroundControlStyles.ToolTipStyle.ToolTipIsBalloon
        picShowCalendar.BackColor = Color.Transparent
        picShowCalendar.Height = Me.Height
        picShowCalendar.Width = Me.Height
        picShowCalendar.Dock = DockStyle.Right
        picShowCalendar.SizeMode = PictureBoxSizeMode.Zoom
        picShowCalendar.Cursor = Cursors.Arrow
        _picShowCalendarToolTip.SetToolTip(picShowCalendar, "")
        picShowCalendar.Image = CSGroundControlStyles.DateBoxStyle.img_TextBox_ShowCalendar

        _picErrorToolTip.BackColor = CSGroundControlStyles.ToolTipStyle.ToolTipBackColor
        _picErrorToolTip.ForeColor = CSGroundControlStyles.ToolTipStyle.ToolTipForeColor
        _picErrorToolTip.IsBalloon = CSGroundControlStyles.ToolTipStyle.ToolTipIsBalloon
        _picError.BackColor = Color.Transparent
        _picError.Height = Me.Height
        _picError.Width = Me.Height
        _picError.Dock = DockStyle.Right
        _picError.Cursor = Cursors.Arrow
        _picErrorToolTip.SetToolTip(_picError, "")
        _picError.Image = CSGroundControlStyles.DateBoxStyle.img_TextBox_Error
        _picError.SizeMode = PictureBoxSizeMode.Zoom
        ' Clips the control to a rounded shape of its current size; CSDateBox_SizeChanged repeats
        ' this after resizing.
        If CtrlRounded Then
            JalraTor.[Shared].SharedFunctionLanguage.CsSharedFunctionLanguageInit.CsSharedFunctionLanguage.CtrlRound(Me, 0, 0, Me.Width, Me.Height)
        End If
    End Sub
#End Region

#Region "Setter SetSelectionCharacter"
    ''' <summary>
    ''' Sets the focus caret mode without calling SetCsStyle.
    ''' </summary>
    Public Sub SetSelectionCharacter(SelectionCharacterNormal As DateBoxSelectionCharacter_Enum)
        _DateBoxSelectionCharacter = SelectionCharacterNormal
    End Sub
#End Region

#Region "setDefault"
    ''' <summary>
    ''' setzt den Defaultwert im Control
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub setDefault()
        ' Any value other than the three listed, including NONE, empties the field.
        Select Case DateBoxDefault
            Case DateBoxDefault_Enum.TODAY
                ' Writes a dotted day.month.year string into the mask; the digits fill the mask
                ' positions in order.
                Me.Text = Now.Date.ToString("dd.MM.yyyy")
            Case DateBoxDefault_Enum.YEARBEGIN
                Me.Text = Format("01.01." & Now.Date.Year, "")
            Case DateBoxDefault_Enum.YEAREND
                Me.Text = Format("31.12." & Now.Date.Year, "")
            Case Else
                Me.Text = ""
        End Select
    End Sub
#End Region

#Region "IsEmptyError"
    ''' <summary>
    ''' Prüfen ob Leer
    ''' Übergabe des Headertext
    ''' Rückgabe ob Fehler oder nicht
    ''' </summary>
    ''' <param name="EmptyFieldName">Fieldname</param>
    ''' <returns>Boolean</returns>
    ''' <remarks></remarks>
    Public Function isEmptyError(ByRef EmptyFieldName As String) As Boolean
        ' The out parameter is reset first, so callers see "" whenever no error is reported.
        EmptyFieldName = ""
        If Not Me.ReadOnly Then
            ' Uses IsDate, so a partly typed date counts as empty too. The caller receives the
            ' translated field name and focus moves here.
            If _IsEmptyNotAllowed And Not IsDate(Me.Text) Then
                EmptyFieldName = _Text
                Me.Focus()
                Return True
            Else
                Return False
            End If
        End If
        Return False
    End Function
#End Region

#Region "Function/Sub Me_GotFocus"
    ''' <summary>
    ''' For an editable box this publishes the help text, places the caret, and shows the calendar
    ''' icon when a year is part of the mask. Restyling happens in every case, so a read-only box
    ''' keeps its disabled look.
    ''' </summary>
    Private Sub Me_GotFocus(sender As Object, e As System.EventArgs) Handles Me.GotFocus
        If Not Me.ReadOnly Then
            ''Anzeige des Helptextes der zugeordneten Maske in der MainMaske
            RaiseEvent SetHelpText(_Text)

            Select Case _DateBoxSelectionCharacter
                Case DateBoxSelectionCharacter_Enum.NONE
                    ''do nothing
                Case DateBoxSelectionCharacter_Enum.SELECTALL
                    Me.SelectAll()
                Case DateBoxSelectionCharacter_Enum.SETCURSORBEGIN
                    Me.SelectionStart = 0
                Case DateBoxSelectionCharacter_Enum.SETCURSOREND
                    ' Jumps to the end only for a complete date; partial input puts the caret at
                    ' the start.
                    If IsDate(Me.Text) Then
                        Me.SelectionStart = Me.TextLength
                    Else
                        Me.SelectionStart = 0
                    End If
            End Select
            If Not _DateBoxWithoutYear Then
                Me.Controls.Add(picShowCalendar)
            End If
        End If
        SetCsStyle()
    End Sub
#End Region

#Region "Function/Sub Me_KeyDown"
    Private Sub Me_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Ctrl+A selects the whole text even when read-only, and the key is swallowed so it does
        ' not type anything.
        If e.KeyCode = Keys.A And e.Control Then
            Me.SelectAll()
            e.SuppressKeyPress = True
        End If

        If Not Me.ReadOnly Then
            ' Any key press in an editable box hides a previously shown error icon.
            Me.Controls.Remove(_picError)

            Select Case e.KeyCode
                ' Up and Down move focus like Shift+Tab and Tab, except on the first or last
                ' control. They are swallowed in both cases so the box itself never sees them.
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

                ' F4 opens the calendar the same way as clicking its icon.
                Case Keys.F4
                    If Not _DateBoxWithoutYear Then 'ist nicht möglich bei Dateboxenohne Jahr
                        picShowCalendar_Click(picShowCalendar, New System.EventArgs())
                    End If
            End Select
        End If
    End Sub
#End Region

#Region "Function/Sub Me_KeyPress"
    Private Sub Me_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles _
        MyBase.KeyPress
        If Not Me.ReadOnly Then
            Select Case e.KeyChar
                ' Enter moves to the next control like Tab.
                Case Chr(13)
                    SendKeys.SendWait("{TAB}")
                    e.Handled = True
                ' Escape clears the whole field.
                Case Chr(27)
                    Me.Text = ""
                    e.Handled = True
                Case Else
                    ' Ctrl+C, Ctrl+X and Ctrl+V arrive as control characters 3, 24 and 22 and are
                    ' let through so clipboard shortcuts keep working.
                    If e.KeyChar <> Chr(3) _
                        And e.KeyChar <> Chr(24) _
                        And e.KeyChar <> Chr(22) Then


                        If e.KeyChar <> Chr(27) _
                            And e.KeyChar <> Chr(8) Then

                            ' Of the remaining characters, only the digits 0 to 9 and backspace
                            ' pass.
                            If e.KeyChar <> Chr(48) _
                                And e.KeyChar <> Chr(49) _
                                And e.KeyChar <> Chr(50) _
                                And e.KeyChar <> Chr(51) _
                                And e.KeyChar <> Chr(52) _
                                And e.KeyChar <> Chr(53) _
                                And e.KeyChar <> Chr(54) _
                                And e.KeyChar <> Chr(55) _
                                And e.KeyChar <> Chr(56) _
                                And e.KeyChar <> Chr(57) Then
                                ' Replacing the character with ChrW(0) keeps it from being
                                ' entered; the error icon then explains the digits-only rule.
                                e.KeyChar = ChrW(0)
                                _picErrorToolTip.SetToolTip(_picError, _ErrorMsgDateKeyDown)
                                Me.Controls.Add(_picError)
                            End If
                        End If
                    End If

            End Select
        End If
    End Sub
#End Region

#Region "Function/Sub Me_LostFocus"
    ''' <summary>
    ''' Normalises and validates the input when focus leaves, restores the idle style, and hides the
    ''' calendar icon and tooltip. Any exception ends the handler without reporting.
    ''' </summary>
    Private Sub Me_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.LostFocus
        ' Invalid input keeps focus here and leaves early, so the calendar icon and tooltip reset
        ' further down are skipped in that case.
        Try
            ''Anzeige des Helptextes der zugeordneten Maske in der MainMaske
            RaiseEvent SetHelpText("")

            ''Setzt den Style, sowie die Farben auf die StyleProperties
            SetCsStyle()

            If Not MeToolTip Is Nothing Then
                MeToolTip.SetToolTip(Me, _TooltipTextText)
                MeToolTip.Hide(Me)
            End If

            If Not Me.ReadOnly Then
                ' Overrides the style SetCsStyle chose above with the enabled style, as the box no
                ' longer counts as focused.
                Me.Font = JalraTor.Forms.Form.CSForm.GetScaleFont(CSGroundControlStyles.DateBoxStyle.TextBox_Enabled.Font, AutoScaleValue)
                Me.BackColor = CSGroundControlStyles.DateBoxStyle.TextBox_Enabled.BackColor
                Me.ForeColor = CSGroundControlStyles.DateBoxStyle.TextBox_Enabled.ForeColor
                Me.BorderStyle = CSGroundControlStyles.DateBoxStyle.TextBox_Enabled.BorderStyle
                ''Beim Verlassen des Feldes überprüfen, ob das eingegebene ein Datum ist

                If _DateBoxWithoutYear Then
                    ' An untouched field receives the configured default.
                    If Me.Text.Split(_Separator)(0).Trim = "" And Me.Text.Split(_Separator)(1).Trim = "" Then
                        Me.setDefault()
                    Else
                        If Me.Text.Split(_Separator)(0).Trim <> "" And Me.Text.Split(_Separator)(1).Trim <> "" Then
                            ' Pads single digits only when both day and month were typed. Each
                            ' rewrite reads Text again, so the month step sees the already padded
                            ' day. Example: "5/3" becomes "05/3" and then "05/03".
                            If Me.Text.Split(_Separator)(0).Trim.Length < 2 Then
                                Me.Text = "0" + _
                                    Me.Text.Split(_Separator)(0).Trim + _Separator + _
                                    Me.Text.Split(_Separator)(1).Trim
                            End If

                            If Me.Text.Split(_Separator)(1).Trim.Length < 2 Then
                                Me.Text = _
                                    Me.Text.Split(_Separator)(0).Trim + _Separator + "0" + _
                                    Me.Text.Split(_Separator)(1).Trim
                            End If
                        End If
                    End If
                Else
                    ''mit dem Separator ersten wert (Tag) auswerten
                    If Me.Text.Split(_Separator)(0).Trim = "" And Me.Text.Split(_Separator)(1).Trim = "" And Me.Text.Split(_Separator)(2).Trim = "" Then
                        Me.setDefault()
                    Else
                        ''mit dem Separator ersten wert (Tag) auswerten
                        If Me.Text.Split(_Separator)(0).Trim <> "" And Me.Text.Split(_Separator)(1).Trim <> "" Then
                            ' Same padding as the day/month-only mask, keeping the year part as
                            ' typed.
                            If Me.Text.Split(_Separator)(0).Trim.Length < 2 Then
                                Me.Text = "0" + _
                                    Me.Text.Split(_Separator)(0).Trim + _Separator + _
                                    Me.Text.Split(_Separator)(1).Trim + _Separator + _
                                    Me.Text.Split(_Separator)(2).Trim
                            End If

                            ''mit dem Separator zweiten wert (Monat) auswerten
                            If Me.Text.Split(_Separator)(1).Trim.Length < 2 Then
                                Me.Text = _
                                    Me.Text.Split(_Separator)(0).Trim + _Separator + "0" + _
                                    Me.Text.Split(_Separator)(1).Trim + _Separator + _
                                    Me.Text.Split(_Separator)(2).Trim
                            End If

                            ''jetzt dan die Jahreszahl unter Berücksichtigung der UserInfo Jahrhundert auswerten
                            If Me.Text.Split(_Separator)(2).Trim = "" Then
                                ' A blank year part is completed with the full current year.
                                Me.Text = Me.Text + Now.Date.Year.ToString
                            ElseIf Me.Text.Split(_Separator)(2).Trim.Length < 4 Then
                                ' The first six characters are the padded day, month and two
                                ' separators. A shorter year gets the missing leading digits of
                                ' the current year, so a two-digit "24" is prefixed with the
                                ' current year's first two digits.
                                Me.Text = Mid(Me.Text, 1, 6) + _
                                    Mid(Now.Date.Year.ToString, 1, 4 - Me.Text.Split(_Separator)(2).Trim.Length) + _
                                    Me.Text.Split(_Separator)(2).Trim

                            End If

                        End If
                    End If
                End If


                ''wenn Fehler dann azeigen und cursor da lassen wo er ist.
                If IsValidValue Then
                    ' Valid input removes any error icon shown earlier.
                    Me.Controls.Remove(_picError)
                Else
                    ' Focus goes back to the control that raised the event so the user can correct
                    ' the entry.
                    sender.focus()
#Disable Warning BC42105 ' Funktion gibt nicht für alle möglichen Codepfade einen Wert zurück
                    Exit Sub
#Enable Warning BC42105 ' Funktion gibt nicht für alle möglichen Codepfade einen Wert zurück
                End If
            Else 'Feld ist readonly
                ''remove Errorcontrol
                Me.Controls.Remove(_picError)
            End If

            ' The calendar icon is only meant to be visible while the box has focus.
            If Me.Controls.Contains(picShowCalendar) Then Me.Controls.Remove(picShowCalendar)

            If Not MeToolTip Is Nothing Then
                MeToolTip.SetToolTip(Me, _TooltipTextText)
                MeToolTip.Hide(Me)
            End If
        Catch ex As Exception
            ''do nothing
        End Try
    End Sub
#End Region

#Region "Function/Sub Me_ReadOnlyChanged"
    ''' <summary>
    ''' Applies the disabled or enabled look directly and updates the icons. Read-only hides both
    ''' the error and the required icon.
    ''' </summary>
    Private Sub Me_ReadOnlyChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReadOnlyChanged
        If Me.ReadOnly Then
            ''Anzeige des Helptextes der zugeordneten Maske in der MainMaske
            RaiseEvent SetHelpText("")

            Me.Font = JalraTor.Forms.Form.CSForm.GetScaleFont(CSGroundControlStyles.DateBoxStyle.TextBox_Disabled.Font, AutoScaleValue)
            Me.BackColor = CSGroundControlStyles.DateBoxStyle.TextBox_Disabled.BackColor
            Me.ForeColor = CSGroundControlStyles.DateBoxStyle.TextBox_Disabled.ForeColor
            Me.BorderStyle = CSGroundControlStyles.DateBoxStyle.TextBox_Disabled.BorderStyle
            Me.Controls.Remove(_picError)
            Me.Controls.Remove(_picIsEmptyNotAllowed)
        Else
            If Me.Focused Then
                ''Anzeige des Helptextes der zugeordneten Maske in der MainMaske
                RaiseEvent SetHelpText(_Text)
            End If

            Me.Font = JalraTor.Forms.Form.CSForm.GetScaleFont(CSGroundControlStyles.DateBoxStyle.TextBox_Enabled.Font, AutoScaleValue)
            Me.BackColor = CSGroundControlStyles.DateBoxStyle.TextBox_Enabled.BackColor
            Me.ForeColor = CSGroundControlStyles.DateBoxStyle.TextBox_Enabled.ForeColor
            Me.BorderStyle = CSGroundControlStyles.DateBoxStyle.TextBox_Enabled.BorderStyle

            ' Here a partly typed date still shows the required icon, whereas the
            ' IsEmptyNotAllowed setter tests only for separators-only text.
            If _IsEmptyNotAllowed And Not IsDate(Me.Text) Then
                Me.Controls.Add(_picIsEmptyNotAllowed)
            Else
                Me.Controls.Remove(_picIsEmptyNotAllowed)
            End If
        End If
    End Sub
#End Region

#Region "Function/Sub Me_TextChanged"
    ''' <summary>
    ''' Keeps the required icon in step with typing: shown until the text forms a complete date, and
    ''' never shown when the field is optional.
    ''' </summary>
    Private Sub Me_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.TextChanged
        If Not Me.ReadOnly Then
            If _IsEmptyNotAllowed Then
                If Not IsDate(Me.Text) Then
                    Me.Controls.Add(_picIsEmptyNotAllowed)
                Else
                    Me.Controls.Remove(_picIsEmptyNotAllowed)
                End If
            Else
                Me.Controls.Remove(_picIsEmptyNotAllowed)
            End If
        End If
    End Sub
#End Region

#Region "Function/Sub Disposed"
    ''' <summary>
    ''' Drops the language reference when the control is disposed.
    ''' </summary>
    Private Sub Me_Disposed(sender As Object, e As System.EventArgs) Handles MyBase.Disposed
        Language = Nothing
    End Sub
#End Region

#Region "Function/Sub PicShowCalendar_Click"
    ''' <summary>
    ''' Opens a modal calendar prefilled with the current date value, or with now when the text is
    ''' not a complete date. A chosen date is written back into the mask.
    ''' </summary>
    Private Sub picShowCalendar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        picShowCalendar.Click
        If Not Me.ReadOnly Then
            Dim PopupCalendar As New CSDateBoxPopupCalendar
            PopupCalendar.SelectedDate = If(IsDate(Me.Text), Convert.ToDateTime(Me.Text), Now)
            ' The control's Location is relative to its parent, so the parent converts it to
            ' screen coordinates.
            PopupCalendar.Location = Me.Parent.PointToScreen(Me.Location)
            ' The popup opens below the box unless that would cross the bottom of the screen's
            ' working area. In that case it is lifted so its bottom meets the box's top. Example:
            ' box top 900, height 20, popup height 200, work area bottom 1040: 1100 + 20 > 1040,
            ' so the top becomes 700.
            If PopupCalendar.Bottom + Me.Height > Screen.FromPoint(PopupCalendar.Location).WorkingArea.Bottom Then
                PopupCalendar.Top -= PopupCalendar.Height
            Else
                PopupCalendar.Top += Me.Height
            End If
            ' Cancelling the dialog leaves the text unchanged; the popup is disposed in both
            ' cases.
            If PopupCalendar.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' Writes two-digit day and month and a four-digit year with the culture's date
                ' separator, so each digit lines up with its mask position.
                Me.Text = PopupCalendar.SelectedDate.ToString("dd/MM/yyyy")
            End If
            PopupCalendar.Dispose()
        End If
    End Sub
#End Region

#Region "Function/Sub MeToolTip_Popup"
    Private Sub MeToolTip_Popup(sender As Object, e As System.Windows.Forms.PopupEventArgs) Handles MeToolTip.Popup
        ' Suppresses this control's tooltip whenever the shared style options turn tooltips off.
        e.Cancel = Not JalraTor.Style.StyleSheetOptions.CSStyle.ToolTipShow
    End Sub
#End Region

#Region "Function/Sub CSDatebox_SizeChanged"
    ''' <summary>
    ''' Re-rounds the shape for the new size, since the rounding done in SetCsStyle used the old
    ''' width and height.
    ''' </summary>
    Private Sub CSDateBox_SizeChanged(sender As Object, e As EventArgs) Handles MyBase.SizeChanged
        If CtrlRounded Then
            JalraTor.[Shared].SharedFunctionLanguage.CsSharedFunctionLanguageInit.CsSharedFunctionLanguage.CtrlRound(Me, 0, 0, Me.Width, Me.Height)
        End If
    End Sub
#End Region

End Class
