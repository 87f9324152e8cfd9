Imports System.Windows.Forms
Imports System.Drawing.Design

Public Class CSDateBoxPopupCalendar

    Public Sub New()
        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.

        MyBase.BackColor = JalraTor.Style.StyleSheetOptions.CSStyle.GlobalBackColor
        MyBase.Text = JalraTor.Language.CSLanguageInit.CSlanguage.txt_LabelHeadline_Calendar.Text

        ' Sizes the form to the calendar plus a margin (24 wider when week numbers show, otherwise
        ' 2, and 9 taller), then multiplies by the scale factor; e.g. a 227-wide calendar with
        ' week numbers at factor 1 gives 251.
        MyBase.Size = New Size((mcDate.Width + If(mcDate.ShowWeekNumbers, 24, 2)) * MyBase.CSAutoScaleValue.Width, (mcDate.Height + 9) * MyBase.CSAutoScaleValue.Height)
    End Sub


    Public Property SelectedDate As Date
        Get
            Return mcDate.SelectionRange.Start
        End Get
        Set(value As Date)
            ' A one-day range is set, so the getter's Start is exactly the chosen day.
            mcDate.SelectionRange = New SelectionRange(value, value)
        End Set
    End Property

    Private Sub Me_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape  'ESC
                ' Setting DialogResult closes a modal form with Cancel; DateSelected below closes
                ' it with OK.
                MyBase.DialogResult = Windows.Forms.DialogResult.Cancel
        End Select
    End Sub

    Private Sub Me_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        mcDate.Select()
    End Sub

    Private Sub mcDate_DateSelected(sender As Object, e As DateRangeEventArgs) Handles mcDate.DateSelected
        MyBase.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
