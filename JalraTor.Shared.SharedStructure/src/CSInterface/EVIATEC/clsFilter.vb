' Groups order ids, a status and an optional date range; every property starts as Nothing.
Namespace CSInterface.EVIATEC
  Public Class clsFilter

    Public Property OrderIds As List(Of String) = Nothing
    Public Property Status As String = Nothing
    Public Property FromDate As Date? = Nothing
    Public Property ToDate As Date? = Nothing

  End Class
End Namespace
