' Filter for loading calendar documents: a date range exposed through iDateRange, plus the user's
' workflow calendar display settings.
Namespace Calendar
    Public Class clsFilter_GetDocumentsForCalendar
        Implements JalraTor.Shared.SharedStructure.Calendar.Date.iDateRange

        Public Property StartDate As Date? Implements [Date].iDateRange.StartDate
        Public Property EndDate As Date? Implements [Date].iDateRange.EndDate

        Public Property DisplaySettings As CSStructure.clsWorkflowUserCalendar


    End Class
End Namespace
