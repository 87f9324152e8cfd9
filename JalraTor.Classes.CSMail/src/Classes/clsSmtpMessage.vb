' Mail message model that serves sending, IMAP fetching and POP3 fetching at once by implementing
' all three message interfaces on one class. Address and attachment collections are exposed
' publicly as List properties. Private wrapper properties satisfy the interfaces' IEnumerable
' members and turn any assigned sequence into a new List. Folder, date, IDs and seen state are
' plain storage for fetched messages.
Imports JalraTor.Classes.CSMail.Classes

Namespace Classes
	''' <summary>
	''' Klasse zum Hinzufügen einer Message für den Versand
	''' </summary>
	Public Class clsSmtpMessage
		Implements iSmtpMailMessage
		Implements iImapMailMessage
		Implements iPop3MailMessage

		''' <summary>
		''' Interface view of ToAddresses. The setter writes the backing field directly and stores
		''' the list built by ToList, so later changes to the assigned sequence do not reach the
		''' message.
		''' </summary>
		Private Property __Addresses_To As IEnumerable(Of iSmtpMailAddress) Implements iSmtpMailMessage.Adresses_To, iPop3MailMessage.Adresses_To
			Get
				Return ToAddresses
			End Get
			Set(value As IEnumerable(Of iSmtpMailAddress))
				_ToAddresses = value.ToList()
			End Set
		End Property
		''' <summary>
		''' Starts as an empty list, so the three-argument constructor can call Add without a null
		''' check.
		''' </summary>
		Public Property ToAddresses As New List(Of iSmtpMailAddress)
		Public Property Subject As String Implements iSmtpMailMessage.Subject, iImapMailMessage.Subject, iPop3MailMessage.Subject
		Public Property Body As String Implements iSmtpMailMessage.Body, iImapMailMessage.Body, iPop3MailMessage.Body
		Public Property HtmlBody As String
		Public Property TextBody As String
		Public Property IsHtml As Boolean = True Implements iSmtpMailMessage.IsHtml
		Public Property MessagePriority As enumMessagePriority = enumMessagePriority.Normal Implements iSmtpMailMessage.MessagePriority, iImapMailMessage.MessagePriority, iPop3MailMessage.MessagePriority

		Private Property __Attachment As IEnumerable(Of iSmtpMailAttachment) Implements iSmtpMailMessage.Attachment
			Get
				Return Attachment
			End Get
			Set(value As IEnumerable(Of iSmtpMailAttachment))
				Attachment = value.ToList()
			End Set
		End Property
		Public Property Attachment As New List(Of iSmtpMailAttachment) Implements iPop3MailMessage.Attachment

		Public Property Addresses_CC As New List(Of iSmtpMailAddress)
		Private Property __Addresses_CC As IEnumerable(Of iSmtpMailAddress) Implements iSmtpMailMessage.Addresses_CC, iPop3MailMessage.Addresses_CC
			Get
				Return Addresses_CC
			End Get
			Set(value As IEnumerable(Of iSmtpMailAddress))
				' Unlike the other setters, a Nothing value is ignored here and the current CC
				' list is kept.
				If value IsNot Nothing Then Addresses_CC = value.ToList()
			End Set
		End Property
		Public Property Addresses_BCC As New List(Of iSmtpMailAddress)
		Private Property __Addresses_BCC As IEnumerable(Of iSmtpMailAddress) Implements iSmtpMailMessage.Addresses_BCC
			Get
				Return Addresses_BCC
			End Get
			Set(value As IEnumerable(Of iSmtpMailAddress))
				Addresses_BCC = value.ToList()
			End Set
		End Property

		Public Property Addresses_ReplayToList As New List(Of iSmtpMailAddress)
		Private Property __Addresses_ReplyToList As IEnumerable(Of iSmtpMailAddress) Implements iSmtpMailMessage.Addresses_ReplayToList, iPop3MailMessage.Addresses_ReplayToList
			Get
				Return Addresses_ReplayToList
			End Get
			Set(value As IEnumerable(Of iSmtpMailAddress))
				Addresses_ReplayToList = value.ToList()
			End Set
		End Property

		Public Property FolderPath As String Implements iImapMailMessage.FolderPath
		Public Property [Date] As DateTimeOffset Implements iImapMailMessage.Date, iPop3MailMessage.Date
		Public Property MessageId As String Implements iImapMailMessage.MessageId, iPop3MailMessage.MessageId
		Public Property UniqueId As UInt32 Implements iImapMailMessage.UniqueId, iPop3MailMessage.UniqueId
		Public Property UniqueId_Validity As UInt32 Implements iImapMailMessage.UniqueId_Validity

		''' <summary>
		''' Private storage for the fetch interface's sender fields, reachable only through that
		''' interface.
		''' </summary>
		Private Property iMailMessageFetch_Addresses_From As IEnumerable(Of iSmtpMailAddress) Implements iMailMessageFetch.Addresses_From
		Private Property iMailMessageFetch_Addresses_Sender As IEnumerable(Of iSmtpMailAddress) Implements iMailMessageFetch.Addresses_Sender
		Public Property IsSeen As Boolean Implements iImapMailMessage.IsSeen
		Public Property HasAttachments As Boolean Implements iImapMailMessage.HasAttachments, iPop3MailMessage.HasAttachments

		Sub New()

		End Sub

		Sub New(ByVal Subject As String, ByVal Body As String)
			Me.New()
			Me.Subject = Subject
			Me.Body = Body
		End Sub

		''' <summary>
		''' Chains through the two-argument constructor, so Subject and Body are set before the
		''' single recipient is appended.
		''' </summary>
		Sub New(ByVal Subject As String, ByVal Body As String, ByVal ToAddress As iSmtpMailAddress)
			Me.New(Subject, Body)
			Me.ToAddresses.Add(ToAddress)
		End Sub

	End Class

End Namespace
