' A step within a workstep. It holds its time, its completion date and its checklists, references,
' comments and briefcases.
Namespace KanBan
Public Interface iKanBanStep

    Property KanBanWorkstep_Idkey As Long
    Property Info As String
    Property Time As Integer
    Property DoneDate As Date?

    Property Checklists As IEnumerable(Of iChecklist)
    Property DataReferences As IEnumerable(Of iKanBanStepRef)
    Property Comments As IEnumerable(Of iKanbanComment)
    Property Briefcases As IEnumerable(Of iKanbanBriefcase)

    ''' <summary>
    ''' Clone returns Object, so callers cast the copy back.
    ''' </summary>
    Function Clone() As Object

End Interface
End Namespace
