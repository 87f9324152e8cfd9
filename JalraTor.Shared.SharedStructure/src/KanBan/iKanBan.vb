' Kanban board with a name, a description text and icon bytes.
Namespace KanBan
Public Interface iKanBan
    Property Name As String
    Property Info As String
    Property Icon As Byte()
End Interface
End Namespace
