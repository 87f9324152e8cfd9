' Extends iWorkflowUserDashboard with an Integer lead time.
Partial Public Class CSStructure
    Public Interface iWorkflowUserDashboardLeadTime
        Inherits iWorkflowUserDashboard

        Property LeadTime() As Integer

    End Interface
End Class
