' A fast-access entry extended with the target's display title.
Namespace FastAccess
Public Interface iFastAccessEntryWithTitle
    Inherits iFastAccessEntry

    Property Target_MainTitle As String

End Interface
End Namespace
