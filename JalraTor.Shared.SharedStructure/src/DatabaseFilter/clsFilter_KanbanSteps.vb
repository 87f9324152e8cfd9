' Carries a kanban step date range; IsArchived starts as False, not Nothing.
Namespace DatabaseFilter
Public Class clsFilter_KanbanSteps
    Public Property FromDate As Nullable(Of Date)
    Public Property ToDate As Nullable(Of Date)
    Public Property IsArchived As Nullable(Of Boolean) = False
End Class
End Namespace
