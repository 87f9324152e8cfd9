' Collects the selections for a pilot list: a date range, an active-agents flag, several key sets,
' and list-type and main-type values that default to None. IsFilterOkay decides whether these
' selections are enough to use.
Namespace Excel.Statistic.PilotList
    Public Class clsPilotListFilter


        Public Property StartDate As Date?
        Public Property EndDate As Date?

        Public Property OnlyActiveAgents As Boolean = False

        Public Property SelectedAgentIdKeys As IEnumerable(Of Long) = Nothing

        Public Property SelectedAgreementIdKeys As IEnumerable(Of Long) = Nothing

        Public Property SelectedAgentsGroup As IEnumerable(Of Integer) = Nothing

        Public Property SelectedTeamleaderIdKeys As IEnumerable(Of Long) = Nothing
        Public Property DataType As enumPilotListType = enumPilotListType.None
        Public Property DataMainType As enumPilotListMainType = enumPilotListMainType.None


        Public Function IsFilterOkay() As Boolean

            Dim b As Boolean = False

            ' The dates are compared by day only, so a start at 14:00 and an end at 09:00 on the
            ' same day still pass. Without a valid range, any non-empty set of agreement keys is
            ' enough.
            If (Me.StartDate.HasValue AndAlso Me.EndDate.HasValue AndAlso Me.StartDate.Value.Date <= Me.EndDate.Value.Date) Then
                b = True
            ElseIf (Me.SelectedAgreementIdKeys IsNot Nothing AndAlso Me.SelectedAgreementIdKeys.Any) Then
                b = True
            End If
            Return b
        End Function
    End Class
End Namespace
