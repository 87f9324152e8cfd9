' Interface that exposes a serial number, a login key and a session id.
Partial Public Class CSStructure
    Public Interface iTwoFactAuthIdent

        Property SerialNumber() As String
        Property Login_IdKey() As Long
        Property SessionID() As String
    End Interface
End Class
