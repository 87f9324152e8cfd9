' Recurrence frequency, numbered in declaration order from None 0 to Yearly 4.
Namespace Calendar
    Public Enum enumSeriesType
        None
        Dayly
        Weekly
        Monthly
        Yearly
    End Enum
End Namespace
