' Owner-draws a WinForms tab control with UserPaint on. OnPaint first copies the parent's pixels
' behind the control, then paints each tab header as a path that is filled, outlined, labelled and
' given an optional image list icon. SetCsStyle takes the colors and fonts from the shared
' CSGroundControlStyles.TabControlStyle and passes the fonts through CSForm.GetScaleFont. Once
' CSForm.GetContainerControlByBaseControl finds a container, that container's first Layout
' rescales Font and ItemSize a single time; until then ParentChanged handlers climb the ancestor
' chain and wait for it. Header clicks and Home/PageUp/PageDown presses are turned into synthetic
' keystrokes through SendKeys.
Imports System.Drawing.Drawing2D

Public Class CSTabControl

    Inherits System.Windows.Forms.TabControl

#Region " LAYOUT AutoScaleValue "

    ''' <summary>
    ''' Cached scale factor, where (1,1) also means "not fetched yet" to the AutoScaleValue
    ''' property.
    ''' </summary>
    Private _AutoScaleValue As SizeF = New SizeF(1.0F, 1.0F)

    Private ReadOnly Property AutoScaleValue() As SizeF
        Get
            ' Lazy fetch: while the cache is empty or exactly (1,1), every read calls
            ' GetScaleValue again, so a control that really runs at scale 1 asks each time, and
            ' the first result other than (1,1) is kept from then on.
            If _AutoScaleValue.IsEmpty = True Or (_AutoScaleValue.IsEmpty = False AndAlso _AutoScaleValue.Height = 1.0F AndAlso _AutoScaleValue.Width = 1.0F) Then
                Me._AutoScaleValue = JalraTor.Forms.Form.CSForm.GetScaleValue(Me)
            End If
            Return Me._AutoScaleValue
        End Get
    End Property

#End Region

#Region "Eigenes OnLayout da andere OnLayout Methode hier nicht aufgerufen wird, weil das OnLayout der"

    Private HasParentChange As Boolean = False
    ''' <summary>
    ''' Runs for this control's own ParentChanged and, through SetParentChangedAddHandler, for the
    ''' topmost ancestor's; in that second case sender is the ancestor, so the container search
    ''' starts from it. HasParentChange stops all further hooking once the container's Layout
    ''' handler is attached.
    ''' </summary>
    Private Sub _ParentChanged(sender As Object, e As EventArgs) Handles Me.ParentChanged
        If Not HasParentChange AndAlso TypeOf sender Is System.Windows.Forms.Control Then
            If sender.Parent IsNot Nothing Then
                Dim containercontrol As System.Windows.Forms.ContainerControl = JalraTor.Forms.Form.CSForm.GetContainerControlByBaseControl(sender)
                If containercontrol IsNot Nothing Then
                    AddHandler containercontrol.Layout, AddressOf _ParentLayout
                    HasParentChange = True
                Else
                    ' uns weitermachen ...
                    SetParentChangedAddHandler(Me.Parent)
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Recursive climb along Parent links; only the control that has no parent gets the handler,
    ''' e.g. for TabControl inside a Panel that has no parent, the Panel is hooked.
    ''' </summary>
    Private Sub SetParentChangedAddHandler(target As System.Windows.Forms.Control)
        If target.Parent IsNot Nothing Then
            SetParentChangedAddHandler(target.Parent)
        Else
            AddHandler target.ParentChanged, AddressOf Me._ParentChanged
        End If
    End Sub

    ''' <summary>
    ''' DoChangeLayout blocks re-entry while the Font and ItemSize changes below raise more Layout
    ''' events; HasChangedLayout makes the rescale run only once per instance.
    ''' </summary>
    Private DoChangeLayout As Boolean = False
    Private HasChangedLayout As Boolean = False
    ''' <summary>
    ''' Takes no parameters and is still attached to the Layout event through VB's relaxed delegate
    ''' conversion.
    ''' </summary>
    Private Sub _ParentLayout()
        If Not DoChangeLayout AndAlso Not HasChangedLayout Then
            DoChangeLayout = True

            Dim scale = JalraTor.Forms.Form.CSForm.GetScaleValue(Me)
            ' Compares with the cached field, not the property, so if SetCsStyle already cached
            ' this same scale, nothing is changed here.
            If scale <> Me._AutoScaleValue Then
                Me.Font = JalraTor.Forms.Form.CSForm.GetScaleFont(Me.Font, AutoScaleValue)
                ' Example: ItemSize (0,15) at scale (1.25,1.25) becomes (0,19), because CInt
                ' rounds 18.75 to 19; a width of 0 stays 0.
                Me.ItemSize = New Size(CInt(ItemSize.Width * scale.Width), CInt(ItemSize.Height * scale.Height))
            End If

            DoChangeLayout = False
            HasChangedLayout = True
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Inaktive Reiterhintergrundfarbe für neuen Verlauf (oben)
    ''' </summary>
    Private _InactiveCaptionBackgroundColor1 As Color = Color.Gold
    ''' <summary>
    ''' Inaktive Reiterhintergrundfarbe für neuen Verlauf (unten)
    ''' </summary>
    Private _InactiveCaptionBackgroundColor2 As Color = SystemColors.ControlLight
    ''' <summary>
    ''' Textfarbe der inaktiven Reiter
    ''' </summary>
    Private _InactiveCaptionTextColor As Color
    ''' <summary>
    ''' Textfarbe der aktiven Reiter
    ''' </summary>
    Private _ActiveCaptionTextColor As Color
    ''' <summary>
    ''' Schriftart des aktiven Reiters 
    ''' </summary>
    Private _ActiveCaptionTextFont As Font = Me.Font
    ''' <summary>
    ''' Schriftart des inaktiven Reiters
    ''' </summary>
    Private _InactiveCaptionTextFont As Font = Me.Font
    ''' <summary>
    ''' aktive Reiterhintergrundfarbe
    ''' </summary>
    Private _ActiveCaptionBackgroundColor As Color = Color.Brown
    ''' <summary>
    ''' Reiterränderfarbe
    ''' </summary>
    Private _TabBorderColor As Color = SystemColors.ControlLightLight

    ''' <summary>
    ''' Set by any Ctrl keydown and cleared by the next Home/PageUp/PageDown, which then passes
    ''' through unchanged; this keeps the Ctrl+key that SendKeys injects from being translated
    ''' again.
    ''' </summary>
    Private _Sent As Boolean = False

    Private _TabBehavior As TabBehavior_enum

    ''' <summary>
    ''' When True, Me_KeyDown leaves Home, PageUp and PageDown untouched.
    ''' </summary>
    Private _NoKeyDownPageProcessing As Boolean

    Public Sub New()
        MyBase.New()
        'Darstellung erzwingen
        Me.SetStyle(ControlStyles.UserPaint, True)

        ' Height 15 sets the header height; the Padding X value adds room around each caption.
        Me.ItemSize = New System.Drawing.Size(0, 15)
        Me.Padding = New System.Drawing.Point(9, 0)
        Me.SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        Me.SetStyle(ControlStyles.ResizeRedraw, True)
        Me.ResizeRedraw = True
        ' Runs last so that the style's colors and scaled fonts replace the field defaults above.
        SetCsStyle()
    End Sub


    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            Me.Visible = False
            If disposing AndAlso Me.Controls IsNot Nothing Then
                ' Always disposes the first IDisposable child that remains, because disposing a
                ' control removes it from Controls and a forward index would skip items; the loop
                ' is capped at the starting count and exits as soon as none are left.
                If Me.Controls.OfType(Of IDisposable).Count > 0 Then
                    For i As Integer = 0 To Me.Controls.OfType(Of IDisposable).Count - 1
                        Me.Controls.OfType(Of IDisposable).First().Dispose()
                        If Me.Controls.OfType(Of IDisposable).Count = 0 Then Exit For
                    Next i
                End If
            End If
            _ActiveCaptionTextFont = Nothing
            _InactiveCaptionTextFont = Nothing
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ''' <summary>
    ''' Darstellungstyp der Tab-Steuerung
    ''' </summary>
    <System.ComponentModel.Category("JalraTor")>
    Public Property TabBehavior() As TabBehavior_enum
        Get
            Return Me._TabBehavior
        End Get
        Set(ByVal value As TabBehavior_enum)
            Me._TabBehavior = value
            ' Refresh repaints at once, so the header shapes follow the new behavior.
            Me.Refresh()
        End Set
    End Property

    Public WriteOnly Property noKeyDownPageProcessing As Boolean
        Set(value As Boolean)
            _NoKeyDownPageProcessing = value
        End Set
    End Property

    ''' <summary>
    ''' Normal draws each header as its plain tab rectangle; Style uses the slanted shapes built in
    ''' GetPath.
    ''' </summary>
    Public Enum TabBehavior_enum As Integer
        Normal = 0
        [Style] = 1
    End Enum

    ''' <summary>
    ''' Unselected tabs take the style's Disabled* values and the selected tab its Enabled* values;
    ''' both fonts go through GetScaleFont with the current AutoScaleValue.
    ''' </summary>
    Public Sub SetCsStyle()
        Me._InactiveCaptionBackgroundColor1 = CSGroundControlStyles.TabControlStyle.TabControl_DisabledCaptionBackgroundColor1
        Me._InactiveCaptionBackgroundColor2 = CSGroundControlStyles.TabControlStyle.TabControl_DisabledCaptionBackgroundColor2
        Me._InactiveCaptionTextColor = CSGroundControlStyles.TabControlStyle.TabControl_DisabledForeColor
        Me._InactiveCaptionTextFont = JalraTor.Forms.Form.CSForm.GetScaleFont(CSGroundControlStyles.TabControlStyle.TabControl_DisabledCaptionTextFont, AutoScaleValue)
        Me._TabBorderColor = CSGroundControlStyles.TabControlStyle.TabControl_TabBorderColor
        Me._ActiveCaptionBackgroundColor = CSGroundControlStyles.TabControlStyle.TabControl_EnabledCaptionBackgroundColor
        Me._ActiveCaptionTextColor = CSGroundControlStyles.TabControlStyle.TabControl_EnabledForeColor
        Me._ActiveCaptionTextFont = JalraTor.Forms.Form.CSForm.GetScaleFont(CSGroundControlStyles.TabControlStyle.TabControl_EnabledCaptionTextFont, AutoScaleValue)

        ' Only pages that exist at call time get the style's back color; pages added later keep
        ' their own.
        For t As Integer = 0 To Me.TabPages.Count - 1
            Me.TabPages(t).BackColor = CSGroundControlStyles.TabControlStyle.TabControl_TabPagesBackColor
        Next
    End Sub

#Region "Paint"

    ''' <summary>
    ''' Order matters: fill first, then the outline over it, then caption and icon on top. Each call
    ''' builds its own path and disposes it.
    ''' </summary>
    Private Sub PaintTab(ByVal e As PaintEventArgs, ByVal index As Integer)
        Dim path As GraphicsPath = GetPath(index)
        PaintTabBackground(e.Graphics, index, path)
        PaintTabBorder(e.Graphics, index, path)
        PaintTabText(e.Graphics, index)
        PaintTabImage(e.Graphics, index)
        path.Dispose()
    End Sub

    Private Sub PaintTabBorder(ByVal graph As Graphics, ByVal index As Integer, ByVal path As GraphicsPath)
        Dim borderPen As New Pen(SystemColors.ControlDark)
        ' Unselected tabs are outlined in ControlDark; only the selected tab takes the style's
        ' border color.
        If index = Me.SelectedIndex Then
            borderPen.Dispose()
            borderPen = New Pen(Me._TabBorderColor)
        End If
        'Zeichnen der Raender
        graph.DrawPath(borderPen, path)
        borderPen.Dispose()
    End Sub

    Private Sub PaintTabImage(ByVal graph As Graphics, ByVal index As Integer)
        Dim img As Image = Nothing

        ' ImageIndex takes precedence over ImageKey; without an ImageList no icon is drawn.
        If Me.TabPages(index).ImageIndex > -1 AndAlso Not Me.ImageList Is Nothing Then
            img = Me.ImageList.Images(Me.TabPages(index).ImageIndex)
        ElseIf If(Me.TabPages(index).ImageKey, "").Trim.Length > 0 AndAlso Not Me.ImageList Is Nothing Then
            img = Me.ImageList.Images(Me.TabPages(index).ImageKey)
        End If
        If Not img Is Nothing Then
            Dim ContainerRectangle As Rectangle = Me.GetTabRect(index)
            ' Square icon of side Height-2 near the right edge at a fixed y of 4; e.g. a rect with
            ' Right 120 and Height 19 gives x 97 and side 17.
            graph.DrawImage(img, ContainerRectangle.Right - ContainerRectangle.Height - 4, 4, ContainerRectangle.Height - 2, ContainerRectangle.Height - 2)
        End If
    End Sub

    Private Sub PaintTabText(ByVal graph As Graphics, ByVal index As Integer)
        Dim containerRectangle As Rectangle = Me.GetTabRect(index)
        Dim paintboundRect As Rectangle
        paintboundRect = New Rectangle(containerRectangle.Left + 8, containerRectangle.Top + 1, containerRectangle.Width - 6, containerRectangle.Height)
        ' For the first tab the caption skips Height px on the left, where Style mode draws the
        ' leading diagonal; this also applies in Normal mode.
        If index = 0 Then
            paintboundRect = New Rectangle(containerRectangle.Left + containerRectangle.Height, containerRectangle.Top + 1, containerRectangle.Width - containerRectangle.Height, containerRectangle.Height)
        End If
        Dim text As String = Me.TabPages(index).Text

        Dim sf As New StringFormat()
        sf.Alignment = StringAlignment.Near
        sf.LineAlignment = StringAlignment.Center
        sf.Trimming = StringTrimming.EllipsisCharacter
        Dim textBrush As Brush
        ' An unselected tab's text takes the style's inactive text colour, or AliceBlue on a
        ' disabled page.
        If Me.TabPages(index).Enabled = False Then
            textBrush = Brushes.AliceBlue
        Else
            textBrush = New SolidBrush(Me._InactiveCaptionTextColor)
        End If
        Dim font As Font = Me._InactiveCaptionTextFont
        If index = Me.SelectedIndex Then
            font = Me._ActiveCaptionTextFont
            textBrush = New SolidBrush(Me._ActiveCaptionTextColor)
            If index = 0 Then
                ' The selected first tab gets 5 px more caption width.
                paintboundRect = New Rectangle(containerRectangle.Left + containerRectangle.Height, containerRectangle.Top + 1, containerRectangle.Width - containerRectangle.Height + 5, containerRectangle.Height)
            End If
        End If
        graph.DrawString(text, font, textBrush, paintboundRect, sf)
        sf.Dispose()
        ' Disposes only the brushes created here; the shared Brushes.AliceBlue used for an
        ' unselected disabled page must not be disposed.
        If index = Me.SelectedIndex OrElse Me.TabPages(index).Enabled Then textBrush.Dispose()
    End Sub

    Private Function GetPath(ByVal index As Integer) As GraphicsPath
        Dim path As New GraphicsPath
        path.Reset()
        Dim rec As Rectangle = Me.GetTabRect(index)
        Select Case Me._TabBehavior
            Case TabBehavior_enum.Normal
                path.AddRectangle(rec)
            Case TabBehavior_enum.Style
                ' First tab: an open figure of a leading diagonal as wide as Height, the top edge
                ' and the right edge, with no bottom line; FillPath closes it implicitly.
                If index = 0 Then
                    'Neue Form
                    path.AddLine(rec.Left + 1, rec.Bottom + 1, rec.Left + rec.Height, rec.Top + 2)
                    path.AddLine(rec.Left + rec.Height + 4, rec.Top, rec.Right - 3, rec.Top)
                    path.AddLine(rec.Right - 1, rec.Top + 2, rec.Right - 1, rec.Bottom + 1)
                Else
                    If index = Me.SelectedIndex Then
                        'Neue Form
                        path.AddLine(rec.Left + 5 - rec.Height, rec.Bottom + 1, rec.Left + 4, rec.Top + 2)
                        path.AddLine(rec.Left + 8, rec.Top, rec.Right - 3, rec.Top)
                        path.AddLine(rec.Right - 1, rec.Top + 2, rec.Right - 1, rec.Bottom + 1)
                        path.AddLine(rec.Right - 1, rec.Bottom + 1, rec.Left + 5 - rec.Height, rec.Bottom + 1)
                    Else
                        ' Unselected later tab: a 4 px chamfer at the top-left instead of a
                        ' diagonal, closed along Bottom+1.
                        path.AddLine(rec.Left, rec.Top + 6, rec.Left + 4, rec.Top + 2)
                        path.AddLine(rec.Left + 8, rec.Top, rec.Right - 3, rec.Top)
                        path.AddLine(rec.Right - 1, rec.Top + 2, rec.Right - 1, rec.Bottom + 1)
                        path.AddLine(rec.Right - 1, rec.Bottom + 1, rec.Left, rec.Bottom + 1)
                    End If
                End If
        End Select

        Return path
    End Function

    Private Sub PaintTabBackground(ByVal graph As Graphics, ByVal index As Integer, ByVal path As GraphicsPath)
        Dim rec As Rectangle = Me.GetTabRect(index)
        ' A LinearGradientBrush cannot be built on an empty rectangle, so degenerate tab rects
        ' skip the fill.
        If rec.Height > 1 AndAlso rec.Width > 1 Then
            ' Unselected tabs get a vertical gradient from Color1 at the top to Color2 at the
            ' bottom; the selected tab gets a solid fill.
            Dim fillBrush As Brush = New LinearGradientBrush(rec, Me._InactiveCaptionBackgroundColor1, Me._InactiveCaptionBackgroundColor2, LinearGradientMode.Vertical)
            If index = Me.SelectedIndex Then
                fillBrush.Dispose()
                fillBrush = New SolidBrush(Me._ActiveCaptionBackgroundColor)
            End If
            graph.FillPath(fillBrush, path)
            fillBrush.Dispose()
        End If
    End Sub

#End Region

#Region "Transparenz"

    ''' <summary>
    ''' Paints the parent's background and content into this control's Graphics, shifted by
    ''' -Location so the parent's coordinates line up, so the parent shows where no header is drawn.
    ''' The saved GraphicsState keeps the translation and smoothing mode from reaching the tab
    ''' painting.
    ''' </summary>
    Protected Sub PaintTransparentBackground(ByVal g As Graphics, ByVal clipRect As Rectangle)
        ' Moves the clip rect into parent coordinates to match the translated Graphics.
        clipRect.Offset(Me.Location)
        Dim e As PaintEventArgs = New PaintEventArgs(g, clipRect)
        Dim state As GraphicsState = g.Save()
        g.SmoothingMode = SmoothingMode.HighSpeed
        Try
            g.TranslateTransform(-Me.Location.X, -Me.Location.Y)
            Me.InvokePaintBackground(Me.Parent, e)
            Me.InvokePaint(Me.Parent, e)
        Finally
            g.Restore(state)
            clipRect.Offset(-Me.Location.X, -Me.Location.Y)
        End Try
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        Try
            PaintTransparentBackground(e.Graphics, Me.ClientRectangle)
            If Me.TabCount > 0 Then
                For t As Integer = 0 To Me.TabCount - 1
                    Me.PaintTab(e, t)
                Next t
            End If
            ' The base call comes last, so Paint event handlers draw over the custom headers.
            MyBase.OnPaint(e)
        Catch ex As Exception
            ' Appends time, exception type and message to a file in OnPaintErr under the startup
            ' folder, ignores any failure while logging, then rethrows.
            Try
                If Not System.IO.Directory.Exists(Application.StartupPath & "\OnPaintErr") Then
                    System.IO.Directory.CreateDirectory(Application.StartupPath & "\OnPaintErr")
                End If
                System.IO.File.AppendAllText(Application.StartupPath & "\OnPaintErr\CSGroundControls_CSTabControl_OnPaint.txt", DateAndTime.Now.ToString & ": " & ex.GetType.FullName & " " & ex.Message & vbNewLine)
            Catch
            End Try
            Throw ex
        End Try
    End Sub
#End Region

#Region "Events"

    Private Sub Me_Click(sender As Object, e As EventArgs) Handles Me.Click
        Try
            ' Synthesizes a Tab keystroke, so focus moves on to the next control after a header
            ' click; SendWait failures are ignored.
            SendKeys.SendWait("{TAB}")
        Catch
        End Try
    End Sub

    Private Sub Me_GotFocus(sender As Object, e As EventArgs) Handles Me.GotFocus
    End Sub

    Private Sub Me_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.ControlKey Then _Sent = True
        Select Case e.KeyCode
            Case Keys.Home
                ' Unless processing is turned off or a Ctrl keydown came just before, re-sends the
                ' key with Ctrl and marks it handled.
                If _Sent = False And Not _NoKeyDownPageProcessing Then
                    SendKeys.SendWait("^{HOME}")
                    e.Handled = True
                Else
                    _Sent = False
                End If
            Case Keys.PageUp
                If _Sent = False And Not _NoKeyDownPageProcessing Then
                    SendKeys.SendWait("^{PGUP}")
                    e.Handled = True
                Else
                    _Sent = False
                End If
            Case Keys.PageDown
                If _Sent = False And Not _NoKeyDownPageProcessing Then
                    SendKeys.SendWait("^{PGDN}")
                    e.Handled = True
                Else
                    _Sent = False
                End If
        End Select

    End Sub

#End Region

End Class
