' Read-only day-entry contract. All dates and the key are nullable; only IsFullDay always has a
' value.
Namespace Calendar
    Public Interface iCalDayEntry
        ReadOnly Property SordDay As Date?
        ReadOnly Property SordKey As Long?

        ReadOnly Property IsFullDay As Boolean

        ReadOnly Property StartDate As Date?
        ReadOnly Property EndDate As Date?

    End Interface
End Namespace
