' Conversions between the library's own types and System.Net.Mail, MimeKit and MailKit types, plus
' factories for attachments and messages. The attachment factories report the failing argument
' through a ByRef exception instead of throwing, and return Nothing in that case. GetAttachment
' turns a byte or file attachment into a base64 MimePart and picks the content source by the
' attachment's interface. The enum mappings fall back to a neutral value for anything they do not
' match.
Imports MailKit
Imports JalraTor.Classes.CSMail.Classes

Public Module mdlFunctions_Convert

	''' <summary>
	''' Builds an in-memory attachment. Only the bytes and DisplayName are required; MimeType is not
	''' checked, and the array reference is stored as given.
	''' </summary>
	Public Function CreateSmtpMailAttachment(ByVal FileBytes() As Byte, ByVal DisplayName As String, ByVal MimeType As String, Optional ByRef retEx As Exception = Nothing) As clsSmtpMailAttachment
		Dim ret As clsSmtpMailAttachment = Nothing
		Try
			If FileBytes IsNot Nothing AndAlso FileBytes.Length > 0 Then
				If Not String.IsNullOrWhiteSpace(DisplayName) Then
					ret = New clsSmtpMailAttachmentByte() With {
						.DisplayName = DisplayName,
						.FileBytes = FileBytes,
						.MineType = MimeType
					}
				Else
					retEx = New ArgumentException("DisplayName")
				End If
			Else
				retEx = New ArgumentException("FileBytes")
			End If
		Catch ex As Exception
			retEx = ex
			ret = Nothing
		End Try
		Return ret
	End Function

	''' <summary>
	''' Writes the bytes into TargetDir, creating the directory when needed, and returns a file
	''' attachment that points at the written file. DisplayName and MimeType are passed through
	''' unchecked.
	''' </summary>
	Public Function CreateSmtpMailAttachment(ByVal TargetDir As String, ByVal FileBytes() As Byte, ByVal FileName As String, ByVal DisplayName As String, ByVal MimeType As String, Optional ByRef retEx As Exception = Nothing) As clsSmtpMailAttachment
		Dim ret As clsSmtpMailAttachment = Nothing
		Try
			If Not String.IsNullOrWhiteSpace(TargetDir) Then
				If FileBytes IsNot Nothing AndAlso FileBytes.Length > 0 Then
					If Not String.IsNullOrWhiteSpace(FileName) Then
						Dim TargetDirInfo As New IO.DirectoryInfo(TargetDir)
						If Not TargetDirInfo.Exists Then
							TargetDirInfo.Create()
						End If
						' The path is joined with a literal backslash: TargetDir C:\tmp and
						' FileName a.pdf give C:\tmp\a.pdf.
						Dim TargetFileInfo As New IO.FileInfo(TargetDirInfo.FullName & "\" & FileName)
						' An existing file with the same name is deleted first, so the new bytes
						' replace it.
						If TargetFileInfo.Exists Then
							TargetFileInfo.Delete()
						End If
						IO.File.WriteAllBytes(TargetFileInfo.FullName, FileBytes)
						ret = New clsSmtpMailAttachmentFile() With {
							.DisplayName = DisplayName,
							.FilePath = TargetFileInfo.FullName,
							.MineType = MimeType
						}
					Else
						retEx = New ArgumentException("FileName")
					End If
				Else
					retEx = New ArgumentException("FileBytes")
				End If
			Else
				retEx = New ArgumentException("TargetDir")
			End If
		Catch ex As Exception
			retEx = ex
			ret = Nothing
		End Try
		Return ret
	End Function

	Public Function GetMailAddress(ByVal Item As System.Net.Mail.MailAddress) As clsSmtpMailAddress
		Dim ret As clsSmtpMailAddress = Nothing
		If Item IsNot Nothing Then
			' Only the address is trimmed; the display name is kept as given.
			ret = New clsSmtpMailAddress(Item.Address.Trim(), Item.DisplayName)
		End If
		Return ret
	End Function

	Public Function GetMessagePriority(ByVal EnumValue As System.Net.Mail.MailPriority) As enumMessagePriority
		Dim ret As enumMessagePriority = enumMessagePriority.Normal
		' Low maps to NonUrgent and High to Urgent; any other value keeps the Normal default.
		Select Case EnumValue
			Case System.Net.Mail.MailPriority.Normal
				ret = enumMessagePriority.Normal
			Case System.Net.Mail.MailPriority.Low
				ret = enumMessagePriority.NonUrgent
			Case System.Net.Mail.MailPriority.High
				ret = enumMessagePriority.Urgent
		End Select
		Return ret
	End Function

	''' <summary>
	''' Erzeugen einer MailboxAddress aus einer Mailadresse
	''' </summary>
	Public Function GetMailboxAddress(ByVal Item As iSmtpMailAddress) As MimeKit.MailboxAddress
		Dim ReturnValue As MimeKit.MailboxAddress = Nothing
		If Item IsNot Nothing Then
			If Not String.IsNullOrWhiteSpace(Item.DisplayName) Then
				ReturnValue = New MimeKit.MailboxAddress(Item.DisplayName, Item.MailAddress.Trim())
			Else
				' Without a display name, the trimmed address is also used as the name.
				ReturnValue = New MimeKit.MailboxAddress(Item.MailAddress.Trim(), Item.MailAddress.Trim())
			End If
		End If
		Return ReturnValue
	End Function

	Public Function GetMessagePriority(ByVal EnumValue As enumMessagePriority) As MimeKit.MessagePriority
		Dim ret As MimeKit.MessagePriority = MimeKit.MessagePriority.Normal
		Select Case EnumValue
			Case enumMessagePriority.NonUrgent
				ret = MimeKit.MessagePriority.NonUrgent
			Case enumMessagePriority.Normal
				ret = MimeKit.MessagePriority.Normal
			Case enumMessagePriority.Urgent
				ret = MimeKit.MessagePriority.Urgent
		End Select
		Return ret
	End Function

	''' <summary>
	''' Umwandeln eines DeliveryStatusNotificationType-Wertes
	''' </summary>
	Public Function GetDeliveryStatusNotificationType(ByVal EnumValue As enumDeliveryStatusNotificationType) As MailKit.Net.Smtp.DeliveryStatusNotificationType
		' Starts at Unspecified, so any value outside the three handled cases maps to it.
		Dim ReturnValue As MailKit.Net.Smtp.DeliveryStatusNotificationType = MailKit.Net.Smtp.DeliveryStatusNotificationType.Unspecified
		Select Case EnumValue
			Case enumDeliveryStatusNotificationType.HeadersOnly
				ReturnValue = MailKit.Net.Smtp.DeliveryStatusNotificationType.HeadersOnly
			Case enumDeliveryStatusNotificationType.Full
				ReturnValue = MailKit.Net.Smtp.DeliveryStatusNotificationType.Full
			Case enumDeliveryStatusNotificationType.Unspecified
				ReturnValue = MailKit.Net.Smtp.DeliveryStatusNotificationType.Unspecified
		End Select
		Return ReturnValue
	End Function

	''' <summary>
	''' Erzeugen eines Mailanhangs aus einem CSMail-Anhang
	''' </summary>
	Public Function GetAttachment(ByVal Item As iSmtpMailAttachment) As MimeKit.MimePart
		Dim ReturnValue As MimeKit.MimePart = Nothing
		If Item IsNot Nothing Then
			Dim MediaType As String = ""
			Dim MediaSubtype As String = ""
			' The type is split at the slash, so application/pdf gives application and pdf.
			' Because empty entries are removed, a value like text/ or one with more than two
			' parts leaves both empty, and the parameterless MimePart constructor is used.
			If Not String.IsNullOrWhiteSpace(Item.MineType) AndAlso Item.MineType.Contains("/") Then
				Dim MimeTypeParts = Item.MineType.Split(New String() {"/"}, StringSplitOptions.RemoveEmptyEntries)
				If MimeTypeParts.Length = 2 Then
					MediaType = MimeTypeParts(0)
					MediaSubtype = MimeTypeParts(1)
				End If
			End If
			If Not String.IsNullOrWhiteSpace(MediaType) AndAlso Not String.IsNullOrWhiteSpace(MediaSubtype) Then
				ReturnValue = New MimeKit.MimePart(MediaType, MediaSubtype)
			Else
				ReturnValue = New MimeKit.MimePart()
			End If
			ReturnValue.ContentDisposition = New MimeKit.ContentDisposition("attachment")
			ReturnValue.FileName = Item.DisplayName

			If Not String.IsNullOrWhiteSpace(Item.ContentID) Then
				ReturnValue.ContentId = Item.ContentID
			End If
			' The part is base64-encoded for transport, while the source stream is declared as raw
			' content via ContentEncoding.Default.
			ReturnValue.ContentTransferEncoding = MimeKit.ContentEncoding.Base64
			' Byte attachments are tested before file attachments. An empty or missing byte array
			' discards the part and returns Nothing.
			If TypeOf Item Is iSmtpMailAttachmentByte Then
				Dim ItemByte As iSmtpMailAttachmentByte = DirectCast(Item, iSmtpMailAttachmentByte)
				If ItemByte.FileBytes IsNot Nothing AndAlso ItemByte.FileBytes.Length > 0 Then
					ReturnValue.Content = New MimeKit.MimeContent(New IO.MemoryStream(ItemByte.FileBytes), MimeKit.ContentEncoding.[Default])
				Else
					ReturnValue = Nothing
				End If
			ElseIf TypeOf Item Is iSmtpMailAttachmentFile Then
				Dim ItemFile As iSmtpMailAttachmentFile = DirectCast(Item, iSmtpMailAttachmentFile)
				If Not String.IsNullOrWhiteSpace(ItemFile.FilePath) Then
					Dim fi As New IO.FileInfo(ItemFile.FilePath)
					If fi.Exists Then
						' The open file stream is handed to MimeContent rather than read here. If
						' the path is set but the file does not exist, the part is returned
						' without content.
						ReturnValue.Content = New MimeKit.MimeContent(fi.OpenRead(), MimeKit.ContentEncoding.[Default])
					End If
				Else
					ReturnValue = Nothing
				End If
			Else
				' Any other attachment implementation is rejected with an exception rather than a
				' silent Nothing.
				ReturnValue = Nothing
				Throw New NotImplementedException("Dieser Dateianhang kann nicht verwarbeitet werden.")
			End If

		End If
		Return ReturnValue
	End Function

	''' <summary>
	''' Builds a message for the given recipients. Attach replaces the default empty attachment list
	''' only when it holds at least one item.
	''' </summary>
	Public Function GetMessage(ByVal Subject As String, ByVal Text As String, ByVal IsHtml As Boolean, ByVal LstTo As IEnumerable(Of iSmtpMailAddress), ByVal Attach As List(Of iSmtpMailAttachment)) As clsSmtpMessage
		Dim ret As New clsSmtpMessage(Subject, Text)
		ret.Subject = Subject
		ret.Body = Text
		ret.IsHtml = IsHtml
		ret.ToAddresses = LstTo
		If Attach IsNot Nothing AndAlso Attach.Any() Then ret.Attachment = Attach
		Return ret
	End Function



End Module
