' Kinds of fast-access entry: Favorite 1 or LastAccess 2, with None as 0.
Namespace FastAccess
Public Enum enumFastAccessType
    None = 0
    Favorite = 1
    LastAccess = 2
End Enum
End Namespace
