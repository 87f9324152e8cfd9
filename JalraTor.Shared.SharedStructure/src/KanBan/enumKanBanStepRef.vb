' Kinds of record a step reference points to; Object and Event are bracketed because they are VB
' keywords.
Namespace KanBan
Public Enum enumKanBanStepRef
    None = 0
    EventType = 1
    User = 2
    Document = 3
    [Object] = 4
    [Event] = 5
    Ticket = 6
    Customer = 7
    Distributor = 8
End Enum
End Namespace
