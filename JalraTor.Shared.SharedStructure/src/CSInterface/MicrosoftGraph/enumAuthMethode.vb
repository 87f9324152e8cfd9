' Authentication choice with fixed codes: None is 0 and ClientSecretCredential is 1.
Namespace CSInterface.MicrosoftGraph
    Public Enum enumAuthMethode
        None = 0
        ClientSecretCredential = 1
    End Enum
End Namespace
