' Builds and shows a modal message dialog. Show creates a fresh CSMsgBox and fills in the headline
' and the text. It then sizes, positions and adds to pnlFunction only the buttons that the
' requested layout needs, picks an icon, and blocks in ShowDialog until a button closes the form.
' Every button sends its Click to Button_Click, which closes the form; Show then disposes the
' dialog and returns its DialogResult. The shared field btnFocus carries the button chosen for
' first focus from Show to the Shown handler, so it must be assigned before ShowDialog runs. Once
' the form is shown, _Resize fits its height to the message label.
Imports JalraTor.Forms.Form
Imports JalraTor.Style
Public Class CSMsgBox
    Inherits CSForm
    ''' <summary>
    ''' Each value selects one button layout in Show. Some buttons reuse standard results:
    ''' Yes-to-all returns Retry, No-to-all returns Ignore, Edit returns Yes and Delete returns No,
    ''' so callers must read the result by layout.
    ''' </summary>
    Public Enum MsgBoxButtonsArt_Enum
        CsOk
        CsOkCancel
        CsYesNo
        CsYesNoCancel
        CsCancelRetryIgnore
        CsEditDeleteCancel
        CsYesNoCancelAll
    End Enum
    ''' <summary>
    ''' Only picks the icon in Show; CsGeneral and any unlisted value fall through to the empty
    ''' icon.
    ''' </summary>
    Public Enum MsgBoxArt_Enum
        CsGeneral
        CsInfo
        CsStop
        CsQuestion
        CsAnswer
    End Enum
    ''' <summary>
    ''' A focus value has an effect only if the chosen layout has a case for it. CsNormalFocus gives
    ''' OK for CsOk and CsOkCancel, Yes for CsYesNo, and Cancel for every other layout.
    ''' </summary>
    Public Enum Focus_Enum
        CsNormalFocus
        CsOkFocus
        CsYesFocus
        CsNoFocus
        CsCancelFocus
        CsRetryFocus
        CsIgnoreFocus
        CsEditFocus
        CsDeleteFocus
        CsYesAllFocus
        CsNoAllFocus
    End Enum
    ''' <summary>
    ''' Shared across all instances: Show writes it and CSMsgBox_Shown reads it. If CsFocus matches
    ''' no case for the chosen layout, the field keeps whatever it held before this call.
    ''' </summary>
    Protected Shared btnFocus As New CSButton
    ''' <summary>
    ''' Msg may contain the marker #return# for line breaks. A null Msg throws at the Replace call
    ''' before any window appears. The return value is the DialogResult of the button that closed
    ''' the form.
    ''' </summary>
    Public Shared Function Show(Msg As String, MsgBoxHeadline As String, Optional MsgBoxButtonsStyle As MsgBoxButtonsArt_Enum = MsgBoxButtonsArt_Enum.CsOk,
                                Optional MsgBoxStyle As MsgBoxArt_Enum = MsgBoxArt_Enum.CsGeneral, Optional CsFocus As Focus_Enum = Focus_Enum.CsNormalFocus) As DialogResult
        ' A new form is built on every call, so buttons and handlers never carry over from an
        ' earlier message; all ten buttons are created, but only those of the selected layout are
        ' configured and added.
        Dim _Message_Dis As New CSMsgBox()
        Dim objOKbtn As New CSButton
        Dim objYesbtn As New CSButton
        Dim objYesAllbtn As New CSButton
        Dim objNObtn As New CSButton
        Dim objNoAllbtn As New CSButton
        Dim objCancelbtn As New CSButton
        Dim objIgnorebtn As New CSButton
        Dim objRetrybtn As New CSButton
        Dim objEditbtn As New CSButton
        Dim objDeletebtn As New CSButton

        _Message_Dis.Cursor = Cursors.Default
        Dim _Focus As Focus_Enum = CsFocus

        _Message_Dis.pnlMsg.PanelArt = CSPanel.PanelArt_Enum.None
        _Message_Dis.pnlMsg.BackColor = Color.Transparent
        _Message_Dis.lblHeadline.Text = MsgBoxHeadline
        ' Each #return# marker becomes a line break, so "Line A#return#Line B" shows on two lines.
        _Message_Dis.lblMsg.Text = Msg.Replace("#return#", vbNewLine)
        Select Case MsgBoxButtonsStyle

            Case MsgBoxButtonsArt_Enum.CsOk
                'Hier kann der Benutzer nur bestätigen
                objOKbtn.Size = New Size(75 * _Message_Dis.CSAutoScaleValue.Width, 19 * _Message_Dis.CSAutoScaleValue.Height)
                ' A single button is centered horizontally; for a form 400 wide at scale 1 it sits
                ' at (400 - 75) / 2 = 162.5, which is converted to the Integer 162.
                objOKbtn.Location = New Point((_Message_Dis.Width - objOKbtn.Width) / 2, 3)
                objOKbtn.ButtonArt = CSButton.ButtonArt_Enum.Functions

                objOKbtn.Language = JalraTor.Language.CSLanguageInit.CSLanguage.btn_MessageBox_OK
                objOKbtn.DialogResult = DialogResult.OK
                AddHandler objOKbtn.Click, AddressOf _Message_Dis.Button_Click
                _Message_Dis.pnlFunction.Controls.Add(objOKbtn)
                btnFocus = objOKbtn
            Case MsgBoxButtonsArt_Enum.CsOkCancel
                'Hier kann der Benutzer bestätigen oder abbrechen
                objOKbtn.Size = New Size(75 * _Message_Dis.CSAutoScaleValue.Width, 19 * _Message_Dis.CSAutoScaleValue.Height)
                ' Two buttons sit symmetrically around the middle with a 6 pixel gap: at width 400
                ' and scale 1, OK spans 122 to 197 and Cancel starts at 203.
                objOKbtn.Location = New Point((_Message_Dis.Width / 2) - (objOKbtn.Width + 3), 3)
                objOKbtn.ButtonArt = CSButton.ButtonArt_Enum.Functions

                objOKbtn.Language = JalraTor.Language.CSLanguageInit.CSLanguage.btn_MessageBox_OK
                objOKbtn.DialogResult = DialogResult.OK
                AddHandler objOKbtn.Click, AddressOf _Message_Dis.Button_Click
                _Message_Dis.pnlFunction.Controls.Add(objOKbtn)

                objCancelbtn.Size = New Size(75 * _Message_Dis.CSAutoScaleValue.Width, 19 * _Message_Dis.CSAutoScaleValue.Height)
                objCancelbtn.Location = New Point((_Message_Dis.Width / 2) + 3, 3)
                objCancelbtn.ButtonArt = CSButton.ButtonArt_Enum.Functions

                objCancelbtn.Language = JalraTor.Language.CSLanguageInit.CSLanguage.btn_MessageBox_Cancel
                objCancelbtn.DialogResult = DialogResult.Cancel
                AddHandler objCancelbtn.Click, AddressOf _Message_Dis.Button_Click
                _Message_Dis.pnlFunction.Controls.Add(objCancelbtn)
                ' Any other focus value leaves btnFocus unchanged.
                Select Case _Focus
                    Case Focus_Enum.CsNormalFocus, Focus_Enum.CsOkFocus
                        btnFocus = objOKbtn
                    Case Focus_Enum.CsCancelFocus
                        btnFocus = objCancelbtn
                End Select
            Case MsgBoxButtonsArt_Enum.CsYesNo
                'Hier kann der Benutzer zwischen JA oder Nein entscheiden
                objYesbtn.Size = New Size(75 * _Message_Dis.CSAutoScaleValue.Width, 19 * _Message_Dis.CSAutoScaleValue.Height)
                objYesbtn.Location = New Point((_Message_Dis.Width / 2) - (objYesbtn.Width + 3), 3)
                objYesbtn.ButtonArt = CSButton.ButtonArt_Enum.Functions
                objYesbtn.Language = JalraTor.Language.CSLanguageInit.CSLanguage.btn_MessageBox_Yes
                objYesbtn.DialogResult = DialogResult.Yes
                AddHandler objYesbtn.Click, AddressOf _Message_Dis.Button_Click
                ' The order of Controls.Add does not decide placement; both buttons end up in
                ' pnlFunction, and their Location values set where they appear.
                _Message_Dis.pnlFunction.Controls.Add(objNObtn)

                objNObtn.Size = New Size(75 * _Message_Dis.CSAutoScaleValue.Width, 19 * _Message_Dis.CSAutoScaleValue.Height)
                objNObtn.Location = New Point((_Message_Dis.Width / 2) + 3, 3)
                objNObtn.ButtonArt = CSButton.ButtonArt_Enum.Functions
                objNObtn.Language = JalraTor.Language.CSLanguageInit.CSLanguage.btn_MessageBox_No
                objNObtn.DialogResult = DialogResult.No
                AddHandler objNObtn.Click, AddressOf _Message_Dis.Button_Click
                _Message_Dis.pnlFunction.Controls.Add(objYesbtn)
                Select Case _Focus
                    Case Focus_Enum.CsNoFocus
                        btnFocus = objNObtn
                    Case Focus_Enum.CsNormalFocus, Focus_Enum.CsYesFocus
                        btnFocus = objYesbtn
                End Select
            Case MsgBoxButtonsArt_Enum.CsYesNoCancel
                'Hier kann der Benutzer zwischen Ja, Nein, oder Abbrechen entscheiden
                objYesbtn.Size = New Size(75 * _Message_Dis.CSAutoScaleValue.Width, 19 * _Message_Dis.CSAutoScaleValue.Height)
                ' Three buttons around the center: at width 400 and scale 1, Yes is at 200 - (75 +
                ' 8 + 37.5) = 79.5, which becomes 80. No is at 162 and Cancel at 243.5, which
                ' becomes 244, leaving gaps of about 7 pixels.
                objYesbtn.Location = New Point((_Message_Dis.Width / 2) - (objYesbtn.Width + 8 + (objYesbtn.Width / 2)), 3)
                objYesbtn.ButtonArt = CSButton.ButtonArt_Enum.Functions
                objYesbtn.Language = JalraTor.Language.CSLanguageInit.CSLanguage.btn_MessageBox_Yes
                objYesbtn.DialogResult = DialogResult.Yes
                AddHandler objYesbtn.Click, AddressOf _Message_Dis.Button_Click
                _Message_Dis.pnlFunction.Controls.Add(objYesbtn)

                objNObtn.Size = New Size(75 * _Message_Dis.CSAutoScaleValue.Width, 19 * _Message_Dis.CSAutoScaleValue.Height)
                objNObtn.Location = New Point((_Message_Dis.Width - objNObtn.Width) / 2, 3)
                objNObtn.ButtonArt = CSButton.ButtonArt_Enum.Functions
                objNObtn.Language = JalraTor.Language.CSLanguageInit.CSLanguage.btn_MessageBox_No
                objNObtn.DialogResult = DialogResult.No
                AddHandler objNObtn.Click, AddressOf _Message_Dis.Button_Click
                _Message_Dis.pnlFunction.Controls.Add(objNObtn)

                objCancelbtn.Size = New Size(75 * _Message_Dis.CSAutoScaleValue.Width, 19 * _Message_Dis.CSAutoScaleValue.Height)
                ' Mirrors the Yes offset on the right side, with 6 instead of 8, so the three
                ' buttons are spaced evenly.
                objCancelbtn.Location = New Point((_Message_Dis.Width / 2) + (6 + (objCancelbtn.Width / 2)), 3)
                objCancelbtn.ButtonArt = CSButton.ButtonArt_Enum.Functions
                objCancelbtn.Language = JalraTor.Language.CSLanguageInit.CSLanguage.btn_MessageBox_Cancel
                objCancelbtn.DialogResult = DialogResult.Cancel
                AddHandler objCancelbtn.Click, AddressOf _Message_Dis.Button_Click
                _Message_Dis.pnlFunction.Controls.Add(objCancelbtn)
                Select Case _Focus
                    Case Focus_Enum.CsYesFocus
                        btnFocus = objYesbtn
                    Case Focus_Enum.CsNoFocus
                        btnFocus = objNObtn
                    Case Focus_Enum.CsNormalFocus, Focus_Enum.CsCancelFocus
                        btnFocus = objCancelbtn
                End Select
            Case MsgBoxButtonsArt_Enum.CsYesNoCancelAll
                'Hier kann der Benutzer zwischen Ja/Nein/Abbrechen/Alle/KeineAle entscheiden
                _Message_Dis.Size = New Size(480, 150)
                objYesAllbtn.Size = New Size(75 * _Message_Dis.CSAutoScaleValue.Width, 19 * _Message_Dis.CSAutoScaleValue.Height)
                ' At width 480 and scale 1, each slot is 75 + 8 = 83 wide. Yes-to-all lands at 240
                ' - 207.5 = 32.5, converted to 32; Yes lands at 115.5, converted to 116; No at
                ' 202; No-to-all at 286; Cancel at 389.
                objYesAllbtn.Location = New Point((_Message_Dis.Width / 2) - (2.5 * (objYesAllbtn.Width + 8)), 3)
                objYesAllbtn.ButtonArt = CSButton.ButtonArt_Enum.Functions
                objYesAllbtn.Language = JalraTor.Language.CSLanguageInit.CSLanguage.btn_MessageBox_YesAll
                ' Reuses Retry as the result for Yes-to-all, because DialogResult has no such
                ' value.
                objYesAllbtn.DialogResult = DialogResult.Retry
                AddHandler objYesAllbtn.Click, AddressOf _Message_Dis.Button_Click
                _Message_Dis.pnlFunction.Controls.Add(objYesAllbtn)

                objYesbtn.Size = New Size(75 * _Message_Dis.CSAutoScaleValue.Width, 19 * _Message_Dis.CSAutoScaleValue.Height)
                objYesbtn.Location = New Point((_Message_Dis.Width / 2) - (1.5 * (objYesbtn.Width + 8)), 3)
                objYesbtn.ButtonArt = CSButton.ButtonArt_Enum.Functions
                objYesbtn.Language = JalraTor.Language.CSLanguageInit.CSLanguage.btn_MessageBox_Yes
                objYesbtn.DialogResult = DialogResult.Yes
                AddHandler objYesbtn.Click, AddressOf _Message_Dis.Button_Click
                _Message_Dis.pnlFunction.Controls.Add(objYesbtn)

                objNObtn.Size = New Size(75 * _Message_Dis.CSAutoScaleValue.Width, 19 * _Message_Dis.CSAutoScaleValue.Height)
                objNObtn.Location = New Point((_Message_Dis.Width - objNObtn.Width) / 2, 3)
                objNObtn.ButtonArt = CSButton.ButtonArt_Enum.Functions
                objNObtn.Language = JalraTor.Language.CSLanguageInit.CSLanguage.btn_MessageBox_No
                objNObtn.DialogResult = DialogResult.No
                AddHandler objNObtn.Click, AddressOf _Message_Dis.Button_Click
                _Message_Dis.pnlFunction.Controls.Add(objNObtn)

                objNoAllbtn.Size = New Size(75 * _Message_Dis.CSAutoScaleValue.Width, 19 * _Message_Dis.CSAutoScaleValue.Height)
                ' The offset from the middle is 16 + 75 / 2.5 = 46 at scale 1, which puts this
                ' button at 286 on a 480-wide form.
                objNoAllbtn.Location = New Point((_Message_Dis.Width / 2) + (16 + (objNoAllbtn.Width / 2.5)), 3)
                objNoAllbtn.ButtonArt = CSButton.ButtonArt_Enum.Functions
                objNoAllbtn.Language = JalraTor.Language.CSLanguageInit.CSLanguage.btn_MessageBox_NoAll
                ' Reuses Ignore as the result for No-to-all.
                objNoAllbtn.DialogResult = DialogResult.Ignore
                AddHandler objNoAllbtn.Click, AddressOf _Message_Dis.Button_Click
                _Message_Dis.pnlFunction.Controls.Add(objNoAllbtn)

                objCancelbtn.Size = New Size(75 * _Message_Dis.CSAutoScaleValue.Width, 19 * _Message_Dis.CSAutoScaleValue.Height)
                ' Cancel is anchored 16 pixels plus its own width from the right edge instead of
                ' being placed from the middle.
                objCancelbtn.Location = New Point((_Message_Dis.Width - (objCancelbtn.Width + 16)), 3)
                objCancelbtn.ButtonArt = CSButton.ButtonArt_Enum.Functions
                objCancelbtn.Language = JalraTor.Language.CSLanguageInit.CSLanguage.btn_MessageBox_Cancel
                objCancelbtn.DialogResult = DialogResult.Cancel
                AddHandler objCancelbtn.Click, AddressOf _Message_Dis.Button_Click
                _Message_Dis.pnlFunction.Controls.Add(objCancelbtn)
                Select Case _Focus
                    Case Focus_Enum.CsYesFocus
                        btnFocus = objYesbtn
                    Case Focus_Enum.CsNoFocus
                        btnFocus = objNObtn
                    Case Focus_Enum.CsYesAllFocus
                        btnFocus = objYesAllbtn
                    Case Focus_Enum.CsNoAllFocus
                        btnFocus = objNoAllbtn
                    Case Focus_Enum.CsNormalFocus, Focus_Enum.CsCancelFocus
                        btnFocus = objCancelbtn
                End Select
            Case MsgBoxButtonsArt_Enum.CsCancelRetryIgnore
                'Hier kann der Benutzer zwischen Abbrechen, Wiederholen oder zu Ignorieren entscheiden
                objCancelbtn.Size = New Size(75 * _Message_Dis.CSAutoScaleValue.Width, 19 * _Message_Dis.CSAutoScaleValue.Height)
                ' Uses the same left-slot formula as the three-button Yes/No/Cancel layout, so
                ' Cancel takes the left position here.
                objCancelbtn.Location = New Point((_Message_Dis.Width / 2) - (objCancelbtn.Width + 8 + (objCancelbtn.Width / 2)), 3)
                objCancelbtn.ButtonArt = CSButton.ButtonArt_Enum.Functions
                objCancelbtn.Language = JalraTor.Language.CSLanguageInit.CSLanguage.btn_MessageBox_Cancel
                objCancelbtn.DialogResult = DialogResult.Cancel
                AddHandler objCancelbtn.Click, AddressOf _Message_Dis.Button_Click
                ' As in the Yes/No case, the two Controls.Add calls are swapped relative to the
                ' buttons configured around them, but both buttons are added and placed by
                ' Location.
                _Message_Dis.pnlFunction.Controls.Add(objIgnorebtn)

                objRetrybtn.Size = New Size(75 * _Message_Dis.CSAutoScaleValue.Width, 19 * _Message_Dis.CSAutoScaleValue.Height)
                objRetrybtn.Location = New Point((_Message_Dis.Width - objRetrybtn.Width) / 2, 3)
                objRetrybtn.ButtonArt = CSButton.ButtonArt_Enum.Functions
                objRetrybtn.Language = JalraTor.Language.CSLanguageInit.CSLanguage.btn_MessageBox_Retry
                objRetrybtn.DialogResult = DialogResult.Retry
                AddHandler objRetrybtn.Click, AddressOf _Message_Dis.Button_Click
                _Message_Dis.pnlFunction.Controls.Add(objRetrybtn)

                objIgnorebtn.Size = New Size(75 * _Message_Dis.CSAutoScaleValue.Width, 19 * _Message_Dis.CSAutoScaleValue.Height)
                objIgnorebtn.Location = New Point(((_Message_Dis.Width / 2) + (6 + (objIgnorebtn.Width / 2))), 3)
                objIgnorebtn.ButtonArt = CSButton.ButtonArt_Enum.Functions
                objIgnorebtn.Language = JalraTor.Language.CSLanguageInit.CSLanguage.btn_MessageBox_Ignore
                objIgnorebtn.DialogResult = DialogResult.Ignore
                AddHandler objIgnorebtn.Click, AddressOf _Message_Dis.Button_Click
                _Message_Dis.pnlFunction.Controls.Add(objCancelbtn)
                Select Case _Focus
                    Case Focus_Enum.CsIgnoreFocus
                        btnFocus = objIgnorebtn
                    Case Focus_Enum.CsRetryFocus
                        btnFocus = objRetrybtn
                    Case Focus_Enum.CsNormalFocus, Focus_Enum.CsCancelFocus
                        btnFocus = objCancelbtn
                End Select
            Case MsgBoxButtonsArt_Enum.CsEditDeleteCancel
                'Hier kann der Benutzer zwischen Bearbeiten, Löschen oder Abbrechen entscheiden
                objEditbtn.Size = New Size(75 * _Message_Dis.CSAutoScaleValue.Width, 19 * _Message_Dis.CSAutoScaleValue.Height)
                objEditbtn.Location = New Point((_Message_Dis.Width / 2) - (objEditbtn.Width + 8 + (objEditbtn.Width / 2)), 3)
                objEditbtn.ButtonArt = CSButton.ButtonArt_Enum.Functions
                objEditbtn.Language = JalraTor.Language.CSLanguageInit.CSLanguage.btn_MessageBox_Edit
                ' Edit maps to Yes and Delete maps to No, so callers must compare against those
                ' values.
                objEditbtn.DialogResult = DialogResult.Yes
                AddHandler objEditbtn.Click, AddressOf _Message_Dis.Button_Click
                _Message_Dis.pnlFunction.Controls.Add(objEditbtn)

                objDeletebtn.Size = New Size(75 * _Message_Dis.CSAutoScaleValue.Width, 19 * _Message_Dis.CSAutoScaleValue.Height)
                objDeletebtn.Location = New Point((_Message_Dis.Width - objDeletebtn.Width) / 2, 3)
                objDeletebtn.ButtonArt = CSButton.ButtonArt_Enum.Functions
                objDeletebtn.Language = JalraTor.Language.CSLanguageInit.CSLanguage.btn_MessageBox_Delete
                objDeletebtn.DialogResult = DialogResult.No
                AddHandler objDeletebtn.Click, AddressOf _Message_Dis.Button_Click
                _Message_Dis.pnlFunction.Controls.Add(objDeletebtn)

                objCancelbtn.Size = New Size(75 * _Message_Dis.CSAutoScaleValue.Width, 19 * _Message_Dis.CSAutoScaleValue.Height)
                objCancelbtn.Location = New Point(((_Message_Dis.Width / 2) + (6 + (objCancelbtn.Width / 2))), 3)
                objCancelbtn.ButtonArt = CSButton.ButtonArt_Enum.Functions
                objCancelbtn.Language = JalraTor.Language.CSLanguageInit.CSLanguage.btn_MessageBox_Cancel
                objCancelbtn.DialogResult = DialogResult.Cancel
                AddHandler objCancelbtn.Click, AddressOf _Message_Dis.Button_Click
                _Message_Dis.pnlFunction.Controls.Add(objCancelbtn)
                Select Case _Focus
                    Case Focus_Enum.CsEditFocus
                        btnFocus = objEditbtn
                    Case Focus_Enum.CsDeleteFocus
                        btnFocus = objDeletebtn
                    Case Focus_Enum.CsNormalFocus, Focus_Enum.CsCancelFocus
                        btnFocus = objCancelbtn

                End Select
        End Select
        ' The images come from the shared style sheet, so the icon follows the active style;
        ' CsAnswer shows the exclamation mark image.
        Select Case MsgBoxStyle
            Case MsgBoxArt_Enum.CsAnswer
                _Message_Dis.picMsg.Image = StyleSheetOptions.CSStyle.img_MsgBox_ExclamationMark
            Case MsgBoxArt_Enum.CsInfo
                _Message_Dis.picMsg.Image = StyleSheetOptions.CSStyle.img_MsgBox_Info
            Case MsgBoxArt_Enum.CsQuestion
                _Message_Dis.picMsg.Image = StyleSheetOptions.CSStyle.img_MsgBox_QuestionMark
            Case MsgBoxArt_Enum.CsStop
                _Message_Dis.picMsg.Image = StyleSheetOptions.CSStyle.img_MsgBox_Stop

            Case Else
                _Message_Dis.picMsg.Image = StyleSheetOptions.CSStyle.img_MsgBox_None

        End Select
        ' Zoom scales the image inside picMsg while keeping its aspect ratio, whatever size the
        ' style sheet supplies.
        _Message_Dis.picMsg.SizeMode = PictureBoxSizeMode.Zoom
        'Navigiere zur Letzt akzivierten Form
        _Message_Dis.CenterToParent()
        _Message_Dis.BringToFront()
        ' With a debugger attached, the form is also disposed as soon as it closes, inside the
        ' FormClosed event. Without a debugger, it is disposed only after ShowDialog has returned
        ' and its result has been stored.
        If System.Diagnostics.Debugger.IsAttached Then
            AddHandler _Message_Dis.FormClosed, Sub(sender As Object, e As EventArgs) _Message_Dis.Dispose()
        End If
        ' Blocks until a button handler closes the form; the Shown event fires during this call,
        ' which is when btnFocus gets focus.
        Dim _Result As DialogResult = _Message_Dis.ShowDialog()
        ' The result is already copied into _Result, so disposing the form here does not lose it.
        _Message_Dis.Dispose()
        Return _Result
    End Function

    ''' <summary>
    ''' Shared by every button of every layout. It only closes the form, so the returned value comes
    ''' from the form's DialogResult rather than from this handler.
    ''' </summary>
    Protected Sub Button_Click(sender As Object, e As EventArgs)

        Me.Close()

    End Sub
    ''' <summary>
    ''' The height is derived from the label, so longer messages enlarge the form. The icon is then
    ''' centered vertically in an 80-unit band, and the form is re-centered because its height
    ''' changed.
    ''' </summary>
    Private Sub _Resize()
        Me.Height = 70 * CSAutoScaleValue.Height + lblMsg.Height
        ' At scale 1 with a label 40 high, Height is 70 + 40 = 110 and picMsg.Top is (110 - 80) /
        ' 2 = 15.
        picMsg.Top = (Me.Height - (80 * CSAutoScaleValue.Height)) / 2
        Me.CenterToParent()
    End Sub
    ''' <summary>
    ''' Re-runs the layout whenever the message label changes size, so form height and icon position
    ''' follow the text.
    ''' </summary>
    Protected Sub lblMsg_Resize(sender As Object, e As EventArgs)
        _Resize()
    End Sub
    ''' <summary>
    ''' Focus can only move to a control on a visible form, so the focus step runs here rather than
    ''' in Show. The resize comes first so that the final size is set before the button is focused.
    ''' </summary>
    Protected Sub CSMsgBox_Shown(sender As Object, e As System.EventArgs) Handles MyBase.Shown
        _Resize()
        btnFocus.Focus()
    End Sub
End Class
