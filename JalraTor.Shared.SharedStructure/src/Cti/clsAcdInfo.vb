' Bundles the current agent's key with agent and call lists, which both start empty rather than
' Nothing.
Namespace Cti
    Public Class clsAcdInfo
        Public Property CurrentAgentIdKey As Long
        Public Property AgentList As New List(Of clsAgentInfo)
        Public Property Calls As New List(Of clsCall)
    End Class
End Namespace
