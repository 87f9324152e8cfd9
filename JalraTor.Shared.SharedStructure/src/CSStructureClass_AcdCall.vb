' Declares a value type that pairs a record key and a main key with a group key, a priority and a
' rework time, all held as Long.
Imports JalraTor.Shared.SharedStructure.CSStructure
Partial Public Class CSStructure

    Public Structure structAcdGroupUser
        Dim IdKey As Long
        Dim MainIdKey As Long
        Dim AcdGroupIdKey As Long
        Dim Priority As Long
        Dim ReworkTime As Long
    End Structure
End Class
