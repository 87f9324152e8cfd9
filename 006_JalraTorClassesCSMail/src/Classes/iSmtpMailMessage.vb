Namespace Classes
''' <summary>
''' Beinhaltet die grundlegenden Inhalte einer Nachricht.
''' </summary>
Public Interface iSmtpMailMessage

    ''' <summary>
    ''' Der Text, der in der Nachtricht enthalten sein soll.
    ''' </summary>
    Property Body As String

End Interface

End Namespace
