Namespace Classes
''' <summary>
''' Represent the basicinformations to connect to a Server to send emails.
''' </summary>
Public Interface iSmtpServer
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
    ''' The user name to log in with. Blank means no login.
    ''' </summary>
    Property UserName As String

    ''' <summary>
    ''' The password to log in with.
    ''' </summary>
    Property UserPassword As String

    ''' <summary>
    ''' Defines, if the connection is secured (implicit SSL or STARTTLS as the server offers).
    ''' </summary>
    Property WithSSL As Boolean

    ''' <summary>
    ''' The address from which the messages seems to be send as default.
    ''' </summary>
    Property FromAddress As iSmtpMailAddress

    ''' <summary>
    ''' The CC adrresses write as string separated by ";", where the subscripts, space, tab till then newline is ignored.
    ''' </summary>
    Property CCAddresses As String

    ''' <summary>
    ''' The BCC adrresses write as string separated by ";", where the subscripts, space, tab till then newline is ignored.
    ''' </summary>
    Property BCCAddresses As String

    ''' <summary>
    ''' Define the UndelivereStatusReportng as implemented in MailKit.
    ''' </summary>
    Property DeliveryStatusNotificationType As enumDeliveryStatusNotificationType

End Interface

End Namespace
