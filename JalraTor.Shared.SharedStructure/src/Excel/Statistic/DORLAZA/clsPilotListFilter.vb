' Makes the shared pilot-list filter available in this namespace without adding any members.
Namespace Excel.Statistic.DORLAZA

    Public Class clsPilotListFilter
        Inherits JalraTor.Shared.SharedStructure.Excel.Statistic.PilotList.clsPilotListFilter

        Public Sub New()
            MyBase.New()
        End Sub

    End Class


End Namespace
