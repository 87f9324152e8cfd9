' Stop-info display choice with implicit values: None 0, ProvStorno 1, ProvStop 2.
Namespace Dashboard
    Public Enum enumAgreementEntryStopInfoDisplayType
        None
        ProvStorno
        ProvStop
    End Enum

End Namespace
