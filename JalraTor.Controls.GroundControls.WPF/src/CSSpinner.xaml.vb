''' <summary>
''' Interaktionslogik für CSSpinner.xaml
''' </summary>
Partial Public Class CSSpinner

#Region "Constructor"
    ''' <summary>
    ''' Builds the control from CSSpinner.xaml; no further setup happens here.
    ''' </summary>
    Public Sub New()

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

    End Sub

#End Region

End Class
