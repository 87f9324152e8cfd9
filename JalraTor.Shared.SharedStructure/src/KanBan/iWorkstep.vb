' Workstep definition with an id, a name, an info text and icon bytes.
Namespace KanBan
Public Interface iWorkstep
    Property IdKey As Long
    Property Name As String
    Property Info As String
    Property Icon As Byte()
End Interface
End Namespace
