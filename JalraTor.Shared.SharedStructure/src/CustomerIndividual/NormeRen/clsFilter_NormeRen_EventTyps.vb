' Filter whose single optional edit flag starts as Nothing.
Namespace CustomerIndividual.NormeRen
    Public Class clsFilter_NormeRen_EventTyps

        Property IsEditOkay As Nullable(Of Boolean) = Nothing

    End Class
End Namespace
