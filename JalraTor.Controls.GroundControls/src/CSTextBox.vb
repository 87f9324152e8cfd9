' Extends the WinForms TextBox into a typed input field: TextBoxArt decides how text is formatted,
' which keystrokes are accepted, how the value is validated, and whether unit suffixes, currency
' symbols or multiline editing apply. Focus drives a two-phase cycle. GotFocus strips units and
' group separators so the user edits a bare number, and LostFocus validates that raw text and then
' reformats it through the overridden Text setter. Small PictureBox icons for error, warning,
' empty-not-allowed, selection, info, gross input, double control and goto are docked inside the
' box as child controls, and are added or removed through the thread-marshalling helpers at the
' end. Styles come from the shared style tables and are scaled by a factor that is looked up once
' the box sits in a container whose Layout event it hooks.
Imports System.ComponentModel
Imports System.Windows.Forms
Imports JalraTor.Language
Imports JalraTor.Shared
Imports JalraTor.Shared.SharedFunctionLanguage.CsSharedFunctionLanguageInit
Imports JalraTor.Style
Imports JalraTor.Shared.SharedStructure.CSStructure
Imports JalraTor.Forms.Form

''' <summary>
''' Inherits TextBox directly and wires its own events through Handles Me/MyBase, so a form needs no
''' extra wiring beyond the public events it wants to listen to.
''' </summary>
Public Class CSTextBox
    Inherits TextBox


    ''' <summary>
    ''' Starts at 1x1, which the AutoScaleValue getter treats the same as empty, meaning the factor
    ''' is not yet known.
    ''' </summary>
    Private _AutoScaleValue As New SizeF(1, 1)
    ''' <summary>
    ''' While the cached value is empty or exactly 1x1, every read asks CSForm.GetScaleValue again.
    ''' The first other result, for example 1.25x1.25, stays cached and later reads return it
    ''' without a query. A control whose real factor is 1x1 therefore queries on every read.
    ''' </summary>
    Private ReadOnly Property AutoScaleValue As SizeF
        Get
            If _AutoScaleValue.IsEmpty Or (Not _AutoScaleValue.IsEmpty AndAlso _AutoScaleValue.Height = 1 AndAlso _AutoScaleValue.Width = 1) Then
                _AutoScaleValue = CSForm.GetScaleValue(Me)
            End If
            Return _AutoScaleValue
        End Get
    End Property

    ''' <summary>
    ''' Set once a container's Layout event has been hooked, after which ParentChanged is ignored,
    ''' so this path hooks at most one container. _LayoutForm and _LayoutHandler are kept so Dispose
    ''' can detach exactly that handler.
    ''' </summary>
    Private HasParentChange As Boolean = False
    Private _LayoutForm As ContainerControl = Nothing
    Private _LayoutHandler As LayoutEventHandler = Nothing
    ''' <summary>
    ''' Runs for the box's own ParentChanged and, through SetParentChangedAddHandler, for the
    ''' ParentChanged of its topmost ancestor; sender is late-bound and can be either. When a
    ''' container is found, its Layout event is hooked so CheckLayout can rescale the font once real
    ''' layout happens. If none is found yet because the parent chain is not inside a form, it
    ''' subscribes to the root of the chain and retries when that root gets a parent.
    ''' </summary>
    Private Sub _ParentChanged(sender As Object, e As EventArgs) Handles Me.ParentChanged
        If HasParentChange = True Then Exit Sub
        If TypeOf sender Is Control Then
            'Den Haupt Container suchen, ohne Endlosschleife
            If sender.Parent IsNot Nothing Then
                Dim CurrentForm As ContainerControl = CSForm.GetContainerControlByBaseControl(sender)
                If CurrentForm IsNot Nothing Then
                    _LayoutHandler = Sub(s, args)
                                         CheckLayout()
                                     End Sub
                    ' The lambda is stored in a field because RemoveHandler in Dispose needs the
                    ' same delegate instance; an inline lambda could not be detached later.
                    AddHandler CurrentForm.Layout, _LayoutHandler
                    _LayoutForm = CurrentForm
                    HasParentChange = True
                Else
                    ' The climb starts from this box's parent, not from sender, and ends at the
                    ' current root of the chain.
                    SetParentChangedAddHandler(Me.Parent)
                End If
            End If

        End If
    End Sub

    ''' <summary>
    ''' Recursive walk to the root of the parent chain. Only the root, whose Parent is Nothing, gets
    ''' the handler, because its ParentChanged fires when the whole chain is placed into a form.
    ''' Example: box in a panel in an unparented user control, so the handler goes on the user
    ''' control.
    ''' </summary>
    Private Sub SetParentChangedAddHandler(target As Control)
        If target.Parent IsNot Nothing Then
            SetParentChangedAddHandler(target.Parent)
        Else
            AddHandler target.ParentChanged, AddressOf _ParentChanged
        End If
    End Sub

#Region "Events Declaration"

    ''' <summary>
    ''' ManualInputTextChanged is raised from the TextChanged handler only for changes made while a
    ''' key is being typed, between KeyPress and KeyUp. SetHelpText carries the Language label on
    ''' focus and an empty string when focus leaves or the box becomes read-only.
    ''' </summary>
    Public Event ManualInputTextChanged(ByVal sender As Object)
    Public Event SetHelpText(Text As String)

#End Region

#Region "Properties"


    ''' <summary>
    ''' Tooltip on the box itself showing the Language tooltip text; its Popup handler cancels it
    ''' when the global style turns tooltips off.
    ''' </summary>
    Private WithEvents MeToolTip As New ToolTip

    Private _NoError As Boolean = False
    ''' <summary>
    ''' While True, the Text setter skips unit formatting and only applies the length limit;
    ''' GotFocus and the Shift+Esc/Shift+Delete clearing set it around their own text writes.
    ''' </summary>
    Private _NoFormat As Boolean = False

    ''' <summary>
    ''' Holds the field label from Language, not the box content; SetHelpText and isEmptyError
    ''' report this label.
    ''' </summary>
    Private _Text As String = ""
    Private _TooltipTextText As String = ""

    ''' <summary>
    ''' Default messages, replaced as a set when LanguageMsg is assigned. Each one becomes the error
    ''' icon's tooltip when the keystroke filter or IsValidValue rejects input of that type.
    ''' </summary>
    Private _ErrorMsg_Numeric As String = "...es werden nur Zahlen von 0-9 akzeptiert"
    Private _ErrorMsg_Alpha As String = "...es werden nur Buchstaben von A-Z akzeptiert"
    Private _ErrorMsg_Number As String = "...es werden nur Zahlen von 0-9 sowie die Eingabe eines Kommata und Punktes akzeptiert"
    Private _ErrorMsg_EMail As String = "...es werden nur für eine E-Mail Adresse gültige Zeichen akzeptiert"
    Private _ErrorMsg_URL As String = "...es werden nur für eine URL Adresse gültige Zeichen akzeptiert"
    Private _ErrorMsg_Phone As String = "...es werden nur Zahlen von 0-9 sowie Leerzeichen akzeptiert"
    Private _ErrorMsg_File As String = "...folgende Zeichen werden nicht akzeptiert / \ : * ? > < | """
    Private _ErrorMsg_IBAN As String = "...keine gültige IBAN"

    ''' <summary>
    ''' These three are prefixes: the code appends the limit or current length, so MaxNumericValue
    ''' 100 yields the prefix followed by 100.
    ''' </summary>
    Private _ErrorMsg_TextTooLarge As String = "...die maximale Anzahl der Zeichen wurde überschritten. Maximal: "
    Private _ErrorMsg_NumericValueTooSmall As String = "...der minimale Wert wurde überschritten. Minimal: "
    Private _ErrorMsg_NumericValueTooLarge As String = "...der maximale Wert wurde überschritten. Maximal: "

    ''' <summary>
    ''' The icon PictureBoxes are child controls of the TextBox only while their feature is active;
    ''' setControlsAdd and setControlsRemove manage that, and SizeChanged keeps each one square at
    ''' the box height. The WithEvents icons have hover and click handlers further down.
    ''' </summary>
    Public WithEvents PicSelection As New PictureBox With {.SizeMode = PictureBoxSizeMode.Zoom}
    Private _picSelectionToolTip As New ToolTip
    Public WithEvents PicGrossInputAllowed As New PictureBox With {.SizeMode = PictureBoxSizeMode.Zoom}
    Private _PicGrossInputAllowedToolTip As New ToolTip
    Public WithEvents PicShowInfo As New PictureBox With {.SizeMode = PictureBoxSizeMode.Zoom}
    Private _picShowInfoToolTip As New ToolTip
    Public WithEvents _PicGotoX As New PictureBox With {.SizeMode = PictureBoxSizeMode.Zoom}
    Private _PicGotoX_ToolTip As New ToolTip
    ''' <summary>
    ''' Filled from the global language in SetCsStyle and shown on the goto icon only while the
    ''' read-only box has text.
    ''' </summary>
    Private _PicGotoX_Tooltip_Msg As String = ""

    Private _picDoubleControl As New PictureBox With {.SizeMode = PictureBoxSizeMode.Zoom}
    Private _DoubleControl_Msg As String = ""
    ''' <summary>
    ''' Both are created in SetCsStyle, which disposes the previous instance before making a new
    ''' one, so repeated restyling keeps one live tooltip per icon.
    ''' </summary>
    Private _picDoubleControlToolTip As ToolTip = Nothing
    Private _picIsEmptyNotAllowedToolTip As ToolTip = Nothing

    Private _picIsEmptyNotAllowed As New PictureBox With {.SizeMode = PictureBoxSizeMode.Normal}
    Private _IsEmptyNotAllowed_Msg As String = ""

    Private _picError As New PictureBox With {.SizeMode = PictureBoxSizeMode.Zoom}
    Private _picErrorToolTip As New ToolTip

    ''' <summary>
    ''' True from a non-Enter KeyPress until KeyUp; TextChanged uses it to tell typing apart from
    ''' programmatic setText calls.
    ''' </summary>
    Private _ManualInput As Boolean = False

    Private _picWarning As New PictureBox With {.SizeMode = PictureBoxSizeMode.Zoom}
    Private _picWarningToolTip As New ToolTip
    Private _Warning As Boolean = False

    ''' <summary>
    ''' The value is handed to SetToolTip, which takes text, so VB's implicit conversion turns the
    ''' Object into a string.
    ''' </summary>
    <Category("JalraTor")>
    Public WriteOnly Property Warning_Msg As Object
        Set(value As Object)
            If _picWarningToolTip IsNot Nothing Then
                _picWarningToolTip.SetToolTip(_picWarning, value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' The warning icon docks on the side away from the text, left for right-aligned boxes and
    ''' right otherwise, matching the rule in SizeChanged. It is added only if not already a child,
    ''' so setting True twice adds it once.
    ''' </summary>
    <Category("JalraTor")>
    Public Property Warning As Boolean
        Get
            Return _Warning
        End Get
        Set(value As Boolean)
            _Warning = value
            If _Warning Then
                If Not Me.Controls.Contains(_picWarning) Then
                    _picWarning.Dock = If(TextAlign = HorizontalAlignment.Right, DockStyle.Left, DockStyle.Right)
                    setControlsAdd(_picWarning)
                End If
            Else
                setControlsRemove(_picWarning)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Selects the Addition_* style entries instead of the normal ones in every styling path:
    ''' SetCsStyle, focus, lost focus and read-only changes.
    ''' </summary>
    <Category("JalraTor")>
    Public Property isAdditionField As Boolean = False
    ''' <summary>
    ''' A limit of 0 means no limit. The TextChanged handler clamps typed Numeric and Number values
    ''' to a non-zero limit; for example, with a maximum of 100, typing 150 shows the too-large
    ''' message and sets 100.
    ''' </summary>
    <Category("JalraTor")>
    Public Property MinNumericValue As Long
    <Category("JalraTor")>
    Public Property MaxNumericValue As Long

    ''' <summary>
    ''' True after the user emptied a single-line box with Shift+Esc or Shift+Delete, and reset on
    ''' the next GotFocus of an editable box. This lets callers tell a deliberately cleared field
    ''' from one that was never filled.
    ''' </summary>
    Private _ManualEmpty As Boolean = False
    Public ReadOnly Property ManualEmpty As Boolean
        Get
            Return _ManualEmpty
        End Get
    End Property

    ''' <summary>
    ''' Percentage used when a gross entry is turned back into net in isGrossInput; the default is
    ''' 19.
    ''' </summary>
    Private _SalesTax As Decimal = 19
    <Category("JalraTor")>
    Public WriteOnly Property SalesTax As Decimal
        Set(value As Decimal)
            _SalesTax = value
        End Set
    End Property

    Private _GrossInputAllowed As Boolean = False
    ''' <summary>
    ''' Only shows or hides the gross-input icon; the conversion itself is switched by clicking that
    ''' icon and runs in isGrossInput.
    ''' </summary>
    <Category("JalraTor")>
    Public Property GrossInputAllowed As Boolean
        Get
            Return _GrossInputAllowed
        End Get
        Set(value As Boolean)
            _GrossInputAllowed = value
            If _GrossInputAllowed Then
                setControlsAdd(PicGrossInputAllowed)
            Else
                setControlsRemove(PicGrossInputAllowed)
            End If
        End Set
    End Property


    ''' <summary>
    ''' Value at the moment gross mode was switched on; the net conversion runs only if the value
    ''' differs when gross mode is switched off.
    ''' </summary>
    Dim memGrossInput As Decimal = 0

    Private _isGrossInput As Boolean = False
    <Category("JalraTor")>
    Private Property isGrossInput As Boolean
        Get
            Return _isGrossInput
        End Get
        Set(value As Boolean)
            _isGrossInput = value
            If _isGrossInput Then
                memGrossInput = TextValueDecimal
                PicGrossInputAllowed.Image = CSGroundControlStyles.TextBoxStyle.img_TextBox_GrossInputAllowed.Clicked
            Else
                If memGrossInput <> TextValueDecimal Then
                    'Eingabe ist Brutto, Netto wird gefordert
                    setText(TextValueDecimal / ((100 + _SalesTax) / 100))
                    Me.Focus()
                    ' Same caret handling as in GotFocus, applied again because the text was just
                    ' replaced by the net value.
                    Select Case TextBoxSelectionCharacter
                        Case TextBoxSelectionCharacter_Enum.SELECTALL : Me.SelectAll()
                        Case TextBoxSelectionCharacter_Enum.SETCURSORBEGIN : Me.SelectionStart = 0
                        Case TextBoxSelectionCharacter_Enum.SETCURSOREND : Me.SelectionStart = Me.TextLength
                    End Select
                End If
                PicGrossInputAllowed.Image = CSGroundControlStyles.TextBoxStyle.img_TextBox_GrossInputAllowed.Enabled
            End If
        End Set
    End Property


    Private _Language As Language.Text = Nothing
    <Category("JalraTor")>
    Public Property Language As Language.Text
        Get
            Return _Language
        End Get
        Set(value As Language.Text)
            _Language = value
            If _Language IsNot Nothing Then
                _Text = _Language.Text
                _TooltipTextText = _Language.TooltipText
                If MeToolTip IsNot Nothing Then MeToolTip.SetToolTip(Me, _TooltipTextText)
            End If
        End Set
    End Property
    Private _LanguageMsg As Language.TextBoxLanguage_ErrorMsg = Nothing
    <Category("JalraTor")>
    Public Property LanguageMsg As Language.TextBoxLanguage_ErrorMsg
        Get
            Return _LanguageMsg
        End Get
        Set(value As Language.TextBoxLanguage_ErrorMsg)
            _LanguageMsg = value
            If _LanguageMsg IsNot Nothing Then
                _ErrorMsg_Numeric = _LanguageMsg.ErrorMsg_Numeric
                _ErrorMsg_Alpha = _LanguageMsg.ErrorMsg_Alpha
                _ErrorMsg_Number = _LanguageMsg.ErrorMsg_Number
                _ErrorMsg_EMail = _LanguageMsg.ErrorMsg_EMail
                _ErrorMsg_URL = _LanguageMsg.ErrorMsg_URL
                _ErrorMsg_Phone = _LanguageMsg.ErrorMsg_Phone
                _ErrorMsg_File = _LanguageMsg.ErrorMsg_File
                _ErrorMsg_IBAN = _LanguageMsg.ErrorMsg_IBAN


                _ErrorMsg_TextTooLarge = _LanguageMsg.ErrorMsg_TextTooLarge
                _ErrorMsg_NumericValueTooSmall = _LanguageMsg.ErrorMsg_NumericValueTooSmall
                _ErrorMsg_NumericValueTooLarge = _LanguageMsg.ErrorMsg_NumericValueTooLarge

                _IsEmptyNotAllowed_Msg = _LanguageMsg.tt_Textbox_IsEmptyNotAllowed

                _DoubleControl_Msg = _LanguageMsg.tt_Textbox_DoubleControl
            End If
        End Set
    End Property

    ''' <summary>
    ''' Every assignment, including those made through setText, is formatted according to TextBoxArt
    ''' unless _NoFormat is set. Unit types turn non-numeric input into 0, round it with
    ''' FormatNumber to the digit count from _MeNumDigits and append the unit. Other types,
    ''' including Numeric, Mail and Memo, are only cut to MaxLength when it is positive. Example
    ''' with comma decimals and two digits for Weight: "3,5" becomes "3,50 kg". The getter returns
    ''' the displayed text, unit included.
    ''' </summary>
    Public Overrides Property Text() As String
        Get
            Return MyBase.Text
        End Get
        Set(ByVal value As String)


            ' Taken while the user is editing or clearing, so the raw number is not reformatted
            ' under the caret; Nothing becomes an empty string here.
            If _NoFormat Then
                MyBase.Text = If(value Is Nothing, "", If(value.Length <= MaxLength And MaxLength > 0, value, value.Substring(0, MaxLength)))
            Else

                Select Case TextBoxArt
                    Case TextboxArt_Enum.Currency_Euro
                        If Not IsNumeric(value) Then value = 0
                        If CsSharedFunctionLanguage.ci Is Nothing Then
                            ' Without a language culture the euro sign follows after two spaces;
                            ' with one, the culture's currency symbol follows after a single
                            ' space.
                            MyBase.Text = FormatNumber(value, _MeNumDigits, , , ) & "  " & ChrW(8364)
                        Else
                            MyBase.Text = FormatNumber(value, _MeNumDigits, , , ) & " " & CsSharedFunctionLanguage.ci.NumberFormat.CurrencySymbol
                        End If
                    Case TextboxArt_Enum.Currency_Dollar
                        If Not IsNumeric(value) Then value = 0
                        MyBase.Text = FormatNumber(value, _MeNumDigits, , , ) & " $"
                    Case TextboxArt_Enum.Percent_Allowance
                        If Not IsNumeric(value) Then value = 0
                        MyBase.Text = FormatNumber(value, _MeNumDigits, , , ) & " %"
                    Case TextboxArt_Enum.Percent_Addition
                        If Not IsNumeric(value) Then value = 0
                        MyBase.Text = FormatNumber(value, _MeNumDigits, , , ) & " %"
                    Case TextboxArt_Enum.Percent_Provision
                        If Not IsNumeric(value) Then value = 0
                        MyBase.Text = FormatNumber(value, _MeNumDigits, , , ) & " %"
                    Case TextboxArt_Enum.Percent_SalesTax
                        If Not IsNumeric(value) Then value = 0
                        MyBase.Text = FormatNumber(value, _MeNumDigits, , , ) & " %"
                    Case TextboxArt_Enum.Weight
                        If Not IsNumeric(value) Then value = 0
                        MyBase.Text = FormatNumber(value, _MeNumDigits, , , ) & " kg"
                    Case TextboxArt_Enum.Dimensions
                        If Not IsNumeric(value) Then value = 0
                        MyBase.Text = FormatNumber(value, _MeNumDigits, , , ) & " m"
                    Case TextboxArt_Enum.Dimensions_centimeter
                        If Not IsNumeric(value) Then value = 0
                        MyBase.Text = FormatNumber(value, _MeNumDigits, , , ) & " cm"
                    Case TextboxArt_Enum.Dimensions_millimeter
                        If Not IsNumeric(value) Then value = 0
                        MyBase.Text = FormatNumber(value, _MeNumDigits, , , ) & " mm"
                    Case TextboxArt_Enum.Volume
                        If Not IsNumeric(value) Then value = 0
                        MyBase.Text = FormatNumber(value, _MeNumDigits, , , ) & " m³"
                    Case TextboxArt_Enum.Volume_centimeter
                        If Not IsNumeric(value) Then value = 0
                        MyBase.Text = FormatNumber(value, _MeNumDigits, , , ) & " cm³"
                    Case TextboxArt_Enum.Volume_millimeter
                        If Not IsNumeric(value) Then value = 0
                        MyBase.Text = FormatNumber(value, _MeNumDigits, , , ) & " mm³"
                    Case TextboxArt_Enum.Lot
                        If Not IsNumeric(value) Then value = 0
                        MyBase.Text = FormatNumber(value, _MeNumDigits, , , )
                    Case TextboxArt_Enum.Day
                        If Not IsNumeric(value) Then value = 0
                        MyBase.Text = FormatNumber(value, _MeNumDigits, , , )
                    Case TextboxArt_Enum.Number
                        If Not IsNumeric(value) Then value = 0
                        MyBase.Text = FormatNumber(value, _MeNumDigits, , , )
                    Case Else
                        If MaxLength > 0 Then
                            MyBase.Text = If(value Is Nothing, "", If(value.Length <= MaxLength, value, value.Substring(0, MaxLength)))
                        Else
                            MyBase.Text = value
                        End If
                End Select

            End If
        End Set
    End Property

    <Category("JalraTor")>
    Public ReadOnly Property TextValueLong As Long
        Get
            Dim s As String
            Dim retval As Long
            Try
                s = Text.Replace(ChrW(8364), "").Replace("Fr.", "").Replace("CHF", "").Replace("%", "").Replace("kg", "").Replace("³", "").Replace("m", "").Replace("c", "").Replace(" ", "")
                retval = If((Not String.IsNullOrWhiteSpace(s)) AndAlso IsNumeric(s), s, 0)
            Catch ex As Exception
                retval = 0
            End Try
            Return retval
        End Get
    End Property

    <Category("JalraTor")>
    Public Property SurpressSelectionOnFocusComplete As Boolean = False

    <Category("JalraTor")>
    Public ReadOnly Property TextValueDecimal As Decimal
        Get
            Dim s As String
            Dim retval As Decimal
            Try
                s = Text.Replace(ChrW(8364), "").Replace("Fr.", "").Replace("CHF", "").Replace("%", "").Replace("kg", "").Replace("³", "").Replace("m", "").Replace("c", "").Replace(" ", "")
                While (s.Contains(",,"))
                    s = s.Replace(",,", ",")
                End While
                While (s.Contains("--"))
                    s = s.Replace("--", "-")
                End While
                retval = If((Not String.IsNullOrWhiteSpace(s)) AndAlso IsNumeric(s), s, 0)
            Catch ex As Exception
                retval = 0
            End Try
            Return retval
        End Get
    End Property

    <Category("JalraTor")>
    Public ReadOnly Property IsValidValue() As Boolean
        Get
            Dim retval As Boolean = True
            Dim err_Msg As String = ""

            If Me.ReadOnly Then Return retval

            If TextBoxArt <> TextboxArt_Enum.None And TextBoxArt <> TextboxArt_Enum.Normal And TextBoxArt <> TextboxArt_Enum.Search And TextBoxArt <> TextboxArt_Enum.Memo Then
                Dim Value As String = Text()
                Dim Expression As String = ""

                Select Case TextBoxArt
                    Case TextboxArt_Enum.Mail
                        err_Msg = _ErrorMsg_EMail
                        ' Anchored pattern: the local part and each domain label must start and
                        ' end with a letter or digit, and the last label is 2 to 9 letters.
                        Expression = "^([0-9a-zA-Z]([-.\w]*[0-9a-zA-Z])*@([0-9a-zA-Z][-\w]*[0-9a-zA-Z]\.)+[a-zA-Z]{2,9})$"
                    Case TextboxArt_Enum.Url
                        err_Msg = _ErrorMsg_URL
                        Expression = "(?<http>(https?:[/][/]|www.)([a-z]|[A-Z]|[0-9]|[/.]|[~])*)"
                    Case TextboxArt_Enum.Phone
                        err_Msg = _ErrorMsg_Phone
                        ' Digits and spaces with at most one hyphen, starting and ending with a
                        ' digit. For example, "030 123-45" passes and "-123" does not.
                        Expression = "^[0-9][0-9 ]*[-]?[0-9 ]*[0-9]$"
                    Case TextboxArt_Enum.Numeric
                        err_Msg = _ErrorMsg_Numeric
                        ' Unlike the keystroke filter, which only lets digits through, this
                        ' accepts a leading minus, so assigned or pasted negative values pass.
                        Expression = "^(-)?\d+$"
                    Case TextboxArt_Enum.Alpha
                        err_Msg = _ErrorMsg_Alpha
                        Expression = "^[a-zA-Z]+$"

                    ' Volume_meter has the same enum value as Volume, so listing it adds no case.
                    Case TextboxArt_Enum.Number,
                        TextboxArt_Enum.Percent_Allowance,
                        TextboxArt_Enum.Percent_Provision,
                        TextboxArt_Enum.Percent_Addition,
                        TextboxArt_Enum.Day,
                        TextboxArt_Enum.Currency_Euro, TextboxArt_Enum.Currency_Dollar,
                        TextboxArt_Enum.Weight,
                        TextboxArt_Enum.Dimensions, TextboxArt_Enum.Dimensions_centimeter, TextboxArt_Enum.Dimensions_millimeter,
                        TextboxArt_Enum.Volume, TextboxArt_Enum.Volume_meter, TextboxArt_Enum.Volume_centimeter, TextboxArt_Enum.Volume_millimeter

                        ' The pattern below allows no group separators or units, so they must be
                        ' gone beforehand; GotFocus removes the group separator, and this line
                        ' removes units and the dollar sign. Example: "1234,50 €" becomes
                        ' "1234,50", which matches when the separator is a comma.
                        Value = Value.Replace(ChrW(8364), "").Replace("Fr.", "").Replace("CHF", "").Replace("%", "").Replace("kg", "").Replace("³", "").Replace("m", "").Replace("c", "").Replace(" ", "").Replace("$", "")

                        err_Msg = _ErrorMsg_Number
                        If CsSharedFunctionLanguage.ci Is Nothing Then
                            ' The decimal separator is escaped with a backslash and spliced in, so
                            ' a comma gives ^(-)?\d+(\,\d+)?$.
                            Expression = "^(-)?\d+(\" & Globalization.CultureInfo.CurrentCulture.NumberFormat.CurrencyDecimalSeparator & "\d+)?$"
                        Else
                            Expression = "^(-)?\d+(\" & CsSharedFunctionLanguage.ci.NumberFormat.CurrencyDecimalSeparator & "\d+)?$"
                        End If

                    Case TextboxArt_Enum.File
                        err_Msg = _ErrorMsg_File
                        Expression = "^[^/\\:*?><|""]+$"

                    Case TextboxArt_Enum.IBAN
                        err_Msg = _ErrorMsg_IBAN

                        ' Empty is valid; the check itself is delegated to checkIBAN, and this
                        ' case returns directly without reaching the shared regex below.
                        If Value = "" Then
                            Return True
                        End If

                        If Not CsSharedFunctionLanguage.checkIBAN(Value) Then
                            _picErrorToolTip.SetToolTip(_picError, err_Msg)
                            setControlsAdd(_picError)
                            Me.Focus()
                            Return False
                        End If

                        Return True

                    ' Search is already excluded by the outer If. Search and Case Else leave
                    ' Expression empty, and an empty pattern matches every string, so types not
                    ' listed above, such as Lot, Percent_SalesTax, ErrorMsg and ErrorInfo, always
                    ' pass.
                    Case TextboxArt_Enum.Search
                    Case Else
                End Select

                Dim rgx As New System.Text.RegularExpressions.Regex(Expression)

                ' Uses And, so the regex runs even for empty text, but the empty-text case never
                ' fails.
                If (Value <> "") And (Not rgx.IsMatch(Value)) Then
                    _picErrorToolTip.SetToolTip(_picError, err_Msg)
                    setControlsAdd(_picError)
                    Me.Focus()
                    retval = False
                End If

            End If

            Return retval
        End Get
    End Property

    Private _IsEmptyNotAllowed As Boolean = False
    ''' <summary>
    ''' The icon appears only when the box is editable and the text is empty or whitespace;
    ''' TextChanged and ReadOnlyChanged keep it current afterwards. isEmptyError is the explicit
    ''' check for callers.
    ''' </summary>
    <Category("JalraTor")>
    Public Property IsEmptyNotAllowed() As Boolean
        Get
            Return _IsEmptyNotAllowed
        End Get
        Set(value As Boolean)
            _IsEmptyNotAllowed = value

            If _IsEmptyNotAllowed And Not Me.ReadOnly() And String.IsNullOrWhiteSpace(Text) Then
                setControlsAdd(_picIsEmptyNotAllowed)
            Else
                setControlsRemove(_picIsEmptyNotAllowed)
            End If
        End Set
    End Property

    Private _SelectionBox As Boolean = False
    <Category("JalraTor")>
    Public Property SelectionBox() As Boolean
        Get
            Return _SelectionBox
        End Get
        Set(value As Boolean)
            _SelectionBox = value

            If _SelectionBox Then
                setControlsAdd(PicSelection)
                TextAlign = HorizontalAlignment.Left
            Else
                setControlsRemove(PicSelection)
            End If

        End Set
    End Property

    Private _SelectionBoxOnly As Boolean = False
    <Category("JalraTor")>
    Public Property SelectionBoxOnly() As Boolean
        Get
            Return _SelectionBoxOnly
        End Get
        Set(value As Boolean)
            If _SelectionBox Then _SelectionBoxOnly = value Else _SelectionBoxOnly = False
        End Set
    End Property

    Private _ShowInfo As Boolean = False
    <Category("JalraTor")>
    Public Property ShowInfo() As Boolean
        Get
            Return _ShowInfo
        End Get
        Set(value As Boolean)
            _ShowInfo = value
            If _ShowInfo Then
                setControlsAdd(PicShowInfo)
                TextAlign = HorizontalAlignment.Left
            Else
                setControlsRemove(PicShowInfo)
            End If
        End Set
    End Property

    Private _GotoX As Boolean = False
    <Category("JalraTor")>
    Public Property GotoX() As Boolean
        Get
            Return _GotoX
        End Get
        Set(value As Boolean)
            _GotoX = value

            If _GotoX Then
                TextAlign = HorizontalAlignment.Left
            Else
                setControlsRemove(_PicGotoX)
            End If
        End Set
    End Property
    Private _DoubleControl As Boolean = False
    <Category("JalraTor")>
    Public Property DoubleControl() As Boolean
        Get
            Return _DoubleControl
        End Get
        Set(value As Boolean)

            _DoubleControl = value


            If _DoubleControl Then
                setControlsAdd(_picDoubleControl)
                TextAlign = HorizontalAlignment.Left
            Else
                setControlsRemove(_picDoubleControl)
            End If

        End Set
    End Property

    Private _DoubleControl_CaseSensitive As Boolean = False
    <Category("JalraTor")>
    Public Property DoubleControl_CaseSensitive() As Boolean
        Get
            Return _DoubleControl_CaseSensitive
        End Get
        Set(value As Boolean)

            _DoubleControl_CaseSensitive = value
        End Set
    End Property

    Private _CSAutoSize As Boolean = False
    <Category("JalraTor")>
    Public Property CsAutoSize() As Boolean
        Get
            Return _CSAutoSize
        End Get
        Set(value As Boolean)
            _CSAutoSize = value

            Me.AutoSize = value
        End Set
    End Property

    ''' <summary>
    ''' When True, Up, or Ctrl+Up in memo types, is swallowed without moving focus backward;
    ''' LastControl does the same for Down.
    ''' </summary>
    <Category("JalraTor")>
    Public Property FirstControl As Boolean = False

    <Category("JalraTor")>
    Public Property LastControl As Boolean = False


    ''' <summary>
    ''' Chooses between the per-control digit settings given to CsInitializeComponent and the
    ''' program-wide ones.
    ''' </summary>
    Public Property UseLocalNumDigs As Boolean = False

    Private _ProgramWorkflow_NumDigs As clsWorkflowProgramNumDigits = Nothing
    <Category("JalraTor")>
    Public Property ProgramWorkflow_NumDigs() As clsWorkflowProgramNumDigits
        Get
            If UseLocalNumDigs AndAlso _ProgramWorkflow_NumDigs IsNot Nothing Then
                Return _ProgramWorkflow_NumDigs

            ElseIf CsSharedFunctionLanguage IsNot Nothing AndAlso CsSharedFunctionLanguage.clsWorkflowProgram IsNot Nothing AndAlso CsSharedFunctionLanguage.clsWorkflowProgram.clsWorkflowProgramNumDigits IsNot Nothing Then
                Return CsSharedFunctionLanguage.clsWorkflowProgram.clsWorkflowProgramNumDigits
            Else
                Return New clsWorkflowProgramNumDigits
            End If
        End Get
        Set(value As clsWorkflowProgramNumDigits)
            _ProgramWorkflow_NumDigs = value

        End Set
    End Property
    ''' <summary>
    ''' Digit count for every FormatNumber call in the Text setter, looked up per TextBoxArt from
    ''' the settings above on each formatted assignment.
    ''' </summary>
    Private ReadOnly Property _MeNumDigits As Int16
        Get
            Return JalraTor.Shared.SharedFunctionLanguage.CsSharedFunctionLanguageInit.CsSharedFunctionLanguage.getDigitsFormat(Me.ProgramWorkflow_NumDigs, Me.TextBoxArt)
        End Get
    End Property

    Private _TextBoxArt As TextboxArt_Enum = TextboxArt_Enum.None
    <Category("JalraTor")>
    Public Property TextBoxArt() As TextboxArt_Enum
        Get
            Return _TextBoxArt
        End Get
        Set(value As TextboxArt_Enum)
            If value <> _TextBoxArt Then
                _TextBoxArt = value
                SetCsStyle()
            End If

            Select Case value
                Case TextboxArt_Enum.Numeric, TextboxArt_Enum.Number, TextboxArt_Enum.Day
                    setText("0")

                ' MaxLength 0 also switches off the truncation in the Text setter's Case Else and
                ' in DragDrop, which both require a positive MaxLength. Keys for Memo and
                ' ErrorInfo are handled by the memo branch of KeyDown.
                Case TextboxArt_Enum.Memo
                    MaxLength = 0
                    Multiline = True
                    AcceptsReturn = True

                Case TextboxArt_Enum.Percent_Allowance, TextboxArt_Enum.Percent_Provision, TextboxArt_Enum.Percent_SalesTax, TextboxArt_Enum.Percent_Addition
                    TextAlign = HorizontalAlignment.Right
                    setText("0 %")

                Case TextboxArt_Enum.Currency_Euro
                    TextAlign = HorizontalAlignment.Right
                    If CsSharedFunctionLanguage.ci Is Nothing Then
                        setText("0 €")
                    Else
                        setText("0 " & CsSharedFunctionLanguage.ci.NumberFormat.CurrencySymbol)
                    End If
                Case TextboxArt_Enum.Currency_Dollar
                    TextAlign = HorizontalAlignment.Right
                    setText("0 $")
                Case TextboxArt_Enum.Weight

                    TextAlign = HorizontalAlignment.Right
                    setText("0 kg")
                Case TextboxArt_Enum.Dimensions
                    TextAlign = HorizontalAlignment.Right
                    setText("0 m")
                Case TextboxArt_Enum.Dimensions_centimeter
                    TextAlign = HorizontalAlignment.Right
                    setText("0 cm")
                Case TextboxArt_Enum.Dimensions_millimeter
                    TextAlign = HorizontalAlignment.Right
                    setText("0 mm")
                Case TextboxArt_Enum.Volume
                    TextAlign = HorizontalAlignment.Right
                    setText("0 m³")
                Case TextboxArt_Enum.Volume_centimeter
                    TextAlign = HorizontalAlignment.Right
                    setText("0 cm³")
                Case TextboxArt_Enum.Volume_millimeter
                    TextAlign = HorizontalAlignment.Right
                    setText("0 mm³")
                ' Lot is right-aligned but gets no default text.
                Case TextboxArt_Enum.Lot
                    TextAlign = HorizontalAlignment.Right

                ' ErrorMsg is a read-only multiline display and ErrorInfo its editable variant;
                ' both get their own style in SetCsStyle and are skipped by the ReadOnlyChanged
                ' restyling.
                Case TextboxArt_Enum.ErrorMsg
                    MaxLength = 0
                    Multiline = True
                    [ReadOnly] = True
                Case TextboxArt_Enum.ErrorInfo
                    MaxLength = 0
                    Multiline = True
                    AcceptsReturn = True
                    [ReadOnly] = False

            End Select

            ' Runs last, so it overrides the right alignment set for the unit types above, because
            ' these three icons dock on the right.
            If SelectionBox Or ShowInfo Or DoubleControl Then
                TextAlign = HorizontalAlignment.Left
            End If


        End Set
    End Property

    ''' <summary>
    ''' Where the caret goes when the box gets focus: select all, start, end, or leave it as is
    ''' (NONE).
    ''' </summary>
    Enum TextBoxSelectionCharacter_Enum
        NONE
        SELECTALL
        SETCURSORBEGIN
        SETCURSOREND
    End Enum

    ''' <summary>
    ''' The values are not contiguous, and Volume_meter and Dimensions_meter share their values with
    ''' Volume and Dimensions, so any test for one of them also matches its alias.
    ''' </summary>
    Enum TextboxArt_Enum
        None = 0
        Normal = 1
        Memo = 2
        Numeric = 3
        Number = 4
        Mail = 5
        Url = 6
        Phone = 7
        File = 8
        Search = 9
        Percent_Allowance = 10
        Percent_Provision = 11
        Percent_SalesTax = 12
        Percent_Addition = 13
        Day = 15
        Lot = 20
        Currency_Euro = 21
        Weight = 22
        Volume = 23
        Volume_meter = 23
        Volume_centimeter = 51
        Volume_millimeter = 52
        Currency_Dollar = 24
        Dimensions = 25
        Dimensions_meter = 25
        Dimensions_centimeter = 26
        Dimensions_millimeter = 27
        IBAN = 31
        Alpha = 41
        ErrorMsg = 101
        ErrorInfo = 102
    End Enum

    ''' <summary>
    ''' Read by GotFocus and after a gross-to-net conversion; it is usually set through
    ''' SetSelectionCharacter.
    ''' </summary>
    <Category("JalraTor")>
    Public Property TextBoxSelectionCharacter As TextBoxSelectionCharacter_Enum

    <Category("JalraTor")>
    Public Property NumDigitsAfterDecimal As Integer = 0

    ''' <summary>
    ''' Taken from the active style entry in SetCsStyle; when True, SetCsStyle and SizeChanged clip
    ''' the control to a rounded outline through CtrlRound.
    ''' </summary>
    Private CtrlRounded As Boolean = False

#End Region

#Region "Instanceneration / clsinitialisierung"
    ''' <summary>
    ''' AllowDrop enables the DragEnter and DragDrop handlers. SetCsStyle uses whatever global
    ''' language and style are loaded at construction time and runs again whenever TextBoxArt
    ''' changes.
    ''' </summary>
    Public Sub New()

        AutoSize = _CSAutoSize
        AllowDrop = True
        Me.SetCsStyle()
    End Sub

    ''' <summary>
    ''' Only stores the local digit settings, which take effect only when UseLocalNumDigs is also
    ''' True.
    ''' </summary>
    Public Sub CsInitializeComponent(ProgramWorkflow_NumDigs As clsWorkflowProgramNumDigits)
        Me.ProgramWorkflow_NumDigs = ProgramWorkflow_NumDigs
    End Sub

    Private Delegate Sub DisposeDelegate(ByVal disposing As Boolean)
    ''' <summary>
    ''' Marshals an explicit Dispose to the UI thread first, since the icons are child controls
    ''' owned by that thread; the finalizer's call has no window left to marshal to.
    ''' Exceptions while releasing icons are swallowed, breaking only under an attached
    ''' debugger, so MyBase.Dispose still runs.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Me.InvokeRequired Then


            Dim Delegate_Dispose As New DisposeDelegate(AddressOf Dispose)
            Me.Invoke(Delegate_Dispose, New Object() {disposing})
        Else

            Try

                If MeToolTip IsNot Nothing Then MeToolTip.Dispose()
                MeToolTip = Nothing

                ' Detaching the lambda from the container's Layout event drops the container's
                ' reference to this box.
                If _LayoutForm IsNot Nothing AndAlso _LayoutHandler IsNot Nothing Then RemoveHandler _LayoutForm.Layout, _LayoutHandler
                _LayoutForm = Nothing
                _LayoutHandler = Nothing

                If _picDoubleControlToolTip IsNot Nothing Then _picDoubleControlToolTip.Dispose()
                _picDoubleControlToolTip = Nothing
                If _picIsEmptyNotAllowedToolTip IsNot Nothing Then _picIsEmptyNotAllowedToolTip.Dispose()
                _picIsEmptyNotAllowedToolTip = Nothing

                _Text = Nothing
                _TooltipTextText = Nothing

                _ErrorMsg_Numeric = Nothing
                _ErrorMsg_Alpha = Nothing
                _ErrorMsg_Number = Nothing
                _ErrorMsg_EMail = Nothing
                _ErrorMsg_URL = Nothing
                _ErrorMsg_Phone = Nothing
                _ErrorMsg_File = Nothing
                _ErrorMsg_IBAN = Nothing

                _ErrorMsg_TextTooLarge = Nothing
                _ErrorMsg_NumericValueTooSmall = Nothing
                _ErrorMsg_NumericValueTooLarge = Nothing

                If PicSelection IsNot Nothing AndAlso Not PicSelection.Disposing AndAlso Not PicSelection.IsDisposed Then PicSelection.Dispose()
                ' Assigning Nothing to a WithEvents field also detaches the Handles subscriptions
                ' of that field.
                PicSelection = Nothing

                If _picSelectionToolTip IsNot Nothing Then _picSelectionToolTip.Dispose()
                _picSelectionToolTip = Nothing


                If PicGrossInputAllowed IsNot Nothing AndAlso Not PicGrossInputAllowed.Disposing AndAlso Not PicGrossInputAllowed.IsDisposed Then PicGrossInputAllowed.Dispose()
                PicGrossInputAllowed = Nothing
                If _PicGrossInputAllowedToolTip IsNot Nothing Then _PicGrossInputAllowedToolTip.Dispose()
                _PicGrossInputAllowedToolTip = Nothing

                If PicShowInfo IsNot Nothing AndAlso Not PicShowInfo.Disposing AndAlso Not PicShowInfo.IsDisposed Then PicShowInfo.Dispose()
                PicShowInfo = Nothing
                If _picShowInfoToolTip IsNot Nothing Then _picShowInfoToolTip.Dispose()
                _picShowInfoToolTip = Nothing

                If _PicGotoX IsNot Nothing AndAlso Not _PicGotoX.Disposing AndAlso Not _PicGotoX.IsDisposed Then _PicGotoX.Dispose()
                _PicGotoX = Nothing
                If _PicGotoX_ToolTip IsNot Nothing Then _PicGotoX_ToolTip.Dispose()
                _PicGotoX_ToolTip = Nothing

                If _picDoubleControl IsNot Nothing AndAlso Not _picDoubleControl.Disposing AndAlso Not _picDoubleControl.IsDisposed Then _picDoubleControl.Dispose()
                _picDoubleControl = Nothing
                _DoubleControl_Msg = Nothing

                If _picIsEmptyNotAllowed IsNot Nothing AndAlso Not _picIsEmptyNotAllowed.Disposing AndAlso Not _picIsEmptyNotAllowed.IsDisposed Then _picIsEmptyNotAllowed.Dispose()

                _picIsEmptyNotAllowed = Nothing
                _IsEmptyNotAllowed_Msg = Nothing

                If _picError IsNot Nothing AndAlso Not _picError.Disposing AndAlso Not _picError.IsDisposed Then _picError.Dispose()
                _picError = Nothing

                If _picErrorToolTip IsNot Nothing Then _picErrorToolTip.Dispose()
                _picErrorToolTip = Nothing

                If _picWarning IsNot Nothing AndAlso Not _picWarning.Disposing AndAlso Not _picWarning.IsDisposed Then _picWarning.Dispose()
                _picWarning = Nothing
                If _picWarningToolTip IsNot Nothing Then _picWarningToolTip.Dispose()
                _picWarningToolTip = Nothing

            Catch ex As Exception
                If Debugger.IsAttached Then Debugger.Break()
            End Try
            ' Both setters only store Nothing and skip their copying, so this just drops the
            ' references.
            Me.Language = Nothing
            Me.LanguageMsg = Nothing
            MyBase.Dispose(disposing)
        End If
    End Sub

#End Region

#Region "Style"

    ''' <summary>
    ''' Runs before MyBase.OnReadOnlyChanged raises ReadOnlyChanged, so the goto icon is set up
    ''' before Me_ReadOnlyChanged restyles the box. A read-only box with GotoX gets the enabled icon
    ''' and a fresh tooltip only if it has text, and otherwise the disabled icon with an empty
    ''' tooltip. Unlike TextChanged, this path does not look at Tag.
    ''' </summary>
    Protected Overrides Sub OnReadOnlyChanged(e As EventArgs)
        If Me.ReadOnly And GotoX Then
            If Me.Text.Length > 0 Then
                _PicGotoX.Image = CSGroundControlStyles.TextBoxStyle.img_TextBox_GotoX.Enabled
                If _PicGotoX_ToolTip IsNot Nothing Then _PicGotoX_ToolTip.Dispose()
                _PicGotoX_ToolTip = New ToolTip
                _PicGotoX_ToolTip.SetToolTip(_PicGotoX, _PicGotoX_Tooltip_Msg)
            Else
                _PicGotoX.Image = CSGroundControlStyles.TextBoxStyle.img_TextBox_GotoX.Disabled
                _PicGotoX_ToolTip.SetToolTip(_PicGotoX, "")

            End If

            setControlsAdd(_PicGotoX)
            Me.Refresh()

        Else
            setControlsRemove(_PicGotoX)
        End If
        MyBase.OnReadOnlyChanged(e)
    End Sub

    ''' <summary>
    ''' Pulls messages from the global language, then applies font (scaled by AutoScaleValue),
    ''' colours and border from the style entry chosen by type, read-only state and isAdditionField.
    ''' For non-error types it also rebuilds the double-control and empty-field tooltips, sizes
    ''' those icons and the error icon square at the current height, docks them right and clears the
    ''' error tooltip.
    ''' </summary>
    Public Sub SetCsStyle()

        ' Skipped when no global language is loaded, which leaves the default messages in place.
        If CSLanguageInit.CSlanguage IsNot Nothing Then
            Me.LanguageMsg = CSLanguageInit.CSlanguage.txt_ErrorMsg
            _PicGotoX_Tooltip_Msg = CSLanguageInit.CSlanguage.tt_Textbox_GotoX
        End If

        ' The error display types get their fixed style and skip the icon setup below.
        If TextBoxArt = TextboxArt_Enum.ErrorMsg Then
            Me.Font = CSForm.GetScaleFont(CSGroundControlStyles.TextBoxStyle.TextBox_ErrorMessage.Font, AutoScaleValue)

            Me.BackColor = CSGroundControlStyles.TextBoxStyle.TextBox_ErrorMessage.BackColor
            Me.ForeColor = CSGroundControlStyles.TextBoxStyle.TextBox_ErrorMessage.ForeColor
            Me.BorderStyle = CSGroundControlStyles.TextBoxStyle.TextBox_ErrorMessage.BorderStyle
            CtrlRounded = CSGroundControlStyles.TextBoxStyle.TextBox_ErrorMessage.Rounded
        ElseIf TextBoxArt = TextboxArt_Enum.ErrorInfo Then
            Me.Font = CSForm.GetScaleFont(CSGroundControlStyles.TextBoxStyle.TextBox_ErrorInfo.Font, AutoScaleValue)

            Me.BackColor = CSGroundControlStyles.TextBoxStyle.TextBox_ErrorInfo.BackColor
            Me.ForeColor = CSGroundControlStyles.TextBoxStyle.TextBox_ErrorInfo.ForeColor
            Me.BorderStyle = CSGroundControlStyles.TextBoxStyle.TextBox_ErrorInfo.BorderStyle
            CtrlRounded = CSGroundControlStyles.TextBoxStyle.TextBox_ErrorInfo.Rounded

        Else
            If Me.ReadOnly Then
                If Me.isAdditionField Then
                    Me.Font = CSForm.GetScaleFont(CSGroundControlStyles.TextBoxStyle.TextBox_Addition_Disabled.Font, AutoScaleValue)

                    Me.BackColor = CSGroundControlStyles.TextBoxStyle.TextBox_Addition_Disabled.BackColor
                    Me.ForeColor = CSGroundControlStyles.TextBoxStyle.TextBox_Addition_Disabled.ForeColor
                    Me.BorderStyle = CSGroundControlStyles.TextBoxStyle.TextBox_Addition_Disabled.BorderStyle
                    CtrlRounded = CSGroundControlStyles.TextBoxStyle.TextBox_Addition_Disabled.Rounded
                Else
                    Me.Font = CSForm.GetScaleFont(CSGroundControlStyles.TextBoxStyle.TextBox_Disabled.Font, AutoScaleValue)

                    Me.BackColor = CSGroundControlStyles.TextBoxStyle.TextBox_Disabled.BackColor
                    Me.ForeColor = CSGroundControlStyles.TextBoxStyle.TextBox_Disabled.ForeColor
                    Me.BorderStyle = CSGroundControlStyles.TextBoxStyle.TextBox_Disabled.BorderStyle
                    CtrlRounded = CSGroundControlStyles.TextBoxStyle.TextBox_Disabled.Rounded
                End If

                PicSelection.Image = CSGroundControlStyles.TextBoxStyle.img_TextBox_Selection.Disabled
                PicShowInfo.Image = CSGroundControlStyles.TextBoxStyle.img_TextBox_ShowInfo.Disabled
                PicGrossInputAllowed.Image = CSGroundControlStyles.TextBoxStyle.img_TextBox_GrossInputAllowed.Disabled

            Else
                If Me.isAdditionField Then
                    Me.Font = CSForm.GetScaleFont(CSGroundControlStyles.TextBoxStyle.TextBox_Addition_Enabled.Font, AutoScaleValue)

                    Me.BackColor = CSGroundControlStyles.TextBoxStyle.TextBox_Addition_Enabled.BackColor
                    Me.ForeColor = CSGroundControlStyles.TextBoxStyle.TextBox_Addition_Enabled.ForeColor
                    Me.BorderStyle = CSGroundControlStyles.TextBoxStyle.TextBox_Addition_Enabled.BorderStyle
                    CtrlRounded = CSGroundControlStyles.TextBoxStyle.TextBox_Addition_Enabled.Rounded
                Else
                    Me.Font = CSForm.GetScaleFont(CSGroundControlStyles.TextBoxStyle.TextBox_Enabled.Font, AutoScaleValue)

                    Me.BackColor = CSGroundControlStyles.TextBoxStyle.TextBox_Enabled.BackColor
                    Me.ForeColor = CSGroundControlStyles.TextBoxStyle.TextBox_Enabled.ForeColor
                    Me.BorderStyle = CSGroundControlStyles.TextBoxStyle.TextBox_Enabled.BorderStyle
                    CtrlRounded = CSGroundControlStyles.TextBoxStyle.TextBox_Enabled.Rounded
                End If

                PicSelection.Image = CSGroundControlStyles.TextBoxStyle.img_TextBox_Selection.Enabled
                PicShowInfo.Image = CSGroundControlStyles.TextBoxStyle.img_TextBox_ShowInfo.Enabled
                PicGrossInputAllowed.Image = CSGroundControlStyles.TextBoxStyle.img_TextBox_GrossInputAllowed.Enabled

            End If

            MeToolTip.BackColor = CSGroundControlStyles.ToolTipStyle.ToolTipBackColor
            MeToolTip.ForeColor = CSGroundControlStyles.ToolTipStyle.ToolTipForeColor
            MeToolTip.IsBalloon = CSGroundControlStyles.ToolTipStyle.ToolTipIsBalloon

            ' The previous tooltip is disposed before it is replaced, so repeated calls, one for
            ' each TextBoxArt change, do not pile up tooltip instances.
            If _picDoubleControlToolTip IsNot Nothing Then _picDoubleControlToolTip.Dispose()
            Dim Tooltip_DoubleControl As New ToolTip
            _picDoubleControlToolTip = Tooltip_DoubleControl
            Tooltip_DoubleControl.BackColor = CSGroundControlStyles.ToolTipStyle.ToolTipBackColor
            Tooltip_DoubleControl.ForeColor = CSGroundControlStyles.ToolTipStyle.ToolTipForeColor
            Tooltip_DoubleControl.IsBalloon = CSGroundControlStyles.ToolTipStyle.ToolTipIsBalloon

            Me._picDoubleControl.BackColor = Color.Transparent
            ' Width is set to Height to keep the icon square, so a 23 pixel high box gets a 23x23
            ' icon; SizeChanged repeats this after each resize.
            Me._picDoubleControl.Height = Me.Height
            Me._picDoubleControl.Width = Me.Height
            Me._picDoubleControl.Dock = DockStyle.Right
            Me._picDoubleControl.Cursor = Cursors.Arrow
            Tooltip_DoubleControl.SetToolTip(Me._picDoubleControl, _DoubleControl_Msg)
            Me._picDoubleControl.Image = CSGroundControlStyles.TextBoxStyle.img_TextBox_DoubleControl

            Me._picWarning.Cursor = Cursors.Arrow
            Me._picWarning.Image = CSGroundControlStyles.TextBoxStyle.img_TextBox_Warning

            If Me.ReadOnly Then
                Me._PicGotoX.Image = CSGroundControlStyles.TextBoxStyle.img_TextBox_GotoX.Enabled
            Else
                Me._PicGotoX.Image = CSGroundControlStyles.TextBoxStyle.img_TextBox_GotoX.Disabled
            End If

            If _picIsEmptyNotAllowedToolTip IsNot Nothing Then _picIsEmptyNotAllowedToolTip.Dispose()
            Dim Tooltip_IsEmpty As New ToolTip
            _picIsEmptyNotAllowedToolTip = Tooltip_IsEmpty
            Tooltip_IsEmpty.BackColor = CSGroundControlStyles.ToolTipStyle.ToolTipBackColor
            Tooltip_IsEmpty.ForeColor = CSGroundControlStyles.ToolTipStyle.ToolTipForeColor
            Tooltip_IsEmpty.IsBalloon = CSGroundControlStyles.ToolTipStyle.ToolTipIsBalloon

            Me._picIsEmptyNotAllowed.BackColor = Color.Transparent
            Me._picIsEmptyNotAllowed.Height = Me.Height
            Me._picIsEmptyNotAllowed.Width = Me.Height
            Me._picIsEmptyNotAllowed.Dock = DockStyle.Right
            Me._picIsEmptyNotAllowed.Cursor = Cursors.Arrow
            Tooltip_IsEmpty.SetToolTip(Me._picIsEmptyNotAllowed, _IsEmptyNotAllowed_Msg)
            Me._picIsEmptyNotAllowed.Image = CSGroundControlStyles.TextBoxStyle.img_TextBox_IsEmptyNotAllowed

            Me._picErrorToolTip.BackColor = CSGroundControlStyles.ToolTipStyle.ToolTipBackColor
            Me._picErrorToolTip.ForeColor = CSGroundControlStyles.ToolTipStyle.ToolTipForeColor
            Me._picErrorToolTip.IsBalloon = CSGroundControlStyles.ToolTipStyle.ToolTipIsBalloon

            Me._picError.BackColor = Color.Transparent
            Me._picError.Height = Me.Height
            Me._picError.Width = Me.Height
            Me._picError.Dock = DockStyle.Right
            Me._picError.Cursor = Cursors.Arrow
            Me._picErrorToolTip.SetToolTip(Me._picError, "")
            Me._picError.Image = CSGroundControlStyles.TextBoxStyle.img_TextBox_Error

        End If

        ' The outline depends on the current width and height, so it is clipped again here after
        ' the style may have changed the font and thus the height.
        If CtrlRounded Then JalraTor.Shared.SharedFunctionLanguage.CsSharedFunctionLanguageInit.CsSharedFunctionLanguage.CtrlRound(Me, 0, 0, Me.Width, Me.Height)

    End Sub

#End Region

#Region "Shared Functions"
    ''' <summary>
    ''' Lets a form give number-like fields one caret behaviour, for example SELECTALL so typing
    ''' replaces the value, and text fields another. Day is not in this list and gets the normal
    ''' mode. With SurpressSelectionOnFocusComplete set, both arguments are ignored and the mode
    ''' becomes NONE.
    ''' </summary>
    Public Sub SetSelectionCharacter(SelectionCharacterNormal As TextBoxSelectionCharacter_Enum, SelectionCharacterNumber As TextBoxSelectionCharacter_Enum)
        If SurpressSelectionOnFocusComplete = True Then
            TextBoxSelectionCharacter = TextBoxSelectionCharacter_Enum.NONE
            Exit Sub
        End If

        Select Case TextBoxArt
            Case TextboxArt_Enum.Numeric, TextboxArt_Enum.Number, TextboxArt_Enum.Lot,
          TextboxArt_Enum.Currency_Euro, TextboxArt_Enum.Currency_Dollar,
          TextboxArt_Enum.Percent_Allowance, TextboxArt_Enum.Percent_Provision, TextboxArt_Enum.Percent_SalesTax, TextboxArt_Enum.Percent_Addition,
          TextboxArt_Enum.Weight,
          TextboxArt_Enum.Volume, TextboxArt_Enum.Volume_centimeter, TextboxArt_Enum.Volume_millimeter,
          TextboxArt_Enum.Dimensions, TextboxArt_Enum.Dimensions_centimeter, TextboxArt_Enum.Dimensions_millimeter
                TextBoxSelectionCharacter = SelectionCharacterNumber
            Case Else
                TextBoxSelectionCharacter = SelectionCharacterNormal
        End Select

    End Sub

    ''' <summary>
    ''' Returns True only for an editable box that must not be empty and holds nothing or only
    ''' whitespace; EmptyFieldName then receives the Language label and focus moves here. Example:
    ''' label "Name" and text "  " give True with EmptyFieldName = "Name". Read-only boxes always
    ''' return False with an empty name.
    ''' </summary>
    Public Function isEmptyError(ByRef EmptyFieldName As String) As Boolean

        EmptyFieldName = ""

        If Not Me.ReadOnly Then
            If _IsEmptyNotAllowed And String.IsNullOrWhiteSpace(Text) Then
                EmptyFieldName = Me._Text

                Me.Focus()

                Return True
            End If
        End If

        Return False
    End Function

#End Region

#Region "Events"

#Region "GotFocus"
    ''' <summary>
    ''' Applies the focused style and raises SetHelpText, then applies the caret mode and, for unit
    ''' types, replaces the text by the bare number. _NoFormat stays True through the whole handler,
    ''' so those setText calls are not formatted back. Example with comma decimals: "1.234,50 €"
    ''' becomes "1234,50". For read-only boxes only _NoFormat is toggled.
    ''' </summary>
    Private Sub Me_GotFocus(sender As Object, e As System.EventArgs) Handles MyBase.GotFocus

        _NoFormat = True
        If Not Me.ReadOnly Then
            RaiseEvent SetHelpText(Me._Text)

            If isAdditionField Then
                Me.Font = CSForm.GetScaleFont(CSGroundControlStyles.TextBoxStyle.TextBox_Addition_Focused.Font, AutoScaleValue)

                Me.BackColor = CSGroundControlStyles.TextBoxStyle.TextBox_Addition_Focused.BackColor
                Me.ForeColor = CSGroundControlStyles.TextBoxStyle.TextBox_Addition_Focused.ForeColor
                Me.BorderStyle = CSGroundControlStyles.TextBoxStyle.TextBox_Addition_Focused.BorderStyle
            Else
                Me.Font = CSForm.GetScaleFont(CSGroundControlStyles.TextBoxStyle.TextBox_Focused.Font, AutoScaleValue)

                Me.BackColor = CSGroundControlStyles.TextBoxStyle.TextBox_Focused.BackColor
                Me.ForeColor = CSGroundControlStyles.TextBoxStyle.TextBox_Focused.ForeColor
                Me.BorderStyle = CSGroundControlStyles.TextBoxStyle.TextBox_Focused.BorderStyle
            End If

            If Not SurpressSelectionOnFocusComplete Then
                Select Case TextBoxSelectionCharacter
                    Case TextBoxSelectionCharacter_Enum.SELECTALL : Me.SelectAll()
                    Case TextBoxSelectionCharacter_Enum.SETCURSORBEGIN : Me.SelectionStart = 0
                    Case TextBoxSelectionCharacter_Enum.SETCURSOREND : Me.SelectionStart = Me.TextLength
                End Select
            End If


            If TextBoxArt = TextboxArt_Enum.Percent_Allowance _
                Or TextBoxArt = TextboxArt_Enum.Percent_Addition _
                Or TextBoxArt = TextboxArt_Enum.Percent_Provision _
                Or TextBoxArt = TextboxArt_Enum.Percent_SalesTax _
                Or TextBoxArt = TextboxArt_Enum.Currency_Euro _
                Or TextBoxArt = TextboxArt_Enum.Currency_Dollar _
                Or TextBoxArt = TextboxArt_Enum.Weight _
                Or TextBoxArt = TextboxArt_Enum.Volume _
                Or TextBoxArt = TextboxArt_Enum.Volume _
                Or TextBoxArt = TextboxArt_Enum.Volume_centimeter _
                Or TextBoxArt = TextboxArt_Enum.Volume_millimeter _
                Or TextBoxArt = TextboxArt_Enum.Dimensions _
                Or TextBoxArt = TextboxArt_Enum.Dimensions _
                Or TextBoxArt = TextboxArt_Enum.Dimensions_centimeter _
                Or TextBoxArt = TextboxArt_Enum.Dimensions_millimeter _
                Or TextBoxArt = TextboxArt_Enum.Number _
                Or TextBoxArt = TextboxArt_Enum.Day Then

                ' Without a culture the period is removed as the thousands separator; with one,
                ' the culture's currency group separator is removed. This is what lets the pattern
                ' in IsValidValue, which allows no grouping, accept the value later.
                If CsSharedFunctionLanguage.ci Is Nothing Then
                    setText(Text.Replace(" ", "").Replace(ChrW(8364), "").Replace("Fr.", "").Replace("CHF", "").Replace("%", "").Replace(".", "").Replace("kg", "").Replace("³", "").Replace("m", "").Replace("c", "").Replace("$", ""))
                Else
                    setText(Text.Replace(" ", "").Replace(ChrW(8364), "").Replace("Fr.", "").Replace("CHF", "").Replace("%", "").Replace(CsSharedFunctionLanguage.ci.NumberFormat.CurrencyGroupSeparator, "").Replace("kg", "").Replace("³", "").Replace("m", "").Replace("c", "").Replace("$", ""))
                End If
            End If

            ' Entering the field clears the manual-empty mark; only another Shift+Esc or
            ' Shift+Delete sets it again.
            _ManualEmpty = False
        End If
        _NoFormat = False
    End Sub
#End Region

#Region "KeyDown"
    Private Sub Me_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Ctrl+A selects everything even in read-only boxes, and the key is suppressed.
        If e.KeyCode = Keys.A And e.Control Then
            Me.SelectAll()
            e.SuppressKeyPress = True
        End If

        If Not Me.ReadOnly Then
            ' KeyDown runs before KeyPress, so removing the error icon here clears it on every key
            ' of an editable box; KeyPress adds it back only if that key's character is rejected.
            setControlsRemove(_picError)

            ' Memo-like types keep plain Enter and the arrows for editing, so navigation needs
            ' Ctrl: Ctrl+Enter and Ctrl+Down move forward, and Ctrl+Up moves backward. Shift+Esc,
            ' Alt+Esc and Shift+Delete clear the text.
            If TextBoxArt = TextboxArt_Enum.Memo Or TextBoxArt = TextboxArt_Enum.ErrorInfo Then
                Select Case e.KeyCode


                    Case Keys.Enter
                        If e.Control Then
                            Me.AcceptsTab = False
                            SendKeys.Send("{TAB}")
                            Me.AcceptsTab = True
                            e.SuppressKeyPress = True
                        End If

                    Case Keys.Up
                        If e.Control Then
                            If FirstControl = False Then
                                Me.AcceptsTab = False
                                SendKeys.Send("+{TAB}")
                                Me.AcceptsTab = True
                            End If
                            e.SuppressKeyPress = True
                        End If

                    Case Keys.Down
                        If e.Control Then
                            If LastControl = False Then
                                Me.AcceptsTab = False
                                SendKeys.Send("{TAB}")
                                Me.AcceptsTab = True
                            End If
                            e.SuppressKeyPress = True
                        End If

                    Case Keys.Escape
                        If e.Shift Or e.Alt Then
                            ' Unlike the single-line branch, this sets neither _NoFormat nor
                            ' ManualEmpty; Memo and ErrorInfo are not unit-formatted by the Text
                            ' setter anyway.
                            setText("")
                            e.SuppressKeyPress = True
                        End If

                    Case Keys.Delete
                        If e.Shift Then
                            setText("")
                            e.SuppressKeyPress = True
                        End If

                End Select
            Else

                ' Enter first commits a pending gross entry instead of moving on, so the net value
                ' appears before the user leaves. For Search, Enter is left unsuppressed, and
                ' every other type turns it into TAB. Up and Down are always suppressed and move
                ' focus unless the box is marked first or last.
                Select Case e.KeyCode
                    Case Keys.Enter
                        If isGrossInput Then
                            isGrossInput = False
                            e.SuppressKeyPress = True
                        ElseIf TextBoxArt <> TextboxArt_Enum.Search Then
                            SendKeys.SendWait("{TAB}")
                            e.SuppressKeyPress = True
                        End If
                    Case Keys.Up
                        If FirstControl = False Then
                            SendKeys.SendWait("+{TAB}")
                        End If
                        e.SuppressKeyPress = True
                    Case Keys.Down
                        If LastControl = False Then
                            SendKeys.SendWait("{TAB}")
                        End If
                        e.SuppressKeyPress = True
                    Case Keys.Escape
                        If e.Shift Then
                            ' _NoFormat stops the numeric types from turning "" into a formatted
                            ' 0, so the box really ends up empty, and ManualEmpty records that the
                            ' user did this.
                            _NoFormat = True
                            setText("")
                            e.SuppressKeyPress = True
                            _NoFormat = False
                            _ManualEmpty = True
                        End If
                    Case Keys.Delete
                        If e.Shift Then
                            _NoFormat = True
                            setText("")
                            e.SuppressKeyPress = True
                            _NoFormat = False
                            _ManualEmpty = True
                        End If
                    Case Else
                        ' With SelectionBoxOnly every other key is suppressed, so the content
                        ' cannot be edited from the keyboard.
                        If _SelectionBoxOnly Then
                            e.SuppressKeyPress = True
                        End If
                End Select
            End If
        End If
    End Sub
#End Region

#Region "KeyUp"
    Private Sub Me_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' Ends the typing window opened in KeyPress; TextChanged after this point counts as
        ' programmatic.
        _ManualInput = False
    End Sub
#End Region

#Region "KeyPress"
    ''' <summary>
    ''' Filters single characters per type by replacing rejected ones with Char.MinValue and showing
    ''' the error icon with that type's message. Text inserted by pasting or dropping is not
    ''' filtered here, and checking it is left to IsValidValue on LostFocus.
    ''' </summary>
    Private Sub Me_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If Not Me.ReadOnly Then
            If _SelectionBoxOnly Then
                e.KeyChar = Char.MinValue
                Exit Sub
            End If

            ' Enter does not count as typing, so it never opens a manual-change window.
            If e.KeyChar <> ChrW(Keys.Return) Then _ManualInput = True

            ' Characters 3, 24 and 22 are the control codes produced by Ctrl+C, Ctrl+X and Ctrl+V;
            ' they skip the per-type filter so these shortcuts reach the TextBox in every type.
            If e.KeyChar <> ChrW(3) _
    And e.KeyChar <> ChrW(24) _
    And e.KeyChar <> ChrW(22) Then
                ' Escape and Backspace pass every filter, so deleting is always possible.
                If e.KeyChar <> ChrW(Keys.Escape) And e.KeyChar <> ChrW(Keys.Back) Then
                    Select Case TextBoxArt

                        Case TextboxArt_Enum.Numeric
                            ' Numeric accepts only the digits 0 to 9, with no sign or separator.
                            If Not e.KeyChar = "0" And Not e.KeyChar = "1" And Not e.KeyChar = "2" And Not e.KeyChar = "3" _
                            And Not e.KeyChar = "4" And Not e.KeyChar = "5" And Not e.KeyChar = "6" And Not e.KeyChar = "7" _
                            And Not e.KeyChar = "8" And Not e.KeyChar = "9" Then
                                e.KeyChar = Char.MinValue
                                _picErrorToolTip.SetToolTip(_picError, _ErrorMsg_Numeric)
                                setControlsAdd(_picError)
                            End If

                        Case TextboxArt_Enum.Alpha
                            If Not e.KeyChar = "A" And Not e.KeyChar = "a" And Not e.KeyChar = "B" And Not e.KeyChar = "b" _
                            And Not e.KeyChar = "C" And Not e.KeyChar = "c" And Not e.KeyChar = "D" And Not e.KeyChar = "d" _
                            And Not e.KeyChar = "E" And Not e.KeyChar = "e" And Not e.KeyChar = "F" And Not e.KeyChar = "f" _
                            And Not e.KeyChar = "G" And Not e.KeyChar = "g" And Not e.KeyChar = "H" And Not e.KeyChar = "h" _
                            And Not e.KeyChar = "I" And Not e.KeyChar = "i" And Not e.KeyChar = "J" And Not e.KeyChar = "j" _
                            And Not e.KeyChar = "K" And Not e.KeyChar = "k" And Not e.KeyChar = "L" And Not e.KeyChar = "l" _
                            And Not e.KeyChar = "M" And Not e.KeyChar = "m" And Not e.KeyChar = "N" And Not e.KeyChar = "n" _
                            And Not e.KeyChar = "O" And Not e.KeyChar = "o" And Not e.KeyChar = "P" And Not e.KeyChar = "p" _
                            And Not e.KeyChar = "Q" And Not e.KeyChar = "q" And Not e.KeyChar = "R" And Not e.KeyChar = "r" _
                            And Not e.KeyChar = "S" And Not e.KeyChar = "s" And Not e.KeyChar = "T" And Not e.KeyChar = "t" _
                            And Not e.KeyChar = "U" And Not e.KeyChar = "u" And Not e.KeyChar = "V" And Not e.KeyChar = "v" _
                            And Not e.KeyChar = "W" And Not e.KeyChar = "w" And Not e.KeyChar = "X" And Not e.KeyChar = "x" _
                            And Not e.KeyChar = "Y" And Not e.KeyChar = "y" And Not e.KeyChar = "Z" And Not e.KeyChar = "z" Then
                                e.KeyChar = Char.MinValue
                                _picErrorToolTip.SetToolTip(_picError, _ErrorMsg_Alpha)
                                setControlsAdd(_picError)
                            End If

                        Case TextboxArt_Enum.Phone
                            If Not e.KeyChar = " " And Not e.KeyChar = "0" And Not e.KeyChar = "1" And Not e.KeyChar = "2" _
                            And Not e.KeyChar = "3" And Not e.KeyChar = "4" And Not e.KeyChar = "5" And Not e.KeyChar = "6" _
                            And Not e.KeyChar = "7" And Not e.KeyChar = "8" And Not e.KeyChar = "9" And Not e.KeyChar = "-" Then
                                e.KeyChar = Char.MinValue
                                _picErrorToolTip.SetToolTip(_picError, _ErrorMsg_Phone)
                                setControlsAdd(_picError)
                            End If

                        ' Accepts digits, the minus sign and the decimal separator, which is the
                        ' comma without a language culture and the culture's currency decimal
                        ' separator otherwise. Percent_SalesTax is not in this list and has no
                        ' keystroke filter.
                        Case TextboxArt_Enum.Number, TextboxArt_Enum.Percent_Allowance, TextboxArt_Enum.Percent_Addition, TextboxArt_Enum.Percent_Provision,
         TextboxArt_Enum.Day, TextboxArt_Enum.Lot, _
         TextboxArt_Enum.Currency_Euro, _
         TextboxArt_Enum.Weight, _
         TextboxArt_Enum.Volume, TextboxArt_Enum.Volume_centimeter, TextboxArt_Enum.Volume_millimeter, _
         TextboxArt_Enum.Currency_Dollar, _
         TextboxArt_Enum.Dimensions, _
         TextboxArt_Enum.Dimensions_centimeter, TextboxArt_Enum.Dimensions_millimeter
                            'Dezimalseparator Komma
                            If CsSharedFunctionLanguage.ci Is Nothing Then
                                If Not e.KeyChar = "," And Not e.KeyChar = "-" And Not e.KeyChar = "0" And Not e.KeyChar = "1" And Not e.KeyChar = "2" _
                                And Not e.KeyChar = "3" And Not e.KeyChar = "4" And Not e.KeyChar = "5" And Not e.KeyChar = "6" _
                                And Not e.KeyChar = "7" And Not e.KeyChar = "8" And Not e.KeyChar = "9" Then
                                    e.KeyChar = Char.MinValue
                                    _picErrorToolTip.SetToolTip(_picError, _ErrorMsg_Number)
                                    setControlsAdd(_picError)
                                End If
                                'Lokaler Dezimalseparator
                            Else
                                If Not e.KeyChar = CsSharedFunctionLanguage.ci.NumberFormat.CurrencyDecimalSeparator And Not e.KeyChar = "-" _
                                And Not e.KeyChar = "0" And Not e.KeyChar = "1" And Not e.KeyChar = "2" And Not e.KeyChar = "3" _
                                And Not e.KeyChar = "4" And Not e.KeyChar = "5" And Not e.KeyChar = "6" And Not e.KeyChar = "7" _
                                And Not e.KeyChar = "8" And Not e.KeyChar = "9" Then
                                    e.KeyChar = Char.MinValue
                                    _picErrorToolTip.SetToolTip(_picError, _ErrorMsg_Number)
                                    setControlsAdd(_picError)
                                End If
                            End If
                        Case TextboxArt_Enum.Mail
                            ' Mail and Url use a deny list rather than an allow list, so letters,
                            ' digits and unlisted characters such as @, dot and hyphen pass; the
                            ' full check is the pattern in IsValidValue.
                            If e.KeyChar = "!" Or e.KeyChar = Chr(34) Or e.KeyChar = "§" Or e.KeyChar = "$" Or e.KeyChar = "%" Or e.KeyChar = "&" _
                             Or e.KeyChar = "/" Or e.KeyChar = "(" Or e.KeyChar = ")" Or e.KeyChar = "=" Or e.KeyChar = "?" Or e.KeyChar = "ß" _
                             Or e.KeyChar = "\" Or e.KeyChar = "{" Or e.KeyChar = "}" Or e.KeyChar = "[" Or e.KeyChar = "]" _
                             Or e.KeyChar = "+" Or e.KeyChar = "*" Or e.KeyChar = "~" Or e.KeyChar = "'" Or e.KeyChar = "#" _
                             Or e.KeyChar = "," Or e.KeyChar = ";" Or e.KeyChar = ":" Or e.KeyChar = ">" Or e.KeyChar = "<" Or e.KeyChar = "|" _
                             Or e.KeyChar = "²" Or e.KeyChar = "³" Or e.KeyChar = "´" Or e.KeyChar = "`" Or e.KeyChar = ChrW(8364) Then
                                e.KeyChar = Char.MinValue
                                _picErrorToolTip.SetToolTip(_picError, _ErrorMsg_EMail)
                                setControlsAdd(_picError)
                            End If

                        Case TextboxArt_Enum.Url
                            ' Url additionally rejects @ but lets /, :, ?, =, & and # through, so
                            ' paths and query strings can be typed.
                            If e.KeyChar = "@" Or e.KeyChar = "!" Or e.KeyChar = Chr(34) Or e.KeyChar = "§" Or e.KeyChar = "$" Or e.KeyChar = "%" _
                             Or e.KeyChar = "(" Or e.KeyChar = ")" Or e.KeyChar = "ß" Or e.KeyChar = "\" Or e.KeyChar = "{" Or e.KeyChar = "}" Or e.KeyChar = "[" Or e.KeyChar = "]" _
                             Or e.KeyChar = "*" Or e.KeyChar = "'" Or e.KeyChar = "," Or e.KeyChar = ";" Or e.KeyChar = ">" Or e.KeyChar = "<" Or e.KeyChar = "|" _
                             Or e.KeyChar = "²" Or e.KeyChar = "³" Or e.KeyChar = "´" Or e.KeyChar = "`" Or e.KeyChar = ChrW(8364) Then
                                e.KeyChar = Char.MinValue
                                _picErrorToolTip.SetToolTip(_picError, _ErrorMsg_URL)
                                setControlsAdd(_picError)
                            End If
                        Case TextboxArt_Enum.File
                            If e.KeyChar = "/" Or e.KeyChar = "\" Or e.KeyChar = ":" Or e.KeyChar = "*" Or e.KeyChar = "?" _
                             Or e.KeyChar = ">" Or e.KeyChar = "<" Or e.KeyChar = "|" Or e.KeyChar = Chr(34) Then
                                e.KeyChar = Char.MinValue
                                _picErrorToolTip.SetToolTip(_picError, _ErrorMsg_File)
                                setControlsAdd(_picError)
                            End If
                        Case TextboxArt_Enum.Search
                        Case TextboxArt_Enum.Percent_SalesTax
                            'Wird durch Me.Text Validated

                    End Select
                End If
            ElseIf e.KeyChar = ChrW(22) Then
                ' With SelectionBox set, the Ctrl+V character is marked handled.
                If SelectionBox Then
                    e.Handled = True
                End If

            End If

            ' Warns when a character is typed into a full box with nothing selected, while
            ' replacing a selection is still allowed. The current length is appended, so with
            ' MaxLength 10 and 10 characters the message ends with 10.
            If Me.TextLength = Me.MaxLength And Me.MaxLength <> 0 Then
                If e.KeyChar <> ChrW(Keys.Back) And e.KeyChar <> ChrW(Keys.Escape) And Me.SelectionLength = 0 Then
                    _picErrorToolTip.SetToolTip(_picError, _ErrorMsg_TextTooLarge & Me.TextLength)
                    setControlsAdd(_picError)
                End If
            End If

            ' Single-line types mark Escape and Enter as handled so the TextBox does not also
            ' process them as characters; KeyDown has already acted on them.
            If TextBoxArt <> TextboxArt_Enum.Memo And TextBoxArt <> TextboxArt_Enum.ErrorInfo Then
                If e.KeyChar = ChrW(Keys.Escape) Or e.KeyChar = ChrW(Keys.Enter) Then e.Handled = True
            End If


        End If

    End Sub
#End Region

#Region "LostFocus"

    ''' <summary>
    ''' Validates first. On success it restores the enabled style, reformats the unit types and
    ''' removes the error icon; on failure the icon stays and IsValidValue has already pulled focus
    ''' back. A pending gross entry is converted to net either way. Number and Day are not in the
    ''' reformat list, so their bare text stays until the next Text assignment.
    ''' </summary>
    Private Sub Me_LostFocus(sender As Object, e As System.EventArgs) Handles MyBase.LostFocus

        'set helpText
        RaiseEvent SetHelpText("")

        If Not Me.ReadOnly Then
            If Me.IsValidValue = True Then

                If isAdditionField Then
                    Me.Font = CSForm.GetScaleFont(CSGroundControlStyles.TextBoxStyle.TextBox_Addition_Enabled.Font, AutoScaleValue)

                    Me.BackColor = CSGroundControlStyles.TextBoxStyle.TextBox_Addition_Enabled.BackColor
                    Me.ForeColor = CSGroundControlStyles.TextBoxStyle.TextBox_Addition_Enabled.ForeColor
                    Me.BorderStyle = CSGroundControlStyles.TextBoxStyle.TextBox_Addition_Enabled.BorderStyle
                Else
                    Me.Font = CSForm.GetScaleFont(CSGroundControlStyles.TextBoxStyle.TextBox_Enabled.Font, AutoScaleValue)

                    Me.BackColor = CSGroundControlStyles.TextBoxStyle.TextBox_Enabled.BackColor
                    Me.ForeColor = CSGroundControlStyles.TextBoxStyle.TextBox_Enabled.ForeColor
                    Me.BorderStyle = CSGroundControlStyles.TextBoxStyle.TextBox_Enabled.BorderStyle
                End If

                If TextBoxArt = TextboxArt_Enum.Percent_Allowance _
                    Or TextBoxArt = TextboxArt_Enum.Percent_Addition _
                    Or TextBoxArt = TextboxArt_Enum.Percent_Provision _
                    Or TextBoxArt = TextboxArt_Enum.Percent_SalesTax _
                    Or TextBoxArt = TextboxArt_Enum.Currency_Euro _
                    Or TextBoxArt = TextboxArt_Enum.Currency_Dollar _
                    Or TextBoxArt = TextboxArt_Enum.Weight _
                    Or TextBoxArt = TextboxArt_Enum.Volume _
                    Or TextBoxArt = TextboxArt_Enum.Volume _
                    Or TextBoxArt = TextboxArt_Enum.Volume_centimeter _
                    Or TextBoxArt = TextboxArt_Enum.Volume_millimeter _
                    Or TextBoxArt = TextboxArt_Enum.Dimensions _
                    Or TextBoxArt = TextboxArt_Enum.Dimensions _
                    Or TextBoxArt = TextboxArt_Enum.Dimensions_centimeter _
                    Or TextBoxArt = TextboxArt_Enum.Dimensions_millimeter Then

                    If Not SelectionBox Then setText(Text) 'Neu Formatierung z.B. MinMaxLength Puffernullen
                End If

                setControlsRemove(_picError)
            End If

            If isGrossInput Then
                isGrossInput = False
            End If

        End If

        ' Resets the tooltip to the Language text and hides any tooltip still showing now that the
        ' field is left.
        If MeToolTip IsNot Nothing Then
            MeToolTip.SetToolTip(Me, _TooltipTextText)
            MeToolTip.Hide(Me)
        End If
    End Sub
#End Region

#Region "ReadOnlyChanged"

    ''' <summary>
    ''' The error display types keep their own style. Becoming read-only clears the help text,
    ''' applies the disabled style and removes the editing icons: empty, error, double-control and
    ''' warning. Becoming editable picks the focused or enabled style depending on current focus and
    ''' restores the empty-field and double-control icons where they apply. The disposed checks keep
    ''' this from touching icons that Dispose has already released.
    ''' </summary>
    Private Sub Me_ReadOnlyChanged(sender As Object, e As System.EventArgs) Handles MyBase.ReadOnlyChanged
        If TextBoxArt = TextboxArt_Enum.ErrorMsg _
        Or TextBoxArt = TextboxArt_Enum.ErrorInfo Then
            Exit Sub
        End If

        If Me.ReadOnly Then
            RaiseEvent SetHelpText("")

            If Me.isAdditionField Then
                Me.Font = CSForm.GetScaleFont(CSGroundControlStyles.TextBoxStyle.TextBox_Addition_Disabled.Font, AutoScaleValue)

                Me.BackColor = CSGroundControlStyles.TextBoxStyle.TextBox_Addition_Disabled.BackColor
                Me.ForeColor = CSGroundControlStyles.TextBoxStyle.TextBox_Addition_Disabled.ForeColor
                Me.BorderStyle = CSGroundControlStyles.TextBoxStyle.TextBox_Addition_Disabled.BorderStyle
            Else
                Me.Font = CSForm.GetScaleFont(CSGroundControlStyles.TextBoxStyle.TextBox_Disabled.Font, AutoScaleValue)

                Me.BackColor = CSGroundControlStyles.TextBoxStyle.TextBox_Disabled.BackColor
                Me.ForeColor = CSGroundControlStyles.TextBoxStyle.TextBox_Disabled.ForeColor
                Me.BorderStyle = CSGroundControlStyles.TextBoxStyle.TextBox_Disabled.BorderStyle
            End If

            If PicSelection IsNot Nothing AndAlso Not PicSelection.Disposing AndAlso Not PicSelection.IsDisposed Then PicSelection.Image = CSGroundControlStyles.TextBoxStyle.img_TextBox_Selection.Disabled
            If PicGrossInputAllowed IsNot Nothing AndAlso Not PicGrossInputAllowed.Disposing AndAlso Not PicGrossInputAllowed.IsDisposed Then PicGrossInputAllowed.Image = CSGroundControlStyles.TextBoxStyle.img_TextBox_GrossInputAllowed.Disabled
            If _picIsEmptyNotAllowed IsNot Nothing AndAlso Not _picIsEmptyNotAllowed.Disposing AndAlso Not _picIsEmptyNotAllowed.IsDisposed Then setControlsRemove(_picIsEmptyNotAllowed)
            If _picError IsNot Nothing AndAlso Not _picError.Disposing AndAlso Not _picError.IsDisposed Then setControlsRemove(_picError)

            If _picDoubleControl IsNot Nothing AndAlso Not _picDoubleControl.Disposing AndAlso Not _picDoubleControl.IsDisposed Then setControlsRemove(_picDoubleControl)
            If _picWarning IsNot Nothing AndAlso Not _picWarning.Disposing AndAlso Not _picWarning.IsDisposed Then setControlsRemove(_picWarning)

        Else
            If Me.Focused Then
                RaiseEvent SetHelpText(Me._Text)

                If isAdditionField Then
                    Me.Font = CSForm.GetScaleFont(CSGroundControlStyles.TextBoxStyle.TextBox_Addition_Focused.Font, AutoScaleValue)

                    Me.BackColor = CSGroundControlStyles.TextBoxStyle.TextBox_Addition_Focused.BackColor
                    Me.ForeColor = CSGroundControlStyles.TextBoxStyle.TextBox_Addition_Focused.ForeColor
                    Me.BorderStyle = CSGroundControlStyles.TextBoxStyle.TextBox_Addition_Focused.BorderStyle
                Else
                    Me.Font = CSForm.GetScaleFont(CSGroundControlStyles.TextBoxStyle.TextBox_Focused.Font, AutoScaleValue)

                    Me.BackColor = CSGroundControlStyles.TextBoxStyle.TextBox_Focused.BackColor
                    Me.ForeColor = CSGroundControlStyles.TextBoxStyle.TextBox_Focused.ForeColor
                    Me.BorderStyle = CSGroundControlStyles.TextBoxStyle.TextBox_Focused.BorderStyle
                End If
            Else
                If isAdditionField Then
                    Me.Font = CSForm.GetScaleFont(CSGroundControlStyles.TextBoxStyle.TextBox_Addition_Enabled.Font, AutoScaleValue)

                    Me.BackColor = CSGroundControlStyles.TextBoxStyle.TextBox_Addition_Enabled.BackColor
                    Me.ForeColor = CSGroundControlStyles.TextBoxStyle.TextBox_Addition_Enabled.ForeColor
                    Me.BorderStyle = CSGroundControlStyles.TextBoxStyle.TextBox_Addition_Enabled.BorderStyle
                Else
                    Me.Font = CSForm.GetScaleFont(CSGroundControlStyles.TextBoxStyle.TextBox_Enabled.Font, AutoScaleValue)

                    Me.BackColor = CSGroundControlStyles.TextBoxStyle.TextBox_Enabled.BackColor
                    Me.ForeColor = CSGroundControlStyles.TextBoxStyle.TextBox_Enabled.ForeColor
                    Me.BorderStyle = CSGroundControlStyles.TextBoxStyle.TextBox_Enabled.BorderStyle
                End If
            End If

            If PicSelection IsNot Nothing AndAlso Not PicSelection.Disposing AndAlso Not PicSelection.IsDisposed Then PicSelection.Image = CSGroundControlStyles.TextBoxStyle.img_TextBox_Selection.Enabled
            If PicGrossInputAllowed IsNot Nothing AndAlso Not PicGrossInputAllowed.Disposing AndAlso Not PicGrossInputAllowed.IsDisposed Then PicGrossInputAllowed.Image = CSGroundControlStyles.TextBoxStyle.img_TextBox_GrossInputAllowed.Enabled

            ' Unlike the IsEmptyNotAllowed setter, no ReadOnly test is needed here, because this
            ' branch only runs for an editable box.
            If _IsEmptyNotAllowed And String.IsNullOrWhiteSpace(Text) Then
                setControlsAdd(_picIsEmptyNotAllowed)
            Else
                setControlsRemove(_picIsEmptyNotAllowed)
            End If

            If _DoubleControl Then
                setControlsAdd(_picDoubleControl)
            Else
                setControlsRemove(_picDoubleControl)
            End If
        End If

    End Sub
#End Region

#Region "SizeChanged"
    ''' <summary>
    ''' Keeps every icon square at the box height. All icons dock right except the gross-input icon,
    ''' which docks left, and the warning icon, which sits opposite the text alignment. Example: a
    ''' 20 pixel high box gets 20x20 icons. Rounded styles are clipped again because the outline
    ''' depends on width and height.
    ''' </summary>
    Private Sub Me_SizeChanged(sender As Object, e As System.EventArgs) Handles Me.SizeChanged
        Me.PicSelection.BackColor = Color.Transparent
        Me.PicSelection.Height = Me.Height
        Me.PicSelection.Width = Me.Height
        Me.PicSelection.Dock = DockStyle.Right

        Me.PicGrossInputAllowed.BackColor = Color.Transparent
        Me.PicGrossInputAllowed.Height = Me.Height
        Me.PicGrossInputAllowed.Width = Me.Height
        Me.PicGrossInputAllowed.Dock = DockStyle.Left

        Me.PicShowInfo.BackColor = Color.Transparent
        Me.PicShowInfo.Height = Me.Height
        Me.PicShowInfo.Width = Me.Height
        Me.PicShowInfo.Dock = DockStyle.Right

        Me._PicGotoX.BackColor = Color.Transparent
        Me._PicGotoX.Height = Me.Height
        Me._PicGotoX.Width = Me.Height
        Me._PicGotoX.Dock = DockStyle.Right

        Me._picDoubleControl.BackColor = Color.Transparent
        Me._picDoubleControl.Height = Me.Height
        Me._picDoubleControl.Width = Me.Height
        Me._picDoubleControl.Dock = DockStyle.Right

        Me._picWarning.BackColor = Color.Transparent
        Me._picWarning.Height = Me.Height
        Me._picWarning.Width = Me.Height
        Me._picWarning.Dock = If(TextAlign = HorizontalAlignment.Right, DockStyle.Left, DockStyle.Right)

        If CtrlRounded Then JalraTor.Shared.SharedFunctionLanguage.CsSharedFunctionLanguageInit.CsSharedFunctionLanguage.CtrlRound(Me, 0, 0, Me.Width, Me.Height)

    End Sub
#End Region

#Region "TextChanged"
    Private Sub Me_TextChanged(sender As Object, e As System.EventArgs) Handles Me.TextChanged
        ' Checked first because Dispose releases the icons and tooltips this handler uses.
        If Me.IsDisposed OrElse Me.Disposing Then Exit Sub
        ' In an editable box it updates the empty-field icon and hides the goto icon. In a
        ' read-only box with GotoX, it enables the goto icon only when Tag is set and there is
        ' text.
        If Not Me.ReadOnly Then
            If _IsEmptyNotAllowed Then
                If String.IsNullOrWhiteSpace(Text) Then
                    setControlsAdd(_picIsEmptyNotAllowed)
                Else
                    setControlsRemove(_picIsEmptyNotAllowed)
                End If
            Else
                setControlsRemove(_picIsEmptyNotAllowed)
            End If

            setControlsRemove(_PicGotoX)
        Else
            If GotoX Then
                If Not Me.Tag Is Nothing AndAlso Me.Text.Length > 0 Then '0 = ist nicht gesetzt, <0 = nicht vorhanden, >0 vorhanden 
                    _PicGotoX.Image = CSGroundControlStyles.TextBoxStyle.img_TextBox_GotoX.Enabled
                    _PicGotoX_ToolTip.SetToolTip(_PicGotoX, _PicGotoX_Tooltip_Msg)
                Else
                    _PicGotoX.Image = CSGroundControlStyles.TextBoxStyle.img_TextBox_GotoX.Disabled
                    _PicGotoX_ToolTip.SetToolTip(_PicGotoX, "")
                End If

                setControlsAdd(_PicGotoX)
            End If

        End If

        ' Range clamping runs only for typed changes, only for Numeric and Number, and only for a
        ' non-zero value, so a value of 0 is never clamped. setText raises TextChanged again while
        ' _ManualInput is still True, so the clamped value is checked once more and
        ' ManualInputTextChanged is raised for it before the outer call raises it too. Example:
        ' with a maximum of 100, typing 150 shows the too-large message and sets 100.
        If _ManualInput Then
            If (TextBoxArt = TextboxArt_Enum.Numeric Or TextBoxArt = TextboxArt_Enum.Number) AndAlso TextValueLong <> 0 Then
                If TextValueLong > MaxNumericValue And MaxNumericValue <> 0 Then
                    _picErrorToolTip.SetToolTip(_picError, _ErrorMsg_NumericValueTooLarge & MaxNumericValue)
                    setControlsAdd(_picError)
                    setText(MaxNumericValue)
                ElseIf TextValueLong < MinNumericValue And MinNumericValue <> 0 Then
                    _picErrorToolTip.SetToolTip(_picError, _ErrorMsg_NumericValueTooSmall & MinNumericValue)
                    setControlsAdd(_picError)
                    setText(MinNumericValue)
                End If
            End If

            RaiseEvent ManualInputTextChanged(sender)
        End If
    End Sub

#End Region

#Region "DragDrop"
    ''' <summary>
    ''' Only the free-text types Normal, Search and Memo accept drops, and only without
    ''' SelectionBox; for other types or read-only boxes e.Effect is left as it was. Boilerplate
    ''' objects are recognised by their full type name used as the data format.
    ''' </summary>
    Private Sub Me_DragEnter(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles Me.DragEnter
        If Not Me.ReadOnly Then
            If (_TextBoxArt = TextboxArt_Enum.Normal Or _TextBoxArt = TextboxArt_Enum.Search Or _TextBoxArt = TextboxArt_Enum.Memo) And Not _SelectionBox Then

                If e.Data.GetDataPresent("JalraTor.Shared.SharedStructure.CSStructure+clsBoilerPlate") Then
                    e.Effect = DragDropEffects.Copy
                ElseIf e.Data.GetDataPresent(DataFormats.Text) Then
                    e.Effect = DragDropEffects.Copy
                Else
                    e.Effect = DragDropEffects.None
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Moves the caret to the drop point, then inserts either the plain text of a boilerplate's
    ''' RTF, converted through a throwaway RichTextBox, or the dropped text. sender is late-bound
    ''' and is this box. Only the plain-text branch cuts the result back to MaxLength, and only when
    ''' MaxLength is positive.
    ''' </summary>
    Private Sub Me_DragDrop(sender As Object, e As System.Windows.Forms.DragEventArgs) Handles Me.DragDrop
        Dim point As Point = sender.PointToClient(New Point(e.X, e.Y))
        Dim index As Integer = sender.GetCharIndexFromPosition(point)
        sender.SelectionStart = index

        If (e.Data.GetDataPresent("JalraTor.Shared.SharedStructure.CSStructure+clsBoilerPlate")) Then
            Dim temp As New RichTextBox
            temp.Rtf = DirectCast(e.Data.GetData("JalraTor.Shared.SharedStructure.CSStructure+clsBoilerPlate"), clsBoilerPlate).Text
            sender.SelectedText = temp.Text
            temp.Dispose()
            temp = Nothing
        Else
            sender.SelectedText = e.Data.GetData(DataFormats.Text).ToString()

            If MaxLength > 0 Then
                If Text.Length > Me.MaxLength Then
                    Text = Text.Substring(0, Me.MaxLength)
                End If
            End If

        End If
    End Sub

#End Region

#Region "picSelection"
    ''' <summary>
    ''' The icons sit inside the text area, so hovering shows the arrow cursor and leaving restores
    ''' the text I-beam; each clickable icon has the same pair of handlers.
    ''' </summary>
    Private Sub picSelection_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicSelection.MouseHover
        Me.Cursor = Cursors.Arrow

    End Sub

    Private Sub picSelection_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicSelection.MouseLeave
        Me.Cursor = Cursors.IBeam

    End Sub

    ''' <summary>
    ''' The pressed image is shown only while the mouse button is down on an editable box, and
    ''' MouseUp restores the enabled image.
    ''' </summary>
    Private Sub picSelection_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicSelection.MouseDown
        If Not Me.ReadOnly Then
            PicSelection.Image = CSGroundControlStyles.TextBoxStyle.img_TextBox_Selection.Clicked
        End If
    End Sub

    Private Sub picSelection_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicSelection.MouseUp
        If Not Me.ReadOnly Then
            PicSelection.Image = CSGroundControlStyles.TextBoxStyle.img_TextBox_Selection.Enabled
        End If
    End Sub

    ''' <summary>
    ''' Focuses the box and sends F4 to it, so clicking the icon acts like pressing F4 in the field;
    ''' this class itself has no handler for F4.
    ''' </summary>
    Private Sub picSelection_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicSelection.MouseClick
        If Not Me.ReadOnly Then
            Me.Focus()
            SendKeys.SendWait("{F4}")
        End If
    End Sub

#End Region

#Region "picShowInfo"
    Private Sub picShowInfo_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicShowInfo.MouseHover
        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub picShowInfo_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicShowInfo.MouseLeave
        Me.Cursor = Cursors.IBeam
    End Sub

    Private Sub picShowInfo_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicShowInfo.MouseDown
        PicShowInfo.Image = CSGroundControlStyles.TextBoxStyle.img_TextBox_ShowInfo.Clicked
    End Sub

    Private Sub picShowInfo_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicShowInfo.MouseUp
        PicShowInfo.Image = CSGroundControlStyles.TextBoxStyle.img_TextBox_ShowInfo.Enabled
    End Sub

    ''' <summary>
    ''' Same F4 trigger as the selection icon but without the read-only check, so it also fires for
    ''' read-only boxes.
    ''' </summary>
    Private Sub picShowInfo_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicShowInfo.MouseClick
        Me.Focus()
        SendKeys.SendWait("{F4}")
    End Sub
#End Region

#Region "picGotoX"
    Private Sub picGotoX_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles _PicGotoX.MouseHover
        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub picGotoX_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles _PicGotoX.MouseLeave
        Me.Cursor = Cursors.IBeam
    End Sub

    ''' <summary>
    ''' Tag holds the target id and is compared late-bound; the icon reacts only on read-only boxes
    ''' whose Tag is positive.
    ''' </summary>
    Private Sub picGotoX_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _PicGotoX.MouseDown
        If Me.ReadOnly AndAlso Not Me.Tag Is Nothing AndAlso Me.Tag > 0 Then '0 = ist nicht gesetzt, <0 = nicht vorhanden, >0 vorhanden 
            _PicGotoX.Image = CSGroundControlStyles.TextBoxStyle.img_TextBox_GotoX.Clicked
        End If
    End Sub

    Private Sub picGotoX_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _PicGotoX.MouseUp
        If Me.ReadOnly AndAlso Not Me.Tag Is Nothing AndAlso Me.Tag > 0 Then '0 = ist nicht gesetzt, <0 = nicht vorhanden, >0 vorhanden 
            _PicGotoX.Image = CSGroundControlStyles.TextBoxStyle.img_TextBox_GotoX.Enabled
        End If
    End Sub

    Public Event onGotoX(sender As Object, IdKey As Long)

    ''' <summary>
    ''' Raises onGotoX with the icon as sender and Tag, converted to Long, as the id.
    ''' </summary>
    Private Sub picGotoX_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _PicGotoX.MouseClick
        If Me.ReadOnly AndAlso Not Me.Tag Is Nothing AndAlso Me.Tag > 0 Then '0 = ist nicht gesetzt, <0 = nicht vorhanden, >0 vorhanden 
            Me.Focus()
            RaiseEvent onGotoX(sender, Me.Tag)
        End If
    End Sub
#End Region

#Region "picGrossInputAllowed"
    Private Sub picGrossInputAllowed_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicGrossInputAllowed.MouseHover
        Me.Cursor = Cursors.Arrow
    End Sub

    Private Sub picGrossInputAllowed_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicGrossInputAllowed.MouseLeave
        Me.Cursor = Cursors.IBeam
    End Sub

    Private Sub picGrossInputAllowed_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicGrossInputAllowed.MouseDown

    End Sub

    Private Sub picGrossInputAllowed_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicGrossInputAllowed.MouseUp
        If Not Me.ReadOnly Then

        End If
    End Sub

    ''' <summary>
    ''' Each click flips gross mode; switching it off converts a changed value to net, as described
    ''' at isGrossInput.
    ''' </summary>
    Private Sub picGrossInputAllowed_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PicGrossInputAllowed.MouseClick
        If Not Me.ReadOnly Then
            Me.Focus()
            isGrossInput = Not isGrossInput
        End If
    End Sub
#End Region

#Region "MeToolTip"
    ''' <summary>
    ''' Cancels every popup of the box's own tooltip when the global style turns tooltips off; the
    ''' icon tooltips are separate ToolTip instances without this handler.
    ''' </summary>
    Private Sub MeToolTip_Popup(sender As Object, e As PopupEventArgs) Handles MeToolTip.Popup
        e.Cancel = Not StyleSheetOptions.CSStyle.ToolTipShow
    End Sub
#End Region

#End Region

#Region "Threading"
    Delegate Sub DgtsetControlsAdd(ByVal pic As PictureBox)
    ''' <summary>
    ''' Each helper calls itself again through Invoke when called from another thread, so icons can
    ''' be added or removed from any thread; Invoke waits until the UI thread has run the call.
    ''' </summary>
    Sub setControlsAdd(ByVal pic As PictureBox)
        If Me.InvokeRequired Then
            Dim Delegate_setControlsAdd As New DgtsetControlsAdd(AddressOf setControlsAdd)
            Me.Invoke(Delegate_setControlsAdd, New Object() {pic})
        Else
            Me.Controls.Add(pic)
        End If
    End Sub

    Delegate Sub DgtsetControlsRemove(ByVal pic As PictureBox)
    Sub setControlsRemove(ByVal pic As PictureBox)
        If Me.InvokeRequired Then
            Dim Delegate_setControlsRemove As New DgtsetControlsRemove(AddressOf setControlsRemove)
            Me.Invoke(Delegate_setControlsRemove, New Object() {pic})
        Else
            Me.Controls.Remove(pic)
        End If
    End Sub

    Delegate Sub DgtsetText(ByVal value As String)
    ''' <summary>
    ''' Goes through the overridden Text setter, so formatting and _NoFormat apply. Callers that
    ''' pass numbers, such as the gross conversion and the range clamping, rely on implicit
    ''' conversion to String.
    ''' </summary>
    Sub setText(ByVal value As String)
        If Me.InvokeRequired Then
            Dim Delegate_setText As New DgtsetText(AddressOf setText)
            Me.Invoke(Delegate_setText, New Object() {value})
        Else
            Me.Text = value
        End If
    End Sub

    Private DoChangeLayout As Boolean = False
    Private HasChangedLayout As Boolean = False
    ''' <summary>
    ''' Called from the hooked container's Layout event. It runs only once per control because of
    ''' HasChangedLayout, and DoChangeLayout blocks re-entry because changing Font can trigger more
    ''' layout. If a fresh scale factor differs from the cached one, the font is rescaled. Example:
    ''' cached 1x1 and fresh 1.5x1.5, so the AutoScaleValue getter queries again, returns 1.5, and
    ''' the font is scaled with it.
    ''' </summary>
    Private Sub CheckLayout()
        If DoChangeLayout = False AndAlso HasChangedLayout = False Then
            DoChangeLayout = True
            Dim NewAutoScaleValue As SizeF = CSForm.GetScaleValue(Me)

            If NewAutoScaleValue <> _AutoScaleValue Then
                Me.Font = CSForm.GetScaleFont(Me.Font, AutoScaleValue)
            End If
            DoChangeLayout = False
            HasChangedLayout = True
        End If
    End Sub

#End Region

End Class
