' The enums that the controls, windows and dialogs of this part name, in the namespace that
' mdlCSLabel and XXX_CSTextBox import. Where the WinForms twin in GroundControls has the same member, it keeps
' that member's number.
Namespace Global.JalraTor.Publics

    ''' <summary>
    ''' Look of a CSLabel; picks its Label_* style.
    ''' </summary>
    Public Enum enumLabelArt
        [None] = 0
        Caption = 1
        Headline = 2
        Id = 3
        Layer = 4
        LoginCaption = 5
        ErrorHeadline = 6
        ErrorCaption = 7
        ErrorMsg = 8
        Click = 9
        MessageBoxHeadline = 10
        MessageBoxMsg = 11
        Seperator = 12
        ImportantCaption = 13
        Headline_Highlighted = 14
        FilterHeadliner = 15
    End Enum

    ''' <summary>
    ''' Look of a CSPanel, CSStackPanel or CSGrid; picks its Panel_* style.
    ''' </summary>
    Public Enum enumGridArt
        None = -1
        Options = 0
        Functions = 1
        GlobalBackground = 2
        Background = 3
        LoginBackground = 4
        ErrorBackground = 5
        ErrorFunctions = 6
        MessageBoxBackground = 7
        MessageBoxFunctions = 8
        BackgroundWithoutFrame = 9
        BackgroundWithoutFrame_Highlighted = 10
        Background_Highlighted = 11
        Functions_Highlighted = 12
    End Enum

    Public Enum enumOverlayIconType
        None
        Notification
    End Enum

    ''' <summary>
    ''' What a CSCalendar shows: the days of a month, the months of a year or the years of a decade.
    ''' </summary>
    Public Enum enumCSCalendarDisplayMode
        None
        Month
        Year
        Decade
    End Enum

    ''' <summary>
    ''' The button a CSMsgBox was closed with; None when it was closed without one.
    ''' </summary>
    Public Enum enumDialogResult
        None
        OK
        Cancel
        Yes
        No
        Retry
        Ignore
    End Enum

    ''' <summary>
    ''' The set of buttons of a CSMsgBox; None shows no button.
    ''' </summary>
    Public Enum enumMsgBoxButtonsArt
        None
        CsOk
        CsOkCancel
        CsYesNo
        CsYesNoCancel
        CsCancelRetryIgnore
        CsEditDeleteCancel
        CsYesNoCancelAll
    End Enum

    ''' <summary>
    ''' The image of a CSMsgBox.
    ''' </summary>
    Public Enum enumMsgBoxArt
        None
        CsGeneral
        CsInfo
        CsStop
        CsQuestion
        CsAnswer
    End Enum

    ''' <summary>
    ''' The button of a CSMsgBox that gets the focus.
    ''' </summary>
    Public Enum enumFocus
        CsNormalFocus
        CsOkFocus
        CsYesFocus
        CsNoFocus
        CsCancelFocus
        CsRetryFocus
        CsIgnoreFocus
        CsEditFocus
        CsDeleteFocus
        CsYesAllFocus
        CsNoAllFocus
    End Enum

End Namespace
