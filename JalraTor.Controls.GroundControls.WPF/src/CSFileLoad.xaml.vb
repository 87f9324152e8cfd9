''' <summary>
''' Code-behind that only builds the control's XAML-defined content when constructed.
''' </summary>
Public Class CsFileLoad

#Region " Sonstiges "

  Public Sub New()
    InitializeComponent()
  End Sub

#End Region

End Class
