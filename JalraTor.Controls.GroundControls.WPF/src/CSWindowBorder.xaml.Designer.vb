Option Strict On
Option Explicit On


Partial Public Class CSWindowBorder
    Inherits Global.JalraTor.Controls.GroundControls.WPF.Window.CSWindow

End Class
