' Series day-selection modes: None 0, DayRange 1, DayType 2.
Namespace Calendar
    Public Enum enumSeriesType_DaysDisplayType
        None
        DayRange
        DayType
    End Enum
End Namespace
