Imports JalraTor.Controls.GroundControls
Imports JalraTor.Language
Imports JalraTor.Shared.SharedFunctionLanguage
Imports Xunit

Public Class StartTests

    ''' <summary>
    ''' This is the test assembly's folder. It is passed to Program.Init and used to find the config
    ''' of JalraTor.exe beside it.
    ''' </summary>
    Private Shared ReadOnly Folder As String = IO.Path.GetDirectoryName(GetType(StartTests).Assembly.Location)

    <Fact>
    Public Sub MainWindowShowsTheMenuInGerman()
        ' Each test calls Init first, because the checks that follow read shared language and
        ' style objects.
        Program.Init(Folder)
        Assert.Equal("Ok", CSLanguageInit.CSlanguage.btn_MessageBox_OK.Normal.Text)
        ' Both language entry points must hold the same object.
        Assert.Same(CSLanguageInit.CSlanguage, CsSharedFunctionLanguageInit.CsSharedFunctionLanguage.MeLanguage)
        Assert.NotNull(Style.StyleSheetOptions.CSStyle)
        Using Main As New frmMain
            Dim Items = Main.MainMenuStrip.Items.OfType(Of CSMenu)().ToList()
            Assert.NotEmpty(Items)
            Dim MasterData = Items.Single(Function(i) i.MenuItemType = CSMenu.MenuItemType_Enum.MasterData)
            Assert.Equal(CSLanguageInit.CSlanguage.mnu_MasterData.Text, MasterData.Text)
            ' No licence ships: the licensed modules stay hidden, and no user is logged in.
            Assert.False(MasterData.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub ErrorDialogShowsTheReportAndSendsIt()
        Program.Init(Folder)
        Dim Failure As Exception
        Try
            Throw New InvalidOperationException("Testfehler")
        Catch ex As Exception
            Failure = ex
        End Try
        ' The dialog keeps the exception it was given.
        Using Dialog = Program.CreateErrorDialog(Failure)
            Assert.Same(Failure, Dialog.ErrorInfo)
        End Using
        Using Report = Program.CreateErrorReport(Failure, "")
            Assert.Contains(Environment.MachineName, Report.ReportText)
            Assert.Contains("Testfehler", Report.ReportText)
        End Using
        ' The local server receives the mail on its own port.
        Using Smtp As New SmtpTestServer
            ' The runner's own configuration is in force here: take the host from the program's.
            Dim Settings = Configuration.ConfigurationManager.OpenExeConfiguration(IO.Path.Combine(Folder, "JalraTor.exe")).AppSettings.Settings
            Assert.Equal("127.0.0.1", Settings("AutoMailSmtpHost").Value)
            ' Point the mail settings at the test server before sending.
            CsSharedFunctionLanguageInit.CsSharedFunctionLanguage.AutoMailSmtpHost = Settings("AutoMailSmtpHost").Value
            CsSharedFunctionLanguageInit.CsSharedFunctionLanguage.AutoMailSmtpPort = Smtp.Port
            ' Success returns True. Exactly one mail is expected, with the context text as its
            ' HTML body and the report as a text attachment.
            Assert.True(Program.SendErrorReport(Failure, "Beim Speichern"))
            Dim Mail = Smtp.Received.Single().Message()
            Assert.Equal("Beim Speichern", Mail.HtmlBody.Trim())
            Assert.Contains("Testfehler", Mail.Attachments.OfType(Of MimeKit.TextPart)().Single().Text)
        End Using
    End Sub

End Class
