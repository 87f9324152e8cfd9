' Shows an exception in a localized dialog and hands report requests back to the code that opened
' it. Setting ErrorInfo fills the read-only text boxes, and the Load handler applies localized
' captions through SetLang. The show and send buttons only raise ReportShow and ReportSend, so the
' caller must handle those events and can read CustomerErrorInfo for the user's notes.
Imports JalraTor.Forms.Form
Imports JalraTor.Language.CSLanguageInit

Public Class frmErrorHandling
    Inherits CSForm

#Region "ENUM "

#End Region

#Region "Properties"

    ''' <summary>
    ''' Stays Nothing until an exception is assigned.
    ''' </summary>
    Private _ErrorInfo As Exception = Nothing

    ' The error shown: its number, where it arose, its message and its full text with the stack.
    Public Property ErrorInfo As Exception
        Get
            Return _ErrorInfo
        End Get
        Set(value As Exception)
            _ErrorInfo = value
            ' Assigning Nothing only clears the stored value; the text boxes keep the previous
            ' exception's text.
            If value Is Nothing Then Exit Property
            txtErrorNumberText.Text = CStr(value.HResult)
            ' With a known TargetSite the module reads as type plus method, e.g.
            ' "MyApp.Loader.Open"; otherwise it falls back to the exception's Source.
            txtErrorModulText.Text = If(value.TargetSite Is Nothing, value.Source, value.TargetSite.DeclaringType.FullName & "." & value.TargetSite.Name)
            txtErrorDescriptionText.Text = value.Message
            ' ToString adds the exception type, inner exceptions and stack trace to the message.
            txtErrorDebugText.Text = value.ToString()
        End Set
    End Property

#End Region

#Region "EVENT'S"

    Public Event ReportShow()
    Public Event ReportSend()

#End Region

#Region "Read Only Property's"

    ''' <summary>
    ''' Whatever the user typed, for handlers of ReportShow or ReportSend to pick up.
    ''' </summary>
    Public ReadOnly Property CustomerErrorInfo As String
        Get
            Return txtErrorCustomerInfo.Text
        End Get
    End Property

#End Region

#Region "Frmwork Procedure's"

    Private Sub frmErrorHandling_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SetLang()
    End Sub

    Public Sub SetLang()
        lblHeadline.SetLanguage(CSlanguage.LabelHeadlineError_1Normal, CSlanguage.LabelHeadlineError_3ToolTipNormal)
        lblErrorText.SetLanguage(CSlanguage.LabelErrorText_1Normal, CSlanguage.LabelErrorText_3ToolTipNormal)
        lblErrorModul.SetLanguage(CSlanguage.LabelErrorModule_1Normal, CSlanguage.LabelErrorModule_3ToolTipNormal)
        lblErrorNumber.SetLanguage(CSlanguage.LabelErrorNumber_1Normal, CSlanguage.LabelErrorNumber_3ToolTipNormal)
        lblErrorDescription.SetLanguage(CSlanguage.LabelErrorMessage_1Normal, CSlanguage.LabelErrorMessage_3ToolTipNormal)
        lblErrorDebug.SetLanguage(CSlanguage.LabelErrorInfo_1Normal, CSlanguage.LabelErrorInfo_3ToolTipNormal)

        ' Language texts mark line breaks with the token #return#, which becomes a real newline
        ' here.
        lblErrorCustomerInfo.Text = CSlanguage.lbl_ErrorCustomerInfo.Text.Replace("#return#", vbNewLine)
        lblErrorDataProtectionInfo.Text = CSlanguage.lbl_ErrorDataProtectionInfo.Text.Replace("#return#", vbNewLine)

        btnReportShow.Language = CSlanguage.btn_ErrorReport_Show
        btnReportSend.Language = CSlanguage.btn_ErrorReport_Send
        btnSchließen.Language = CSlanguage.btn_Cancel
    End Sub

#End Region

#Region "Button Click"

    Private Sub btnSchließen_Click(sender As Object, e As EventArgs) Handles btnSchließen.Click
        Me.Close()
    End Sub

    Private Sub btnReportShow_Click(sender As Object, e As EventArgs) Handles btnReportShow.Click
        ' The form stays open; the handler decides what to show.
        RaiseEvent ReportShow()
    End Sub

    Private Sub btnReportSend_Click(sender As Object, e As EventArgs) Handles btnReportSend.Click
        RaiseEvent ReportSend()
    End Sub

#End Region

End Class
