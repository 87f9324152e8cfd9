Imports JalraTor.Language
Imports Buttons = JalraTor.Controls.GroundControls.CSMsgBox.MsgBoxButtonsArt_Enum

''' <summary>
''' CSMsgBox, CSDialog_SingelControlInput, the error forms.
''' </summary>
Public Class DialogTests

    ''' <summary>
    ''' Takes only the CSButtons that sit directly in pnlFunction and orders them by Left, so any
    ''' text built from them reads left to right as shown on screen.
    ''' </summary>
    Private Shared Function FunctionButtons(Dialog As Form) As List(Of CSButton)
        Return TestEnv.Find(Of CSPanel)(Dialog, "pnlFunction").Controls.OfType(Of CSButton)().OrderBy(Function(b) b.Left).ToList()
    End Function

    ''' <summary>
    ''' Each row gives a button style, the DialogResults expected on screen from left to right, and
    ''' the result to press; CsEditDeleteCancel shows the same results as CsYesNoCancel, and
    ''' CsYesNoCancelAll shows five buttons.
    ''' </summary>
    <Theory>
    <InlineData(Buttons.CsOk, "OK", DialogResult.OK)>
    <InlineData(Buttons.CsOkCancel, "OK Cancel", DialogResult.Cancel)>
    <InlineData(Buttons.CsYesNo, "Yes No", DialogResult.No)>
    <InlineData(Buttons.CsYesNoCancel, "Yes No Cancel", DialogResult.Yes)>
    <InlineData(Buttons.CsCancelRetryIgnore, "Cancel Retry Ignore", DialogResult.Ignore)>
    <InlineData(Buttons.CsEditDeleteCancel, "Yes No Cancel", DialogResult.No)>
    <InlineData(Buttons.CsYesNoCancelAll, "Retry Yes No Ignore Cancel", DialogResult.Retry)>
    Public Sub MsgBox_ShowsTheButtonSetAndReturnsTheButtonPressed(Style As Buttons, Expected As String, Press As DialogResult)
        TestEnv.Init()
        Dim sShown As String = Nothing
        Dim sText As String = Nothing
        ' The first lambda inspects the open dialog and presses a button; oResult is the value
        ' CSMsgBox.Show returns after that press.
        Dim oResult = TestEnv.WithDialog(Of CSMsgBox, DialogResult)(
            Sub(oDialog)
                Dim oButtons = FunctionButtons(oDialog)
                sShown = String.Join(" ", oButtons.Select(Function(b) b.DialogResult.ToString()))
                sText = TestEnv.Find(Of CSLabel)(oDialog, "lblMsg").Text
                ' First throws if no button carries Press, so a style that lacks that result fails
                ' here rather than at the asserts below.
                oButtons.First(Function(b) b.DialogResult = Press).PerformClick()
            End Sub,
            Function() CSMsgBox.Show("Zeile 1#return#Zeile 2", "Titel", Style, CSMsgBox.MsgBoxArt_Enum.CsQuestion))
        ' The "#return#" marker in the message text is expected to arrive in lblMsg as vbNewLine,
        ' as the second assert checks.
        Assert.Equal(Expected, sShown)
        Assert.Equal("Zeile 1" & vbNewLine & "Zeile 2", sText)
        Assert.Equal(Press, oResult)
    End Sub

    <Fact>
    Public Sub MsgBox_ButtonsCarryTheLanguageCaptions()
        TestEnv.Init()
        Dim oCaptions As List(Of String) = Nothing
        TestEnv.WithDialog(Of CSMsgBox, DialogResult)(
            Sub(oDialog)
                Dim oButtons = FunctionButtons(oDialog)
                oCaptions = oButtons.Select(Function(b) b.Text).ToList()
                ' The leftmost button is OK for CsOkCancel; pressing it closes the dialog so the
                ' call returns.
                oButtons(0).PerformClick()
            End Sub,
            Function() CSMsgBox.Show("Frage", "Titel", Buttons.CsOkCancel))
        ' Captions are compared with the loaded language entries rather than fixed words, so the
        ' test does not depend on which language is active.
        Assert.Equal({CSLanguageInit.CSlanguage.btn_MessageBox_OK.Normal.Text, CSLanguageInit.CSlanguage.btn_MessageBox_Cancel.Normal.Text}, oCaptions)
    End Sub

    <Fact>
    Public Sub SingleControlInput_HostsItsControlBetweenOkAndCancel()
        TestEnv.Init()
        ' The type argument picks the hosted control, and Content exposes that instance.
        Using oDialog As New CSDialog_SingelControlInput(Of CSTextBox) With {.Title = "Eingabe"}
            Assert.IsType(Of CSTextBox)(oDialog.Content)
            Assert.Equal("Eingabe", TestEnv.Find(Of CSLabel)(oDialog, "lblTitle").Text)
            Dim oResult = TestEnv.WithDialog(Of CSDialog_SingelControlInput(Of CSTextBox), DialogResult)(
                Sub(d)
                    d.Content.Text = "Wert"
                    ' The text typed before OK is still on Content after the dialog closes, so a
                    ' caller can read the input after ShowDialog.
                    TestEnv.Find(Of CSButton)(d, "btnOk").PerformClick()
                End Sub,
                Function() oDialog.ShowDialog())
            Assert.Equal(DialogResult.OK, oResult)
            Assert.Equal("Wert", oDialog.Content.Text)
            ' The same instance is shown a second time, so the dialog has to be reusable after
            ' closing with OK.
            oResult = TestEnv.WithDialog(Of CSDialog_SingelControlInput(Of CSTextBox), DialogResult)(
                Sub(d) TestEnv.Find(Of CSButton)(d, "btnCancel").PerformClick(),
                Function() oDialog.ShowDialog())
            Assert.Equal(DialogResult.Cancel, oResult)
        End Using
    End Sub

    <Fact>
    Public Sub ErrorForms_ShowTheErrorAndRaiseReportShowAndSend()
        TestEnv.Init()
        Dim oError As Exception
        Try
            ' The exception is thrown and caught so that it carries a stack trace; the module box
            ' is expected to contain this test method's name.
            Throw New InvalidOperationException("Fehler im Test")
        Catch ex As Exception
            oError = ex
        End Try
        Dim oEvents As New List(Of String)
        Using oForm As New frmErrorHandling With {.ErrorInfo = oError}
            AddHandler oForm.ReportShow, Sub() oEvents.Add("show")
            AddHandler oForm.ReportSend, Sub() oEvents.Add("send")
            oForm.Show()
            ' DoEvents lets the non-modal form handle its pending messages before its controls are
            ' read.
            Application.DoEvents()
            Assert.Equal("Fehler im Test", TestEnv.Find(Of CSTextBox)(oForm, "txtErrorDescriptionText").Text)
            Assert.Contains("ErrorForms_ShowTheErrorAndRaiseReportShowAndSend", TestEnv.Find(Of CSTextBox)(oForm, "txtErrorModulText").Text)
            Assert.Equal(CSLanguageInit.CSlanguage.btn_ErrorReport_Show.Normal.Text, TestEnv.Find(Of CSButton)(oForm, "btnReportShow").Text)
            TestEnv.Find(Of CSTextBox)(oForm, "txtErrorCustomerInfo").Text = "beim Speichern"
            ' CustomerErrorInfo has to reflect what the user typed into txtErrorCustomerInfo.
            Assert.Equal("beim Speichern", oForm.CustomerErrorInfo)
            TestEnv.Find(Of CSButton)(oForm, "btnReportShow").PerformClick()
            TestEnv.Find(Of CSButton)(oForm, "btnReportSend").PerformClick()
        End Using
        Using oReport As New frmErrorReport With {.ReportText = "Bericht"}
            AddHandler oReport.ReportSend, Sub() oEvents.Add("report send")
            oReport.Show()
            Application.DoEvents()
            Assert.Equal("Bericht", TestEnv.Find(Of TextBox)(oReport, "txtErrorReport").Text)
            TestEnv.Find(Of CSButton)(oReport, "btnReportSend").PerformClick()
            ' Sending from the report form raises ReportSend but leaves the form open.
            Assert.True(oReport.Visible)
        End Using
        ' Each button raises its event once, in the order of the clicks: show, then send on the
        ' error form, then send on the report form.
        Assert.Equal({"show", "send", "report send"}, oEvents)
    End Sub

    <Fact>
    Public Sub MsgBox_FocusesTheNoToAllButtonWhenAskedTo()
        TestEnv.Init()
        Dim oFocused As Control = Nothing
        TestEnv.WithDialog(Of CSMsgBox, DialogResult)(
            Sub(oDialog)
                ' Focus is read while the dialog is open; Close then ends it without a button
                ' press, and the returned result is not used.
                oFocused = FunctionButtons(oDialog).FirstOrDefault(Function(b) b.Focused)
                oDialog.Close()
            End Sub,
            Function() CSMsgBox.Show("Frage", "Titel", Buttons.CsYesNoCancelAll, CSMsgBox.MsgBoxArt_Enum.CsQuestion, CSMsgBox.Focus_Enum.CsNoAllFocus))
        Assert.NotNull(oFocused)
        ' The focused button is the one carrying Ignore, which in the CsYesNoCancelAll row above
        ' is the fourth of its five buttons.
        Assert.Equal(DialogResult.Ignore, DirectCast(oFocused, CSButton).DialogResult)
    End Sub

End Class
