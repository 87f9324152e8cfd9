Namespace Enums
    ''' <summary>
    ''' Kinds of record a reminder can be linked to, as the reminder search box lists them
    ''' (";"-separated numbers).
    ''' </summary>
    Public Enum enumReminderIdentifierTypes
        None = 0
        Event_ForBox = 1
        CommercialAgency_ForBox = 2
        Billing_ForBox = 3
        Ordering_ForBox = 4
    End Enum
End Namespace

Namespace CSClass
    ''' <summary>
    ''' One hit of the main search that the main window opens.
    ''' </summary>
    Public Class clsSearchResult
        Public Property Main_IdKey As Long
        Public Property Main_MatchCode As String
    End Class

    ''' <summary>
    ''' Sort order of a report column.
    ''' </summary>
    Public Class clsReportSortOrder
        Public Enum enumSortOrder
            None
            Ascending
            Descending
        End Enum
    End Class
End Namespace
