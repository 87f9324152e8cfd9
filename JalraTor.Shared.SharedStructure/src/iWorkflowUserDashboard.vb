Partial Public Class CSStructure

    ''' <summary>
    ''' Base of the Sort, RunOnTime and LeadTime tile settings, so every variant also carries
    ''' Index and DisplayStyle.
    ''' </summary>
    Public Interface iWorkflowUserDashboard

        ''' <summary>
        ''' Laufndummer für die selektierung wann was in welcher reihenfolge ausgeführt wird bzw angezeigt wird.
        ''' </summary>
        Property Index() As Long

        ''' <summary>
        ''' Angabe wie das Tile im Deashboar angezeigt wird.
        ''' </summary>
        Property DisplayStyle() As enumDashboardDisplayStyle
    End Interface
End Class
