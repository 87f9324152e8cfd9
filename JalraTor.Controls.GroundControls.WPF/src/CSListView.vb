' Applies the "ListView_Enabled" style to this DataGrid on construction through
' mdlCSStyle.GetStyle.
Imports System.Windows.Controls


Public Class CSListView
    Inherits DataGrid

    Public Sub New()

        SetStyle()

    End Sub

    Public Sub SetStyle()

        '' STYLE LADEN

        Global.JalraTor.Controls.GroundControls.WPF.Style.mdlCSStyle.GetStyle(Of CSListView)("ListView_Enabled", Me)

    End Sub



End Class
