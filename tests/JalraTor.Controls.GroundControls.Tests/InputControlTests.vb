Imports JalraTor.Language
Imports JalraTor.Shared.SharedFunctionLanguage

''' <summary>
''' CSTextBox checks and formats by its kind; CSDateBox with its calendar,
''' CSTimeBox, CSTimeSelectionControl.
''' </summary>
Public Class InputControlTests

    Private Class KeyDateBox
        Inherits CSDateBox
        Public Sub Press(Key As Keys)
            OnKeyDown(New KeyEventArgs(Key))
        End Sub
    End Class

    Private Class MouseTimeSelection
        Inherits CSTimeSelectionControl
        Public Sub Drag(FromX As Integer, ToX As Integer)
            OnMouseDown(New MouseEventArgs(MouseButtons.Left, 1, FromX, 5, 0))
            OnMouseMove(New MouseEventArgs(MouseButtons.Left, 0, ToX, 5, 0))
            OnMouseUp(New MouseEventArgs(MouseButtons.Left, 1, ToX, 5, 0))
        End Sub
        Public Sub Press(Key As Keys)
            OnKeyDown(New KeyEventArgs(Key))
        End Sub
    End Class

    Private Shared Function ErrorIcon(Box As CSTextBox) As PictureBox
        Return Box.Controls.OfType(Of PictureBox)().FirstOrDefault(Function(p) p Is TestEnv.Field(Of PictureBox)(Box, "_picError"))
    End Function

    <Fact>
    Public Sub TextBox_ChecksMailAndShowsTheErrorIcon()
        Using oForm = TestEnv.NewForm()
            Dim oBox As New CSTextBox With {.TextBoxArt = CSTextBox.TextboxArt_Enum.Mail}
            oForm.Controls.Add(oBox)
            oBox.Text = "kein Mail"
            Assert.False(oBox.IsValidValue)
            Dim oIcon = ErrorIcon(oBox)
            Assert.NotNull(oIcon)
            Assert.Equal(CSLanguageInit.CSlanguage.txt_ErrorMsg.ErrorMsg_EMail, TestEnv.Field(Of ToolTip)(oBox, "_picErrorToolTip").GetToolTip(oIcon))
            oBox.Text = "info@example.de"
            Assert.True(oBox.IsValidValue)
        End Using
    End Sub

    <Theory>
    <InlineData(CSTextBox.TextboxArt_Enum.Url, "www.example.de", "kein url")>
    <InlineData(CSTextBox.TextboxArt_Enum.Phone, "030 123-45", "12--3")>
    <InlineData(CSTextBox.TextboxArt_Enum.Numeric, "-42", "4,2")>
    <InlineData(CSTextBox.TextboxArt_Enum.IBAN, "DE89370400440532013000", "DE89370400440532013001")>
    Public Sub TextBox_ChecksEachKind(Kind As CSTextBox.TextboxArt_Enum, Valid As String, Invalid As String)
        Using oForm = TestEnv.NewForm()
            Dim oBox As New CSTextBox With {.TextBoxArt = Kind}
            oForm.Controls.Add(oBox)
            oBox.Text = Valid
            Assert.True(oBox.IsValidValue)
            oBox.Text = Invalid
            Assert.False(oBox.IsValidValue)
            Assert.NotNull(ErrorIcon(oBox))
        End Using
    End Sub

    <Fact>
    Public Sub TextBox_FormatsWithTheProgramDigitsAndReadsTheValueBack()
        Using oForm = TestEnv.NewForm()
            Dim oDigits = CsSharedFunctionLanguageInit.CsSharedFunctionLanguage.clsWorkflowProgram.clsWorkflowProgramNumDigits
            oDigits.NumDigitsAfterDecimalForCurrency = 2
            oDigits.NumDigitsAfterDecimalForWeight = 3
            Dim oEuro As New CSTextBox With {.TextBoxArt = CSTextBox.TextboxArt_Enum.Currency_Euro}
            Dim oWeight As New CSTextBox With {.TextBoxArt = CSTextBox.TextboxArt_Enum.Weight}
            Dim oLong As New CSTextBox With {.TextBoxArt = CSTextBox.TextboxArt_Enum.Numeric}
            oForm.Controls.AddRange(New Control() {oEuro, oWeight, oLong})
            oEuro.Text = "1234,5"
            oWeight.Text = "1234,5"
            oLong.Text = "42"
            Assert.Equal("1.234,50 €", oEuro.Text)
            Assert.Equal("1.234,500 kg", oWeight.Text)
            Assert.Equal(1234.5D, oEuro.TextValueDecimal)
            Assert.Equal(1234.5D, oWeight.TextValueDecimal)
            Assert.Equal(42L, oLong.TextValueLong)
            oEuro.Text = "keine Zahl"
            Assert.Equal(0D, oEuro.TextValueDecimal)
        End Using
    End Sub

    <Fact>
    Public Sub TextBox_EmptyRequiredFieldIsAnError()
        Using oForm = TestEnv.NewForm()
            Dim oBox As New CSTextBox With {.TextBoxArt = CSTextBox.TextboxArt_Enum.Normal, .IsEmptyNotAllowed = True}
            oForm.Controls.Add(oBox)
            Dim sName As String = ""
            Assert.True(oBox.isEmptyError(sName))
            oBox.Text = "x"
            Assert.False(oBox.isEmptyError(sName))
        End Using
    End Sub

    <Fact>
    Public Sub DateBox_TakesTheDateChosenInItsCalendar()
        Using oForm = TestEnv.NewForm()
            Dim oBox As New KeyDateBox()
            oForm.Controls.Add(oBox)
            TestEnv.WithDialog(Of CSDateBoxPopupCalendar, Boolean)(
                Sub(oDialog)
                    oDialog.SelectedDate = New Date(2024, 3, 15)
                    Dim oCalendar = TestEnv.Find(Of MonthCalendar)(oDialog, "mcDate")
                    GetType(MonthCalendar).GetMethod("OnDateSelected", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(oCalendar, New Object() {New DateRangeEventArgs(New Date(2024, 3, 15), New Date(2024, 3, 15))})
                End Sub,
                Function()
                    oBox.Press(Keys.F4)
                    Return True
                End Function)
            Assert.Equal("15.03.2024", oBox.Text)
            Assert.True(oBox.IsValidValue)
            oBox.Text = "31.02.2024"
            Assert.False(oBox.IsValidValue)
        End Using
    End Sub

    <Fact>
    Public Sub TimeBox_ChecksTheTimeOfDayAndKeepsSeconds()
        Using oForm = TestEnv.NewForm()
            Dim oBox As New CSTimeBox()
            Dim oSpan As New CSTimeBox With {.CSTimeBoxType = CSTimeBox.enumTimeBoxType.Time}
            oForm.Controls.AddRange(New Control() {oBox, oSpan})
            oBox.Text = "12:30"
            Assert.True(oBox.IsValidValue)
            oBox.Text = "12:75"
            Assert.False(oBox.IsValidValue)
            oSpan.Seconds = 3725
            Assert.Equal("01:02:05", oSpan.Text)
            Assert.Equal(3725, oSpan.Seconds)
        End Using
    End Sub

    <Fact>
    Public Sub TimeBox_PadsEverySingleDigitPartWhenLeft()
        Using oForm = TestEnv.NewForm()
            Dim oBox As New CSTimeBox()
            Dim oSpan As New CSTimeBox With {.CSTimeBoxType = CSTimeBox.enumTimeBoxType.Time}
            Dim oNext As New TextBox()
            oForm.Controls.AddRange(New Control() {oBox, oSpan, oNext})
            ' As typed: single-digit parts leave the mask's blanks in the text.
            For Each oCase In {(oBox, "1 :5", "01:05"), (oSpan, "1 :2 :3", "01:02:03"), (oSpan, "1 :  :3", "01:00:03")}
                oCase.Item1.Focus()
                oCase.Item1.Text = oCase.Item2
                oNext.Focus()
                Application.DoEvents()
                Assert.Equal(oCase.Item3, oCase.Item1.Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub TimeSelection_DraggingAddsAQuarterHourSpanAndDeleteRemovesIt()
        Using oForm = TestEnv.NewForm()
            Dim oBar As New MouseTimeSelection With {.Width = 24 * 4 * 10, .Height = 30}
            oForm.Controls.Add(oBar)
            Dim oChanged As TimeAreaList = Nothing
            AddHandler oBar.OnTimeSelectionChanged, Sub(s, a) oChanged = a
            ' 10 px a quarter hour: 80 to 120 px is 02:00 to 03:00.
            oBar.Drag(80, 120)
            Assert.NotNull(oChanged)
            Dim oArea As TimeArea = oBar.TimeAreas.Single()
            Assert.Equal(New TimeSpan(2, 0, 0), oArea.Start.TimeOfDay)
            Assert.Equal(60, oArea.Length)
            oBar.Drag(90, 90)
            oBar.Press(Keys.Delete)
            Assert.Empty(oBar.TimeAreas)
        End Using
    End Sub

    Private Class FocusTextBox
        Inherits CSTextBox
        Public Sub Enter()
            OnGotFocus(EventArgs.Empty)
        End Sub
    End Class

    <Fact>
    Public Sub TextBox_NumberWithGroupSeparatorStaysValidWhileEdited()
        Using oForm = TestEnv.NewForm()
            Dim oBox As New FocusTextBox With {.TextBoxArt = CSTextBox.TextboxArt_Enum.Number}
            oForm.Controls.Add(oBox)
            oBox.Text = "1234"
            oBox.Enter()
            Assert.True(oBox.IsValidValue)
            Assert.Equal(1234L, oBox.TextValueLong)
        End Using
    End Sub

    <Fact>
    Public Sub DateBox_TakesTheYearAgainAfterBeingWithoutYear()
        Using oForm = TestEnv.NewForm()
            Dim oBox As New CSDateBox()
            oForm.Controls.Add(oBox)
            oBox.DateBoxWithoutYear = True
            oBox.DateBoxWithoutYear = False
            oBox.Text = "15.03.2024"
            Assert.Equal("15.03.2024", oBox.Text)
            Assert.True(oBox.IsValidValue)
        End Using
    End Sub

    <Fact>
    Public Sub CheckBox_ShowsTheEnabledStyleAndItsCaptionAsHelpText()
        Using oForm = TestEnv.NewForm()
            Dim oBox As New CSCheckBox With {.CheckBoxArt = CSCheckBox.CheckBoxArt_Enum.Normal}
            oForm.Controls.Add(oBox)
            Assert.Equal(CSGroundControlStyles.CheckBoxStyle.CheckBox_Enabled.BackColor, oBox.BackColor)
            Dim oCaption = CSLanguageInit.CSlanguage.chk_HTMLControl_Search_MatchCase
            oBox.Language = oCaption
            Dim sHelp As String = Nothing
            AddHandler oBox.SetHelpText, Sub(t) sHelp = t
            oBox.Focus()
            Application.DoEvents()
            Assert.False(String.IsNullOrEmpty(oCaption.Text))
            Assert.Equal(oCaption.Text, sHelp)
        End Using
    End Sub

    <Fact>
    Public Sub TimeAreas_MergeEveryAreaALongNewAreaOverlapsAndLeaveTheSourceAlone()
        TestEnv.Init()
        Dim dDay As New Date(2024, 3, 15)
        Dim oList As New TimeAreaList()
        oList.Add(New TimeArea(dDay.AddHours(9), 60))
        oList.Add(New TimeArea(dDay.AddHours(11), 30))
        oList.Add(New TimeArea(dDay.AddHours(8), 4 * 60))
        Dim oArea As TimeArea = oList.Single()
        Assert.Equal(dDay.AddHours(8), oArea.Start)
        Assert.Equal(4 * 60, oArea.Length)

        Dim oSource As New List(Of TimeArea) From {New TimeArea(dDay.AddHours(8), 60), New TimeArea(dDay.AddHours(8.5), 90)}
        Dim oDayList As New DayTimeAreaList(dDay, oSource)
        Assert.Equal(120, oDayList.Single().Length)
        Assert.Equal(60, oSource(0).Length)
    End Sub

End Class
