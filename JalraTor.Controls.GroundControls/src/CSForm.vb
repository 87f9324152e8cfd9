Namespace Global.JalraTor.Forms.Form

    ''' <summary>
    ''' Base of the borderless CS dialogs: the headline control moves the form, the resize control
    ''' sizes it, and the controls read their font scale from the form they sit on.
    ''' </summary>
    Public Class CSForm
        Inherits System.Windows.Forms.Form

        Private WithEvents _HeadlineControl As Control = Nothing
        Private WithEvents _ResizeControl As Control = Nothing
        Private _MouseDownPoint As Point = Point.Empty
        Private _MouseDownSize As Size = Size.Empty

#Region " Shared "

        ''' <summary>
        ''' The nearest container (form or user control) above the control, or Nothing while the
        ''' control is not yet placed in one.
        ''' </summary>
        Public Shared Function GetContainerControlByBaseControl(BaseControl As Control) As ContainerControl
            Dim oParent As Control = If(BaseControl Is Nothing, Nothing, BaseControl.Parent)
            While oParent IsNot Nothing
                If TypeOf oParent Is ContainerControl Then Return DirectCast(oParent, ContainerControl)
                oParent = oParent.Parent
            End While
            Return Nothing
        End Function

        ''' <summary>
        ''' The scale of the CSForm the control sits on; 1 x 1 while it sits on none.
        ''' </summary>
        Public Shared Function GetScaleValue(BaseControl As Control) As SizeF
            Dim oControl As Control = BaseControl
            While oControl IsNot Nothing
                If TypeOf oControl Is CSForm Then Return DirectCast(oControl, CSForm).CSAutoScaleValue
                oControl = oControl.Parent
            End While
            Return New SizeF(1, 1)
        End Function

        ''' <summary>
        ''' The font grown by the height of the scale; the same font at a scale of 1 or none.
        ''' </summary>
        Public Shared Function GetScaleFont(BaseFont As Font, ScaleValue As SizeF) As Font
            If BaseFont Is Nothing OrElse ScaleValue.IsEmpty OrElse ScaleValue.Height = 1 Then Return BaseFont
            Return New Font(BaseFont.FontFamily, BaseFont.Size * ScaleValue.Height, BaseFont.Style, BaseFont.Unit)
        End Function

#End Region

#Region " Properties "

        ''' <summary>
        ''' The current scale against the dimensions the form was designed at (1 x 1 without scaling).
        ''' </summary>
        <System.ComponentModel.Browsable(False)>
        Public ReadOnly Property CSAutoScaleValue As SizeF
            Get
                If AutoScaleMode = AutoScaleMode.None OrElse AutoScaleDimensions.Width = 0 OrElse AutoScaleDimensions.Height = 0 Then Return New SizeF(1, 1)
                Dim oCurrent As SizeF = CurrentAutoScaleDimensions
                Return New SizeF(oCurrent.Width / AutoScaleDimensions.Width, oCurrent.Height / AutoScaleDimensions.Height)
            End Get
        End Property

        ''' <summary>
        ''' The title control; dragging it with the left mouse button moves the form.
        ''' </summary>
        <System.ComponentModel.Category("JalraTor")>
        Public Property HeadlineControl As Control
            Get
                Return _HeadlineControl
            End Get
            Set(value As Control)
                _HeadlineControl = value
            End Set
        End Property

        ''' <summary>
        ''' The grip; dragging it with the left mouse button sizes the form.
        ''' </summary>
        <System.ComponentModel.Category("JalraTor")>
        Public Property ResizeControl As Control
            Get
                Return _ResizeControl
            End Get
            Set(value As Control)
                _ResizeControl = value
                If _ResizeControl IsNot Nothing Then _ResizeControl.Cursor = Cursors.SizeNWSE
            End Set
        End Property

        <System.ComponentModel.Category("JalraTor")>
        Public Property CaptureGrayScreenOnConnLost As Boolean = False

#End Region

#Region " Move and resize "

        Private Sub _HeadlineControl_MouseDown(sender As Object, e As MouseEventArgs) Handles _HeadlineControl.MouseDown, _ResizeControl.MouseDown
            If e.Button = MouseButtons.Left Then
                _MouseDownPoint = Control.MousePosition
                _MouseDownSize = Size
            End If
        End Sub

        Private Sub _HeadlineControl_MouseMove(sender As Object, e As MouseEventArgs) Handles _HeadlineControl.MouseMove
            If e.Button = MouseButtons.Left AndAlso Not _MouseDownPoint.IsEmpty Then
                Dim oNow As Point = Control.MousePosition
                Location = New Point(Location.X + oNow.X - _MouseDownPoint.X, Location.Y + oNow.Y - _MouseDownPoint.Y)
                _MouseDownPoint = oNow
            End If
        End Sub

        Private Sub _ResizeControl_MouseMove(sender As Object, e As MouseEventArgs) Handles _ResizeControl.MouseMove
            If e.Button = MouseButtons.Left AndAlso Not _MouseDownPoint.IsEmpty Then
                Dim oNow As Point = Control.MousePosition
                Size = New Size(_MouseDownSize.Width + oNow.X - _MouseDownPoint.X, _MouseDownSize.Height + oNow.Y - _MouseDownPoint.Y)
            End If
        End Sub

        Private Sub _Control_MouseUp(sender As Object, e As MouseEventArgs) Handles _HeadlineControl.MouseUp, _ResizeControl.MouseUp
            _MouseDownPoint = Point.Empty
        End Sub

#End Region

    End Class

End Namespace
