' Filter that carries one optional main key, where Nothing leaves it unset.
Namespace CustomerIndividual.NormeRen
    Public Class clsFilter_NormeRen_Agreements

        Property MainIdKey As Nullable(Of Long) = Nothing

    End Class
End Namespace
