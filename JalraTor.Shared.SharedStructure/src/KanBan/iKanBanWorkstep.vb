' Places a workstep on a board, with its position, its step limit, its time and an optional
' archive date.
Namespace KanBan
Public Interface iKanBanWorkstep
    Property KanBan_IdKey As Long
    Property WorkStep As iWorkstep
    Property Index As Integer
    Property MaxSteps As Integer

    Property Time As Integer

    Property ArchiveAt As Date?
End Interface
End Namespace
