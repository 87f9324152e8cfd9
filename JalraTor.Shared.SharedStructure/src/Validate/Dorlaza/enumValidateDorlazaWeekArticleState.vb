' Week article validation results, given as explicit codes 0 to 3.
Namespace Validate.Dorlaza
Public Enum enumValidateDorlazaWeekArticleState
    None = 0
    NoSalesInfo = 1
    ArticleName2MissingStartingChar = 2
    SalesInfoVeUnequalArticleName2 = 3
End Enum
End Namespace
