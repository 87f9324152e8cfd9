Namespace GlobalClasses
    
    ''' <summary>
    ''' Item welches im Select erscheint
    ''' </summary>
    Public Class clsSelectItem

        ''' <summary>
        ''' Titel für den "Bediener"
        ''' </summary>
        Public Property Title As String

        ''' <summary>
        ''' Wert welcher bei Auswahl zu Regeln führt --> Layer Programmierer
        ''' </summary>
        Public Property Value As Object


        Public Sub New()

        End Sub

        ''' <summary>
        ''' With only a title, the title also serves as the selection value.
        ''' </summary>
        Public Sub New(Title As String)
            Me.Title = Title
            Me.Value = Title
        End Sub

        Public Sub New(Title As String, Value As Object)
            Me.Title = Title
            Me.Value = Value
        End Sub

        ''' <summary>
        ''' Gibt den Titel zurück
        ''' </summary>
        Public Overrides Function ToString() As String
            ' Lists show Title, so an item without a title displays as Nothing.
            Return Title
        End Function

    End Class

End Namespace
