' Dashboard item kinds. None, Booking and Order take implicit values 0, 1 and 2.
Namespace Dashboard
    Public Enum enumDashboardItemProcutionType
        None
        Booking
        Order
    End Enum

End Namespace
