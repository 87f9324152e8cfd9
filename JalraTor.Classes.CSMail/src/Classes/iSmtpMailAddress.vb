Namespace Classes
''' <summary>
''' Represents a mailadress. Gives the DisplayName of the Person which maybe is not it actually name, but what the receiver sees as sender.
''' </summary>
Public Interface iSmtpMailAddress
    ''' <summary>
    ''' The DisplayName of the Mailadresse.
    ''' </summary>
    Property DisplayName As String
    ''' <summary>
    ''' The MailAddress itself.
    ''' </summary>
    Property MailAddress As String
End Interface
End Namespace
