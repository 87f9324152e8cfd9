' Extends a main and sub navigation target with an address id.
Namespace GoToClasses
Public Interface iGoToMainSubAddress
    Inherits iGoToMainSub

    Property Address_IdKey As Long

End Interface
End Namespace
