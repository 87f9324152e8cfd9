' Checklist entry with a name, a position and an optional completion date.
Namespace KanBan
Public Interface iChecklistStep
    Property Name As String
    Property Index As Integer
    Property DoneDate As Date?
End Interface
End Namespace
