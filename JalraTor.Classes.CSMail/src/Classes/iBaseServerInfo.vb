Namespace Classes
''' <summary>
''' Represents the basicinformation to connect with a Server via email.
''' </summary>
Public Interface iBaseServerInfo
    ''' <summary>
    ''' Defines, if the revocation of the server certificate is checked when connecting.
    ''' </summary>
    Property CheckCertificateRevocation As Boolean
End Interface
End Namespace
