' Defines a shared template shape with key, event type, match code, title and text, plus two
' concrete kinds.
Namespace CustomerIndividual.NormeRen
    ''' <summary>
    ''' MustInherit stops direct creation, so a template is always built as one of the two
    ''' subclasses below.
    ''' </summary>
    Public MustInherit Class clsTextTemplate
        Public Property IdKey As Long
        Public Property EventType As clsEventType
        Public Property MatchCode As String
        Public Property Title As String
        Public Property Text As String
    End Class

    ''' <summary>
    ''' Adds no members, so the type alone tells an event template apart from a reminder template.
    ''' </summary>
    Public Class clsTextTemplateEvent
        Inherits clsTextTemplate
    End Class

    Public Class clsTextTemplateReminder
        Inherits clsTextTemplate
    End Class
End Namespace
