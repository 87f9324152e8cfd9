Imports JalraTor.Language
Imports JalraTor.Shared.SharedStructure.CSStructure

''' <summary>
''' CsTextBoxPlaceHolder on a layout.
''' </summary>
Public Class PlaceHolderTests

    Private Class KeyPlaceHolder
        Inherits CsTextBoxPlaceHolder
        Public Sub Press(Key As Keys)
            OnKeyDown(New KeyEventArgs(Key))
        End Sub
        Public Sub Click()
            OnMouseDown(New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
            OnMouseUp(New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
        End Sub
    End Class

    Private Shared Sub Opening(Field As CsTextBoxPlaceHolder, Menu As ContextMenuStrip, e As System.ComponentModel.CancelEventArgs)
        GetType(CsTextBoxPlaceHolder).GetMethod("contextSelection_Opening", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Field, {Menu, e})
    End Sub

    Private Shared Function MenuItem(Field As CsTextBoxPlaceHolder, Name As String) As ToolStripMenuItem
        Return TestEnv.Field(Of ToolStripMenuItem)(Field, Name)
    End Function

    <Fact>
    Public Sub PlaceHolder_TakesCaptionAndTooltipOfItsCharacter()
        Using oForm = TestEnv.NewForm()
            Dim oField As New KeyPlaceHolder()
            oForm.Controls.Add(oField)
            oField.PlaceHolderCharacter = enumPlaceHolderCharacter.City
            Assert.Equal(CSLanguageInit.CSlanguage.Text_TextBoxPlaceHolder_City_1Normal, oField.Text)
            Assert.Equal(CSLanguageInit.CSlanguage.Text_TextBoxPlaceHolder_City_3ToolTipNormal, TestEnv.Field(Of ToolTip)(oField, "MeToolTip").GetToolTip(oField))
            oField.PlaceHolderCharacter = enumPlaceHolderCharacter.MatchCode
            Assert.Equal(CSLanguageInit.CSlanguage.Text_TextBoxPlaceHolder_MatchCode_1Normal, oField.Text)
            Assert.Equal(CSLanguageInit.CSlanguage.Menu_TextBoxPlaceHolder_Delete_1Normal, MenuItem(oField, "contextMenuItemDelete").Text)
        End Using
    End Sub

    <Fact>
    Public Sub PlaceHolder_MovesAndSizesByArrowKeysOnlyWhileEditable()
        Using oForm = TestEnv.NewForm()
            Dim oField As New KeyPlaceHolder With {.Location = New Point(10, 10), .Size = New Size(100, 20)}
            oForm.Controls.Add(oField)
            oField.PlaceHolderCharacter = enumPlaceHolderCharacter.Street
            oField.Moveable = True
            oField.Press(Keys.Right)
            Assert.Equal(10, oField.Left)
            oField.Editable = True
            oField.Press(Keys.Right)
            oField.Press(Keys.Down)
            Assert.Equal(New Point(11, 11), oField.Location)
            oField.Moveable = False
            oField.Sizeable = True
            oField.Press(Keys.Right)
            Assert.Equal(101, oField.Width)
            Assert.Equal(New Point(11, 11), oField.Location)
        End Using
    End Sub

    <Fact>
    Public Sub PlaceHolder_ContextMenuSetsAlignmentBorderModeAndDeletes()
        Using oForm = TestEnv.NewForm()
            Dim oField As New KeyPlaceHolder With {.BorderStyle = BorderStyle.None}
            oForm.Controls.Add(oField)
            oField.PlaceHolderCharacter = enumPlaceHolderCharacter.Street
            oField.Editable = True
            Dim oMenu = TestEnv.Field(Of ContextMenuStrip)(oField, "contextMenuPlaceHolder")
            Dim oOpening As New System.ComponentModel.CancelEventArgs()
            Opening(oField, oMenu, oOpening)
            Assert.False(oOpening.Cancel)
            MenuItem(oField, "contextMenuItemAlignRight").PerformClick()
            Assert.Equal(HorizontalAlignment.Right, oField.TextAlign)
            MenuItem(oField, "contextMenuItemBorderStyle").PerformClick()
            Assert.Equal(BorderStyle.FixedSingle, oField.BorderStyle)
            MenuItem(oField, "contextMenuItemMoveable").PerformClick()
            Assert.True(oField.Moveable)
            Opening(oField, oMenu, oOpening)
            MenuItem(oField, "contextMenuItemSizeable").PerformClick()
            Assert.True(oField.Sizeable)
            Assert.False(oField.Moveable)
            oForm.BackColor = Color.Khaki
            MenuItem(oField, "contextMenuItemBackColorBackGround").PerformClick()
            Assert.Equal(Color.Khaki, oField.BackColor)
            MenuItem(oField, "contextMenuItemDelete").PerformClick()
            Assert.False(oField.Visible)
            oField.Editable = False
            Opening(oField, oMenu, oOpening)
            Assert.True(oOpening.Cancel)
        End Using
    End Sub

    <Fact>
    Public Sub PlaceHolder_LinkAndStatusImagesComeFromTheStyle()
        Using oForm = TestEnv.NewForm()
            Dim oStyle As New CSTextBoxPlaceHolderStyle With {
                .img_PlaceHolder_ClickLink_Reminder = TestEnv.NewImageStyle(11, 12, 13),
                .img_PlaceHolder_Status_Warning = TestEnv.NewImageStyle(21, 22, 23),
                .img_PlaceHolder_Status_Stop = TestEnv.NewImageStyle(31, 32, 33)}
            CSGroundControlStyles.TextBoxPlaceHolderStyle = oStyle
            Try
                Dim oField As New KeyPlaceHolder()
                oForm.Controls.Add(oField)
                oField.PlaceHolderCharacter = enumPlaceHolderCharacter.LinkReminder
                Dim oLink = TestEnv.Field(Of PictureBox)(oField, "tmpPicLink")
                Assert.Contains(oLink, oField.Controls.Cast(Of Control)())
                Assert.Equal(12, oLink.Image.Width)
                oField.LinkStatus = CsTextBoxPlaceHolder.enumLinkStatus.Enabled
                Assert.Equal(11, oLink.Image.Width)
                Dim iClicks As Integer = 0
                AddHandler oField.Link_Click, Sub(s) iClicks += 1
                oField.Click()
                Assert.Equal(1, iClicks)
                Assert.Equal(11, oLink.Image.Width)

                oField.DocumentBillStatus = enumDocumentBillStatus.PartPayed
                Dim oStatus = TestEnv.Field(Of PictureBox)(oField, "tmpPicStatus")
                Assert.Equal(21, oStatus.Image.Width)
                oField.DocumentBillStatus = enumDocumentBillStatus.CanceledAfterSend
                Assert.Equal(31, oStatus.Image.Width)
            Finally
                CSGroundControlStyles.TextBoxPlaceHolderStyle = Nothing
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub PlaceHolder_ClosedFieldLeavesTheStyleImagesToTheNextField()
        Using oForm = TestEnv.NewForm()
            CSGroundControlStyles.TextBoxPlaceHolderStyle = New CSTextBoxPlaceHolderStyle()
            Try
                For Each eKind In {enumPlaceHolderCharacter.CustomerDunningStatus_Visual, enumPlaceHolderCharacter.LinkLastContact}
                    Dim oClosed As New CsTextBoxPlaceHolder()
                    oForm.Controls.Add(oClosed)
                    oClosed.PlaceHolderCharacter = eKind
                    oClosed.Dispose()
                    Dim oField As New CsTextBoxPlaceHolder()
                    oForm.Controls.Add(oField)
                    oField.PlaceHolderCharacter = enumPlaceHolderCharacter.LinkLastContact
                    Assert.Equal(16, oField.Controls.OfType(Of PictureBox)().Single().Image.Width)
                Next
            Finally
                CSGroundControlStyles.TextBoxPlaceHolderStyle = Nothing
            End Try
        End Using
    End Sub

End Class
