''' <summary>
''' A plain data holder for one entry in a calendar selection. It carries display text, a display
''' mode (None by default), a target date and flags; IsEnabled defaults to true and the other flags
''' to false.
''' </summary>
Public Class vcCalendarSelectItem


#Region "Public Properties"
    Public Property DisplayText As String

    Public Property ItemType As enumCSCalendarDisplayMode = enumCSCalendarDisplayMode.None

    Public Property TargetDate As Date

    Public Property IsEnabled As Boolean = True

    Public Property IsCurrentDate As Boolean = False

    Public Property IsVisibleDate As Boolean = False

    Public Property OutOfDisplayRange As Boolean = False
#End Region

End Class
