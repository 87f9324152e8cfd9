' Per-login settings holding the favorite and last-access display modes plus a width.
Namespace FastAccess
Public Interface iFastAccessConfig

    Property Login_IdKey As Long
    Property FavoriteDisplayType As enumFastAccessDisplayType
    Property LastDisplayType As enumFastAccessDisplayType

    Property Width As Double

End Interface
End Namespace
