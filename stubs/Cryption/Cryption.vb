' Stand-in for JalraTor.Classes.Crypt.Cryption, the licence cipher whose key is not in the sources: Encrypt is one-way, Decrypt never recovers a text, so every licence check refuses and no licence can be made.

''' <summary>
''' Encrypt gives a one-way digest (Base64, free of the field separator "°"); Decrypt always throws,
''' so no licence file, whoever wrote it, can be read back or validated.
''' </summary>
Public Class Cryption

    Public Function Encrypt(PlainText As String) As String
        Using Sha As Security.Cryptography.SHA256 = Security.Cryptography.SHA256.Create()
            Return Convert.ToBase64String(Sha.ComputeHash(Text.Encoding.UTF8.GetBytes(If(PlainText, ""))))
        End Using
    End Function

    Public Function Decrypt(CipherText As String) As String
        Throw New NotSupportedException("The licence cipher is not available in this build; no licence can be decrypted.")
    End Function

End Class
