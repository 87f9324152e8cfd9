' Delivery-date priority, where the value rises with priority: None 0, Low 1, High 2.
Namespace Dashboard
    Public Enum enumDeliveryDatePriority
        None
        Low
        High
    End Enum

End Namespace
