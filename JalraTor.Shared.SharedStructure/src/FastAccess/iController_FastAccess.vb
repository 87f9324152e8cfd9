' Controller contract for fast access. It lists recent and favorite entries, optionally filtered
' by a nullable display key. It opens or favorites an entry identified by an id and display-key
' pair, and it reads and saves the display configuration.
Imports CSStructure

Namespace FastAccess
Public Interface iController_FastAccess

    Function GetLastEntrys(MainDisplayKey As enumMainDisplayKey?) As IEnumerable(Of iFastAccessEntryWithTitle)
    Function GetFavoriteEntrys(MainDisplayKey As enumMainDisplayKey?) As IEnumerable(Of iFastAccessEntryWithTitle)
    Sub OpenFastAccess(MainIdKey As Long, MainDisplayKey As enumMainDisplayKey)

    Function SetAsFav(MainIdKey As Long, MainDisplayKey As enumMainDisplayKey, IsFav As Boolean) As Boolean

    Function GetConfig() As iFastAccessConfig
    Function SetConfig(Config As iFastAccessConfig) As Boolean

End Interface
End Namespace
