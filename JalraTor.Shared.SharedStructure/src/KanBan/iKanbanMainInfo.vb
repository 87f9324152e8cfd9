Namespace KanBan
''' <summary>
''' Key and match code of a record a Kanban step refers to.
''' </summary>
Public Interface iKanbanMainInfo
    Property IdKey As Long
    Property MatchCode As String
End Interface

''' <summary>
''' A reference from a Kanban step to another record.
''' </summary>
Public Interface iKanBanStepRef
    Inherits iRef(Of enumKanBanStepRef)

    Property IdKey As Long
    Property clsSaveInfo As CSStructure.clsSaveInfo
End Interface

''' <summary>
''' A Kanban item that can be archived.
''' </summary>
Public Interface iKanban_Archiv
    Property IdKey As Long
    Property ArchiveAt As Date?
End Interface
End Namespace
