Namespace Global.JalraTor.Structures

    ''' <summary>
    ''' Text drawing of the owner-drawn controls.
    ''' </summary>
    Public Module DrawingRoutines

        ''' <summary>
        ''' Draws the text into the box at X, Y of the given width and height, laid out by Format
        ''' (clipped to the box).
        ''' </summary>
        Public Sub DrawText(Graphics As Graphics, Text As String, Font As Font, Brush As Brush, X As Single, Y As Single, Width As Single, Height As Single, Format As StringFormat)
            If Graphics Is Nothing OrElse String.IsNullOrEmpty(Text) OrElse Width <= 0 OrElse Height <= 0 Then Exit Sub
            Graphics.DrawString(Text, Font, Brush, New RectangleF(X, Y, Width, Height), Format)
        End Sub

    End Module

End Namespace
