' Filter for customers by user keys, trade key, customer key, search term and an optional
' contact-lock flag; the nullable members leave a criterion unset as Nothing.
Namespace CustomerIndividual.NormeRen
    Public Class clsFilter_NormeRen_Customers
        Property LstUserIdKeys As List(Of Long)

        Property Trade_IdKey As Nullable(Of Long)

        Property IdKey As Nullable(Of Long)

        Property SearchTerm As String

        ''' <summary>
        ''' 25.10.2020 | siehe: Contactlog_Tag nach jeder Prozedurkette
        ''' </summary>
        Property HasContactLock As Nullable(Of Boolean)
    End Class
End Namespace
