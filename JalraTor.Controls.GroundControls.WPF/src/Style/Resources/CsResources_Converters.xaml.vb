' Loads the converters resource dictionary defined in its XAML through InitializeComponent.
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Markup

Namespace Style.Resources
Partial Public Class Converters

    Public Sub New()
        Me.InitializeComponent()
    End Sub

End Class
End Namespace
