' Search hit categories: None 0, then Customer 1 through Agreement 4 in declaration order.
Namespace CustomerIndividual.NormeRen
    Public Enum enumSearchResult
        None
        Customer
        Events
        Reminder
        Agreement
    End Enum

End Namespace
