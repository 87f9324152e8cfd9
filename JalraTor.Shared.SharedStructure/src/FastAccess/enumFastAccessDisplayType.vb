' Display modes for a fast-access list, with None as 0.
Namespace FastAccess
Public Enum enumFastAccessDisplayType
    None = 0
    Collapsed = 1
    Expanded = 2
End Enum
End Namespace
