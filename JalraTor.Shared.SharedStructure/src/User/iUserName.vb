' Minimal user identity made of an id key and a name.
Namespace User
Public Interface iUserName
    Property IdKey() As Long
    Property Name As String

End Interface
End Namespace
