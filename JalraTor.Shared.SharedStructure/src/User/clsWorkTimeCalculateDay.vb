' Carries one user's work-time result for a single date: the target, real, missing and overtime
' amounts, the day-type flags, and the optional day settings and recorded times behind them.
Imports JalraTor.Shared.SharedStructure.User

Namespace User
    Public Class clsWorkTimeCalculateDay
        ''' <summary>
        ''' Only the four counters are zeroed here. TargetDate keeps the Date default, and the
        ''' nullable settings and times stay Nothing until they are filled.
        ''' </summary>
        Public Sub New()
            MissingTime = 0
            OverWorkTime = 0
            TargetWorkTime = 0
            RealWorkTime = 0
        End Sub
        Public Property MissingTime As Integer
        Public Property OverWorkTime As Integer
        Public Property TargetWorkTime As Integer
        Public Property RealWorkTime As Integer
        Public Property TargetDate As Date


        Public Property Main_IdKey As Long
        Public Property Main_MatchCode As String

        Public Property IsSpecialday As Boolean
        Public Property IsHoliday As Boolean
        Public Property IsWorkday As Boolean
        Public Property IsWeekEnd As Boolean


        ' Arbeitszeiten am Tag bettrachten (oder einen Zeitraum)
        Public Property DayWork_StartTime As TimeSpan?
        Public Property DayWork_EndTime As TimeSpan?
        Public Property DayWork_Breaktime As Integer?
        Public Property DayWork_CalculateMissingTime As Boolean?
        Public Property DayWork_CalculateOverWorkTime As Boolean?
        Public Property DayWork_CalculateOverWorkTimeAtMin As Integer?

        Public Property WorkTime_WorkTime As Integer?
        Public Property WorkTime_BreakTime As Integer?
    End Class
End Namespace
