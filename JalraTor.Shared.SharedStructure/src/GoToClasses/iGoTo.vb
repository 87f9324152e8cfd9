Namespace GoToClasses
    ''' <summary>
    ''' Marks a target the main window can go to.
    ''' </summary>
    Public Interface iGoTo
    End Interface
End Namespace
