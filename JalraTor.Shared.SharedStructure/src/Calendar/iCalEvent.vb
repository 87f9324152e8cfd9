' Read-only event contract. Unlike iCalDayEntry, StartTime and EndTime are non-nullable Dates.
Namespace Calendar
    Public Interface iCalEvent
        ReadOnly Property StartTime As Date
        ReadOnly Property EndTime As Date

        ReadOnly Property UseAlarm As Boolean
        ReadOnly Property Category As String

    End Interface

End Namespace
