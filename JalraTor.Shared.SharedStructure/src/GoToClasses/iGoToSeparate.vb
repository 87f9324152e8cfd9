' Navigation target with a flag for opening it separately.
Namespace GoToClasses
Public Interface iGoToSeparate
    Inherits iGoTo

    Property IsSeparate As Boolean

End Interface
End Namespace
