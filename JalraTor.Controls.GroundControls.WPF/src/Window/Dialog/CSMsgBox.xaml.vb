' A modal WPF message box that shows a text, an image and a row of localized answer buttons, and
' reports which button was pressed as an enumDialogResult. Choosing MsgBoxButtonsStyle fills up to
' five button slots with text from CSLanguageInit and a result tag. PlaceDialogButtons then builds
' real buttons into the footer panels and routes each click through CSButton_Click to
' _ButtonClick, which stores the tag and closes the window. MsgBoxStyle picks the image, CsFocus
' moves keyboard focus to one placed button, and the text and checkbox properties raise changing
' and changed notifications. The parameterised constructor sets the button style before the focus
' because focusing needs buttons already in the footer, and the shared Show wraps construction,
' ShowDialog and reading DialogResultType into one call.
Imports System.ComponentModel
Imports System.Windows
Imports JalraTor.Style.StyleSheetOptions
Imports JalraTor.Language

Namespace Window.Dialog
Partial Public Class CSMsgBox : Inherits CSWindow : Implements INotifyPropertyChanging

    ''' <summary>
    ''' Declared Shadows so this class's own PropertyChanging event hides any inherited member of
    ''' the same name and is the one that implements INotifyPropertyChanging.
    ''' </summary>
    Public Shadows Event PropertyChanging(obj As Object, e As PropertyChangingEventArgs) Implements INotifyPropertyChanging.PropertyChanging
    ''' <summary>
    ''' Each property setter below calls this before storing its new value, and calls
    ''' OnNotifyPropertyChangedChanged after storing it, so listeners can see the old value first
    ''' and the new one afterwards.
    ''' </summary>
    Protected Sub _OnPropertyChanging(ByVal PropertyName As String)
        RaiseEvent PropertyChanging(Me, New PropertyChangingEventArgs(PropertyName))
    End Sub

    ''' <summary>
    ''' Starts as None, so setting None again does nothing and a box made with the parameterless
    ''' constructor has no buttons until a style is chosen.
    ''' </summary>
    Private _MsgBoxButtonsStyle As enumMsgBoxButtonsArt = enumMsgBoxButtonsArt.None
    Public Property MsgBoxButtonsStyle As enumMsgBoxButtonsArt
        Get
            Return _MsgBoxButtonsStyle
        End Get
        Set(value As enumMsgBoxButtonsArt)
            ' All five slots are cleared before the new set is built, so a style with fewer
            ' buttons never keeps a leftover from the previous one. Buttons assigned to the slots
            ' by hand are wiped here, and the footer only shows slots when PlaceDialogButtons
            ' runs.
            If Not Equals(_MsgBoxButtonsStyle, value) Then
                DialogButton1 = Nothing
                DialogButton2 = Nothing
                DialogButton3 = Nothing
                DialogButton4 = Nothing
                DialogButton5 = Nothing
                _MsgBoxButtonsStyle = value
                Select Case _MsgBoxButtonsStyle
                    Case enumMsgBoxButtonsArt.CsOk
                        ' A single OK button at index 0 that returns OK.
                        DialogButton1 = New clsDialogButton With {.Position = enumDialogButtonPosition.Center, .PositionIndex = 0, .Tag = enumDialogResult.OK, .Text = CSLanguageInit.CSlanguage.btn_MessageBox_OK.Normal.Text}
                    Case enumMsgBoxButtonsArt.CsOkCancel
                        DialogButton1 = New clsDialogButton With {.Position = enumDialogButtonPosition.Center, .PositionIndex = 0, .Tag = enumDialogResult.OK, .Text = CSLanguageInit.CSlanguage.btn_MessageBox_OK.Normal.Text}
                        DialogButton2 = New clsDialogButton With {.Position = enumDialogButtonPosition.Center, .PositionIndex = 1, .Tag = enumDialogResult.Cancel, .Text = CSLanguageInit.CSlanguage.btn_MessageBox_Cancel.Normal.Text}
                    Case enumMsgBoxButtonsArt.CsYesNo
                        DialogButton1 = New clsDialogButton With {.Position = enumDialogButtonPosition.Center, .PositionIndex = 0, .Tag = enumDialogResult.Yes, .Text = CSLanguageInit.CSlanguage.btn_MessageBox_Yes.Normal.Text}
                        DialogButton2 = New clsDialogButton With {.Position = enumDialogButtonPosition.Center, .PositionIndex = 1, .Tag = enumDialogResult.No, .Text = CSLanguageInit.CSlanguage.btn_MessageBox_No.Normal.Text}
                    Case enumMsgBoxButtonsArt.CsYesNoCancel
                        DialogButton1 = New clsDialogButton With {.Position = enumDialogButtonPosition.Center, .PositionIndex = 0, .Tag = enumDialogResult.Yes, .Text = CSLanguageInit.CSlanguage.btn_MessageBox_Yes.Normal.Text}
                        DialogButton2 = New clsDialogButton With {.Position = enumDialogButtonPosition.Center, .PositionIndex = 1, .Tag = enumDialogResult.No, .Text = CSLanguageInit.CSlanguage.btn_MessageBox_No.Normal.Text}
                        DialogButton3 = New clsDialogButton With {.Position = enumDialogButtonPosition.Center, .PositionIndex = 2, .Tag = enumDialogResult.Cancel, .Text = CSLanguageInit.CSlanguage.btn_MessageBox_Cancel.Normal.Text}
                    Case enumMsgBoxButtonsArt.CsYesNoCancelAll
                        ' The "Yes to all" button reports Retry and the "No to all" button reports
                        ' Ignore. The CsFocus setter relies on this mapping when it treats
                        ' CsYesAllFocus like CsRetryFocus and CsNoAllFocus like CsIgnoreFocus.
                        DialogButton1 = New clsDialogButton With {.Position = enumDialogButtonPosition.Center, .PositionIndex = 0, .Tag = enumDialogResult.Retry, .Text = CSLanguageInit.CSlanguage.btn_MessageBox_YesAll.Normal.Text}
                        DialogButton2 = New clsDialogButton With {.Position = enumDialogButtonPosition.Center, .PositionIndex = 1, .Tag = enumDialogResult.Yes, .Text = CSLanguageInit.CSlanguage.btn_MessageBox_Yes.Normal.Text}
                        DialogButton3 = New clsDialogButton With {.Position = enumDialogButtonPosition.Center, .PositionIndex = 2, .Tag = enumDialogResult.No, .Text = CSLanguageInit.CSlanguage.btn_MessageBox_No.Normal.Text}
                        DialogButton4 = New clsDialogButton With {.Position = enumDialogButtonPosition.Center, .PositionIndex = 3, .Tag = enumDialogResult.Ignore, .Text = CSLanguageInit.CSlanguage.btn_MessageBox_NoAll.Normal.Text}
                        DialogButton5 = New clsDialogButton With {.Position = enumDialogButtonPosition.Center, .PositionIndex = 4, .Tag = enumDialogResult.Cancel, .Text = CSLanguageInit.CSlanguage.btn_MessageBox_Cancel.Normal.Text}
                    Case enumMsgBoxButtonsArt.CsCancelRetryIgnore
                        DialogButton1 = New clsDialogButton With {.Position = enumDialogButtonPosition.Center, .PositionIndex = 0, .Tag = enumDialogResult.Cancel, .Text = CSLanguageInit.CSlanguage.btn_MessageBox_Cancel.Normal.Text}
                        DialogButton2 = New clsDialogButton With {.Position = enumDialogButtonPosition.Center, .PositionIndex = 1, .Tag = enumDialogResult.Retry, .Text = CSLanguageInit.CSlanguage.btn_MessageBox_Retry.Normal.Text}
                        DialogButton3 = New clsDialogButton With {.Position = enumDialogButtonPosition.Center, .PositionIndex = 2, .Tag = enumDialogResult.Ignore, .Text = CSLanguageInit.CSlanguage.btn_MessageBox_Ignore.Normal.Text}
                    Case enumMsgBoxButtonsArt.CsEditDeleteCancel
                        ' The Edit button reports Yes and the Delete button reports No, so callers
                        ' must read Yes as edit and No as delete for this style. CsEditFocus and
                        ' CsDeleteFocus look for these same tags.
                        DialogButton1 = New clsDialogButton With {.Position = enumDialogButtonPosition.Center, .PositionIndex = 0, .Tag = enumDialogResult.Yes, .Text = CSLanguageInit.CSlanguage.btn_MessageBox_Edit.Normal.Text}
                        DialogButton2 = New clsDialogButton With {.Position = enumDialogButtonPosition.Center, .PositionIndex = 1, .Tag = enumDialogResult.No, .Text = CSLanguageInit.CSlanguage.btn_MessageBox_Delete.Normal.Text}
                        DialogButton3 = New clsDialogButton With {.Position = enumDialogButtonPosition.Center, .PositionIndex = 2, .Tag = enumDialogResult.Cancel, .Text = CSLanguageInit.CSlanguage.btn_MessageBox_Cancel.Normal.Text}
                End Select
                ' Called only from here, and only after a real change of style, so rebuilding the
                ' footer always matches the slots just filled.
                PlaceDialogButtons()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Puts the buttons of DialogButton1 to 5 into the footer panel of their Position, in
    ''' PositionIndex order, each reporting its click to CSButton_Click.
    ''' </summary>
    Private Sub PlaceDialogButtons()
        ' All three panels are emptied first, so calling this again replaces buttons instead of
        ' adding a second set.
        spnlFooterLeft.Children.Clear()
        spnlFooterCenter.Children.Clear()
        spnlFooterRight.Children.Clear()
        ' Empty slots are skipped. OrderBy is a stable sort, so two slots with the same
        ' PositionIndex keep their slot order, for example DialogButton2 before DialogButton4.
        For Each oDialogButton In {DialogButton1, DialogButton2, DialogButton3, DialogButton4, DialogButton5}.Where(Function(obj) obj IsNot Nothing).OrderBy(Function(obj) obj.PositionIndex)
            Dim oButton As CSButton = oDialogButton.GetNewButton()
            ' Every generated button reports to the same handler, which reads the result from the
            ' button's Tag.
            AddHandler oButton.Click, AddressOf CSButton_Click
            Select Case oDialogButton.Position
                Case enumDialogButtonPosition.Left
                    spnlFooterLeft.Children.Add(oButton)
                Case enumDialogButtonPosition.Center
                    spnlFooterCenter.Children.Add(oButton)
                ' Any position other than Left or Center, including an unexpected value, lands in
                ' the right-hand panel.
                Case Else
                    spnlFooterRight.Children.Add(oButton)
            End Select
        Next
    End Sub

    ''' <summary>
    ''' These five slots are the only button sources PlaceDialogButtons reads; a slot left as
    ''' Nothing produces no button.
    ''' </summary>
    Public Property DialogButton1 As clsDialogButton = Nothing
    Public Property DialogButton2 As clsDialogButton = Nothing
    Public Property DialogButton3 As clsDialogButton = Nothing
    Public Property DialogButton4 As clsDialogButton = Nothing
    Public Property DialogButton5 As clsDialogButton = Nothing



    Private _WithCheckbox As Boolean
    Public Property WithCheckbox As Boolean
        Get
            Return _WithCheckbox
        End Get
        Set(value As Boolean)
            ' Writing the same value again raises no events.
            If Not Equals(value, _WithCheckbox) Then
                _OnPropertyChanging("WithCheckbox")
                _WithCheckbox = value
                OnNotifyPropertyChangedChanged("WithCheckbox")
            End If
        End Set
    End Property

    Private _CheckboxText As String = ""
    Public Property CheckboxText As String
        Get
            Return _CheckboxText
        End Get
        Set(value As String)
            ' String.Equals here is an ordinal comparison and treats Nothing and "" as different,
            ' so switching between them still raises both events.
            If Not String.Equals(value, _CheckboxText) Then
                _OnPropertyChanging("CheckboxText")
                _CheckboxText = value
                OnNotifyPropertyChangedChanged("CheckboxText")
            End If
        End Set
    End Property

    Private _IsCheckboxChecked As Boolean = False
    Public Property IsCheckboxChecked As Boolean
        Get
            Return _IsCheckboxChecked
        End Get
        Set(value As Boolean)
            If Not Equals(value, _IsCheckboxChecked) Then
                _OnPropertyChanging("IsCheckboxChecked")
                _IsCheckboxChecked = value
                OnNotifyPropertyChangedChanged("IsCheckboxChecked")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Stored raw; the getter below turns the "#return#" marker into line breaks only when read.
    ''' </summary>
    Private _MessageText As String
    Public Property MessageText As String
        Get
            ' Nothing, an empty string or only whitespace all read back as "". Otherwise, for
            ' example, "Saved#return#Close now?" reads back as two lines, split at the marker.
            If Not String.IsNullOrWhiteSpace(_MessageText) Then
                Return _MessageText.Replace("#return#", System.Environment.NewLine)
            Else
                Return ""
            End If
        End Get
        Set(value As String)
            ' Compares the raw stored text with current-culture rules, not the converted text the
            ' getter returns.
            If Not String.Equals(value, _MessageText, StringComparison.CurrentCulture) Then
                _OnPropertyChanging("MessageText")
                _MessageText = value
                OnNotifyPropertyChangedChanged("MessageText")
            End If
        End Set
    End Property

    Private _ImageSource As System.Windows.Media.ImageSource = Nothing
    Public Property ImageSource As System.Windows.Media.ImageSource
        Get
            Return _ImageSource
        End Get
        Set(value As System.Windows.Media.ImageSource)
            If Not Equals(value, _ImageSource) Then
                _OnPropertyChanging("ImageSource")
                _ImageSource = value
                OnNotifyPropertyChangedChanged("ImageSource")
            End If
        End Set
    End Property
#Region "Property(ies)"
    Private _MsgBoxStyle As enumMsgBoxArt = enumMsgBoxArt.None
    Public Property MsgBoxStyle As enumMsgBoxArt
        Get
            Return _MsgBoxStyle
        End Get
        Set(value As enumMsgBoxArt)
            ' Re-setting the current style returns at once, so no image is reloaded and no events
            ' are raised.
            If MsgBoxStyle = value Then Return
            _OnPropertyChanging("MsgBoxStyle")
            ' Clearing first gives ImageSource its own changing and changed events, so listeners
            ' see the image go to Nothing before the new one arrives, nested between the
            ' MsgBoxStyle changing and changed events.
            ImageSource = Nothing

            _MsgBoxStyle = value
            Select Case value
                Case enumMsgBoxArt.CsAnswer
                    ' CsAnswer uses the exclamation mark image; each branch converts a style image
                    ' through CsFunction.ImageToImageSource.
                    ImageSource = CsFunction.ImageToImageSource(CSStyle.img_MsgBox_ExclamationMark)
                Case enumMsgBoxArt.CsInfo
                    ImageSource = CsFunction.ImageToImageSource(CSStyle.img_MsgBox_Info)
                Case enumMsgBoxArt.CsQuestion
                    ImageSource = CsFunction.ImageToImageSource(CSStyle.img_MsgBox_QuestionMark)
                Case enumMsgBoxArt.CsStop
                    ImageSource = CsFunction.ImageToImageSource(CSStyle.img_MsgBox_Stop)
                Case Else
                    ' Any style not listed above, including the default CsGeneral used by the
                    ' constructor, gets the "none" image.
                    ImageSource = CsFunction.ImageToImageSource(CSStyle.img_MsgBox_None)
            End Select
            OnNotifyPropertyChangedChanged("MsgBoxStyle")
        End Set
    End Property
#End Region

    ''' <summary>
    ''' Stays None unless a result button is clicked, so closing the window any other way makes Show
    ''' return None. Protected, so derived classes can also set it.
    ''' </summary>
    Protected _DialogResultType As enumDialogResult = enumDialogResult.None
    Public ReadOnly Property DialogResultType As enumDialogResult
        Get
            Return _DialogResultType
        End Get
    End Property

    Private Sub CSButton_Click(sender As Object, e As RoutedEventArgs)
        ' Clicks from anything that is not a CSButton, or whose Tag is missing or not an
        ' enumDialogResult, are ignored and leave the window open.
        If TypeOf (sender) Is CSButton Then
            With CType(sender, CSButton)
                If .Tag IsNot Nothing AndAlso TypeOf (.Tag) Is enumDialogResult Then
                    _ButtonClick(.Tag)
                End If
            End With
        End If
    End Sub

    Private Sub _ButtonClick(ByVal ReturnType As enumDialogResult)
        ' The result is stored before the window is closed; Show reads DialogResultType only after
        ' ShowDialog has returned.
        DialogResult = True
        _DialogResultType = ReturnType
        Me.Close()
    End Sub

    Private _CsFocus As enumFocus = enumFocus.CsNormalFocus
    Public Property CsFocus As enumFocus
        Get
            Return _CsFocus
        End Get
        Set(value As enumFocus)
            ' Focus is only applied when the value changes and the centre footer panel, where
            ' the buttons stand, already holds buttons. Otherwise only the stored value is updated.
            If Not Equals(_CsFocus, value) Then
                _CsFocus = value
                ' Only the centre panel is searched, which is where every preset style places its
                ' buttons; a button put left or right by hand can never get focus from this
                ' setter.
                If spnlFooterCenter IsNot Nothing AndAlso spnlFooterCenter.Children.Count > 0 Then
                    ' CsNoFocus skips the buttons entirely and focuses the window itself instead.
                    If Not _CsFocus = enumFocus.CsNoFocus Then
                        For Each oButton In spnlFooterCenter.Children.OfType(Of CSButton)()
                            If oButton.Tag IsNot Nothing AndAlso TypeOf (oButton.Tag) Is enumDialogResult Then
                                Dim eResult As enumDialogResult = CType(oButton.Tag, enumDialogResult)
                                Select Case _CsFocus
                                    Case enumFocus.CsCancelFocus
                                        If eResult = enumDialogResult.Cancel Then
                                            oButton.Focus()
                                            Exit For
                                        End If
                                    ' Delete focus looks for No because the CsEditDeleteCancel
                                    ' preset tags its Delete button with No.
                                    Case enumFocus.CsDeleteFocus
                                        If eResult = enumDialogResult.No Then
                                            oButton.Focus()
                                            Exit For
                                        End If
                                    ' Edit and Yes focus both look for the Yes tag, since the Edit
                                    ' button carries Yes.
                                    Case enumFocus.CsEditFocus
                                        If eResult = enumDialogResult.Yes Then
                                            oButton.Focus()
                                            Exit For
                                        End If
                                    ' Both values target the Ignore tag, which is the "No to all"
                                    ' button in CsYesNoCancelAll and the Ignore button in
                                    ' CsCancelRetryIgnore.
                                    Case enumFocus.CsIgnoreFocus, enumFocus.CsNoAllFocus
                                        If eResult = enumDialogResult.Ignore Then
                                            oButton.Focus()
                                            Exit For
                                        End If
                                    Case enumFocus.CsOkFocus
                                        If eResult = enumDialogResult.OK Then
                                            oButton.Focus()
                                            Exit For
                                        End If
                                    ' Both values target the Retry tag, which is the "Yes to all"
                                    ' button in CsYesNoCancelAll and the Retry button in
                                    ' CsCancelRetryIgnore.
                                    Case enumFocus.CsRetryFocus, enumFocus.CsYesAllFocus
                                        If eResult = enumDialogResult.Retry Then
                                            oButton.Focus()
                                            Exit For
                                        End If
                                    Case enumFocus.CsYesFocus
                                        If eResult = enumDialogResult.Yes Then
                                            oButton.Focus()
                                            Exit For
                                        End If
                                    ' Any other focus value picks a default per button style,
                                    ' mostly the cautious answer: Cancel where one exists, No for
                                    ' CsYesNo and OK for CsOk. For example, CsYesNo with this
                                    ' branch focuses the No button.
                                    Case Else
                                        Select Case MsgBoxButtonsStyle
                                            Case enumMsgBoxButtonsArt.CsCancelRetryIgnore
                                                If eResult = enumDialogResult.Cancel Then
                                                    oButton.Focus()
                                                    Exit For
                                                End If
                                            Case enumMsgBoxButtonsArt.CsEditDeleteCancel
                                                If eResult = enumDialogResult.Cancel Then
                                                    oButton.Focus()
                                                    Exit For
                                                End If
                                            Case enumMsgBoxButtonsArt.CsOk
                                                If eResult = enumDialogResult.OK Then
                                                    oButton.Focus()
                                                    Exit For
                                                End If
                                            Case enumMsgBoxButtonsArt.CsOkCancel
                                                If eResult = enumDialogResult.Cancel Then
                                                    oButton.Focus()
                                                    Exit For
                                                End If
                                            Case enumMsgBoxButtonsArt.CsYesNo
                                                If eResult = enumDialogResult.No Then
                                                    oButton.Focus()
                                                    Exit For
                                                End If
                                            Case enumMsgBoxButtonsArt.CsYesNoCancel
                                                If eResult = enumDialogResult.Cancel Then
                                                    oButton.Focus()
                                                    Exit For
                                                End If
                                            Case enumMsgBoxButtonsArt.CsYesNoCancelAll
                                                If eResult = enumDialogResult.Cancel Then
                                                    oButton.Focus()
                                                    Exit For
                                                End If
                                        End Select
                                End Select
                            End If
                        Next
                    Else
                        ' Focuses the message box window rather than any button.
                        Focus()
                    End If
                End If
            End If
        End Set
    End Property

    Public Sub New()
        InitializeComponent()
        ' Hands the XAML label lblHeadLine to the inherited HeaderLabel property. Since no button
        ' style is set here, the box starts with no buttons and the image none.
        HeaderLabel = lblHeadLine
    End Sub

    Public Sub New(ByVal Msg As String,
                   ByVal MsgBoxHeadline As String,
                   Optional ByVal MsgBoxButtonsStyle As enumMsgBoxButtonsArt = enumMsgBoxButtonsArt.CsOk,
                   Optional ByVal MsgBoxStyle As enumMsgBoxArt = enumMsgBoxArt.CsGeneral,
                   Optional ByVal CsFocus As enumFocus = enumFocus.CsNormalFocus
                   )
        InitializeComponent()
        ' Same header wiring as the parameterless constructor, done before any property is set.
        HeaderLabel = lblHeadLine
        MessageText = Msg
        Title = MsgBoxHeadline
        ' Must run before the CsFocus assignment below, because the focus setter only acts when
        ' the centre footer panel already holds buttons.
        Me.MsgBoxButtonsStyle = MsgBoxButtonsStyle
        Me.MsgBoxStyle = MsgBoxStyle
        ' Passing CsNormalFocus here changes nothing, since _CsFocus already starts as CsNormalFocus
        ' and the setter only acts on a different value.
        Me.CsFocus = CsFocus
    End Sub

    ''' <summary>
    ''' Shared helper that blocks until the box closes. It returns the pressed button's tag, or None
    ''' if the window was closed without a result button.
    ''' </summary>
    Public Shared Function Show(ByVal Msg As String,
                  ByVal MsgBoxHeadline As String,
                                Optional ByVal MsgBoxButtonsStyle As enumMsgBoxButtonsArt = enumMsgBoxButtonsArt.CsOk,
                                Optional ByVal MsgBoxStyle As enumMsgBoxArt = enumMsgBoxArt.CsGeneral,
                                Optional ByVal CsFocus As enumFocus = enumFocus.CsNormalFocus) As enumDialogResult
        ' Each call builds a fresh window, so no state is shared between calls.
        Dim oMsgBox As New CSMsgBox(Msg, MsgBoxHeadline, MsgBoxButtonsStyle, MsgBoxStyle, CsFocus)
        oMsgBox.ShowDialog()
        ' Read after ShowDialog returns, when _ButtonClick has already stored the tag.
        Return (oMsgBox.DialogResultType)
    End Function

End Class
End Namespace
