' Maps a general pilot list filter onto an agreement sub-provision payment filter and adds the
' given payment type. OnlyActiveAgents, the teamleader keys and DataType are not carried over.
Namespace Excel.Statistic.PilotList
Public Module mdlExtended

    Public Function GetFilter_AgreementSubProvisionPayment(ByVal fi As clsPilotListFilter, ByVal PaymentType As CSStructure.enumAgreementSubProvisionPaymentType?) As clsFilter_AgreementSubProvisionPayment


        Dim mclsFilter_AgreementSubProvisionPayment As New clsFilter_AgreementSubProvisionPayment
        ' The key sets are assigned by reference, so the new filter shares these collections with
        ' fi.
        mclsFilter_AgreementSubProvisionPayment.SelectedAgreementIdKeys = fi.SelectedAgreementIdKeys
        mclsFilter_AgreementSubProvisionPayment.StartDate = fi.StartDate
        mclsFilter_AgreementSubProvisionPayment.EndDate = fi.EndDate
        mclsFilter_AgreementSubProvisionPayment.SelectedAgentIdKeys = fi.SelectedAgentIdKeys
        mclsFilter_AgreementSubProvisionPayment.MainType = fi.DataMainType


        ' Each Integer is cast to the agent group enum as the sequence is enumerated. If the group
        ' set is Nothing, the ?. operator leaves the result as Nothing.
        mclsFilter_AgreementSubProvisionPayment.SelectedAgentsGroup = fi.SelectedAgentsGroup?.Select(Function(obj) DirectCast(obj, CSStructure.clsMainAgentAdditionalInfo.enumAgentGroup))
        mclsFilter_AgreementSubProvisionPayment.PaymentType = PaymentType

        Return mclsFilter_AgreementSubProvisionPayment
    End Function



End Module
End Namespace
