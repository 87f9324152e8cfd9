Namespace Classes
	''' <summary>
	''' The connection data of an SMTP server and the sender used for its messages.
	''' </summary>
	Public Class clsSmtpServer
		Implements iSmtpServer

		Public Property Server As String Implements iSmtpServer.Server
		Public Property Port As Integer Implements iSmtpServer.Port
		Public Property UserName As String Implements iSmtpServer.UserName
		Public Property UserPassword As String Implements iSmtpServer.UserPassword
		''' <summary>
		''' Defaults to True: the connection is secured (implicit SSL or STARTTLS) unless the caller clears this.
		''' </summary>
		Public Property WithSSL As Boolean = True Implements iSmtpServer.WithSSL
		Public Property FromAddress As iSmtpMailAddress Implements iSmtpServer.FromAddress
		Public Property CCAddresses As String Implements iSmtpServer.CCAddresses
		Public Property BCCAddresses As String Implements iSmtpServer.BCCAddresses
		Public Property DeliveryStatusNotificationType As enumDeliveryStatusNotificationType = enumDeliveryStatusNotificationType.Unspecified Implements iSmtpServer.DeliveryStatusNotificationType
		Public Property CheckCertificateRevocation As Boolean = True Implements iBaseServerInfo.CheckCertificateRevocation

		Sub New(ByVal Server As String, ByVal Port As Integer)
			Me.Server = Server
			Me.Port = Port
		End Sub

		Sub New(ByVal Server As String, ByVal Port As Integer, ByVal UserName As String, ByVal UserPassword As String, ByVal FromAddress As iSmtpMailAddress)
			Me.New(Server, Port)
			Me.UserName = UserName
			Me.UserPassword = UserPassword
			Me.FromAddress = FromAddress
		End Sub

	End Class
End Namespace
