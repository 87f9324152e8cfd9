' Holds an optional end date, an optional set of agent keys and a main type that starts as None;
' the constructor sets only the first two.
Namespace Excel.Statistic.PilotList
    Public Class clsFilter_AgentSubProvisionPayment
        Public Property EndDate As Date? = Nothing
        Public Property SelectedAgentIdKeys As IEnumerable(Of Long) = Nothing
        Public Property MainType As enumPilotListMainType? = enumPilotListMainType.None
        Public Sub New(Optional ByVal EndDate As Date? = Nothing, Optional ByVal SelectedAgentIdKeys As IEnumerable(Of Long) = Nothing)
            Me.EndDate = EndDate
            Me.SelectedAgentIdKeys = SelectedAgentIdKeys
        End Sub

    End Class

End Namespace
