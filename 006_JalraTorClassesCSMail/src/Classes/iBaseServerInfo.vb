Namespace Classes
''' <summary>
''' Represents the basicinformation to connect with a Server via email.
''' </summary>
Public Interface iBaseServerInfo
    ''' <summary>
    ''' The serverPort to connect to.
    ''' </summary>
    Property Port As Integer
    ''' <summary>
    ''' Defines, if pop3 oder imap has to be used to connect.
    ''' </summary>
    ReadOnly Property Mode As enumClientMode
End Interface
End Namespace
