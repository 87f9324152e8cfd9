' Holds the criteria for filtering agreement sub-provision payments: a date range, a sub-agent
' key, sets of agent, agreement and agent-group selections, a payment type and a main type.
' Nothing is validated, and every member except MainType starts as Nothing. The constructor fills
' only the end date, the sub-agent key and the agent keys. Callers assign the other members
' afterwards, as GetFilter_AgreementSubProvisionPayment in mdlExtended does.
Namespace Excel.Statistic.PilotList
    Public Class clsFilter_AgreementSubProvisionPayment
        Implements ICloneable
        Public Property StartDate As Date?
        Public Property EndDate As Date? = Nothing
        Public Property MainSubAgentSubProv_IdKey As Long? = Nothing
        Public Property SelectedAgentIdKeys As IEnumerable(Of Long) = Nothing
        Public Property SelectedAgreementIdKeys As IEnumerable(Of Long) = Nothing

        Public Property SelectedAgentsGroup As IEnumerable(Of CSStructure.clsMainAgentAdditionalInfo.enumAgentGroup) = Nothing

        Public Property PaymentType As CSStructure.enumAgreementSubProvisionPaymentType? = Nothing

        Public Property MainType As enumPilotListMainType? = enumPilotListMainType.None
        Public Sub New(Optional ByVal EndDate As Date? = Nothing, Optional ByVal MainSubAgentSubProv_IdKey As Long? = Nothing, Optional ByVal SelectedAgentIdKeys As IEnumerable(Of Long) = Nothing)
            Me.EndDate = EndDate
            Me.MainSubAgentSubProv_IdKey = MainSubAgentSubProv_IdKey
            Me.SelectedAgentIdKeys = SelectedAgentIdKeys
        End Sub

        ''' <summary>
        ''' Builds the copy with the parameterless constructor and then assigns every property. The
        ''' dates, the key and the enum values are copied directly, while the three collections go
        ''' through CloneListOrNull.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim copy As New clsFilter_AgreementSubProvisionPayment
            copy.StartDate = StartDate
            copy.EndDate = EndDate
            copy.MainSubAgentSubProv_IdKey = MainSubAgentSubProv_IdKey

            copy.SelectedAgentIdKeys = SelectedAgentIdKeys.CloneListOrNull
            copy.SelectedAgreementIdKeys = SelectedAgreementIdKeys.CloneListOrNull
            copy.SelectedAgentsGroup = SelectedAgentsGroup.CloneListOrNull

            copy.PaymentType = PaymentType
            copy.MainType = MainType

            Return copy
        End Function
    End Class
End Namespace
