Imports JalraTor.Classes.Licence
Imports JalraTor.Controls.GroundControls
Imports JalraTor.Language
Imports JalraTor.Shared.SharedFunctionLanguage
Imports JalraTor.Shared.SharedStructure.CSStructure
Imports JalraTor.Style

''' <summary>
''' The program's start: loads the language, the style and the licence into the session that the
''' parts read, opens the main window and shows every unhandled error in the error dialog.
''' </summary>
Public Module Program

    <STAThread>
    Public Sub Main()
        Application.EnableVisualStyles()
        Application.SetUnhandledExceptionMode(UnhandledExceptionMode.CatchException)
        AddHandler Application.ThreadException, Sub(s, e) ShowError(e.Exception)
        Init(Application.StartupPath)
        Application.Run(New frmMain)
    End Sub

    ''' <summary>
    ''' The German language into CSLanguageInit.CSlanguage (CsSharedFunctionLanguage reads the same
    ''' instance), the style sheet into StyleSheetOptions.CSStyle and the licence named by the
    ''' setting LicenceNumber into the session; a refused licence leaves the session's default.
    ''' </summary>
    Public Sub Init(StartupPath As String)
        Dim German As LanguageOptions = LanguageOptions.Load(StartupPath & "\Setup\CSBin\CsLanguage\Deutsch.cslanguage")
        If German IsNot Nothing Then CSLanguageInit.CSlanguage = German
        StyleSheetOptions.CSStyle = StyleSheetOptions.LoadStyle()
        Dim Licence As clsLicenceData = PribeDex.getLicenceByNameViaFile(Configuration.ConfigurationManager.AppSettings("LicenceNumber"))
        If Licence IsNot Nothing Then CsSharedFunctionLanguageInit.CsSharedFunctionLanguage.clsLicenceData = Licence
    End Sub

    ''' <summary>
    ''' The menu settings of the session: its licence and user (a new, unknown user while none is logged in).
    ''' </summary>
    Public Function GetMenuSettings() As CSMenu.clsMenuSettings
        Dim Session = CsSharedFunctionLanguageInit.CsSharedFunctionLanguage
        Return New CSMenu.clsMenuSettings With {.LicenseNumber = Session.clsLicenceData.LicenceNumber,
                                                .clsLicenceAuthority = Session.clsLicenceData.clsLicenceAuthority,
                                                .UserWorkflow = If(Session.clsWorkflowUser, New clsWorkflowUser)}
    End Function

    Public Sub ShowError(ex As Exception)
        CreateErrorDialog(ex).ShowDialog()
    End Sub

    ''' <summary>
    ''' The error dialog for ex: "show report" opens the report with this machine's data, "send"
    ''' mails it to the SMTP server that the settings name.
    ''' </summary>
    Public Function CreateErrorDialog(ex As Exception) As frmErrorHandling
        Dim Dialog As New frmErrorHandling With {.ErrorInfo = ex}
        AddHandler Dialog.ReportShow, Sub() CreateErrorReport(ex, Dialog.CustomerErrorInfo).ShowDialog(Dialog)
        AddHandler Dialog.ReportSend, Sub() SendErrorReport(ex, Dialog.CustomerErrorInfo)
        Return Dialog
    End Function

    Public Function CreateErrorReport(ex As Exception, CustomerInfo As String) As frmErrorReport
        Dim Report As New frmErrorReport With {.ReportText = CsSharedFunctionLanguageInit.CsSharedFunctionLanguage.getCsSysInfo(ex).ToString()}
        AddHandler Report.ReportSend, Sub() SendErrorReport(ex, CustomerInfo)
        Return Report
    End Function

    Public Function SendErrorReport(ex As Exception, CustomerInfo As String) As Boolean
        With CsSharedFunctionLanguageInit.CsSharedFunctionLanguage
            Return .SendAutoMail(clsCsSharedFunctionLanguage.enumSendAutoMailCharacter.Error, .getCsSysInfo(ex).ToString(), CustomerInfo)
        End With
    End Function

End Module
