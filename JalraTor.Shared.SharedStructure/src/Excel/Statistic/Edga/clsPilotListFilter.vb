' Edga-namespace alias of the shared pilot-list filter, adding no members.
Namespace Excel.Statistic.Edga
    Public Class clsPilotListFilter
        Inherits JalraTor.Shared.SharedStructure.Excel.Statistic.PilotList.clsPilotListFilter

    End Class
End Namespace
