' Persistence contract for the kanban board. Data is read top-down: boards, then worksteps by
' board id, then steps by workstep id, then each step's references, comments, briefcases and
' checklists by step id. Every Set method takes the acting user's id and reports success as a
' Boolean. Settings are stored per user.
Namespace KanBan
Public Interface iDatabase_KanBan

    Function GetCurrentSettings(CurrentUserIdKey As Long) As iKanban_Setting
    Function SetCurrentSettings(Settings As iKanban_Setting, CurrentUserIdKey As Long) As Boolean

    Function GetKanBans() As IEnumerable(Of iKanBan)
    Function GetKanBan(IdKey As Long) As iKanBan
    Function GetKanBanWorkstep(Idkey As Long) As iKanBanWorkstep
    Function GetKanBanWorksteps(KanBan_Idkey As Long) As IEnumerable(Of iKanBanWorkstep)
    Function GetKanBanSteps(KanBanWorkstep_IdKey As Long) As IEnumerable(Of iKanBanStep)

    Function GetKanBanStep(IdKey As Long) As iKanBanStep
    Function SetKanBanStep(Item As iKanBanStep, CurrentUserIdKey As Long) As Boolean

    Function SetKanBanStepRef(Item As iKanBanStepRef, CurrentUserIdKey As Long) As Boolean
    Function GetKanBanStepRefsByKanbanStep(KanBanStep_IdKey As Long) As IEnumerable(Of iKanBanStepRef)
    ''' <summary>
    ''' Replaces the whole reference collection of one step, whereas SetKanBanStepRef above saves a
    ''' single reference.
    ''' </summary>
    Function SetKanBanStepRefsForKanbanStep(KanBanStep_IdKey As Long, Items As IEnumerable(Of iKanBanStepRef), CurrentUserIdKey As Long) As Boolean

    Function GetCommentsByKanbanStep(KanbanStep_IdKey As Long) As IEnumerable(Of iKanbanComment)
    Function GetBriefcasesByKanbanStep(KanbanStep_IdKey As Long) As IEnumerable(Of iKanbanBriefcase)
    Function GetBriefcase(IdKey As Long) As iKanbanBriefcase
    Function SetBriefcase(Item As iKanbanBriefcase, CurrentUserIdKey As Long) As Boolean

    Function GetChecklistsByKanbanStep(Kanban_IdKey As Long) As IEnumerable(Of iChecklist)
    Function GetChecklistsByIdKey(IdKey As Long) As iChecklist
    ''' <summary>
    ''' Checklists are saved as a collection for one step, in the same way as the references.
    ''' </summary>
    Function SetChecklistForKanbanStep(KanbanStep_IdKey As Long, Item As IEnumerable(Of iChecklist), CurrentUserIdKey As Long) As Boolean

    Function SetCategory(Item As iKanbanCategory, CurrentUserIdKey As Long) As Boolean
    Function GetCategory(IdKey As Long) As iKanbanCategory
    Function GetCategorys() As IEnumerable(Of iKanbanCategory)

    ''' <summary>
    ''' Seven lookups share the summary type iKanbanMainInfo. They match the record kinds the
    ''' controller can open and search.
    ''' </summary>
    Function GetCustomer(IdKey As Long) As iKanbanMainInfo
    Function GetDistributor(IdKey As Long) As iKanbanMainInfo
    Function GetUser(IdKey As Long) As iKanbanMainInfo

    Function GetDocument(IdKey As Long) As iKanbanMainInfo
    Function GetObject(IdKey As Long) As iKanbanMainInfo
    Function GetEvent(IdKey As Long) As iKanbanMainInfo
    Function GetTicket(IdKey As Long) As iKanbanMainInfo

    Function GetImage(IdKey As Long) As iImage

    ''' <summary>
    ''' Archived items are filtered by a search text and an end date; ReactivArchiv takes an
    ''' iKanban_Archiv, the same type this returns.
    ''' </summary>
    Function GetArchivItems(SearchText As String, EndDate As Date) As IEnumerable(Of iKanban_Archiv)
    Function ReactivArchiv(Item As iKanban_Archiv, CurrentUserIdKey As Long) As Boolean

End Interface
End Namespace
