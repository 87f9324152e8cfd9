' Turns a user record into a label for display. Users with a positive IdKey show their own Name.
' Any other IdKey is read as a built-in system account and mapped to a fixed German label through
' enumMainHptIdkey.
Imports JalraTor.[Shared].SharedStructure.CSStructure
Imports JalraTor.[Shared].SharedStructure.User

Namespace User
Public Module mdlUser

	Public Function GetMainHptIdkeyName(enumKey As enumMainHptIdkey) As String
		Dim NameKey As String = Nothing
		Select Case enumKey
			Case enumMainHptIdkey.OnlineRegistrierung
				NameKey = "Online-Registrierung"
			Case enumMainHptIdkey.OfficeSync
				NameKey = "OfficeSync"
			Case enumMainHptIdkey.Server
				NameKey = "Server"
			Case enumMainHptIdkey.Shop
				NameKey = "Shop"
			Case enumMainHptIdkey.HandelNet
				NameKey = "Übernahme aus Handel.net"
			Case enumMainHptIdkey.Administrator
				NameKey = "Administrator"
		End Select
		Return NameKey
	End Function

	Public Function GetDisplayName(User As iUserName) As String
		If User Is Nothing Then Return String.Empty
		If User.IdKey > 0 Then
			Return User.Name
		Else
			' An IdKey that matches no case in GetMainHptIdkeyName comes back as Nothing, unlike
			' the empty string returned for a null user.
			Return GetMainHptIdkeyName(CType(User.IdKey, enumMainHptIdkey))
		End If
	End Function

End Module
End Namespace
