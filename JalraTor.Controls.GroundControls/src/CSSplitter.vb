''' <summary>
''' Windows Forms splitter that takes its back color from the shared splitter style, both when it is
''' constructed and again when its window handle is created.
''' </summary>
Public Class CSSplitter
    Inherits Windows.Forms.Splitter

    Sub New()
        SetCsStyle()
    End Sub

    Public Sub SetCsStyle()
        BackColor = CSGroundControlStyles.SplitterStyle.SplitterBackColor
    End Sub

    ''' <summary>
    ''' Reads the shared style again here, so the color is current when the window handle appears.
    ''' </summary>
    Private Sub CSSplitter_HandleCreated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.HandleCreated
        SetCsStyle()
    End Sub

End Class
