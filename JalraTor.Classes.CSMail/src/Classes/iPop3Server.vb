Namespace Classes
''' <summary>
''' Represent the basicinformations to connect to a Server to fetch emails via pop3.
''' </summary>
Public Interface iPop3Server
    Inherits iBaseServerInfo
    ''' <summary>
    ''' The server to connect to.
    ''' </summary>
    Property Server As String
    ''' <summary>
    ''' The serverPort to connect to.
    ''' </summary>
    Property Port As Integer
    ''' <summary>
    ''' The user name to log in with.
    ''' </summary>
    Property UserName As String
    ''' <summary>
    ''' The password to log in with.
    ''' </summary>
    Property UserPassword As String
    ''' <summary>
    ''' Defines, if pop3 oder imap has to be used to connect.
    ''' </summary>
    ReadOnly Property Mode As enumClientMode
End Interface
End Namespace
