Partial Class CSDateBox
    Inherits System.Windows.Forms.MaskedTextBox

    Private WithEvents MeToolTip As New ToolTip
    Private WithEvents picShowCalendar As PictureBox = New PictureBox
    Private _picError As PictureBox = New PictureBox
    Private _picErrorToolTip As New ToolTip
    Private _picIsEmptyNotAllowed As New PictureBox
    Private _picIsEmptyNotAllowedToolTip As New ToolTip
    Private _picShowCalendarToolTip As New ToolTip

End Class
