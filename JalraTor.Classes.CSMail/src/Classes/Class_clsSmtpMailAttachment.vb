' Attachment models for outgoing mail: a base class holds the display name, MIME type and content
' ID, and two subclasses hold the payload either as a file path or as a byte array.
Namespace Classes

	Public MustInherit Class clsSmtpMailAttachment
		Implements iSmtpMailAttachment

		Public Property DisplayName As String Implements iSmtpMailAttachment.DisplayName
		Public Property MineType As String Implements iSmtpMailAttachment.MineType
		Public Property ContentID As String Implements iSmtpMailAttachment.ContentID

		''' <summary>
		''' Protected, so only the file and byte subclasses can be instantiated.
		''' </summary>
		Protected Sub New()

		End Sub

	End Class


	Public Class clsSmtpMailAttachmentFile
		Inherits clsSmtpMailAttachment
		Implements iSmtpMailAttachmentFile

		Public Property FilePath As String Implements iSmtpMailAttachmentFile.FilePath

		Public Sub New()
			MyBase.New()
		End Sub


	End Class

	Public Class clsSmtpMailAttachmentByte
		Inherits clsSmtpMailAttachment
		Implements iSmtpMailAttachmentByte

		Public Property FileBytes As Byte() Implements iSmtpMailAttachmentByte.FileBytes

		Public Sub New()
			MyBase.New()
		End Sub

	End Class
End Namespace
