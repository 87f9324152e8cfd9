Partial Public Class CSStructure
    ''' <summary>
    ''' Implemented by the main window and called to open entry masks, dialogs and the
    ''' dashboard. Wpf_KeyDownEvent takes the WPF System.Windows.Input.KeyEventArgs, not the
    ''' Windows Forms one, so an implementer needs a WPF reference even in a Forms window.
    ''' CSDashboard_SetWorkflow and CSDashboard_GetWorkflow exchange the same
    ''' clsWorkflowUserDashboard type.
    ''' </summary>
    Public Interface iMainForm

        ''' <summary>
        ''' Has a setter, so code outside the main window can change the selected server.
        ''' </summary>
        Property SelectedServer() As String

        ''' <summary>
        ''' Setzt das Menü neu
        ''' </summary>
        Sub SetMenu()

        ''' <summary>
        ''' Öffnet einen Datensatz in seiner Entry-Maske
        ''' </summary>
        Sub MainForm_OpenMainDataEntry(ByVal tmpMainIdKey As Long, ByVal tmpMainDisplayKey As enumMainDisplayKey)

        ''' <summary>
        ''' Öffnet einen Datensatz in seiner Entry-Maske
        ''' </summary>
        Sub MainForm_OpenMainDataEntry(ByVal value As CSClass.clsSearchResult, ByVal tmpMainDisplayKey As enumMainDisplayKey)

        ''' <summary>
        ''' Öffnet ein neues Dokument
        ''' </summary>
        Sub MainForm_OpenNewDocument(ByVal Infos As clsMainForm_OpenNewDocument)

        ''' <summary>
        ''' 02.09.2020 | Abfrage: "Welches Dokument soll erstellt werden?" beim Massenversandt
        ''' </summary>
        Sub MainForm_OpenNewDocumentBatchProcessing()

        ''' <summary>
        ''' Öffnet evtl. Ereignismaske um neuen Event einzugeben
        ''' </summary>
        Sub MainForm_OpenNewEvent(ByVal NewEventArgruments As clsOpenNewEventArgrument)

        ''' <summary>
        ''' Öffnet Telefonmaske zum Wählen
        ''' </summary>
        ''' <param name="noEventInput">noEventInput:=False => im ResultOnyl welcher Main-Key kommt</param>
        Sub MainForm_OpenNewPhone(ByVal MainIdKey As Long, ByVal MainDisplayKey As enumMainDisplayKey, ByVal noEventInput As Boolean)

        ''' <summary>
        ''' Öffnet einen Eintrag in seiner Entry-Maske
        ''' </summary>
        ''' <param name="ConstantType">An welcher Stelle aus der Enumeration paasiert das</param>
        ''' <remarks>Ermöglicht das Öffnen der Konstanten Daten</remarks>
        Sub MainForm_OpenConstantDataEntry(ByVal Matchcode As String, ByVal MainDisplayKey As enumMainDisplayKey, ByVal ConstantType As ConstantEnumeration)

        ''' <summary>
        ''' Öffnet den Goto Designer
        ''' </summary>
        ''' <param name="GoToData">Übergabe der Daten</param>
        Sub MainForm_GoTo(ByVal GoToData As GoToClasses.iGoTo)

        ''' <summary>
        ''' Blendet alle Tiles aus dem Dashboard aus.
        ''' </summary>
        Sub CSDashboard_FadeToBlur()

        ''' <summary>
        ''' Blendet alle Titel wieder im Dashboard ein.
        ''' </summary>
        Sub CSDashboard_FadeToClear()

        ''' <summary>
        ''' Übermittelt das typisierte Workflowdashboard des USERs an die Komponente CSDashboard Wobei das die 3 Sichten (Sort, RunOnTime, LeadTime des Varianten iWorkflowUserDashboard einstellt)
        ''' </summary>
        Sub CSDashboard_SetWorkflow(ByVal UserWorkflowConstant As clsWorkflowUserDashboard)

        ''' <summary>
        ''' liefert die aktuellen Einstellungen über das Workflowdasboard des Users zurück
        ''' </summary>
        Function CSDashboard_GetWorkflow() As clsWorkflowUserDashboard

        ''' <summary>
        ''' Öffnet den Kalender
        ''' </summary>
        Sub MainForm_OpenCalendar()

        ''' <summary>
        ''' Öffnet das Kanbanboard
        ''' </summary>
        Sub MainForm_OpenKanban()

        ''' <summary>
        ''' Each search dialog returns a nullable key, so callers must handle Nothing before
        ''' using the result as an IdKey.
        ''' </summary>
        Function Dialogbox_SearchCustomer(ByVal SearchTerm As String) As Nullable(Of Long)
        Function Dialogbox_SearchDistributor(ByVal SearchTerm As String) As Nullable(Of Long)
        Function Dialogbox_SearchUser(ByVal SearchTerm As String) As Nullable(Of Long)
        Function Dialogbox_SearchSalutation(ByVal SearchTerm As String) As Nullable(Of Long)
        Function Dialogbox_SearchObject(ByVal SearchTerm As String) As Nullable(Of Long)

        ''' <summary>
        ''' 08.10.2020 | Wählt eine Auswahl: Welcher Typ soll verwendet werden
        ''' </summary>
        Function Dialogbox_SearchMainType(ByVal SearchTerm As String, ByVal MainDisplayKey As enumMainDisplayKey) As Nullable(Of Long)

        Function Dialogbox_SearchEvent(ByVal SearchTerm As String) As Nullable(Of Long)
        Function Dialogbox_SearchTicket(ByVal SearchTerm As String) As Nullable(Of Long)
        Function Dialogbox_SearchEventType(ByVal SearchTerm As String) As Nullable(Of Long)

        ''' <summary>
        ''' These follow the same nullable-key contract as the search dialogs above.
        ''' </summary>
        Function Dialogbox_SearchDocument(ByVal SearchTerm As String) As Nullable(Of Long)
        Function Dialogbox_SearchImageFile(ByVal SearchTerm As String) As Nullable(Of Long)
        Function Dialogbox_SearchKanban(ByVal SearchTerm As String) As Nullable(Of Long)

        ''' <summary>
        ''' The signature allows both an empty list and Nothing, so an implementer has to handle
        ''' both.
        ''' </summary>
        Sub MainForm_OpenEdiImport(ByVal FileList As List(Of String))

        ''' <summary>
        ''' WpfDesign
        ''' </summary>
        Sub Wpf_KeyDownEvent(ByVal sender As Object, ByVal e As System.Windows.Input.KeyEventArgs)
    End Interface
End Class
