' Range containment result: None 0, Partial 1, Full 2. Partial is bracketed because it is a VB
' keyword.
Namespace Calendar.Date
    Public Enum enumContainsInRange
        None
        [Partial]
        Full
    End Enum
End Namespace
