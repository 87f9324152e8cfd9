' Pairs a typed return value with an exception slot that starts as Nothing.
Namespace DatabaseBasic
    Public Class clsResult(Of T)
        Public Property Exception As Exception = Nothing
        Public Property ReturnValue As T

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Presets ReturnValue so that callers get a chosen fallback instead of the default of T.
        ''' </summary>
        Public Sub New(DefaultValue As T)
            MyBase.New
            Me.ReturnValue = DefaultValue
        End Sub
    End Class
End Namespace
