' Controller contract for the kanban board. The Generate methods return fresh, empty kanban
' objects for the editor to fill. ImageToImageSource turns stored image bytes into a WPF
' ImageSource. Each Open method shows a record by id, and GoToItem navigates through an iGoTo
' target.
Imports System.Windows.Media
Imports JalraTor.Shared.SharedStructure.GoToClasses

Namespace KanBan
Public Interface iController_KanBan

    Function GenerateNewSetting() As iKanban_Setting
    Function GenerateNewStepItem() As iKanBanStep
    Function GenerateNewChecklist() As iChecklist
    Function GenerateNewComment() As iKanbanComment
    Function GenerateNewBriefcase() As iKanbanBriefcase
    Function GenerateNewChecklistEntry() As iChecklistStep
    Function GenerateNewCategory() As iKanbanCategory
    Function GenerateNewReference() As iKanBanStepRef

    Function ImageToImageSource(Image As Byte()) As ImageSource
    Sub OpenCalendar()

    Sub OpenBriefcase(Briefcase As iKanbanBriefcase)
    Sub OpenBriefcase(IdKey As Long)

    Sub OpenCustomer(IdKey As Long)
    Sub OpenDistributor(IdKey As Long)
    Sub OpenUser(IdKey As Long)
    Sub OpenCategory(Idkey As Long)

    Sub OpenDocument(IdKey As Long)
    Sub OpenObject(IdKey As Long)
    Sub OpenEvent(IdKey As Long)
    Sub OpenTicket(IdKey As Long)

    Sub GoToItem(sender As Object, iGoTo As iGoTo)

    ''' <summary>
    ''' Search methods return a nullable id, so callers must handle Nothing before passing the
    ''' result to the matching Open method or storing it as a reference.
    ''' </summary>
    Function SearchCustomer() As Long?
    Function SearchDistributor() As Long?
    Function SearchUser() As Long?
    Function SearchCategory() As Long?

    Function SearchDocument() As Long?
    Function SearchObject() As Long?
    Function SearchEvent() As Long?
    Function SearchTicket() As Long?

    Function SearchImageFile() As Long?
    Function SearchKanban() As Long?

End Interface
End Namespace
