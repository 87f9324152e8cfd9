Namespace Application

    ''' <summary>
    ''' The WPF application of a program built on these controls. It holds the styles in its own
    ''' resources, so a CSWindow running under it loads none of its own (CSWindow.LoadStyle).
    ''' </summary>
    Public Class CSApplication
        Inherits System.Windows.Application

        Public Sub New()
            MyBase.New()
            Global.JalraTor.Controls.GroundControls.WPF.Style.mdlCSStyle.LoadStyle(Me.Resources)
        End Sub

    End Class

End Namespace
