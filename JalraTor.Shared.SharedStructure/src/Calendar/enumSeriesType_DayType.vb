' Series day choices. Weekdays run from Monday 4 to Sunday 10, unlike DayOfWeek, which starts at
' Sunday 0.
Namespace Calendar
    Public Enum enumSeriesType_DayType
        None
        Day
        WorkDay
        WeekendDay
        Monday
        Tuesday
        Wednesday
        Thursday
        Friday
        Saturday
        Sunday
    End Enum
End Namespace
