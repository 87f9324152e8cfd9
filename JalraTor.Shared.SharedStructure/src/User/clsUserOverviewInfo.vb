' Holds one user's work summary for an overview: identity and group, at-work and break times,
' first and last work timestamps, the current state, day-type flags and optional per-day work-time
' settings.
Imports JalraTor.Shared.SharedStructure.User

Namespace User
    Public Class clsUserOverviewInfo
        ''' <summary>
        ''' Sets both keys to -1 and the names to empty strings when there is no record, uses zero
        ''' minutes and null timestamps when no work is recorded, and treats the day as a plain
        ''' workday.
        ''' </summary>
        Public Sub New()
            IdKey = -1
            MatchCode = ""
            Name1 = ""
            Name2 = ""
            Group_IdKey = -1
            Group_Name = ""
            WorkTime_InBreak = 0
            Worktime_AtWork = 0
            First_AtWork = Nothing
            Last_EndWork = Nothing
            CurrentState = enumUserWorkState.None
            IsSpecialday = False
            IsHoliday = False
            IsWorkday = True
        End Sub

        Public Property IdKey As Long
        Public Property MatchCode As String
        Public Property Name1 As String
        Public Property Name2 As String
        Public Property Group_IdKey As Long
        Public Property Group_Name As String
        Public Property WorkTime_InBreak As Integer
        Public Property Worktime_AtWork As Integer
        Public Property First_AtWork As Date?
        Public Property Last_EndWork As Date?
        Public Property CurrentState As enumUserWorkState

        ' Arbeitszeiten am Tag bettrachten (oder einen Zeitraum)
        Public Property DayWork_StartTime As TimeSpan?
        ''' <summary>
        ''' The constructor does not set these DayWork settings, so they stay Nothing until a caller
        ''' fills them.
        ''' </summary>
        Public Property DayWork_EndTime As TimeSpan?
        Public Property DayWork_Breaktime As Integer?
        Public Property DayWork_CalculateMissingTime As Boolean?
        Public Property DayWork_CalculateOverWorkTime As Boolean?
        Public Property DayWork_CalculateOverWorkTimeAtMin As Integer?

        Public Property IsSpecialday As Boolean
        Public Property IsHoliday As Boolean
        Public Property IsWorkday As Boolean

    End Class
End Namespace
