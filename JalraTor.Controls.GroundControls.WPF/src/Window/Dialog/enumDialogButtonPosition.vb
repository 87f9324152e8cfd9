Namespace Window.Dialog

    ''' <summary>
    ''' The footer panel of a dialog that holds a clsDialogButton.
    ''' </summary>
    Public Enum enumDialogButtonPosition
        Left
        Center
        Right
    End Enum

End Namespace
