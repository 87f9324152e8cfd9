' Comment on a kanban step with creator and editor match codes; its dates are typed String, not
' Date.
Namespace KanBan
Public Interface iKanbanComment

    Property IdKey As Long
    Property KanbanStep_IdKey As Long
    Property Commentar As String
    Property NewDate As String
    Property NewUserMatchCode As String
    Property ChangeDate As String
    Property ChangeMatchCode As String

End Interface
End Namespace
