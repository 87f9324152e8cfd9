' Adds an additional-info display key to a main navigation target.
Namespace GoToClasses
Public Interface iGoToMainSub
    Inherits iGoToMain

    Property Sub_DisplayKey As CSStructure.enumAdditionalInfoDisplay

End Interface
End Namespace
