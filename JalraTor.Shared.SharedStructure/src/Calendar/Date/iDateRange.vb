Namespace Calendar.Date
    ''' <summary>
    ''' A span of time; either end may be open (Nothing).
    ''' </summary>
    Public Interface iDateRange
        Property StartDate As Date?
        Property EndDate As Date?
    End Interface
End Namespace
