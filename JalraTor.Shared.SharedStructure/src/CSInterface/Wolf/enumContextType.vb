' Content kinds with fixed codes: None is 0, Text is 1 and Binary is 2.
Namespace CSInterface.Wolf
    Public Enum enumContextType
        None = 0
        Text = 1
        Binary = 2
    End Enum
End Namespace
