' Stored image with an id, its raw bytes and a name.
Namespace KanBan
Public Interface iImage
    Property IdKey As Long
    Property Image As Byte()
    Property Name As String

End Interface
End Namespace
