Imports JalraTor.Language
Imports JalraTor.Shared.SharedStructure.CSStructure

''' <summary>
''' CSPictureBox and SalesPlan.
''' </summary>
Public Class SalesPlanPictureBoxTests

    ''' <summary>
    ''' MousePictureBox exposes the protected OnMouseDown and OnMouseUp, so a test can press and
    ''' release the left button without sending window messages.
    ''' </summary>
    Private Class MousePictureBox
        Inherits CSPictureBox
        Public Sub Press()
            OnMouseDown(New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
        End Sub
        Public Sub Release()
            OnMouseUp(New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
        End Sub
    End Class

    ''' <summary>
    ''' Month finds a month box by name, with the index padded to two digits, so 6 gives "txtM06".
    ''' Find throws unless exactly one control in the whole tree has that name.
    ''' </summary>
    Private Shared Function Month(Plan As SalesPlan, Index As Integer) As CSTextBox
        Return TestEnv.Find(Of CSTextBox)(Plan, "txtM" & Index.ToString("00"))
    End Function

    <Fact>
    Public Sub SalesPlan_BindsTwelveMonthsAndSumsThem()
        Using oForm = TestEnv.NewForm()
            ' The shared number of decimals is set to 2 before the plan is built. The expected
            ' "20,50 %" below shows two decimals with a German comma because TestEnv sets the
            ' de-DE culture.
            JalraTor.Shared.SharedFunctionLanguage.CsSharedFunctionLanguageInit.CsSharedFunctionLanguage.clsWorkflowProgram.clsWorkflowProgramNumDigits.NumDigitsAfterDecimalForAllowance = 2
            Dim oPlan As New SalesPlan With {.Display = SalesPlan.enumDisplay.PercentInput}
            oForm.Controls.Add(oPlan)
            Assert.Equal(CSLanguageInit.CSlanguage.des_Month_Short_03, TestEnv.Find(Of Label)(oPlan, "lblM03").Text)
            ' Assigning the value object fills the month boxes, and months left unset stay 0. The
            ' expected total is 10 + 20.5 + 30 = 60.5.
            oPlan.structSalesPlanValue = New clsSalesPlanValue With {.value01 = 10, .value06 = 20.5D, .value12 = 30}
            Assert.Equal("20,50 %", Month(oPlan, 6).Text)
            Assert.Equal(60.5D, oPlan.SalesPlanComplete)
            ' Typing into month 2 flows back into the value read next. Month 12 still reads 30, so
            ' the read gathers every box, not only the edited one.
            Month(oPlan, 2).Text = "4"
            Dim oValue = oPlan.structSalesPlanValue
            Assert.Equal(4D, oValue.value02)
            Assert.Equal(30D, oValue.value12)
            ' In SumShow mode SalesPlanComplete is expected to be 0, although the months still
            ' hold values.
            oPlan.Display = SalesPlan.enumDisplay.SumShow
            Assert.Equal(0D, oPlan.SalesPlanComplete)
        End Using
    End Sub

    <Fact>
    Public Sub SalesPlan_SplitsTheEntriesToHundredPercentWithTheRestOnTheLastMonth()
        Using oForm = TestEnv.NewForm()
            JalraTor.Shared.SharedFunctionLanguage.CsSharedFunctionLanguageInit.CsSharedFunctionLanguage.clsWorkflowProgram.clsWorkflowProgramNumDigits.NumDigitsAfterDecimalForAllowance = 2
            Dim oPlan As New SalesPlan With {.Display = SalesPlan.enumDisplay.PercentInput}
            oForm.Controls.Add(oPlan)
            ' Worked case: 1, 1 and 2 sum to 4, so the split gives 25, 25 and 50, and the unfilled
            ' month 4 stays 0.
            oPlan.structSalesPlanValue = New clsSalesPlanValue With {.value01 = 1, .value02 = 1, .value03 = 2}
            oPlan.SplitInputToPercent()
            Assert.Equal({25D, 25D, 50D, 0D}, Enumerable.Range(1, 4).Select(Function(i) Month(oPlan, i).TextValueDecimal).ToArray())
            ' Three equal entries: 100/3 rounds to 33.33 at two decimals. The leftover 0.01 goes
            ' to the last filled month, 9, which gives 33.34, so the total is exactly 100.
            oPlan.structSalesPlanValue = New clsSalesPlanValue With {.value02 = 1, .value05 = 1, .value09 = 1}
            oPlan.SplitInputToPercent()
            Assert.Equal(33.33D, Month(oPlan, 2).TextValueDecimal)
            Assert.Equal(33.33D, Month(oPlan, 5).TextValueDecimal)
            Assert.Equal(33.34D, Month(oPlan, 9).TextValueDecimal)
            Assert.Equal(100D, oPlan.SalesPlanComplete)
        End Using
    End Sub

    <Fact>
    Public Sub PictureBox_ShowsEnabledDisabledAndActiveImagesWithItsTooltip()
        Using oForm = TestEnv.NewForm()
            ' NewImageStyle makes the enabled, disabled and clicked images 1, 2 and 3 wide, so
            ' each assertion on Image.Width tells which image the box shows.
            Dim oStyle As New CSPictureBoxStyle With {.img_Event = TestEnv.NewImageStyle(1, 2, 3)}
            ' PictureBoxStyle is shared static state. The Finally resets it to Nothing so later
            ' tests do not see this style.
            CSGroundControlStyles.PictureBoxStyle = oStyle
            Try
                Dim oBox As New MousePictureBox()
                oForm.Controls.Add(oBox)
                oBox.PictureBoxType = CSPictureBox.enumPictureBoxType.Event
                Assert.Equal(1, oBox.Image.Width)
                Assert.Equal(CSLanguageInit.CSlanguage.PictureBoxEvent_3ToolTipNormal, TestEnv.Field(Of ToolTip)(oBox, "MeToolTip").GetToolTip(oBox))
                oBox.Press()
                Assert.Equal(3, oBox.Image.Width)
                oBox.Release()
                Assert.Equal(1, oBox.Image.Width)
                ' With ActivHold and Activ both set, a release no longer returns to the enabled
                ' image. The box keeps the clicked image (width 3) until Activ is cleared.
                oBox.PictureBoxActivHold = True
                oBox.PictureBoxActiv = True
                oBox.Release()
                Assert.Equal(3, oBox.Image.Width)
                oBox.PictureBoxActiv = False
                Assert.Equal(1, oBox.Image.Width)
                ' Disabling the box switches it to the disabled image, width 2.
                oBox.Enabled = False
                Assert.Equal(2, oBox.Image.Width)
            Finally
                CSGroundControlStyles.PictureBoxStyle = Nothing
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub PictureBox_DialButtonOneShowsItsDisabledImage()
        Using oForm = TestEnv.NewForm()
            CSGroundControlStyles.PictureBoxStyle = New CSPictureBoxStyle With {.img_DialButton_1 = TestEnv.NewImageStyle(1, 2, 3)}
            Try
                ' Enabled is already False when the type is set, and the disabled image (width 2)
                ' is expected at once.
                Dim oBox As New CSPictureBox With {.Enabled = False}
                oForm.Controls.Add(oBox)
                oBox.PictureBoxType = CSPictureBox.enumPictureBoxType.Button1
                Assert.Equal(2, oBox.Image.Width)
            Finally
                CSGroundControlStyles.PictureBoxStyle = Nothing
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub SalesPlan_OffersTheSplitMenuOnlyForPercentInput()
        Using oForm = TestEnv.NewForm()
            Dim oPlan As New SalesPlan With {.Display = SalesPlan.enumDisplay.SumShow}
            oForm.Controls.Add(oPlan)
            ' On a SumShow plan, Show leaves the menu hidden. After switching to PercentInput, the
            ' same call makes it visible.
            oPlan.ContextMenuStrip.Show(oPlan, New Point(5, 5))
            Assert.False(oPlan.ContextMenuStrip.Visible)
            oPlan.Display = SalesPlan.enumDisplay.PercentInput
            oPlan.ContextMenuStrip.Show(oPlan, New Point(5, 5))
            Assert.True(oPlan.ContextMenuStrip.Visible)
            ' The menu is closed so it does not stay open beyond the form.
            oPlan.ContextMenuStrip.Close()
        End Using
    End Sub

End Class
