' Holds login data as plain public fields in a class nested under CSStructure_Class_Dpd.
Namespace CSInterface.Dpd


    Public Class CSStructure_Class_Dpd

        Public Class clsLogin
            Public authToken As String
            Public customerUid As String
            Public delisId As String


            Public depot As String
        End Class

    End Class
End Namespace
