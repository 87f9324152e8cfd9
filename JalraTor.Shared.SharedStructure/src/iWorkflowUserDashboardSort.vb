' Extends iWorkflowUserDashboard with an enumSort value.
Partial Public Class CSStructure
    Public Interface iWorkflowUserDashboardSort
        Inherits iWorkflowUserDashboard

        Property Sort() As enumSort

    End Interface
End Class
