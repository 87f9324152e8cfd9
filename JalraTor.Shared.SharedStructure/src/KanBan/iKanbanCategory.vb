' Category with an id, a match code and colors held as strings.
Namespace KanBan
Public Interface iKanbanCategory
    Property IdKey As Long
    Property BackgroundColor As String
    Property ForegroundColor As String
    Property MatchCode As String
End Interface
End Namespace
