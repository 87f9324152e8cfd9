Imports JalraTor.Language

Public Class LanguageTests

    ' Where the start finds the German language: <exe folder>\Setup\CSBin\CsLanguage\Deutsch.cslanguage.
    Private Shared ReadOnly GermanPath As String = Path.Combine(Path.GetDirectoryName(GetType(LanguageTests).Assembly.Location), "Setup", "CSBin", "CsLanguage", "Deutsch.cslanguage")

    ' Both names of the program's language are one instance, whichever of them is assigned.
    <Fact>
    Public Sub BothNamesReachTheSameInstance()
        Dim before = ZenbeTixInit.ZenbeTix
        Try
            Assert.Same(ZenbeTixInit.ZenbeTix, CSLanguageInit.CSlanguage)
            Dim viaCs As New LanguageOptions
            CSLanguageInit.CSlanguage = viaCs
            Assert.Same(viaCs, ZenbeTixInit.ZenbeTix)
            Dim viaZ As New LanguageOptions
            ZenbeTixInit.ZenbeTix = viaZ
            Assert.Same(viaZ, CSLanguageInit.CSlanguage)
        Finally
            ZenbeTixInit.ZenbeTix = before
        End Try
    End Sub

    ' Load reads what Save wrote, for each kind of caption; a missing file gives Nothing.
    <Fact>
    Public Sub LoadReadsASavedFileAndAMissingFileGivesNothing()
        Dim file = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".cslanguage")
        Assert.Null(LanguageOptions.Load(file))
        Dim lo As New LanguageOptions With {.Language = "Test", .Message_Searching = "Suche",
            .lbl_RunningChanges_Tour_Info = New Text("Tour", "Info"), .mnu_KanBan = "KanBan",
            .btn_MessageBox_OK = New TextType With {.Normal = New Text("Ok")},
            .mnu_Mail_Protocol_ShopA = New Menu With {.Text = "Shop A"}}
        Try
            lo.Save(file)
            Dim back = LanguageOptions.Load(file)
            Assert.Equal("Test", back.Language)
            Assert.Equal("Suche", back.Message_Searching)
            Assert.Equal("Info", back.lbl_RunningChanges_Tour_Info.TooltipText)
            Assert.Equal("KanBan", back.mnu_KanBan)
            Assert.Equal("Ok", back.btn_MessageBox_OK.Normal.Text)
            Assert.Equal("Shop A", back.mnu_Mail_Protocol_ShopA.Text)
        Finally
            IO.File.Delete(file)
        End Try
    End Sub

    ' A file that holds something other than a language is refused while it is read, before its objects are built.
    <Fact>
    Public Sub LoadRefusesAFileOfAnotherType()
        Dim file = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".cslanguage")
        Try
            Using Strm = IO.File.Create(file)
                Dim Frmt As New Runtime.Serialization.Formatters.Binary.BinaryFormatter
                Frmt.Serialize(Strm, New List(Of String) From {"Deutsch"})
            End Using
            Assert.Throws(Of Runtime.Serialization.SerializationException)(Function() LanguageOptions.Load(file))
        Finally
            IO.File.Delete(file)
        End Try
    End Sub

    ' The shipped German file loads, and a caption read through the name other parts use is German.
    <Fact>
    Public Sub GermanFileGivesGermanCaptions()
        Dim before = ZenbeTixInit.ZenbeTix
        Try
            CSLanguageInit.CSlanguage = LanguageOptions.Load(GermanPath)
            Assert.Equal("Ok", CSLanguageInit.CSlanguage.btn_MessageBox_OK.Normal.Text)
            Assert.Equal("Deutsch", CSLanguageInit.CSlanguage.Language)
        Finally
            ZenbeTixInit.ZenbeTix = before
        End Try
    End Sub

    ' The German language hands the controls of GroundControls their German texts.
    <Fact>
    Public Sub GermanFileGivesControlTexts()
        Dim german = LanguageOptions.Load(GermanPath)
        Assert.Equal("...keine gültige IBAN", german.txt_ErrorMsg.ErrorMsg_IBAN)
        Assert.Equal("Als Text exportieren", german.lsv_MenuHeader.Header_ExportToText)
        Assert.Equal("Eintrag löschen", german.lsv_MenuHeader._Delete)
    End Sub

    ' The label rule: the quoted text (also where the closing quote is missing); where nothing is quoted the
    ' Description's own text, without a Description the name after its last "_", a ToolTip quoting nothing
    ' stays empty; and a caption that has its own German default keeps it.
    <Fact>
    Public Sub GermanCaptionsFollowTheirDescriptions()
        Dim german = LanguageOptions.Load(GermanPath)
        Assert.Equal("Ok", german.btn_MessageBox_OK.Normal.Text)
        Assert.Equal("Bearbeitung fortlaufend - Erfolgreich", german.MsgBox_RunningProcessing_Documents_TaskCompleted)
        Assert.Equal("Hier geben Sie die Nachricht einer Message-Box für die Information, dass der ausgewählte Programmpunkt nur für Nutzer mit Administrationsrechten zur Verfügung steht", german.msg_OnlyForAdmin)
        Assert.Equal("NoSalesInfo", german.enum_Global_Validate_DORLAZA_ArticleState_NoSalesInfo.Text)
        Assert.Equal("", german.Label_MessagingAlertCloseTimer_3ToolTipNormal)
        Assert.Equal("Anfrage", german.rad_Workflow_Program_Shop_DocumentType_Request.Text)
        Assert.Equal("Mitarbeiter-Workflow", german.btn_Workflow_User.Normal.Text)
    End Sub

    ' The shipped file is what SaveGerman makes from the present attributes.
    <Fact>
    Public Sub ShippedGermanFileIsCurrent()
        Dim file = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".cslanguage")
        Try
            LanguageOptions.SaveGerman(file)
            Assert.Equal(IO.File.ReadAllBytes(GermanPath), IO.File.ReadAllBytes(file))
        Finally
            IO.File.Delete(file)
        End Try
    End Sub

    ' The default captions of LanguageOptions.Workflow_User.Coloring.Query.vb: the German caption is the text, the tooltip its own.
    <Fact>
    Public Sub DefaultCaptionsLandInTextAndTooltip()
        Dim lo As New LanguageOptions
        Assert.Equal("Anfrage", lo.rad_Workflow_Program_Shop_DocumentType_Request.Text)
        Assert.Equal("", lo.rad_Workflow_Program_Shop_DocumentType_Request.TooltipText)
        Assert.Equal("Mitarbeiter-Workflow", lo.btn_Workflow_User.Normal.Text)
        Assert.Equal("Hier stellen Sie die Profil-Teilnahme ein.", lo.btn_Workflow_User.Normal.TooltipText)
    End Sub

End Class
