' Declares a value type that links a group to a special day and holds an enumACDAction plus a key
' used when the group is not reachable.
Imports JalraTor.Shared.SharedStructure.CSStructure

Partial Public Class CSStructure

    ''' <summary>
    ''' The Obsolete attribute has no error flag, so any use compiles with a warning that points to
    ''' clsAcdGroupSpecialDay.
    ''' </summary>
    <Obsolete("Bitte clsAcdGroupSpecialDay verwenden.")>
    Public Structure structAcdGroupSpecialDay
        Dim IdKey As Long
        Dim AcdGroupIdKey As Long
        Dim SpecialDayIdKey As Long
        Dim ActionNoReachability As enumACDAction
        Dim IdKeyNoReachability As Long
    End Structure
End Class
