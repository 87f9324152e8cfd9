' Declares a value type that gives one group a time window for a System.DayOfWeek, with start and
' end held as clsCSDate.
Imports JalraTor.Shared.SharedStructure.CSStructure

Partial Public Class CSStructure
    Public Structure structAcdGroupAvailability
        Dim IdKey As Long
        Dim AcdGroupIdKey As Long
        Dim WeekDay As DayOfWeek
        Dim StartTime As clsCSDate
        Dim EndTime As clsCSDate
    End Structure
End Class
