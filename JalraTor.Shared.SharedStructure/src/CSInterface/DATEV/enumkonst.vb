' Two-member enums, each numbered 0 and 1: S and H, then noLock and Lock.
Namespace CSInterface.DATEV
    Public Enum enum_DATEV_BookStack_SollHaben_KZ
        S
        H
    End Enum
    Public Enum enum_DATEV_BookStack_Zinssperre
        noLock
        Lock
    End Enum
End Namespace
