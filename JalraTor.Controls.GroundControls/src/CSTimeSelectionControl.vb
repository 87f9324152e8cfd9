Imports System.Drawing
Imports System.Collections.Generic
Imports System.Drawing.Drawing2D

''' <summary>
''' A one-day timeline whose width stands for 1440 minutes. A left-button drag snaps to quarter
''' hours and adds a TimeArea to the bound list, a click selects the area under the cursor, and
''' Delete removes the selected one.
''' </summary>
Public Class CSTimeSelectionControl
    Inherits Control

    ''' <summary>
    ''' Raised when a different list is assigned to TimeAreas, and again whenever the bound list
    ''' raises Changed, through m_Bereiche_Changed.
    ''' </summary>
    Public Event OnTimeSelectionChanged(ByVal sender As Object, ByVal NewTimeAreas As TimeAreaList)

    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)>
    Public Property TimeAreas() As TimeAreaList
        Get
            Return m_TimeAreas
        End Get
        Set(ByVal value As TimeAreaList)
            ' The value must really be a DayTimeAreaList, or DirectCast throws
            ' InvalidCastException. Because the field is WithEvents, assigning it also moves the
            ' Changed handler to the new list.
            If m_TimeAreas IsNot value Then
                m_TimeAreas = DirectCast(value, DayTimeAreaList)
                Invalidate()
                RaiseEvent OnTimeSelectionChanged(Me, m_TimeAreas)
            End If
        End Set
    End Property

    ''' <summary>
    ''' WithEvents lets m_Bereiche_Changed follow whichever list is currently assigned. Its Datum is
    ''' the day onto which mouse offsets are added.
    ''' </summary>
    Private WithEvents m_TimeAreas As DayTimeAreaList

    Private _TimeBarFont As Font
    Private _FontForeColor As Brush
    Private _ColorTop As Color
    Private _ColorBottom As Color
    Private _ColorSelectionArea As SolidBrush
    Private _ColorSelectionAreaFocused As SolidBrush
    Private _ColorSeperator As Pen
    Private _ColorSubSeperator As Pen

    Private m_BackRect As RectangleF
    Private m_BackBrush As LinearGradientBrush

    ''' <summary>
    ''' Pixel widths per quarter hour, half hour, hour and minute, all set in OnResize from Width-1.
    ''' Example: with Width 961 they are 10, 20, 40 and about 0.667 pixels.
    ''' </summary>
    Private m_ViertelStundeWidth As Single
    Private m_HalbStundeWidth As Single
    Private m_StundeWidth As Single
    Private m_MinuteWidth As Single

    ''' <summary>
    ''' -1 means no drag is in progress. Otherwise the field holds the snapped x pixel where the
    ''' left button went down.
    ''' </summary>
    Private m_MouseDownPosition As Single = -1
    Private m_MouseMovePosition As Single

    Public Sub New()
        MyBase.New()

        ' An empty list whose Datum serves as the base day for times built in OnMouseDown and
        ' OnMouseUp.
        m_TimeAreas = New DayTimeAreaList(CDate("01.01.1900"), New List(Of TimeArea)())

        ' These starting values are replaced by SetCsStyle at the end of the constructor.
        _TimeBarFont = Font
        _FontForeColor = Brushes.Black
        _ColorTop = Color.White
        _ColorBottom = Color.LightGray
        _ColorSelectionArea = New SolidBrush(Color.FromArgb(150, Color.LightGreen))
        _ColorSelectionAreaFocused = New SolidBrush(Color.FromArgb(150, Color.OrangeRed))
        _ColorSeperator = Pens.LightGray
        _ColorSubSeperator = Pens.White

        ' Double buffering avoids flicker on the many Invalidate calls during a drag. Selectable
        ' lets Focus succeed, so Delete reaches OnKeyDown.
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint Or _
                                    ControlStyles.DoubleBuffer Or _
                                    ControlStyles.Selectable Or _
                                    ControlStyles.UserPaint, True)

        SetCsStyle()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If _TimeBarFont IsNot Nothing Then
            _TimeBarFont.Dispose()
            _TimeBarFont = Nothing
        End If

        If m_BackBrush IsNot Nothing Then
            m_BackBrush.Dispose()
            m_BackBrush = Nothing
        End If

        DisposeStyleResources()

        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Clones the shared font and builds pens and brushes from the shared time-selection style. The
    ''' selection brushes get alpha 150 when enabled and 80 when disabled. Me_EnabledChanged repeats
    ''' the same two branches.
    ''' </summary>
    Public Sub SetCsStyle()
        _TimeBarFont = CType(CSGroundControlStyles.TimeSelectionStyle.TimeBarFont.Clone, Font)

        If Enabled = True Then
            _FontForeColor = New SolidBrush(CSGroundControlStyles.TimeSelectionStyle.TimeBarFontForeColorEnabled)
            _ColorSeperator = New Pen(CSGroundControlStyles.TimeSelectionStyle.TimeBarColorSeperatorEnabled)
            _ColorSubSeperator = New Pen(CSGroundControlStyles.TimeSelectionStyle.TimeBarColorSubSeperatorEnabled)
            _ColorSelectionArea = New SolidBrush(Color.FromArgb(150, CSGroundControlStyles.TimeSelectionStyle.TimeBarColorSelectionArea))
            _ColorSelectionAreaFocused = New SolidBrush(Color.FromArgb(150, CSGroundControlStyles.TimeSelectionStyle.TimeBarColorSelectionAreaFocused))
        Else
            _FontForeColor = New SolidBrush(CSGroundControlStyles.TimeSelectionStyle.TimeBarFontForeColorDisabled)
            _ColorSeperator = New Pen(CSGroundControlStyles.TimeSelectionStyle.TimeBarColorSeperatorDisabled)
            _ColorSubSeperator = New Pen(CSGroundControlStyles.TimeSelectionStyle.TimeBarColorSubSeperatorDisabled)
            _ColorSelectionArea = New SolidBrush(Color.FromArgb(80, CSGroundControlStyles.TimeSelectionStyle.TimeBarColorSelectionArea))
            _ColorSelectionAreaFocused = New SolidBrush(Color.FromArgb(80, CSGroundControlStyles.TimeSelectionStyle.TimeBarColorSelectionAreaFocused))
        End If
    End Sub

    ''' <summary>
    ''' Paints in layers, each drawn over the last: gradient, quarter lines, hour lines, stored
    ''' areas, drag preview, hour labels, border.
    ''' </summary>
    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaint(e)

        e.Graphics.FillRectangle(m_BackBrush, m_BackRect)

        Dim x As Single
        Dim highest As Single = Me.Height

        ' Viertelstunden trennen.
        For i As Single = 1 To 95
            ' Quarters 1 to 95 give the interior lines only. Quarters 0 and 96 lie on the
            ' control's edges.
            x = i * m_ViertelStundeWidth
            e.Graphics.DrawLine(_ColorSubSeperator, x, 0, x, highest)
        Next

        ' Stunden trennen
        For i As Single = 1 To 23
            ' Drawn after the quarter lines, so every fourth quarter line is painted over in the
            ' hour colour.
            x = i * m_StundeWidth
            e.Graphics.DrawLine(_ColorSeperator, x, 0, x, highest)
        Next

        ' Die Bereiche anzeigen.
        Dim posX As Single
        Dim width As Single
        Dim area As RectangleF
        For Each bereich As TimeArea In m_TimeAreas
            ' Only the time of day counts here, not the date. Example: Start 08:30 is 510 minutes,
            ' which at 0.667 px per minute gives x = 340; Length 90 gives a width of 60.
            posX = (bereich.Start.Minute + (bereich.Start.Hour * 60)) * m_MinuteWidth
            width = bereich.Length * m_MinuteWidth

            area = New RectangleF(posX, 0, width, highest)

            ' The selected area uses the focused brush, and all others use the normal one.
            If m_TimeAreas.SelectedBereich Is bereich Then
                e.Graphics.FillRectangle(_ColorSelectionAreaFocused, area)
            Else
                e.Graphics.FillRectangle(_ColorSelectionArea, area)
            End If
        Next

        Dim mrightRect As RectangleF
        Dim mleftRect As RectangleF

        ' The preview spans from the press point to the current snapped point in either direction.
        ' When the two are equal, nothing is drawn.
        If m_MouseDownPosition <> -1 Then
            If m_MouseMovePosition > m_MouseDownPosition Then
                mrightRect = New RectangleF(m_MouseDownPosition, 0, m_MouseMovePosition - m_MouseDownPosition, highest)
                e.Graphics.FillRectangle(_ColorSelectionAreaFocused, mrightRect)
            ElseIf m_MouseMovePosition < m_MouseDownPosition Then
                mleftRect = New RectangleF(m_MouseMovePosition, 0, m_MouseDownPosition - m_MouseMovePosition, highest)
                e.Graphics.FillRectangle(_ColorSelectionAreaFocused, mleftRect)
            End If
        End If

        For i As Single = 0 To 23
            x = i * m_StundeWidth
            ' The hour number is written at the top-left of each hour column.
            e.Graphics.DrawString(i.ToString, _TimeBarFont, _FontForeColor, x, 0)
        Next

        ' The border rectangle is one pixel smaller than the control so its right and bottom lines
        ' stay visible. The IIf guards keep the size at 0 for a zero-size control.
        ControlPaint.DrawVisualStyleBorder(e.Graphics, New Rectangle(0, 0, CInt(IIf(Me.Width = 0, 0, Me.Width - 1)), CInt(IIf(Me.Height = 0, 0, Me.Height - 1))))
    End Sub

    Protected Overrides Sub OnResize(ByVal e As System.EventArgs)
        MyBase.OnResize(e)

        ' The day spans Width-1 pixels, so minute 1440 falls on the last pixel column, x =
        ' Width-1.
        Dim tmpWidth As Decimal = CDec(Me.Width - 1)

        m_ViertelStundeWidth = CSng(tmpWidth) / 96.0F
        m_StundeWidth = CSng(tmpWidth) / 24.0F
        m_HalbStundeWidth = CSng(tmpWidth) / 48.0F
        m_MinuteWidth = CSng(tmpWidth) / 1440.0F

        m_BackRect = New RectangleF(0, 0, CSng(Me.Width), CSng(Me.Height))
        ' LinearGradientBrush cannot be built from a zero-width or zero-height rectangle, so the
        ' old brush is kept until the size is non-zero again. An angle of 90 runs the gradient
        ' from _ColorTop at the top to _ColorBottom at the bottom.
        If Me.Width <> 0 And Me.Height <> 0 Then
            If m_BackBrush IsNot Nothing Then m_BackBrush.Dispose()
            m_BackBrush = New LinearGradientBrush(m_BackRect, _ColorTop, _ColorBottom, 90)
        End If
    End Sub

    Protected Overrides Sub OnMouseDown(ByVal e As System.Windows.Forms.MouseEventArgs)
        MyBase.OnMouseDown(e)

        ' Taking focus is what lets Delete reach OnKeyDown and lets OnLostFocus clear the
        ' selection later.
        Me.Focus()

        ' Converts the pixel offset to minutes after Datum. Example: x = 340 at 0.667 px per
        ' minute gives 510, which is 08:30.
        Dim dif As Integer = CInt(e.X / m_MinuteWidth)
        Dim time As New Date(m_TimeAreas.Datum.Ticks)
        time = time.AddMinutes(dif)

        For Each bereich As TimeArea In m_TimeAreas
            ' Both ends count, so clicking exactly at an area's end still selects it. The first
            ' match in list order wins.
            If bereich.Start <= time AndAlso bereich.Ende >= time Then
                m_TimeAreas.SelectedBereich = bereich
                Invalidate()
                Exit For
            End If
        Next

        ' Only the left button starts a drag. Other buttons just select.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Snaps to the nearest quarter-hour pixel. Example: x = 47 at 10 px per quarter gives
            ' Round(4.7) = 5, which is x = 50.
            m_MouseDownPosition = CSng(System.Math.Round(e.X / m_ViertelStundeWidth) * m_ViertelStundeWidth)
            m_MouseMovePosition = m_MouseDownPosition
            Invalidate()
        End If
    End Sub

    Protected Overrides Sub OnMouseMove(ByVal e As System.Windows.Forms.MouseEventArgs)
        MyBase.OnMouseMove(e)

        If m_MouseDownPosition = -1 Then Exit Sub

        Dim tempMaus As Single = CSng(System.Math.Round(e.X / m_ViertelStundeWidth) * m_ViertelStundeWidth)

        ' Repaints only when the snapped position crosses to another quarter, not on every pixel
        ' of movement.
        If tempMaus <> m_MouseMovePosition Then
            m_MouseMovePosition = tempMaus
            Invalidate()
        End If
    End Sub

    Protected Overrides Sub OnMouseUp(ByVal e As System.Windows.Forms.MouseEventArgs)
        MyBase.OnMouseUp(e)

        If m_MouseDownPosition = -1 Then Exit Sub

        ' The end point is snapped, then clamped to 0..Width-1, so a release outside the control
        ' still lands within the day.
        m_MouseMovePosition = CSng(System.Math.Round(e.X / m_ViertelStundeWidth) * m_ViertelStundeWidth)

        m_MouseMovePosition = System.Math.Max(m_MouseMovePosition, 0)
        m_MouseMovePosition = System.Math.Min(m_MouseMovePosition, Me.Width - 1)

        If m_MouseMovePosition <> m_MouseDownPosition Then
            ' Pixels go back to whole quarters and then to minutes. Example: 50 and 130 px at 10
            ' px per quarter give 75 and 195 minutes, so the new area starts at 01:15 and lasts
            ' 120 minutes.
            Dim lowest As Integer = CInt(System.Math.Round(System.Math.Min(m_MouseMovePosition, m_MouseDownPosition) / m_ViertelStundeWidth) * 15)
            Dim highest As Integer = CInt(System.Math.Round(System.Math.Max(m_MouseMovePosition, m_MouseDownPosition) / m_ViertelStundeWidth) * 15)
            If lowest <> highest Then
                Dim time As New Date(m_TimeAreas.Datum.Ticks)
                time = time.AddMinutes(lowest)
                ' Add selects the new area, merges it with any overlapping area and raises
                ' Changed. That handler repaints the control and raises OnTimeSelectionChanged.
                m_TimeAreas.Add(New TimeArea(time, highest - lowest))
            End If
        End If

        ' Ends the drag whether or not an area was added, so OnMouseMove stops tracking.
        m_MouseDownPosition = -1
        Invalidate()
    End Sub

    Protected Overrides Sub OnKeyDown(ByVal e As System.Windows.Forms.KeyEventArgs)
        MyBase.OnKeyDown(e)

        If e.KeyCode = Windows.Forms.Keys.Delete Then
            If m_TimeAreas.SelectedBereich IsNot Nothing Then
                ' Remove moves the selection to a neighbour and raises Changed, which repaints the
                ' control.
                m_TimeAreas.Remove(m_TimeAreas.SelectedBereich)
            End If
        End If
    End Sub

    Protected Overrides Sub OnLostFocus(ByVal e As System.EventArgs)
        MyBase.OnLostFocus(e)

        ' With no selection, every area is drawn with the normal brush on the next paint.
        m_TimeAreas.SelectedBereich = Nothing
        Invalidate()
    End Sub

#Region "Private Methoden"

    ''' <summary>
    ''' Frees the current pens and brushes before they are replaced, without setting the fields to
    ''' Nothing.
    ''' </summary>
    Private Sub DisposeStyleResources()
        If _FontForeColor IsNot Nothing Then _FontForeColor.Dispose()
        If _ColorSeperator IsNot Nothing Then _ColorSeperator.Dispose()
        If _ColorSubSeperator IsNot Nothing Then _ColorSubSeperator.Dispose()
        If _ColorSelectionArea IsNot Nothing Then _ColorSelectionArea.Dispose()
        If _ColorSelectionAreaFocused IsNot Nothing Then _ColorSelectionAreaFocused.Dispose()
    End Sub

    ''' <summary>
    ''' Rebuilds the drawing objects for the new Enabled state. Refresh then paints at once rather
    ''' than waiting for the next paint cycle.
    ''' </summary>
    Private Sub Me_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        DisposeStyleResources()
        If Enabled = True Then
            _FontForeColor = New SolidBrush(CSGroundControlStyles.TimeSelectionStyle.TimeBarFontForeColorEnabled)
            _ColorSeperator = New Pen(CSGroundControlStyles.TimeSelectionStyle.TimeBarColorSeperatorEnabled)
            _ColorSubSeperator = New Pen(CSGroundControlStyles.TimeSelectionStyle.TimeBarColorSubSeperatorEnabled)
            _ColorSelectionArea = New SolidBrush(Color.FromArgb(150, CSGroundControlStyles.TimeSelectionStyle.TimeBarColorSelectionArea))
            _ColorSelectionAreaFocused = New SolidBrush(Color.FromArgb(150, CSGroundControlStyles.TimeSelectionStyle.TimeBarColorSelectionAreaFocused))
        Else
            _FontForeColor = New SolidBrush(CSGroundControlStyles.TimeSelectionStyle.TimeBarFontForeColorDisabled)
            _ColorSeperator = New Pen(CSGroundControlStyles.TimeSelectionStyle.TimeBarColorSeperatorDisabled)
            _ColorSubSeperator = New Pen(CSGroundControlStyles.TimeSelectionStyle.TimeBarColorSubSeperatorDisabled)
            _ColorSelectionArea = New SolidBrush(Color.FromArgb(80, CSGroundControlStyles.TimeSelectionStyle.TimeBarColorSelectionArea))
            _ColorSelectionAreaFocused = New SolidBrush(Color.FromArgb(80, CSGroundControlStyles.TimeSelectionStyle.TimeBarColorSelectionAreaFocused))
        End If

        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Every Add or Remove on the bound list ends here, keeping the display and listeners in step
    ''' with the list.
    ''' </summary>
    Private Sub m_Bereiche_Changed() Handles m_TimeAreas.Changed
        Invalidate()
        RaiseEvent OnTimeSelectionChanged(Me, m_TimeAreas)
    End Sub

#End Region

End Class
