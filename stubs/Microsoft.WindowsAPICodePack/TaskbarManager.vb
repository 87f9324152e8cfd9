' Stand-in for Microsoft.WindowsAPICodePack.Taskbar.TaskbarManager (Windows shell taskbar progress): no taskbar is driven, so IsPlatformSupported is False; Instance only keeps the progress it is given.
Namespace Taskbar

    ''' <summary>
    ''' The look of the progress bar on the program's taskbar button.
    ''' </summary>
    Public Enum TaskbarProgressBarState
        NoProgress = 0
        Indeterminate = 1
        Normal = 2
        [Error] = 4
        Paused = 8
    End Enum

    ''' <summary>
    ''' The program's taskbar button. This stand-in drives no shell, so callers that ask
    ''' IsPlatformSupported first leave the taskbar alone.
    ''' </summary>
    Public Class TaskbarManager

        Private Shared ReadOnly _Instance As New TaskbarManager

        Private Sub New()
        End Sub

        Public Shared ReadOnly Property Instance As TaskbarManager
            Get
                Return _Instance
            End Get
        End Property

        ''' <summary>
        ''' False: there is no Windows taskbar behind this stand-in.
        ''' </summary>
        Public Shared ReadOnly Property IsPlatformSupported As Boolean
            Get
                Return False
            End Get
        End Property

        Public ReadOnly Property ProgressState As TaskbarProgressBarState = TaskbarProgressBarState.NoProgress

        Public ReadOnly Property ProgressValue As Integer

        Public ReadOnly Property ProgressMaximum As Integer

        Public Sub SetProgressState(state As TaskbarProgressBarState)
            _ProgressState = state
        End Sub

        Public Sub SetProgressValue(currentValue As Integer, maximumValue As Integer)
            _ProgressValue = currentValue
            _ProgressMaximum = maximumValue
        End Sub

    End Class

End Namespace
