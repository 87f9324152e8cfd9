' Shows an error report in a dialog and lets the user close it or ask to send it. Sending is not
' done here: the form only raises ReportSend, so the owner must handle delivery.
Imports JalraTor.Language.CSLanguageInit

Public Class frmErrorReport
    ''' <summary>
    ''' The event carries no data, so a handler has to read the text from ReportText.
    ''' </summary>
    Public Event ReportSend()

    ' The report shown (read only for the user).
    Public Property ReportText As String
        Get
            Return Me.txtErrorReport.Text
        End Get
        Set(value As String)
            Me.txtErrorReport.Text = value
        End Set
    End Property

    Private Sub frmErrorReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SetLang()
        ' Sets the caret to the start with no selection, so the report is not shown fully
        ' highlighted.
        Me.txtErrorReport.Select(0, 0)
    End Sub

    Public Sub SetLang()
        Me.lblHeadline.SetLanguage(CSLanguage.LabelHeadlineError_1Normal, CSLanguage.LabelHeadlineError_3ToolTipNormal)
        Me.btnReportSend.Language = CSLanguage.btn_ErrorReport_Send
        Me.btnSchließen.Language = CSLanguage.btn_Cancel
    End Sub

    Private Sub btnSchließen_Click(sender As Object, e As EventArgs) Handles btnSchließen.Click
        Me.Close()
    End Sub

    Private Sub btnReportSend_Click(sender As Object, e As EventArgs) Handles btnReportSend.Click
        RaiseEvent ReportSend()
    End Sub

End Class
