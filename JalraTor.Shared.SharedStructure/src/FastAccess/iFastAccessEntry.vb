' One fast-access record: a target id and display key, the owning login, the entry kind and the
' last access time.
Imports CSStructure

Namespace FastAccess
Public Interface iFastAccessEntry

    Property Target_MainIdKey As Long?
    Property Target_MainDisplayKey As enumMainDisplayKey
    Property Login_MainIdKey As Long?

    Property DisplayType As enumFastAccessType

    Property LastAccess As Date?

End Interface
End Namespace
