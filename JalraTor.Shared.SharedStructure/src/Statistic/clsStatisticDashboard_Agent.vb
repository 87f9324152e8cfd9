' Extends the base key and match code record with activity flags, an agent type and an optional
' team leader entry. Clone copies every field and also clones the team leader, so the copy does
' not share that object with the original.
Imports CSStructure.clsMainAgentAdditionalInfo

Namespace Statistic

    Public Class clsStatisticDashboard_Agent
        Inherits clsMainEntry
        Implements ICloneable

        Public Sub New()

            Me.AgentType = enumAgentType.None
            Me.TeamLeader = Nothing
        End Sub
        Public Property IsActiv As Boolean
        Public Property IsProvisionActive As Boolean

        Public Property AgentType As enumAgentType
        Public Property TeamLeader As clsMainEntry
        Public Overrides Function Clone() As Object Implements ICloneable.Clone
            Dim objNew As New clsStatisticDashboard_Agent
            objNew.IdKey = Me.IdKey
            objNew.MatchCode = Me.MatchCode

            objNew.IsActiv = Me.IsActiv
            ' The null-conditional call leaves TeamLeader as Nothing when the source has no team
            ' leader, instead of throwing.
            objNew.TeamLeader = CType(Me.TeamLeader?.Clone, clsMainEntry)
            objNew.AgentType = Me.AgentType
            objNew.IsProvisionActive = Me.IsProvisionActive

            Return objNew
        End Function

    End Class
End Namespace
