' Per-user board appearance and behavior. It covers the background image and colors, the icon
' size, the border and background colors for worksteps and steps, the default board and the
' refresh interval.
Namespace KanBan
Public Interface iKanban_Setting

    'Basic Info
    Property KanBan_BackgroundImage As iImage
    Property KanBan_Background_Color1 As String
    Property KanBan_Background_Color2 As String
    Property cnstIconWidth As Integer
    Property cnstIconHeight As Integer

    'WorkSeps
    Property WorkSteps_Border_Color As String
    Property WorkSteps_Background As String

    'Step
    Property Step_Border_Color As String
    Property Step_Background As String

    'Others
    Property Kanban_DefaultIdKey As Long?
    Property Refresh_Interval As Integer

End Interface
End Namespace
