' Week agreement validation results, given as explicit flag-free codes 0 to 2.
Namespace Validate.Dorlaza
Public Enum enumValidateDorlazaWeekAgreementState
    None = 0
    UnequalSumValue = 1
    UnequalRunTime = 2
End Enum
End Namespace
