' Extends a TextBox into a layout placeholder that has two modes, switched by the Editable
' property. When Editable is on, arrow keys move or resize the box and a context menu sets its
' border, font, colours, alignment and visibility. A small Flag square marks it, swapped for
' FlagFocus while it has focus. When Editable is off, the box shows a rich text overlay for
' free-text kinds and raises Link_Click from a link picture. EditableChanged, GotFocus, LostFocus
' and DocumentBillStatus all add and remove the same child controls, so the order of these calls
' decides which markers end up visible.
Imports System.ComponentModel
Imports System.IO
Imports JalraTor.Shared.SharedStructure
Imports JalraTor.Shared.SharedFunctionLanguage

Partial Public Class CsTextBoxPlaceHolder
    Inherits TextBox


    ''' <summary>
    ''' Signature for the Link_Click event; it carries only the sender, and this control passes
    ''' itself when the link picture is pressed in non-editable mode.
    ''' </summary>
    Public Delegate Sub Link_ClickEventHandler(ByVal sender As System.Object)

#Region " RTF "
#End Region

#Region " PlaceHolderLink "
    ''' <summary>
    ''' States for LinkStatus; EditableChanged always forces Disabled when the box becomes editable,
    ''' so a link cannot be triggered while laying out.
    ''' </summary>
    Public Enum enumLinkStatus
        Disabled
        Enabled
    End Enum
#If False Then ' LinkStatus is built from its full property in CsTextBoxPlaceHolder.designer.vb; this copy stays out of the build.
    Public Property LinkStatus As enumLinkStatus
#End If
    Public Property PlaceHolderLink() As clsPlaceHolderLink
        Get
            Return _PlaceHolderLink
        End Get
        Set(ByVal value As clsPlaceHolderLink)
            _PlaceHolderLink = value
        End Set
    End Property
#End Region

#Region " Properties "
    Public Property DocumentBillStatus() As enumDocumentBillStatus
        Get
            Return _DocumentBillStatus
        End Get
        Set(value As enumDocumentBillStatus)
            ' The field is stored before the Select so the branch below reads the new value.
            _DocumentBillStatus = value

            ' Clearing removes every child control, including Flag, FlagFocus, _rtf and the link
            ' picture, and only tmpPicStatus is added back; anything else that should show must be
            ' re-added afterwards.
            Me.Controls.Clear()

            Select Case _DocumentBillStatus
                Case enumDocumentBillStatus.OutstandingDunningClarificationCase
                    tmpPicStatus.Image = CSGroundControlStyles.TextBoxPlaceHolderStyle.img_PlaceHolder_Status_ClarificationCase.Enabled
                Case enumDocumentBillStatus.OutstandingDunningInstallmentPayer
                    tmpPicStatus.Image = CSGroundControlStyles.TextBoxPlaceHolderStyle.img_PlaceHolder_Status_InstallmentPayer.Enabled
                Case enumDocumentBillStatus.Ok
                    tmpPicStatus.Image = CSGroundControlStyles.TextBoxPlaceHolderStyle.img_PlaceHolder_Status_Ok.Enabled
                ' Partial payment or receipt both map to the warning image, and the four cancel
                ' states all map to the stop image; any unlisted status falls through to the None
                ' image.
                Case enumDocumentBillStatus.PartPayed,
                     enumDocumentBillStatus.PartReceived
                    tmpPicStatus.Image = CSGroundControlStyles.TextBoxPlaceHolderStyle.img_PlaceHolder_Status_Warning.Enabled
                Case enumDocumentBillStatus.CanceledAfterReceive,
                     enumDocumentBillStatus.CanceledAfterSend,
                     enumDocumentBillStatus.CanceledBeforReceive,
                     enumDocumentBillStatus.CanceledBeforSend
                    tmpPicStatus.Image = CSGroundControlStyles.TextBoxPlaceHolderStyle.img_PlaceHolder_Status_Stop.Enabled
                Case Else
                    tmpPicStatus.Image = CSGroundControlStyles.TextBoxPlaceHolderStyle.img_PlaceHolder_Status_None.Enabled
            End Select

            Me.Controls.Add(tmpPicStatus)

        End Set
    End Property

    <Category("JalraTor")>
    Public Property Editable() As Boolean
        Get
            Return _Editable
        End Get
        Set(ByVal value As Boolean)
            _Editable = value
            ' EditableChanged runs on every assignment, even when the value is unchanged, so it
            ' re-places the marker controls each time.
            EditableChanged()
        End Set
    End Property

    <Category("JalraTor")>
    Public Property Moveable() As Boolean
        Get
            Return _Moveable
        End Get
        Set(ByVal value As Boolean)
            _Moveable = value
        End Set
    End Property


    <Category("JalraTor")>
    Public Property Sizeable() As Boolean
        Get
            Return _Sizeable
        End Get
        Set(ByVal value As Boolean)
            _Sizeable = value
        End Set
    End Property

    <Category("JalraTor")>
    Public Property PlaceHolderCharacter() As enumPlaceHolderCharacter
        Get
            Return _PlaceHolderCharacter
        End Get
        Set(ByVal value As enumPlaceHolderCharacter)
            _PlaceHolderCharacter = value
            ' SetLanguage(True) runs after the field is stored, so it works with the new
            ' placeholder kind.
            SetLanguage(True)
        End Set
    End Property

#End Region

#Region " Methods "

    <Category("JalraTor")>
    Public Property NumDigitsAfterDecimal As Integer
        Get
            Return _NumDigitsAfterDecimal
        End Get
        Set(value As Integer)
            _NumDigitsAfterDecimal = value
        End Set
    End Property

    Public Sub SetCsStyle()
        ' Flag and FlagFocus are both 5 by 5 pixel squares at (1,1), the top-left corner of
        ' whichever control hosts them; only their colour tells unfocused from focused.
        Flag.BackColor = CSGroundControlStyles.TextBoxPlaceHolderStyle.TextBox_PlaceHolder_EditableMarkedColor
        Flag.Size = New Size(5, 5)
        Flag.Location = New Point(1, 1)
        FlagFocus.BackColor = CSGroundControlStyles.TextBoxPlaceHolderStyle.TextBox_PlaceHolder_EditableFocusMarkedColor
        FlagFocus.Size = New Size(5, 5)
        FlagFocus.Location = New Point(1, 1)

        MeToolTip.BackColor = CSGroundControlStyles.ToolTipStyle.ToolTipBackColor
        MeToolTip.ForeColor = CSGroundControlStyles.ToolTipStyle.ToolTipForeColor
        MeToolTip.IsBalloon = CSGroundControlStyles.ToolTipStyle.ToolTipIsBalloon

        ' The rich text overlay gets its own styling after the tooltip is set up.
        _rtf.SetCsStyle()
    End Sub

    Private Sub EditableChanged()
        If Editable = True Then


            ' Entering edit mode disables the link and, for every kind except Label, restores the
            ' text stored in Tag.
            LinkStatus = enumLinkStatus.Disabled
            Cursor = Cursors.Hand
            If Not PlaceHolderCharacter = enumPlaceHolderCharacter.Label Then Me.Text = CStr(Me.Tag)
            Select Case PlaceHolderCharacter
                ' For the invoice-date and page x of y kinds, the marker goes on the first child
                ' control rather than on the box itself, so Controls(0) must exist here or the
                ' indexer throws.
                Case enumPlaceHolderCharacter.Rechnungsdatum_ohne_Kennzeichen_Kopfdaten,
                     enumPlaceHolderCharacter.Rechnungsdatum_mit_Kennzeichen_Kopfdaten,
                     enumPlaceHolderCharacter.Seite_x_von_y
                    If Me.Focused = True Then
                        Me.Controls(0).Controls.Remove(Flag)
                        Me.Controls(0).Controls.Add(FlagFocus)
                    Else
                        Me.Controls(0).Controls.Remove(FlagFocus)
                        Me.Controls(0).Controls.Add(Flag)
                    End If
                Case enumPlaceHolderCharacter.Fußnoten_Freitext,
                     enumPlaceHolderCharacter.Infotext_Kopfdaten,
                     enumPlaceHolderCharacter.Page_Test
                    ' For the free-text kinds, the rich text overlay is taken off while editing,
                    ' so the plain TextBox content underneath is shown along with the marker.
                    If Me.Focused = True Then
                        Me.Controls.Remove(_rtf)
                        Me.Controls.Add(FlagFocus)
                    Else
                        Me.Controls.Remove(_rtf)
                        Me.Controls.Add(Flag)
                    End If

                Case Else
                    If Me.Focused = True Then
                        Me.Controls.Remove(Flag)
                        Me.Controls.Add(FlagFocus)
                    Else
                        Me.Controls.Remove(FlagFocus)
                        Me.Controls.Add(Flag)
                    End If
            End Select
        Else
            Cursor = Cursors.Arrow
            Select Case PlaceHolderCharacter
                Case enumPlaceHolderCharacter.Rechnungsdatum_ohne_Kennzeichen_Kopfdaten,
                     enumPlaceHolderCharacter.Rechnungsdatum_mit_Kennzeichen_Kopfdaten,
                     enumPlaceHolderCharacter.Seite_x_von_y

                    Me.Controls(0).Controls.Remove(Flag)
                    Me.Controls(0).Controls.Remove(FlagFocus)
                Case enumPlaceHolderCharacter.Fußnoten_Freitext,
                     enumPlaceHolderCharacter.Infotext_Kopfdaten,
                     enumPlaceHolderCharacter.Page_Test
                    Me.Controls.Remove(Flag)
                    Me.Controls.Remove(FlagFocus)
                    ' The overlay is inset by one pixel on every side; for a 200 by 50 box it sits
                    ' at (1,1) with size 198 by 48, leaving the edge of the box visible.
                    _rtf.Top = 1
                    _rtf.Left = 1
                    _rtf.Width = Me.Width - 2
                    _rtf.Height = Me.Height - 2
                    Me.Controls.Add(_rtf)
                Case Else

                    Me.Controls.Remove(Flag)
                    Me.Controls.Remove(FlagFocus)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Draws a red rectangle inset by 2 pixels over the normal painting; for a 100 by 20 box it
    ''' runs from (2,2) with size 96 by 16.
    ''' </summary>
    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        Try
            MyBase.OnPaint(e)
            Using p As New Pen(Color.Red)

                e.Graphics.DrawRectangle(p, 2, 2, Me.Width - 4, Me.Height - 4)
            End Using
        Catch ex As Exception

            ' The failure is appended to a text file in an OnPaintErr folder under the startup
            ' path, which is created on first use. Errors while logging are swallowed so that the
            ' original exception is the one rethrown.
            Try
                If Not Directory.Exists(Application.StartupPath & "\OnPaintErr") Then Directory.CreateDirectory(Application.StartupPath & "\OnPaintErr")
                File.AppendAllText(Application.StartupPath & "\OnPaintErr\" & "CSGroundControls_TextboxPlaceHolder_OnPaint.txt",
                              Now.ToString & ": " & ex.GetType().FullName & " " & ex.Message & vbCrLf)
            Catch exc As Exception


            End Try

            Throw ex

        End Try

    End Sub


    Private Sub Me_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus
        ' Placing the caret at position 0 with no selection keeps the text from being highlighted
        ' when the box is focused.
        Me.Select(0, 0)
        If Editable Then
            Select Case PlaceHolderCharacter
                Case enumPlaceHolderCharacter.Rechnungsdatum_ohne_Kennzeichen_Kopfdaten,
                     enumPlaceHolderCharacter.Rechnungsdatum_mit_Kennzeichen_Kopfdaten,
                     enumPlaceHolderCharacter.Seite_x_von_y
                    ' Same host choice as in EditableChanged: the date and page kinds keep their
                    ' marker on Controls(0), all others on the box itself.
                    Me.Controls(0).Controls.Remove(Flag)
                    Me.Controls(0).Controls.Add(FlagFocus)
                Case Else
                    Me.Controls.Remove(Flag)
                    Me.Controls.Add(FlagFocus)
            End Select
        End If
    End Sub

    Private Sub Me_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LostFocus
        If Editable Then
            Select Case PlaceHolderCharacter
                Case enumPlaceHolderCharacter.Rechnungsdatum_ohne_Kennzeichen_Kopfdaten,
                     enumPlaceHolderCharacter.Rechnungsdatum_mit_Kennzeichen_Kopfdaten,
                     enumPlaceHolderCharacter.Seite_x_von_y
                    Me.Controls(0).Controls.Remove(FlagFocus)
                    Me.Controls(0).Controls.Add(Flag)
                Case Else
                    Me.Controls.Remove(FlagFocus)
                    Me.Controls.Add(Flag)
            End Select
        End If
        ' Losing focus always sets ReadOnly back to True, so in-place text editing turned on from
        ' the Label menu item ends as soon as the user leaves the box.
        Me.ReadOnly = True
        If MeToolTip IsNot Nothing Then MeToolTip.Hide(Me)
    End Sub
    Private Sub Me_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.TextChanged
        Select Case PlaceHolderCharacter
            ' Only the free-text kinds mirror their text into the rich text overlay.
            Case enumPlaceHolderCharacter.Fußnoten_Freitext,
                 enumPlaceHolderCharacter.Infotext_Kopfdaten,
                 enumPlaceHolderCharacter.Page_Test
                Try
                    ' Text that begins with "{\rtf" or "\rtf", in any case, is loaded as RTF. If
                    ' the Rtf setter throws, for example on malformed markup, the catch falls back
                    ' to loading it as plain text.
                    If Text.StartsWith("{\rtf", StringComparison.CurrentCultureIgnoreCase) Or Text.StartsWith("\rtf", StringComparison.CurrentCultureIgnoreCase) Then
                        _rtf.Rtf = Text
                    Else
                        _rtf.Text = Text
                    End If

                Catch ex As Exception
                    _rtf.Text = Text
                End Try

        End Select

    End Sub
    Private Sub Me_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' Arrow keys act only in edit mode. Moveable shifts the box by one pixel per key press;
        ' for example Left with Left=10 gives 9, and the tooltip shows "Left:9  -  Top:…" for 1000
        ' ms. SuppressKeyPress stops the key from also moving the caret.
        If Editable Then
            If Moveable Then
                Select Case e.KeyCode
                    Case Keys.Left
                        Me.Left -= 1
                        e.SuppressKeyPress = True
                        MeToolTip.Show("Left:" & Me.Left & "  -  " & "Top:" & Me.Top, Me, 1000)
                    Case Keys.Right
                        Me.Left += 1
                        e.SuppressKeyPress = True
                        MeToolTip.Show("Left:" & Me.Left & "  -  " & "Top:" & Me.Top, Me, 1000)
                    Case Keys.Up
                        Me.Top -= 1
                        e.SuppressKeyPress = True
                        MeToolTip.Show("Left:" & Me.Left & "  -  " & "Top:" & Me.Top, Me, 1000)
                    Case Keys.Down
                        Me.Top += 1
                        e.SuppressKeyPress = True
                        MeToolTip.Show("Left:" & Me.Left & "  -  " & "Top:" & Me.Top, Me, 1000)

                End Select
            End If
            ' This block runs after the move block and reacts to the same keys, so if both flags
            ' were set, one press would move and resize at once; the menu handlers below keep the
            ' two flags from being on together.
            If Sizeable Then
                Select Case e.KeyCode
                    Case Keys.Left
                        Me.Width -= 1
                        e.SuppressKeyPress = True
                        MeToolTip.Show("Width:" & Me.Width & "  -  " & "Height:" & Me.Height, Me, 1000)
                    Case Keys.Right
                        Me.Width += 1
                        e.SuppressKeyPress = True
                        MeToolTip.Show("Width:" & Me.Width & "  -  " & "Height:" & Me.Height, Me, 1000)
                    Case Keys.Up
                        Me.Height -= 1
                        e.SuppressKeyPress = True
                        MeToolTip.Show("Width:" & Me.Width & "  -  " & "Height:" & Me.Height, Me, 1000)
                    Case Keys.Down
                        Me.Height += 1
                        e.SuppressKeyPress = True
                        MeToolTip.Show("Width:" & Me.Width & "  -  " & "Height:" & Me.Height, Me, 1000)

                End Select
            End If

        End If
    End Sub
    Private Sub Me_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Me.MouseDown
        ' Any click focuses the box first. The press is passed to the link handler only while the
        ' link picture is one of its child controls, so clicks on the box body still fire the
        ' link.
        Me.Focus()
        If Me.Contains(tmpPicLink) Then tmpPicLink_MouseDown(sender, e)


    End Sub
    Private Sub Me_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Me.MouseUp
        If Me.Contains(tmpPicLink) Then tmpPicLink_MouseUp(sender, e)
    End Sub
    Private Sub tmpPicLink_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tmpPicLink.MouseDown
        ' The link fires only outside edit mode. The picture switches to its active image on press
        ' and back to _PicEnabled on release.
        If Not Editable Then
            tmpPicLink.Image = _PicActive
            RaiseEvent Link_Click(Me)
        End If
    End Sub
    Private Sub tmpPicLink_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tmpPicLink.MouseUp
        If Not Editable Then
            tmpPicLink.Image = _PicEnabled
        End If
    End Sub
    Private Sub Flag_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Flag.Click,
                                                                           FlagFocus.Click
        ' Clicking either marker square focuses the box, which in turn swaps in FlagFocus through
        ' the GotFocus handler.
        Me.Focus()
    End Sub

    Private Sub tmpPicStatus_MouseDown(sender As Object, e As MouseEventArgs) Handles tmpPicStatus.MouseDown
        ' The status picture covers part of the box, so its mouse events are forwarded to the
        ' box's own handlers. This lets presses on the icon still focus the box and reach the link
        ' logic.
        Me.OnMouseDown(e)
    End Sub

    Private Sub tmpPicStatus_MouseMove(sender As Object, e As MouseEventArgs) Handles tmpPicStatus.MouseMove
        Me.OnMouseMove(e)
    End Sub

    Private Sub tmpPicStatus_MouseUp(sender As Object, e As MouseEventArgs) Handles tmpPicStatus.MouseUp
        Me.OnMouseUp(e)
    End Sub
#Region " ContextMenu "

    Friend Sub contextSelection_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles _
        contextMenuPlaceHolder.Opening
        ' The menu is shown only in edit mode; otherwise opening is cancelled.
        If Editable Then


            ' The Label item is enabled only for the Label kind. Its check mark reflects whether
            ' the text is currently editable, meaning ReadOnly is off.
            If PlaceHolderCharacter = enumPlaceHolderCharacter.Label Then
                contextMenuItemLabel.Enabled = True
            Else
                contextMenuItemLabel.Enabled = False
            End If

            If BorderStyle = Windows.Forms.BorderStyle.FixedSingle Then
                contextMenuItemBorderStyle.Checked = True
            Else
                contextMenuItemBorderStyle.Checked = False
            End If
            contextMenuItemMoveable.Checked = Moveable
            contextMenuItemSizeable.Checked = Sizeable

            contextMenuItemLabel.Checked = Not Me.ReadOnly

            ' All three alignment checks are cleared first so exactly one ends up checked for the
            ' current TextAlign.
            contextMenuItemAlignLeft.Checked = False
            contextMenuItemAlignCenter.Checked = False
            contextMenuItemAlignRight.Checked = False
            Select Case TextAlign
                Case HorizontalAlignment.Left
                    contextMenuItemAlignLeft.Checked = True
                Case HorizontalAlignment.Center
                    contextMenuItemAlignCenter.Checked = True
                Case HorizontalAlignment.Right
                    contextMenuItemAlignRight.Checked = True
            End Select
        Else
            e.Cancel = True
        End If
    End Sub

    Friend Sub contextMenuItemLabel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    contextMenuItemLabel.Click
        ' Turning ReadOnly off selects all text so the user can type over it at once.
        Me.ReadOnly = contextMenuItemLabel.Checked
        If Not Me.ReadOnly Then SelectAll()
    End Sub
    Friend Sub contextMenuItemMoveable_Click(ByVal sender As Object, e As EventArgs) Handles contextMenuItemMoveable.Click
        ' Takes the inverse of the item's Checked state; turning Moveable on clears Sizeable
        ' because both react to the same arrow keys.
        Moveable = Not contextMenuItemMoveable.Checked
        If Moveable Then Sizeable = False
    End Sub
    Friend Sub contextMenuItemSizeable_Click(ByVal sender As Object, e As EventArgs) Handles contextMenuItemSizeable.Click
        ' Mirror of the Moveable handler: turning Sizeable on clears Moveable.
        Sizeable = Not contextMenuItemSizeable.Checked
        If Sizeable Then Moveable = False
    End Sub

    Friend Sub contextMenuItemBorderStyle_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        contextMenuItemBorderStyle.Click
        If Editable Then


            ' The check mark was set in the Opening handler from the current border, so a checked
            ' item means FixedSingle is active and the click switches to None, and vice versa.
            If contextMenuItemBorderStyle.Checked Then
                BorderStyle = BorderStyle.None
            Else
                BorderStyle = BorderStyle.FixedSingle
            End If
        End If
    End Sub
    Friend Sub contextMenuItemFont_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        contextMenuItemFont.Click
        Dim fdialog As New FontDialog
        fdialog.Font = Font
        If fdialog.ShowDialog() = DialogResult.OK Then Font = fdialog.Font
    End Sub

    Friend Sub contextMenuItemBackColorSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        contextMenuItemBackColorSelect.Click
        Dim ColorDialog As New ColorDialog
        ColorDialog.Color = BackColor
        If ColorDialog.ShowDialog() = DialogResult.OK Then BackColor = ColorDialog.Color
    End Sub
    Friend Sub contextMenuItemBackColorBackGround_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
       contextMenuItemBackColorBackGround.Click
        ' Copies the parent's colour, so the box must have a Parent here.
        BackColor = Parent.BackColor
    End Sub

    Friend Sub contextMenuItemForeColorSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        contextMenuItemForeColorSelect.Click
        Dim ColorDialog As New ColorDialog
        ColorDialog.Color = ForeColor
        If ColorDialog.ShowDialog() = DialogResult.OK Then ForeColor = ColorDialog.Color

    End Sub

    Friend Sub contextMenuItemForeColorForeGround_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    contextMenuItemForeColorForeGround.Click
        ' Like the background option, this needs a Parent and takes its current ForeColor.
        ForeColor = Parent.ForeColor
    End Sub

    Friend Sub contextMenuItemAlignLeft_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        contextMenuItemAlignLeft.Click
        TextAlign = HorizontalAlignment.Left
    End Sub

    Friend Sub contextMenuItemAlignCenter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        contextMenuItemAlignCenter.Click
        TextAlign = HorizontalAlignment.Center
    End Sub

    Friend Sub contextMenuItemAlignRight_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        contextMenuItemAlignRight.Click
        TextAlign = HorizontalAlignment.Right
    End Sub

    Friend Sub contextMenuItemDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        contextMenuItemDelete.Click
        ' Delete only hides the box; it stays in its parent's controls and keeps all its settings.
        Visible = False


    End Sub

#End Region

#End Region

End Class
