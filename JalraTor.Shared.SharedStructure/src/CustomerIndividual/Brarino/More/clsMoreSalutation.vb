' Serializable salutation reference holding an ID and match code. A new instance starts with ID 0
' and an empty match code.
Imports System.Runtime.Serialization

Namespace CustomerIndividual.Brarino.More
<DataContract()>
Public Class clsMoreSalutation
    <DataMember> Public Property ID As Long
    <DataMember> Public Property MatchCode As String

    Public Sub New()
        ID = 0
        MatchCode = ""
    End Sub

End Class
End Namespace
