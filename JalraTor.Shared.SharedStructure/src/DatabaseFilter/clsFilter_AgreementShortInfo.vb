' Filter for agreement short info: an optional main key, and a display type that defaults to None
' when not set.
Namespace DatabaseFilter
Public Class clsFilter_AgreementShortInfo

    Public Property Main_Idkey As Nullable(Of Long)
    Public Property DisplayType As CSStructure.clsDefaultCustomerPortale_AgreementInput.enumShowCustomerPortalAgreement = CSStructure.clsDefaultCustomerPortale_AgreementInput.enumShowCustomerPortalAgreement.None
End Class
End Namespace
