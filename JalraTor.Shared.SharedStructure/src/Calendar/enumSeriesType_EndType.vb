' Series end choices, numbered implicitly: None 0, Counter 1, TargetDate 2.
Namespace Calendar
    Public Enum enumSeriesType_EndType
        None
        Counter
        TargetDate
    End Enum
End Namespace
