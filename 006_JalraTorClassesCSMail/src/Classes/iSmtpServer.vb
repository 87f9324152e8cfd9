Namespace Classes
''' <summary>
''' Represent the basicinformations to connect to a Server to send emails.
''' </summary>
Public Interface iSmtpServer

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
