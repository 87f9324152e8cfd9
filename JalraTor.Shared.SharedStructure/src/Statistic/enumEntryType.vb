' Statistic source kinds: Agreement 1 or Document 2, with None as 0.
Namespace Statistic
Public Enum enumEntryType
    None = 0
    Agreement = 1
    Document = 2
End Enum
End Namespace
