' User work states: AtWorking 1 or InBreack 2, with None as 0.
Namespace User
Public Enum enumUserWorkState
    None = 0
    AtWorking = 1
    InBreack = 2
End Enum
End Namespace
