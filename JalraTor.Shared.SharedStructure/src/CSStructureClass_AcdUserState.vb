' Declares a value type that records one enumCti_AcdUserState at a plain Date, with the main,
' connected-call and computer keys that apply at that moment.
Imports JalraTor.Shared.SharedStructure.CSStructure

Partial Public Class CSStructure

    Public Structure structAcdUserState
        Dim IdKey As Long
        Dim MainIdKey As Long
        Dim PointInTime As Date
        Dim UserState As enumCti_AcdUserState
        Dim ConnectedPhoneCallIdKey As Long
        Dim ComputerIdKey As Long
    End Structure
End Class
