' Briefcase whose step id is nullable, so it may have no step.
Namespace KanBan
Public Interface iKanbanBriefcase

    Property KanBanStep_IdKey As Long?

End Interface
End Namespace
