' Navigation target that adds a main display key to iGoTo.
Imports CSStructure
Namespace GoToClasses
Public Interface iGoToMain
    Inherits iGoTo

    Property Main_DisplayKey As enumMainDisplayKey

End Interface
End Namespace
