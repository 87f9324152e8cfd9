' Serializable department reference holding an ID and match code. A new instance starts with ID -1
' and an empty match code.
Imports System.Runtime.Serialization

Namespace CustomerIndividual.Brarino.More
<DataContract()>
Public Class clsMoreDepartment


    <DataMember> Public Property ID As Long
    <DataMember> Public Property Matchcode As String

    Public Sub New()
        ID = -1
        Matchcode = ""
    End Sub

End Class
End Namespace
