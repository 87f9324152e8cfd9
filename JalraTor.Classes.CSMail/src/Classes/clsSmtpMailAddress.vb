Namespace Classes
	''' <summary>
	''' A mail address with the name the receiver sees.
	''' </summary>
	Public Class clsSmtpMailAddress
		Implements iSmtpMailAddress

		Public Property MailAddress As String Implements iSmtpMailAddress.MailAddress
		Public Property DisplayName As String Implements iSmtpMailAddress.DisplayName

		Sub New()

		End Sub

		Sub New(ByVal MailAddress As String)
			Me.New(MailAddress, Nothing)
		End Sub

		Sub New(ByVal MailAddress As String, ByVal DisplayName As String)
			Me.MailAddress = MailAddress
			Me.DisplayName = DisplayName
		End Sub

	End Class
End Namespace
