' Carries only a Long key for an article storage entry.
Namespace CSInterface.EVIATEC
  Public Class clsArticleStorage

    Public Property IdKey As Long

  End Class
End Namespace
