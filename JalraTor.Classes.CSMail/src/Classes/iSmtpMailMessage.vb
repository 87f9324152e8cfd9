Namespace Classes
''' <summary>
''' Beinhaltet die grundlegenden Inhalte einer Nachricht.
''' </summary>
Public Interface iSmtpMailMessage

    ''' <summary>
    ''' Der Text, der in der Nachtricht enthalten sein soll.
    ''' </summary>
    Property Body As String

    ''' <summary>
    ''' Der Betreff der Nachricht.
    ''' </summary>
    Property Subject As String

    ''' <summary>
    ''' Die Empfänger der Nachricht.
    ''' </summary>
    Property Adresses_To As IEnumerable(Of iSmtpMailAddress)

    ''' <summary>
    ''' Die Empfänger in Kopie.
    ''' </summary>
    Property Addresses_CC As IEnumerable(Of iSmtpMailAddress)

    ''' <summary>
    ''' Die Empfänger in Blindkopie.
    ''' </summary>
    Property Addresses_BCC As IEnumerable(Of iSmtpMailAddress)

    ''' <summary>
    ''' Die Adressen, an die eine Antwort gehen soll.
    ''' </summary>
    Property Addresses_ReplayToList As IEnumerable(Of iSmtpMailAddress)

    ''' <summary>
    ''' Ob der Text HTML ist.
    ''' </summary>
    Property IsHtml As Boolean

    ''' <summary>
    ''' Die Wichtigkeit der Nachricht.
    ''' </summary>
    Property MessagePriority As enumMessagePriority

    ''' <summary>
    ''' Die Anhänge der Nachricht.
    ''' </summary>
    Property Attachment As IEnumerable(Of iSmtpMailAttachment)

End Interface

End Namespace
