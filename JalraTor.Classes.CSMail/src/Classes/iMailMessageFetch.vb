Namespace Classes
''' <summary>
''' Represents a Sendmail. Give the basic information like sender and so on.
''' </summary>
Public Interface iMailMessageFetch

    ''' <summary>
    ''' The Date the Message was sent.
    ''' </summary>
    Property [Date] As DateTimeOffset

    ''' <summary>
    ''' The Identity of the Message. It can be null or also not give an unique answer but it a hint.
    ''' </summary>
    Property MessageId As String

    ''' <summary>
    ''' The Mailadresses from whom the Message is.
    ''' </summary>
    Property Addresses_From As IEnumerable(Of iSmtpMailAddress)

    ''' <summary>
    ''' The sender of the Message.
    ''' </summary>
    Property Addresses_Sender As IEnumerable(Of iSmtpMailAddress)

End Interface

End Namespace
