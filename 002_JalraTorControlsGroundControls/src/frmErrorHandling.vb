Imports JalraTor.Forms.Form
Imports JalraTor.Language.CSLanguageInit.CSlanguage

Public Class frmErrorHandling
    Inherits CSForm

#Region "ENUM "

#End Region

#Region "Properties"

#End Region

#Region "EVENT'S"

    ''' <summary>
    ''' The form only raises these events and does no report work itself; without a handler the
    ''' buttons do nothing.
    ''' </summary>
    Public Event ReportShow()
    Public Event ReportSend()

#End Region

#Region "Read Only Property's"

    ''' <summary>
    ''' Returns the user's description as typed, or an empty string if nothing was entered.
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
        lblHeadline.SetLanguage(LabelHeadlineError_1Normal, LabelHeadlineError_3ToolTipNormal)
        lblErrorText.SetLanguage(LabelErrorText_1Normal, LabelErrorText_3ToolTipNormal)
        lblErrorModul.SetLanguage(LabelErrorModule_1Normal, LabelErrorModule_3ToolTipNormal)
        lblErrorNumber.SetLanguage(LabelErrorNumber_1Normal, LabelErrorNumber_3ToolTipNormal)
        lblErrorDescription.SetLanguage(LabelErrorMessage_1Normal, LabelErrorMessage_3ToolTipNormal)
        lblErrorDebug.SetLanguage(LabelErrorInfo_1Normal, LabelErrorInfo_3ToolTipNormal)

        ' Language texts mark line breaks with "#return#", which is replaced by a real line break
        ' here before the text is shown.
        lblErrorCustomerInfo.Text = lbl_ErrorCustomerInfo.Text.Replace("#return#", vbNewLine)
        lblErrorDataProtectionInfo.Text = lbl_ErrorDataProtectionInfo.Text.Replace("#return#", vbNewLine)

        btnReportShow.Language = btn_ErrorReport_Show
        btnReportSend.Language = btn_ErrorReport_Send
        btnSchließen.Language = btn_Cancel
    End Sub

#End Region

#Region "Button Click"

    ''' <summary>
    ''' This button is also the CancelButton, so Escape runs it too.
    ''' </summary>
    Private Sub btnSchließen_Click(sender As Object, e As EventArgs) Handles btnSchließen.Click
        Me.Close()
    End Sub

    Private Sub btnReportShow_Click(sender As Object, e As EventArgs) Handles btnReportShow.Click
        RaiseEvent ReportShow()
    End Sub

    Private Sub btnReportSend_Click(sender As Object, e As EventArgs) Handles btnReportSend.Click
        RaiseEvent ReportSend()
    End Sub

#End Region

End Class
