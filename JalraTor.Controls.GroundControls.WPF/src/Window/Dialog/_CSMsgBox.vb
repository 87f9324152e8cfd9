' Builds a modal message box on top of CSDialog: the constructor lays out an icon column and a
' message grid inside grdContent, picks a button set and window size from the button style, and
' assigns the buttons to Buttons. Every button shares one click handler, which reads the result
' enum from the clicked button's Tag, stores it and closes the window. Message text, checkbox
' caption and checkbox state are properties that raise change notifications, and the inner
' controls bind to them by searching up the tree for this box. Show wraps construction, ShowDialog
' and reading DialogResultType into one blocking call.
Imports System.ComponentModel
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Controls.Primitives
Imports System.Windows.Data

Namespace Window.Dialog

    Public Class _CSMsgBox
        Inherits CSDialog

        ''' <summary>
        ''' Displays MessageText; it is placed inside a scroll viewer so a long message scrolls
        ''' instead of growing the fixed-size window.
        ''' </summary>
        Private lblMessage As CSLabel = New CSLabel With {
            .LabelArt = enumLabelArt.MessageBoxMsg,
            .VerticalContentAlignment = Windows.VerticalAlignment.Center
        }

        ''' <summary>
        ''' Shows CheckboxText and mirrors IsCheckboxChecked through the bindings set up in the
        ''' constructor.
        ''' </summary>
        Private cbxMessage As CSCheckBox = New CSCheckBox With {.CheckBoxArt = CSCheckBox.enumCheckBoxArt.Normal}

        ''' <summary>
        ''' Builds no layout, no buttons and no bindings, so a derived type using it must fill
        ''' grdContent and Buttons itself.
        ''' </summary>
        Protected Sub New()

        End Sub



        Public Sub New(Msg As String, MsgBoxHeadline As String, Optional MsgBoxButtonsStyle As enumMsgBoxButtonsArt = enumMsgBoxButtonsArt.CsOk, Optional MsgBoxStyle As enumMsgBoxArt = enumMsgBoxArt.CsGeneral, Optional CsFocus As enumFocus = enumFocus.CsNormalFocus)

            Title = MsgBoxHeadline

            ' Default window size; only the five-button CsYesNoCancelAll style changes the width,
            ' to 480.
            Dim WWidth As Integer = 380
            Dim WHeight As Integer = 150
            ' Goes through the property setter, so the getter's "#return#" conversion applies when
            ' the label reads the value.
            MessageText = Msg

            ' These bindings look up this message box by type, so they only resolve once the
            ' controls are inside its tree.
            lblMessage.SetBinding(ContentControl.ContentProperty, New Binding("MessageText") With {.RelativeSource = New RelativeSource(RelativeSourceMode.FindAncestor) With {.AncestorType = GetType(_CSMsgBox)}})
            ' IsChecked binds two-way by default in WPF, so the user's tick flows back into
            ' IsCheckboxChecked, which is nullable to match the three-state IsChecked.
            cbxMessage.SetBinding(ToggleButton.IsCheckedProperty, New Binding("IsCheckboxChecked") With {.RelativeSource = New RelativeSource(RelativeSourceMode.FindAncestor) With {.AncestorType = GetType(_CSMsgBox)}})
            cbxMessage.SetBinding(ContentControl.ContentProperty, New Binding("CheckboxText") With {.RelativeSource = New RelativeSource(RelativeSourceMode.FindAncestor) With {.AncestorType = GetType(_CSMsgBox)}})

            Dim grdMessage As CSGrid = New CSGrid()

            ' Both scroll bars appear only when the message is larger than the space left by the
            ' button area and icon column.
            Dim sv As New System.Windows.Controls.ScrollViewer With {
                .HorizontalScrollBarVisibility = Windows.Controls.ScrollBarVisibility.Auto,
                .VerticalScrollBarVisibility = Windows.Controls.ScrollBarVisibility.Auto
            }
            ' Row 0 holds the scrolling message and row 1 the checkbox.
            Grid.SetRow(sv, 0)
            Grid.SetRow(cbxMessage, 1)

            ' The star row takes all height the checkbox row leaves over.
            grdMessage.RowDefinitions.Add(New RowDefinition() With {.Height = New GridLength(1, GridUnitType.Star)})
            ' The checkbox row starts at zero pixels high; its style below carries a DataTrigger
            ' on WithCheckbox whose setter holds an Auto height.
            Dim CheckboxRow As New RowDefinition() With {.Height = New GridLength(0, GridUnitType.Pixel)}
            Dim CheckboxRowStyle As System.Windows.Style = New System.Windows.Style(GetType(RowDefinition))
            Dim WithCheckboxTrigger As DataTrigger = New DataTrigger() With {.Value = True}
            WithCheckboxTrigger.Binding = New Binding("WithCheckbox") With {.RelativeSource = New RelativeSource(RelativeSourceMode.FindAncestor) With {.AncestorType = GetType(_CSMsgBox)}}
            Dim setter As New Setter(RowDefinition.HeightProperty, New GridLength(0, GridUnitType.Auto))
            WithCheckboxTrigger.Setters.Add(setter)
            CheckboxRowStyle.Triggers.Clear()
            CheckboxRowStyle.Triggers.Add(WithCheckboxTrigger)
            CheckboxRow.Style = CheckboxRowStyle

            grdMessage.RowDefinitions.Add(CheckboxRow)

            sv.Content = lblMessage
            grdMessage.Children.Add(sv)
            grdMessage.Children.Add(cbxMessage)

            ' One handler serves every button; which button was pressed is recovered from the
            ' sender passed to it, not from the delegate.
            Dim ac As Action(Of Object) = AddressOf ButtonClick
            Dim DialogButtons As New List(Of clsDialogButton)

            ' Buttons are ordered left to right by PositionIndex, all centred, and each Tag holds
            ' the enumDialogResult reported when it is clicked. A style not listed here leaves the
            ' list empty.
            Select Case MsgBoxButtonsStyle

                Case enumMsgBoxButtonsArt.CsOk
                    DialogButtons.Add(New clsDialogButton With {.Position = enumDialogButtonPosition.Center, .PositionIndex = 0, .Tag = enumDialogResult.OK, .Text = JalraTor.Language.CSLanguageInit.CSlanguage.btn_MessageBox_OK.Normal.Text, .AcSender = ac})
                Case enumMsgBoxButtonsArt.CsOkCancel
                    DialogButtons.Add(New clsDialogButton With {.Position = enumDialogButtonPosition.Center, .PositionIndex = 0, .Tag = enumDialogResult.OK, .Text = JalraTor.Language.CSLanguageInit.CSlanguage.btn_MessageBox_OK.Normal.Text, .AcSender = ac})
                    DialogButtons.Add(New clsDialogButton With {.Position = enumDialogButtonPosition.Center, .PositionIndex = 1, .Tag = enumDialogResult.Cancel, .Text = JalraTor.Language.CSLanguageInit.CSlanguage.btn_MessageBox_Cancel.Normal.Text, .AcSender = ac})
                Case enumMsgBoxButtonsArt.CsYesNo
                    DialogButtons.Add(New clsDialogButton With {.Position = enumDialogButtonPosition.Center, .PositionIndex = 0, .Tag = enumDialogResult.Yes, .Text = JalraTor.Language.CSLanguageInit.CSlanguage.btn_MessageBox_Yes.Normal.Text, .AcSender = ac})
                    DialogButtons.Add(New clsDialogButton With {.Position = enumDialogButtonPosition.Center, .PositionIndex = 1, .Tag = enumDialogResult.No, .Text = JalraTor.Language.CSLanguageInit.CSlanguage.btn_MessageBox_No.Normal.Text, .AcSender = ac})
                Case enumMsgBoxButtonsArt.CsYesNoCancel
                    DialogButtons.Add(New clsDialogButton With {.Position = enumDialogButtonPosition.Center, .PositionIndex = 0, .Tag = enumDialogResult.Yes, .Text = JalraTor.Language.CSLanguageInit.CSlanguage.btn_MessageBox_Yes.Normal.Text, .AcSender = ac})
                    DialogButtons.Add(New clsDialogButton With {.Position = enumDialogButtonPosition.Center, .PositionIndex = 1, .Tag = enumDialogResult.No, .Text = JalraTor.Language.CSLanguageInit.CSlanguage.btn_MessageBox_No.Normal.Text, .AcSender = ac})
                    DialogButtons.Add(New clsDialogButton With {.Position = enumDialogButtonPosition.Center, .PositionIndex = 2, .Tag = enumDialogResult.Cancel, .Text = JalraTor.Language.CSLanguageInit.CSlanguage.btn_MessageBox_Cancel.Normal.Text, .AcSender = ac})
                ' Yes-to-all is reported as Retry and No-to-all as Ignore, so callers using this
                ' style must read those two results with that meaning.
                Case enumMsgBoxButtonsArt.CsYesNoCancelAll
                    WWidth = 480
                    WHeight = 150

                    DialogButtons.Add(New clsDialogButton With {.Position = enumDialogButtonPosition.Center, .PositionIndex = 0, .Tag = enumDialogResult.Retry, .Text = JalraTor.Language.CSLanguageInit.CSlanguage.btn_MessageBox_YesAll.Normal.Text, .AcSender = ac})
                    DialogButtons.Add(New clsDialogButton With {.Position = enumDialogButtonPosition.Center, .PositionIndex = 1, .Tag = enumDialogResult.Yes, .Text = JalraTor.Language.CSLanguageInit.CSlanguage.btn_MessageBox_Yes.Normal.Text, .AcSender = ac})
                    DialogButtons.Add(New clsDialogButton With {.Position = enumDialogButtonPosition.Center, .PositionIndex = 2, .Tag = enumDialogResult.No, .Text = JalraTor.Language.CSLanguageInit.CSlanguage.btn_MessageBox_No.Normal.Text, .AcSender = ac})
                    DialogButtons.Add(New clsDialogButton With {.Position = enumDialogButtonPosition.Center, .PositionIndex = 3, .Tag = enumDialogResult.Ignore, .Text = JalraTor.Language.CSLanguageInit.CSlanguage.btn_MessageBox_NoAll.Normal.Text, .AcSender = ac})
                    DialogButtons.Add(New clsDialogButton With {.Position = enumDialogButtonPosition.Center, .PositionIndex = 4, .Tag = enumDialogResult.Cancel, .Text = JalraTor.Language.CSLanguageInit.CSlanguage.btn_MessageBox_Cancel.Normal.Text, .AcSender = ac})
                ' Cancel comes first here, unlike the other styles, where it is last.
                Case enumMsgBoxButtonsArt.CsCancelRetryIgnore
                    DialogButtons.Add(New clsDialogButton With {.Position = enumDialogButtonPosition.Center, .PositionIndex = 0, .Tag = enumDialogResult.Cancel, .Text = JalraTor.Language.CSLanguageInit.CSlanguage.btn_MessageBox_Cancel.Normal.Text, .AcSender = ac})
                    DialogButtons.Add(New clsDialogButton With {.Position = enumDialogButtonPosition.Center, .PositionIndex = 1, .Tag = enumDialogResult.Retry, .Text = JalraTor.Language.CSLanguageInit.CSlanguage.btn_MessageBox_Retry.Normal.Text, .AcSender = ac})
                    DialogButtons.Add(New clsDialogButton With {.Position = enumDialogButtonPosition.Center, .PositionIndex = 2, .Tag = enumDialogResult.Ignore, .Text = JalraTor.Language.CSLanguageInit.CSlanguage.btn_MessageBox_Ignore.Normal.Text, .AcSender = ac})

                ' Edit is reported as Yes and Delete as No.
                Case enumMsgBoxButtonsArt.CsEditDeleteCancel
                    DialogButtons.Add(New clsDialogButton With {.Position = enumDialogButtonPosition.Center, .PositionIndex = 0, .Tag = enumDialogResult.Yes, .Text = JalraTor.Language.CSLanguageInit.CSlanguage.btn_MessageBox_Edit.Normal.Text, .AcSender = ac})
                    DialogButtons.Add(New clsDialogButton With {.Position = enumDialogButtonPosition.Center, .PositionIndex = 1, .Tag = enumDialogResult.No, .Text = JalraTor.Language.CSLanguageInit.CSlanguage.btn_MessageBox_Delete.Normal.Text, .AcSender = ac})
                    DialogButtons.Add(New clsDialogButton With {.Position = enumDialogButtonPosition.Center, .PositionIndex = 2, .Tag = enumDialogResult.Cancel, .Text = JalraTor.Language.CSLanguageInit.CSlanguage.btn_MessageBox_Cancel.Normal.Text, .AcSender = ac})

            End Select

            Width = WWidth
            Height = WHeight

            ' A fixed 32 by 32 icon with a 12 margin on each side, so it needs 56 units in both
            ' directions.
            Dim img As New System.Windows.Controls.Image With {.VerticalAlignment = Windows.VerticalAlignment.Center, .HorizontalAlignment = Windows.HorizontalAlignment.Center, .Height = 32, .Width = 32, .Margin = New Thickness(12)}


            ' CsGeneral, like any value not listed, falls through to the empty icon.
            Select Case MsgBoxStyle
                Case enumMsgBoxArt.CsAnswer
                    img.Source = CsFunction.ImageToImageSource(JalraTor.Style.StyleSheetOptions.CSStyle.img_MsgBox_ExclamationMark)
                Case enumMsgBoxArt.CsInfo
                    img.Source = CsFunction.ImageToImageSource(JalraTor.Style.StyleSheetOptions.CSStyle.img_MsgBox_Info)
                Case enumMsgBoxArt.CsQuestion
                    img.Source = CsFunction.ImageToImageSource(JalraTor.Style.StyleSheetOptions.CSStyle.img_MsgBox_QuestionMark)
                Case enumMsgBoxArt.CsStop
                    img.Source = CsFunction.ImageToImageSource(JalraTor.Style.StyleSheetOptions.CSStyle.img_MsgBox_Stop)
                Case Else
                    img.Source = CsFunction.ImageToImageSource(JalraTor.Style.StyleSheetOptions.CSStyle.img_MsgBox_None)
            End Select

            ' The icon column gets 33 parts and the message 67, but the icon is held to 128; for a
            ' content width of 450 the icon share would be 148.5, so it is cut to 128 and the
            ' message column gets the remaining 322.
            grdContent.ColumnDefinitions.Add(New ColumnDefinition() With {.Width = New GridLength(33, GridUnitType.Star), .MaxWidth = 128})
            grdContent.ColumnDefinitions.Add(New ColumnDefinition() With {.Width = New GridLength(67, GridUnitType.Star)})
            Grid.SetColumn(img, 0)
            Grid.SetColumn(grdMessage, 1)
            grdContent.Children.Add(img)
            grdContent.Children.Add(grdMessage)

            ' grdContent and Buttons come from CSDialog; buttons are handed over only after the
            ' content grid is complete.
            Buttons = DialogButtons

        End Sub

        ''' <summary>
        ''' Any sender that is not a CSButton, or whose Tag is missing or not an enumDialogResult,
        ''' is ignored and the dialog stays open.
        ''' </summary>
        Private Sub ButtonClick(sender As Object)
            If TypeOf sender Is CSButton Then
                Dim b As CSButton = CType(sender, CSButton)
                If b.Tag IsNot Nothing Then
                    If TypeOf b.Tag Is enumDialogResult Then
                        ' The boxed Tag is converted through Integer back to the enum before being
                        ' passed on.
                        _ButtonClick(CType(CInt(b.Tag), enumDialogResult))
                    End If
                End If
            End If

        End Sub

        ''' <summary>
        ''' DialogResult is set to True for every button, Cancel included, so ShowDialog's Boolean
        ''' result says nothing about the choice; callers must read DialogResultType. WPF only
        ''' allows setting DialogResult on a window opened with ShowDialog.
        ''' </summary>
        Private Sub _ButtonClick(ReturnType As enumDialogResult)
            DialogResult = True
            _DialogResultType = ReturnType
            Close()
        End Sub


        ''' <summary>
        ''' Like the other notifying properties here, it raises the changing notice before storing
        ''' and the changed notice after, and does neither when the value is unchanged.
        ''' </summary>
        Public Property WithCheckbox As Boolean
            Get
                Return _WithCheckbox
            End Get
            Set
                If Not Equals(Value, _WithCheckbox) Then
                    _OnPropertyChanging("WithCheckbox")
                    _WithCheckbox = Value
                    OnNotifyPropertyChangedChanged("WithCheckbox")
                End If
            End Set
        End Property

        Private _WithCheckbox As Boolean
        ''' <summary>
        ''' The caption starts as an empty string, so the checkbox shows no text until this is set.
        ''' </summary>
        Public Property CheckboxText As String
            Get
                Return _CheckboxText
            End Get
            Set
                If Not String.Equals(Value, _CheckboxText) Then
                    _OnPropertyChanging("CheckboxText")
                    _CheckboxText = Value
                    OnNotifyPropertyChangedChanged("CheckboxText")
                End If
            End Set
        End Property

        Private _CheckboxText As String = ""
        ''' <summary>
        ''' Starts as Nothing, the indeterminate state, until the user or caller sets it; it is
        ''' never reset by the dialog itself.
        ''' </summary>
        Public Property IsCheckboxChecked As Boolean?
            Get
                Return _IsCheckboxChecked
            End Get
            Set
                If Not Equals(Value, _IsCheckboxChecked) Then
                    _OnPropertyChanging("IsCheckboxChecked")
                    _IsCheckboxChecked = Value
                    OnNotifyPropertyChangedChanged("IsCheckboxChecked")
                End If
            End Set
        End Property

        Private _IsCheckboxChecked As Boolean?

        Public Property MessageText As String
            Get
                ' A null, empty or whitespace-only message reads back as an empty string;
                ' otherwise each literal "#return#" becomes a line break, so "Saved#return#Close
                ' now?" shows as two lines.
                If Not String.IsNullOrWhiteSpace(_MessageText) Then
                    Return _MessageText.Replace("#return#", Environment.NewLine)
                Else
                    Return ""
                End If
            End Get
            Set
                ' The comparison uses the raw stored text, before any "#return#" conversion, under
                ' current-culture rules.
                If Not String.Equals(Value, _MessageText, StringComparison.CurrentCulture) Then
                    _OnPropertyChanging("MessageText")
                    _MessageText = Value
                    OnNotifyPropertyChangedChanged("MessageText")
                End If
            End Set
        End Property

        Private _MessageText As String

        ''' <summary>
        ''' Protected so derived dialogs can report their own result; it stays None when the window
        ''' is closed without one of the buttons.
        ''' </summary>
        Protected _DialogResultType As enumDialogResult = enumDialogResult.None

        Public ReadOnly Property DialogResultType As enumDialogResult
            Get
                Return _DialogResultType
            End Get
        End Property

        ''' <summary>
        ''' Blocks until the window closes and returns the stored result, which is None if the user
        ''' closed the window any other way.
        ''' </summary>
        Public Shared Function Show(Msg As String, MsgBoxHeadline As String, Optional MsgBoxButtonsStyle As enumMsgBoxButtonsArt = enumMsgBoxButtonsArt.CsOk, Optional MsgBoxStyle As enumMsgBoxArt = enumMsgBoxArt.CsGeneral, Optional CsFocus As enumFocus = enumFocus.CsNormalFocus) As enumDialogResult
            Dim msgb = New _CSMsgBox(Msg, MsgBoxHeadline, MsgBoxButtonsStyle, MsgBoxStyle, CsFocus)
            msgb.ShowDialog()
            Return msgb.DialogResultType
        End Function

    End Class
End Namespace
