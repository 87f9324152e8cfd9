' Date fields to filter on, with implicit values: Agreement_StartDate 1 through
' Document_DocumentDate 4.
Namespace Statistic
Public Enum enumRangeType
    None = 0
    Agreement_StartDate
    Agreement_EndDate
    Agreement_Inserted

    Document_DocumentDate

End Enum
End Namespace
