' Extends iWorkflowUserDashboard with an Integer run-on time.
Partial Public Class CSStructure
    Public Interface iWorkflowUserDashboardRunOnTime
        Inherits iWorkflowUserDashboard

        Property RunOnTime() As Integer
    End Interface
End Class
