Imports System.Drawing
Imports JalraTor.Language
Imports JalraTor.Shared.SharedFunctionLanguage
Imports JalraTor.Shared.SharedStructure.CSStructure
Imports Xunit

''' <summary>
''' What clsCsSharedFunctionLanguage does, through the process-wide instance the other parts use.
''' Each test starts from a fresh language object with only the captions it reads.
''' </summary>
Public Class SharedFunctionLanguageTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit creates a new class instance for each test, so every test gets its own language object
    ''' and temp folder through this constructor and Dispose.
    ''' </summary>
    Private ReadOnly Lang As New LanguageOptions
    ''' <summary>
    ''' Fn is the shared instance itself, so values the tests set on it, such as VersionInfo or the
    ''' SMTP host, remain after a test. That is why each test sets what it reads.
    ''' </summary>
    Private ReadOnly Fn As clsCsSharedFunctionLanguage = CsSharedFunctionLanguage
    ''' <summary>
    ''' A GUID-named folder keeps the file tests apart. Dispose deletes it with everything inside.
    ''' </summary>
    Private ReadOnly TempDir As String = IO.Path.Combine(IO.Path.GetTempPath(), "sfl_" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        ' Installing the language here also makes it visible under CSLanguageInit.CSlanguage and
        ' ZenbeTixInit.ZenbeTix. The licence number "0042-TEST" is what the reports and mail
        ' subjects below expect.
        Fn.MeLanguage = Lang
        Fn.clsLicenceData = New clsLicenceData With {.LicenceNumber = "0042-TEST"}
        IO.Directory.CreateDirectory(TempDir)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        IO.Directory.Delete(TempDir, True)
    End Sub

    ' --- session state ---

    <Fact>
    Public Sub SessionState_LanguageIsOneObjectUnderBothNames()
        ' Both global names and MeLanguage refer to the same object, so a caption set on Lang
        ' reaches methods that read either name.
        Assert.Same(Lang, CSLanguageInit.CSlanguage)
        Assert.Same(Lang, ZenbeTixInit.ZenbeTix)
        ' getPriorityFromEnum reads CSLanguageInit.CSlanguage, getStatisticCharacterStringFromEnum reads MeLanguage.
        Lang.rad_Priority_High = New Text("Hoch")
        Lang.lsv_itm_Global_Statistic_Type_Count = New Text("Anzahl")
        Assert.Equal("Hoch", Fn.getPriorityFromEnum(enumPriority.High))
        Assert.Equal("Anzahl", Fn.getStatisticCharacterStringFromEnum(enumStatisticType.Count))

        ' A language loaded later under the global name reaches MeLanguage too.
        Dim English As New LanguageOptions
        ' Assigning the global name changes MeLanguage too. Setting MeLanguage to Nothing leaves a
        ' non-null language that is also the global one.
        CSLanguageInit.CSlanguage = English
        Assert.Same(English, Fn.MeLanguage)
        Fn.MeLanguage = Nothing
        Assert.NotNull(Fn.MeLanguage)
        Assert.Same(Fn.MeLanguage, CSLanguageInit.CSlanguage)
    End Sub

    ' --- captions for enums and flags ---

    <Fact>
    Public Sub Captions_ComeFromTheLanguageAndReverseLookupFindsTheEnum()
        ' Captions are read from the language at call time. The reverse lookup finds the enum
        ' member whose caption matches and gives None for an unknown text. CashRetoure uses the
        ' CashCancellation caption.
        Lang.des_Main_Document_Type_Bill = "Rechnung"
        Lang.des_Main_Document_Type_CashCancellation = "Kassenbeleg-Retoure"
        Assert.Equal("Rechnung", Fn.getDocumentTypeFromEnum(enumDocumentType.Bill))
        Assert.Equal("Kassenbeleg-Retoure", Fn.getDocumentTypeFromEnum(enumDocumentType.CashRetoure))
        Assert.Equal(enumDocumentType.CashRetoure, Fn.getDocumentTypeEnumFromString("Kassenbeleg-Retoure"))
        Assert.Equal(enumDocumentType.Bill, Fn.getDocumentTypeEnumFromString("Rechnung"))
        Assert.Equal(enumDocumentType.None, Fn.getDocumentTypeEnumFromString("Unbekannt"))
    End Sub

    <Fact>
    Public Sub Captions_MembersNamedBySharedStructure()
        ' the ticket states are SharedStructure's (a nested copy used to hide them)
        Lang.rad_Ticket_State_InProcess = New Text("In Bearbeitung")
        ' The None state shows "-" instead of a caption.
        Assert.Equal("In Bearbeitung", Fn.getTicketStateFromEnum(enumTicketState.Open_InProcess))
        Assert.Equal("-", Fn.getTicketStateFromEnum(enumTicketState.None))
        ' pay-part billing shows the one-time label with the pay-part option
        Lang.RadioButton_MainAgreementBillingModeOneTime_1Normal = "Einmalig"
        Lang.chk_MainAgreementBillingModeOneTime_PayPart = New Text("in Raten")
        ' OneTimeInPart joins the one-time label and the pay-part option with " - ".
        Assert.Equal("Einmalig - in Raten", Fn.getBillingModeStringFromEnum(enumBillingMode.OneTimeInPart))
        Lang.rad_Telephony_Redirection_Disconnect = New Text("Auflegen")
        Assert.Equal("Auflegen", Fn.getCtiHolidayActionStringFromEnum(enumACDAction.Disconnect))
        Lang.def_CommunicationGroup_Handy = "Handy"
        Assert.Equal("Handy", Fn.getCommunicationGroupFromEnum(enumCommunicationGroup.Mobile))
        Lang.des_Main_Document_Status_OutstandingDunningStatus0 = "Kontoauszug erhalten"
        Lang.des_Main_Document_Status_Overpaid = "Überzahlt"
        Lang.des_Main_Document_Status_Ok = "Ok"
        ' With OutstandingStatementOfAccount and 0, the dunning-status-0 caption is used. With Ok,
        ' a second argument of 101 shows the overpaid caption and 100 the plain "Ok". None shows
        ' "-".
        Assert.Equal("Kontoauszug erhalten", Fn.getDocumentBillStatusFromEnum(enumDocumentBillStatus.OutstandingStatementOfAccount, 0))
        Assert.Equal("Überzahlt", Fn.getDocumentBillStatusFromEnum(enumDocumentBillStatus.Ok, 101))
        Assert.Equal("Ok", Fn.getDocumentBillStatusFromEnum(enumDocumentBillStatus.Ok, 100))
        Assert.Equal("-", Fn.getDocumentBillStatusFromEnum(enumDocumentBillStatus.None, 0))
        Lang.enum_Global_StatisticMap_DisplayType_Plz5 = New Text("PLZ 5-stellig")
        Assert.Equal("PLZ 5-stellig", Fn.getStatisticDisplayType(JalraTor.Shared.SharedStructure.Statistic.enumDisplayType.Plz5).Text)
        Lang.lsv_itm_HolidayGroup_HolidayType_Cti = "Telefonie"
        Assert.Equal("Telefonie", Fn.getHolydayTypeFromEnum(enumSpecialDayType.Telephony))
    End Sub

    <Fact>
    Public Sub FixedTexts_UserWorkStateAgentGroupAndMainKeys()
        ' These texts are fixed in code, not read from the language. The optional True switches
        ' the text for some members, as with None: "Außerhaus" versus "Abgemeldet".
        Assert.Equal("In Arbeit", Fn.GetTextFromEnum(JalraTor.Shared.SharedStructure.User.enumUserWorkState.AtWorking))
        Assert.Equal("In Pause", Fn.GetTextFromEnum(JalraTor.Shared.SharedStructure.User.enumUserWorkState.InBreack, True))
        Assert.Equal("Außerhaus", Fn.GetTextFromEnum(JalraTor.Shared.SharedStructure.User.enumUserWorkState.None, True))
        Assert.Equal("Abgemeldet", Fn.GetTextFromEnum(JalraTor.Shared.SharedStructure.User.enumUserWorkState.None))
        Assert.Equal("Handelsvertreter ohne Abrechnung", Fn.GetTextFromEnum(clsMainAgentAdditionalInfo.enumAgentGroup.CommercialAgent_WithoiutAccounting))
        Assert.Equal("Inaktive (nicht mehr abzurechnen)", Fn.GetTextFromEnum(clsMainAgentAdditionalInfo.enumAgentGroup.None, True))
        Assert.Equal("Rechnungsversand", Fn.GetTextFromEnum(enumMailSource.Invoicing))
        Assert.Equal("Kalender", Fn.GetTextFromEnum(enumMailSource.Calendar))
        Assert.Equal("[TFA]", Fn.GetTextFromEnum(enumMailSource.TFA))
        ' A positive id shows the user's name. Id -2 shows a fixed label whatever the name, and an
        ' unknown main key gives Nothing.
        Assert.Equal("Meier", User.mdlUser.GetDisplayName(New JalraTor.Shared.SharedStructure.User.clsUser With {.IdKey = 7, .Name = "Meier"}))
        Assert.Equal("Shop", User.mdlUser.GetDisplayName(New JalraTor.Shared.SharedStructure.User.clsUser With {.IdKey = -2, .Name = "x"}))
        Assert.Null(User.mdlUser.GetMainHptIdkeyName(CType(-99, enumMainHptIdkey)))
    End Sub

    ' --- IBAN ---

    <Fact>
    Public Sub Iban_BuildCheckAndSplit()
        ' The country is upper-cased and the account is padded to 10 digits ("0532013000"). The
        ' check digits "89" make the 22-character result pass the ISO 13616 modulo-97 check.
        Dim Iban = Fn.getIBAN("de", "37040044", "532013000")
        Assert.Equal("DE89370400440532013000", Iban)
        Assert.True(Fn.checkIBAN(Iban))
        ' checkIBAN accepts the spaced form, and splitting gives back the account without its
        ' padding zero.
        Assert.True(Fn.checkIBAN("DE89 3704 0044 0532 0130 00"))
        Assert.Equal("532013000", Fn.GetBankAccountNumberByIBAN(Iban))
        Assert.Equal("37040044", Fn.GetBankCodeNumberByIBAN(Iban))
    End Sub

    <Fact>
    Public Sub Iban_RejectsWrongInput()
        ' The bank code must have exactly 8 digits, so 7 digits or a blank code give the empty
        ' string.
        Assert.Equal("", Fn.getIBAN("DE", "3704004", "532013000"))      ' bank code not 8 digits
        Assert.Equal("", Fn.getIBAN("DE", " ", "532013000"))
        ' Wrong check digits, a lower-case country, a too-short text or Nothing make the check
        ' fail.
        Assert.False(Fn.checkIBAN("DE88370400440532013000"))            ' wrong check digits
        Assert.False(Fn.checkIBAN("de89370400440532013000"))            ' lower-case country
        Assert.False(Fn.checkIBAN("DE89"))
        Assert.False(Fn.checkIBAN(Nothing))
        ' Splitting returns the empty string when the check digits are wrong, or when the spaced
        ' form has a length other than the 22 characters of the compact form.
        Assert.Equal("", Fn.GetBankAccountNumberByIBAN("DE88370400440532013000"))
        Assert.Equal("", Fn.GetBankCodeNumberByIBAN("DE89 3704 0044 0532 0130 00")) ' spaced: length differs
    End Sub

    ' --- numbers ---

    <Fact>
    Public Sub Numbers_DigitsFormatAndPercentages()
        ' Currency_Euro uses the currency digits (3) and Volume_millimeter the volume digits (4).
        ' Day uses a fixed 1, Mail uses 0, and no settings at all also give 0.
        Dim Digits As New clsWorkflowProgramNumDigits With {.NumDigitsAfterDecimalForCurrency = 3, .NumDigitsAfterDecimalForVolume = 4}
        Assert.Equal(3S, Fn.getDigitsFormat(Digits, clsCsSharedFunctionLanguage.TextboxArt_Enum.Currency_Euro))
        Assert.Equal(4S, Fn.getDigitsFormat(Digits, clsCsSharedFunctionLanguage.TextboxArt_Enum.Volume_millimeter))
        Assert.Equal(1S, Fn.getDigitsFormat(Digits, clsCsSharedFunctionLanguage.TextboxArt_Enum.Day))
        Assert.Equal(0S, Fn.getDigitsFormat(Digits, clsCsSharedFunctionLanguage.TextboxArt_Enum.Mail))
        Assert.Equal(0S, Fn.getDigitsFormat(Nothing, clsCsSharedFunctionLanguage.TextboxArt_Enum.Currency_Euro))

        ' The thread culture is switched and restored in Finally, so later tests keep their
        ' culture. In de-DE, 1234.5 with 3 currency digits formats as "1.234,500".
        Dim Before = Threading.Thread.CurrentThread.CurrentCulture
        Try
            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
            Assert.Equal("1.234,500", Fn.getFormatString(1234.5D, Digits, clsCsSharedFunctionLanguage.TextboxArt_Enum.Currency_Euro))
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = Before
        End Try

        ' 25 of 200 is 12.5 %. A zero base gives 0 rather than infinity, and getPercentValue
        ' reverses it: 12.5 % of 200 is 25.
        Assert.Equal(12.5, Fn.getPercentage(25, 200))
        Assert.Equal(0.0, Fn.getPercentage(25, 0))
        Assert.Equal(25.0, Fn.getPercentValue(12.5, 200))
    End Sub

    ' --- dates ---

    <Fact>
    Public Sub DueDate_FromPaymentPractice()
        ' Each due date is the document date plus its period plus the valuta days: 10 + 5 = 15, 20
        ' + 5 = 25 and 30 + 5 = 35 days. An empty valuta date counts as none.
        Dim Practice As New clsDocumentPaymentPractice
        Practice.clsPaymentPractice.CashDiscountPeriod1 = 10
        Practice.clsPaymentPractice.CashDiscountPeriod2 = 20
        Practice.clsPaymentPractice.CashDiscountPeriodComplete = 30
        Practice.clsPaymentPractice.ValutaDays = 5
        Practice.clsPaymentPractice.clsCSDate_ValutaDate = New clsCSDate
        Fn.getDueDate(New clsCSDate(#1/10/2026#), Practice)
        Assert.Equal(#1/25/2026#, Practice.clsPaymentPractice.clsCSDate_DueDate1.DateTimeValue.Value)
        Assert.Equal(#2/4/2026#, Practice.clsPaymentPractice.clsCSDate_DueDate2.DateTimeValue.Value)
        Assert.Equal(#2/14/2026#, Practice.clsPaymentPractice.clsCSDate_DueDateComplete.DateTimeValue.Value)

        ' a valuta date overrides all three
        Practice.clsPaymentPractice.clsCSDate_ValutaDate = New clsCSDate(#3/1/2026#)
        ' Once a valuta date is set, all three due dates take that date, whatever the periods.
        Fn.getDueDate(New clsCSDate(#1/10/2026#), Practice)
        Assert.Equal(#3/1/2026#, Practice.clsPaymentPractice.clsCSDate_DueDate1.DateTimeValue.Value)
        Assert.Equal(#3/1/2026#, Practice.clsPaymentPractice.clsCSDate_DueDateComplete.DateTimeValue.Value)
    End Sub

    <Fact>
    Public Sub NextContact_NextMultipleOfTheFrequency()
        ' Whole cycles, at least one, are added until the date lies after today. From 10 days back
        ' with 7 that is two cycles, ending 4 days ahead. From 3 days ahead it is one cycle,
        ' ending 10 days ahead.
        Dim Past = Fn.getNextContact(New clsCSDate(Date.Today.AddDays(-10)), 7)
        Assert.Equal(Date.Today.AddDays(4), Past.DateTimeValue.Value.Date)
        Dim Future = Fn.getNextContact(New clsCSDate(Date.Today.AddDays(3)), 7)
        Assert.Equal(Date.Today.AddDays(10), Future.DateTimeValue.Value.Date)
        ' A zero cycle or an empty date gives a clsCSDate without a date value instead of Nothing.
        Assert.False(Fn.getNextContact(New clsCSDate(Date.Today), 0).IsDateValue)
        Assert.False(Fn.getNextContact(New clsCSDate, 7).IsDateValue)
        ' the Date? form hands on to SharedFunction's CsFunction with the same rule
        Assert.Equal(Date.Today.AddDays(4), Fn.getNextContact(CType(Date.Today.AddDays(-10), Date?), 7).Value.Date)
        Assert.Null(Fn.getNextContact(CType(Nothing, Date?), 7))
    End Sub

    ' --- images ---

    <Fact>
    Public Sub ConvertToColor_HtmlAndBgr()
        ' "#RRGGBB" is read as HTML. A plain decimal is read with red in the low byte, so 16711680
        ' (0xFF0000) is pure blue and 255 is pure red. A blank text gives black.
        Assert.Equal(Color.FromArgb(255, 128, 0).ToArgb(), Fn.ConvertToColor("#FF8000").ToArgb())
        Assert.Equal(Color.FromArgb(0, 0, 255).ToArgb(), Fn.ConvertToColor("16711680").ToArgb())
        Assert.Equal(Color.FromArgb(255, 0, 0).ToArgb(), Fn.ConvertToColor("255").ToArgb())
        Assert.Equal(Color.Black.ToArgb(), Fn.ConvertToColor(" ").ToArgb())
    End Sub

    <Fact>
    Public Sub Images_BytesRoundTripAndShrink()
        Dim Bytes As Byte()
        ' A 160×90 bitmap with one marked pixel makes both the size and a pixel value checkable
        ' after the round trip through bytes.
        Using Source As New Bitmap(160, 90)
            Source.SetPixel(5, 5, Color.Red)
            Bytes = Fn.ImageToByte(Source)
        End Using
        Using Back = Fn.ByteArrayToImage(Bytes)
            Assert.Equal(New Size(160, 90), Back.Size)
        End Using
        Using Back = Fn.ByteArrayToBitmap(Bytes)
            Assert.Equal(Color.Red.ToArgb(), Back.GetPixel(5, 5).ToArgb())
        End Using

        ' The longest side, 160, is scaled to 80. The height follows the same factor of 0.5,
        ' giving 45.
        Dim Small = Fn.setImageToMaxSize(Bytes, 80, Imaging.ImageFormat.Png)
        Using Shrunk = Fn.ByteArrayToBitmap(Small)
            Assert.Equal(New Size(80, 45), Shrunk.Size)
        End Using
        Using Img = Fn.ByteArrayToImage(Bytes)
            Using Tall = Fn.ByteArrayToBitmap(Fn.setImageToMaxSize(Img, 200, Imaging.ImageFormat.Png))
                ' A limit of 200 is above 160, so the image keeps its size.
                Assert.Equal(New Size(160, 90), Tall.Size)   ' within the limit: kept
            End Using
        End Using

        ' Empty bytes, Nothing or a zero limit give Nothing. The NotNothing variant gives a 16×16
        ' image instead.
        Assert.Null(Fn.ByteArrayToImage(New Byte() {}))
        Assert.Null(Fn.ByteArrayToBitmap(Nothing))
        Assert.Null(Fn.setImageToMaxSize(Bytes, 0, Imaging.ImageFormat.Png))
        Using Empty = Fn.ByteArrayToBitmapNotNothing(CType(Nothing, Byte()))
            Assert.Equal(New Size(16, 16), Empty.Size)
        End Using
    End Sub

    ' The bytes of an image end where the saved PNG ends (its IEND chunk), with nothing after it.
    <Fact>
    Public Sub Images_BytesEndWithTheSavedImage()
        Dim PngEnd As Byte() = {&H49, &H45, &H4E, &H44, &HAE, &H42, &H60, &H82}
        Using Source As New Bitmap(160, 90)
            ' The byte overload and the Image overload of setImageToMaxSize are checked the same
            ' way as ImageToByte, by their last 8 bytes.
            Dim Bytes = Fn.ImageToByte(Source)
            Assert.Equal(PngEnd, Bytes.Skip(Bytes.Length - 8).ToArray())
            Dim Small = Fn.setImageToMaxSize(Bytes, 80, Imaging.ImageFormat.Png)
            Assert.Equal(PngEnd, Small.Skip(Small.Length - 8).ToArray())
            Small = Fn.setImageToMaxSize(CType(Source, Image), 80, Imaging.ImageFormat.Png)
            Assert.Equal(PngEnd, Small.Skip(Small.Length - 8).ToArray())
        End Using
    End Sub

    ' --- files ---

    <Fact>
    Public Sub ReportImportFile_ReadsHeaderAndListDescription()
        Dim FileName = IO.Path.Combine(TempDir, "report.lst")
        ' The file is written as UTF-16. The first four brace groups hold group key, name,
        ' description and template flag ("yes"). The stored volume starts at the "[List
        ' description]" section, so "[Variables]" before it is not kept.
        IO.File.WriteAllText(FileName, "{Report-AgreementReport}{Verträge}{Alle Verträge}{yes}" & vbCrLf & "[Variables]" & vbCrLf & "[List description]" & vbCrLf & "Objects=3", System.Text.Encoding.Unicode)
        Dim Report = Fn.ReportImportFile(FileName, False)
        Assert.Equal("Verträge", Report.ReportName)
        Assert.Equal("Alle Verträge", Report.ReportDescription)
        Assert.Equal(CType(129, enumMainDisplayKey), Report.MainDisplayKey)
        Assert.True(Report.Template)
        Assert.Equal("[List description]" & vbCrLf & "Objects=3", Report.clsReportVolume.Volume)

        Dim Label = IO.Path.Combine(TempDir, "label.lbl")
        ' Without line breaks and with an empty description group, "no" gives Template False. The
        ' volume still starts at its description section.
        IO.File.WriteAllText(Label, "{Report-Label_Article}{Etikett}{}{no}[Label description]X", System.Text.Encoding.Unicode)
        Report = Fn.ReportImportFile(Label, False)
        Assert.False(Report.Template)
        Assert.Equal("[Label description]X", Report.clsReportVolume.Volume)
    End Sub

    ' A report file that was imported can be written again at once, e.g. to export the report anew.
    <Fact>
    Public Sub ReportImportFile_LeavesTheFileFree()
        Dim FileName = IO.Path.Combine(TempDir, "report.lst")
        IO.File.WriteAllText(FileName, "{Report-AgreementReport}{Verträge}{Alle Verträge}{yes}[List description]", System.Text.Encoding.Unicode)
        Fn.ReportImportFile(FileName, False)
        ' Rewriting the same file would throw if the import still held it open, and the second
        ' import must read the new name.
        IO.File.WriteAllText(FileName, "{Report-AgreementReport}{Verträge 2}{Alle Verträge}{yes}[List description]", System.Text.Encoding.Unicode)
        Assert.Equal("Verträge 2", Fn.ReportImportFile(FileName, False).ReportName)
    End Sub

    <Fact>
    Public Sub Files_BytesNamesAndFilters()
        Dim FileName = IO.Path.Combine(TempDir, "data.bin")
        ' All four byte values come back unchanged, and an empty file gives an empty array, not
        ' Nothing.
        IO.File.WriteAllBytes(FileName, New Byte() {0, 1, 2, 255})
        Assert.Equal(New Byte() {0, 1, 2, 255}, Fn.FileToByteArray(FileName))
        IO.File.WriteAllBytes(FileName, New Byte() {})
        Assert.Empty(Fn.FileToByteArray(FileName))

        ' Each of / : ? | < > becomes a space and a double quote becomes a single quote. "?|"
        ' therefore gives two spaces.
        Assert.Equal("A B C  x y 'q'", Fn.convertToFileSystem("A/B:C?|x<y>""q"""))

        ' The filters are built from the language captions. The PNG entry is the eighth item of
        ' getImageFilter, and getPdfFilter returns only the PDF entry.
        Lang.InfoMessageFilterPngFiles = "PNG-Dateien"
        Lang.InfoMessageFilterPdfFiles = "PDF-Dateien"
        Assert.Contains("|PNG-Dateien|*.png|", Fn.getWindowsImageFilter())
        Assert.Equal("PNG-Dateien|png", Fn.getImageFilter()(7))
        Assert.Equal({"PDF-Dateien|pdf"}, Fn.getPdfFilter())
    End Sub

    ' --- system report ---

    <Fact>
    Public Sub SysInfo_ReportsLicenceErrorAndThisMachine()
        Fn.VersionInfo = "9.8.7"
        Fn.clsLicenceData.clsAddress_Licence.Company1 = "Muster GmbH"
        Dim Report As String
        Try
            ' The exception is actually thrown and caught, so the report gets a real exception,
            ' with its message and type.
            Throw New InvalidOperationException("Testfehler")
        Catch ex As Exception
            ' The German report holds version, licence number and company, error message and type,
            ' network adapters with the loopback address, machine name, processor count, drives,
            ' memory and time zone.
            Report = Fn.getCsSysInfo(ex).ToString()
        End Try
        Assert.Contains("   Version: 9.8.7", Report)
        Assert.Contains("Lizenz-Nummer: 0042-TEST", Report)
        Assert.Contains("   Muster GmbH", Report)
        Assert.Contains("   Fehlermeldung   : Testfehler", Report)
        Assert.Contains("   Fehlertyp       : System.InvalidOperationException", Report)
        Assert.Contains("Netzwerkadapter:", Report)
        Assert.Contains("   IP-Adresse: 127.0.0.1", Report)
        Assert.Contains("Computername: " & Environment.MachineName & Environment.NewLine, Report)
        Assert.Contains("Anzahl der Prozessoren: " & Environment.ProcessorCount & Environment.NewLine, Report)
        Assert.Contains("Logische Laufwerke:", Report)
        Assert.Contains("   Typ: ", Report)
        Assert.Contains("TotalPhysicalMemory: " & New Microsoft.VisualBasic.Devices.ComputerInfo().TotalPhysicalMemory, Report)
        Assert.Contains("Timezone: " & TimeZoneInfo.Local.StandardName, Report)
    End Sub

    <Fact>
    Public Sub SysInfo_WithoutLoginOrError()
        ' With the licence company cleared and no exception, the report shows the no-login text
        ' and has no licence or error section, while the machine part stays.
        Fn.clsLicenceData.clsAddress_Licence.Company1 = Nothing
        Dim Report = Fn.getCsSysInfo().ToString()
        Assert.Contains("Login-Vorgang nicht stattgefunden", Report)
        Assert.DoesNotContain("Lizenz-Nummer", Report)
        Assert.DoesNotContain("Fehlerinformationen:", Report)
        Assert.Contains("Computername: ", Report)
    End Sub

    ' --- automatic mails ---

    <Fact>
    Public Sub SendAutoMail_ErrorReportAndWordReachTheServer()
        ' SmtpTestServer listens locally on a free port and records each message with the login
        ' used. Host and port are set on Fn before sending.
        Using Smtp As New SmtpTestServer
            Fn.AutoMailSmtpHost = "127.0.0.1"
            Fn.AutoMailSmtpPort = Smtp.Port
            Using Shot As New Bitmap(4, 4)
                ' The Error kind sends the report as "Fehlerbericht.txt" and the image as
                ' "imgScreenshot.png", with the third argument as HTML body and the licence number
                ' in the subject.
                Assert.True(Fn.SendAutoMail(clsCsSharedFunctionLanguage.enumSendAutoMailCharacter.Error, "Bericht", "Fehlertext", Shot))
            End Using
            Dim Mail = Smtp.Received(0).Message()
            Assert.Equal("error@mailer.example", Smtp.Received(0).Login)
            Assert.Equal("error@mailer.example", Mail.From.Mailboxes.Single().Address)
            Assert.Equal({"developer1@mailer.example", "developer2@mailer.example"}, Mail.To.Mailboxes.Select(Function(a) a.Address).ToArray())
            Assert.Equal("Fehlermeldung CS Office-Portale.net von Lizenz-Nummer: 0042-TEST", Mail.Subject)
            Assert.Equal("Fehlertext", Mail.HtmlBody.Trim())
            Assert.Equal({"Fehlerbericht.txt", "imgScreenshot.png"}, Mail.Attachments.Select(Function(a) a.ContentDisposition.FileName).ToArray())
            Assert.Equal("Bericht", AttachmentText(Mail, 0))

            ' The Report kind goes to a single recipient. The second argument becomes "Info.txt"
            ' and the given bytes are attached under the given file name.
            Assert.True(Fn.SendAutoMail(clsCsSharedFunctionLanguage.enumSendAutoMailCharacter.Report, "Info", "liste.csv", Nothing, New Byte() {65, 66}))
            Mail = Smtp.Received(1).Message()
            Assert.Equal("support@mailer.example", Mail.To.Mailboxes.Single().Address)
            Assert.Equal("Report von Lizenz-Nummer: 0042-TEST", Mail.Subject)
            Assert.Equal({"Info.txt", "liste.csv"}, Mail.Attachments.Select(Function(a) a.ContentDisposition.FileName).ToArray())
            Assert.Equal("AB", AttachmentText(Mail, 1))

            Assert.True(Fn.SendAutoMail(clsCsSharedFunctionLanguage.enumSendAutoMailCharacter.Word, "Info", "brief.docx", Nothing, New Byte() {1}))
            Mail = Smtp.Received(2).Message()
            Assert.Equal("word@mailer.example", Mail.From.Mailboxes.Single().Address)
            Assert.StartsWith("Word-Dokument von Lizenz-Nummer", Mail.Subject)

            ' The None kind sends nothing and returns False, so the server still holds exactly
            ' three messages.
            Assert.False(Fn.SendAutoMail(clsCsSharedFunctionLanguage.enumSendAutoMailCharacter.None, "Info", "x"))
            Assert.Equal(3, Smtp.Received.Length)
        End Using
    End Sub

    <Fact>
    Public Sub SendAutoMail_NoServerGivesFalse()
        Dim Port As Integer
        ' Disposing the server before sending leaves nothing listening on the port. SendAutoMail
        ' then returns False instead of throwing.
        Using Smtp As New SmtpTestServer
            Port = Smtp.Port
        End Using
        Fn.AutoMailSmtpHost = "127.0.0.1"
        Fn.AutoMailSmtpPort = Port
        Assert.False(Fn.SendAutoMail(clsCsSharedFunctionLanguage.enumSendAutoMailCharacter.Error, "Bericht", "Fehlertext"))
    End Sub

    ''' <summary>
    ''' The part's transfer encoding is decoded into raw bytes, which are then read with the default
    ''' encoding.
    ''' </summary>
    Private Shared Function AttachmentText(Mail As MimeKit.MimeMessage, Index As Integer) As String
        Using ms As New IO.MemoryStream
            DirectCast(Mail.Attachments(Index), MimeKit.MimePart).Content.DecodeTo(ms)
            Return System.Text.Encoding.Default.GetString(ms.ToArray())
        End Using
    End Function

    ' --- SQL and texts ---

    <Fact>
    Public Sub LastContactSql_FromTheChosenDocumentTypes()
        ' Each chosen document type adds "( Bel.Bel_GrundBelegArt = g AND Bel_BelegArt = t )",
        ' with g = 2 for the agency set and 3 for the billing set. The terms are joined with OR
        ' inside one AND clause, and no chosen type gives the empty string.
        Dim Agency As New clsDocumentContactEvaluation With {.Offering = True}
        Dim Billing As New clsDocumentContactEvaluation
        Assert.Equal("AND ( ( Bel.Bel_GrundBelegArt = 2 AND Bel_BelegArt = 1 )  )", Fn.getLastContactSubSqlString(Agency, Billing))
        Agency = New clsDocumentContactEvaluation With {.Bill = True}
        Billing = New clsDocumentContactEvaluation With {.Credit = True, .Cash = True}
        Assert.Equal("AND ( ( Bel.Bel_GrundBelegArt = 2 AND Bel_BelegArt = 4 ) OR ( Bel.Bel_GrundBelegArt = 3 AND Bel_BelegArt = 5 ) OR ( Bel.Bel_GrundBelegArt = 3 AND Bel_BelegArt = 6 )  )",
                     Fn.getLastContactSubSqlString(Agency, Billing))
        Assert.Equal("", Fn.getLastContactSubSqlString(New clsDocumentContactEvaluation, New clsDocumentContactEvaluation))
    End Sub

    <Fact>
    Public Sub DeleteMessage_FillsTheCounts()
        ' #Matchcode# is replaced by the match code, #return# by a line break and each count
        ' placeholder by its count. A count that was never set, like the articles, shows 0.
        Lang.Message_CheckDeleteForRecordAssociatedWith = "#Matchcode# ist verknüpft:#return#Kunden: #KundeDs#, Artikel: #ArtikelDs#, Belege: #BelegFktDs#"
        Dim Records As New clsDataRecords With {.CustomerRecords = 3, .DocumentBillingRecords = 12}
        Assert.Equal("MEIER ist verknüpft:" & vbCrLf & "Kunden: 3, Artikel: 0, Belege: 12",
                     Fn.getDeleteMessageForRecordAssociated("MEIER", Records))
    End Sub

    ' A matchcode that holds "-1" stands in the message as it is; only the counts' -1 become 0.
    <Fact>
    Public Sub DeleteMessage_KeepsTheMatchcode()
        Lang.Message_CheckDeleteForRecordAssociatedWith = "#Matchcode# ist verknüpft: Kunden: #KundeDs#"
        Dim Records As New clsDataRecords With {.CustomerRecords = -1}
        ' Placeholders are replaced one by one, so a -1 count becomes 0 while "-1" in the match
        ' code stays.
        Assert.Equal("MEIER-1 ist verknüpft: Kunden: 0", Fn.getDeleteMessageForRecordAssociated("MEIER-1", Records))
    End Sub

    ' The shipped German language, as the start loads it, gives a status text and the delete message with its counts.
    <Fact>
    Public Sub GermanLanguage_StatusTextAndDeleteMessage()
        ' The language file shipped next to the test assembly is loaded, so the captions come from
        ' real text, not from the test.
        Fn.MeLanguage = LanguageOptions.Load(IO.Path.Combine(IO.Path.GetDirectoryName(GetType(SharedFunctionLanguageTests).Assembly.Location), "Setup", "CSBin", "CsLanguage", "Deutsch.cslanguage"))
        Assert.NotEqual("", Fn.getStatusText(JalraTor.Shared.SharedStructure.Validate.Dorlaza.enumValidateDorlazaWeekArticleState.NoSalesInfo).Text)
        Dim Message = Fn.getDeleteMessageForRecordAssociated("MEIER", New clsDataRecords With {.CustomerRecords = 3, .DocumentBillingRecords = 12, .DocumentCommercialAgencyRecords = 5})
        Assert.Contains("3 für Anzahl der Kunden-Datensätze", Message)
        Assert.Contains("12 für Anzahl der Faktura-Beleg-Datensätze", Message)
        Assert.Contains("5 für Anzahl der HV-Beleg-Datensätze", Message)
    End Sub

    <Fact>
    Public Sub ReportGroups_MapBothWays()
        ' Each group string turns into its enum and back into the same string.
        For Each Group In {"Report-MainReport", "Report-DTAReport", "Report-Document CollectivBillPrint", "Report-Label_Main", "Report-Constant_Stock", "Report-AgreementReport", "Report-ArticleBooking"}
            Assert.Equal(Group, Fn.getReportGroupFromEnumMainDisplayKey(Fn.getMainDisplayKeyFromReportGroupString(Group)))
        Next
        ' The lookup is case-sensitive, so the lower-case group gives 0. An unknown enum value
        ' gives the empty string.
        Assert.Equal(CType(0, enumMainDisplayKey), Fn.getMainDisplayKeyFromReportGroupString("report-mainreport"))
        Assert.Equal("", Fn.getReportGroupFromEnumMainDisplayKey(CType(9999, enumMainDisplayKey)))
        Assert.Equal("Report-DunningLetter", Fn.getReportGroupFromEnumMainDisplayKey(CType(138, enumMainDisplayKey)))
    End Sub

End Class
