' Ordinal choices from First 1 to Fourth 4, followed by Last 5; None is 0.
Namespace Calendar
    Public Enum enumSeriesType_RangeType
        None
        First
        Second
        Third
        Fourth
        Last




    End Enum
End Namespace
