' Link pairing a kanban step id with a checklist id.
Namespace KanBan
Public Interface iKanBanCheckListRef
    Property KanBanStep_IdKey As Long
    Property Checklist_IdKey As Long
End Interface
End Namespace
