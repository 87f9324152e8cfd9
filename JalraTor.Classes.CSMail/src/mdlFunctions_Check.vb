' Precondition checks run on a client and on a message before sending. Each check reports the
' first rule that fails through a ByRef exception whose message names the missing member.
Imports JalraTor.Classes.CSMail.Classes

Public Module mdlFunctions_Check
	Public Function CheckClient(ByVal Client As iSmtpServer, Optional ByRef retEx As Exception = Nothing) As Boolean
		' If retEx is already set on entry, the checks are skipped and the result is False.
		' Several checks can therefore share one retEx and stop at the first failure.
		If retEx Is Nothing Then
			If Client IsNot Nothing Then
				If String.IsNullOrWhiteSpace(Client.Server) Then retEx = New AggregateException("Client.Server")
			Else
				retEx = New AggregateException("Client")
			End If
		End If
		CheckClient = retEx Is Nothing
	End Function

	Public Function CheckMessage(ByVal Message As iSmtpMailMessage, Optional ByRef retEx As Exception = Nothing) As Boolean
		If retEx Is Nothing Then
			If Message IsNot Nothing Then
				If String.IsNullOrWhiteSpace(Message.Subject) Then
					retEx = New AggregateException("Message.Subject")
				ElseIf Message.Adresses_To Is Nothing Or If(Message.Adresses_To IsNot Nothing, Not Message.Adresses_To.Any(), False) Then
					retEx = New AggregateException("Message.ToAdresses")
				End If
			Else
				retEx = New AggregateException("Message")
			End If
		End If
		Return retEx Is Nothing
	End Function


End Module
