' Named checklist holding its ordered steps and its links to kanban steps.
Namespace KanBan
Public Interface iChecklist
    Property IdKey As Long
    Property Name As String
    Property Steps As IEnumerable(Of iChecklistStep)
    Property Ref As IEnumerable(Of iKanBanCheckListRef)
End Interface
End Namespace
