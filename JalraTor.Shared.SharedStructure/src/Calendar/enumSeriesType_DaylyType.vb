' Daily-series variants, numbered implicitly: None 0, Ever 1, WorkDay 2.
Namespace Calendar
    Public Enum enumSeriesType_DaylyType
        None
        Ever
        WorkDay
    End Enum
End Namespace
