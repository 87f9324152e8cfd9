' Plain data holder with two string properties, each starting as an empty string rather than
' Nothing.
Namespace CSInterface.DATEV
Public Class clsAddInfo

    Property ZusatzinformationArt As String = ""
    Property ZusatzinformationInhalt As String = ""

End Class
End Namespace
