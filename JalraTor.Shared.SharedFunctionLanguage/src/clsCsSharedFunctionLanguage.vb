' Builds and validates IBANs for DE, CH, NL and LU, extracts the bank code and account number from
' them, rounds control corners, reads files into byte arrays, and turns several enums into
' captions of the shared language object. getIBAN and checkIBAN both turn letters into digits
' through getStateCodeNumber and compute the IBAN mod-97 check in two steps so that the number
' fits an Int64. The two extractors call checkIBAN first and return an empty string for an IBAN
' that fails it. Most caption lookups read CSLanguageInit.CSlanguage directly and do not create
' it, so MeLanguage must be read or set, or CSlanguage assigned, before they run. The settings
' members hold process state such as licence flags, workflow objects, culture and mail server
' settings.
Imports JalraTor.Language
Imports JalraTor.Shared.SharedStructure.CSStructure

Partial Public Class clsCsSharedFunctionLanguage

    ''' <summary>
    ''' The process-wide language, CSLanguageInit.CSlanguage (the same object as JalraTor.Language's ZenbeTix),
    ''' so the lookups reading MeLanguage and those reading CSlanguage give the same captions.
    ''' </summary>
    Public Property MeLanguage As LanguageOptions
        Get
            ' The object is created on first read, so this property never returns Nothing; the
            ' lookups below that read CSLanguageInit.CSlanguage directly rely on it already
            ' existing.
            If CSLanguageInit.CSlanguage Is Nothing Then CSLanguageInit.CSlanguage = New LanguageOptions
            Return CSLanguageInit.CSlanguage
        End Get
        Set(value As LanguageOptions)
            ' Replaces the shared object for every reader, including the code that reads
            ' CSLanguageInit.CSlanguage directly.
            CSLanguageInit.CSlanguage = value
        End Set
    End Property

#Region "Einstellungen declarations"

    Public isLicence_DIGOOH As Boolean

    Public isLicence_DorlazaOrNeo As Boolean

    Public isLicence_ELTADEX As Boolean

    Private _clsWorkflowProgram As clsWorkflowProgram = Nothing

    Public Property clsWorkflowProgram As clsWorkflowProgram
        Get
            ' Created on first read, so this property never returns Nothing; assigning Nothing
            ' makes the next read build a fresh instance.
            If _clsWorkflowProgram Is Nothing Then _clsWorkflowProgram = New clsWorkflowProgram
            Return _clsWorkflowProgram
        End Get
        Set(value As clsWorkflowProgram)
            _clsWorkflowProgram = value
        End Set
    End Property

    Public clsWorkflowUser As clsWorkflowUser

    Public clsWorkflowComputer As clsWorkflowComputer

    ''' <summary>
    ''' Created with each instance, unlike the workflow user and computer fields, which stay Nothing
    ''' until assigned.
    ''' </summary>
    Public clsLicenceData As New clsLicenceData

    Public MeCurrentYear As Integer

    Public VersionInfo As String

    Public Property AutoWordWrap As Boolean

    Public Property ZoomFactor As Decimal

    ''' <summary>
    ''' Captured from the constructing thread's culture when the instance is created; later culture
    ''' changes on that thread are not reflected here.
    ''' </summary>
    Public Property ci As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture

    Public Property ProgramName As String = ""

    Public Property LastFolder As String = ""

    ''' <summary>
    ''' SMTP server of SendAutoMail. The host and port the product names are the defaults; the
    ''' program's configuration file overrides them with the appSettings keys AutoMailSmtpHost and
    ''' AutoMailSmtpPort, and a caller (a test) may set them directly.
    ''' </summary>
    Public Property AutoMailSmtpHost As String = If(System.Configuration.ConfigurationManager.AppSettings("AutoMailSmtpHost"), "smtp.mailer.example")

    ''' <summary>
    ''' Read once when the instance is created; a missing key falls back to 465, and a configured
    ''' value that is not an integer makes CInt throw during construction.
    ''' </summary>
    Public Property AutoMailSmtpPort As Integer = CInt(If(System.Configuration.ConfigurationManager.AppSettings("AutoMailSmtpPort"), "465"))

#End Region

    ''' <summary>
    ''' Clips Ctrl to a rectangle at (x, y) of the given size whose corners are arcs of diameter 6.
    ''' Ctrl is late bound, so any object with a settable Region property works, and one without it
    ''' fails at run time.
    ''' </summary>
    Public Sub CtrlRound(ByVal Ctrl As Object, ByVal x As Integer, ByVal y As Integer, ByVal width As Integer, ByVal height As Integer)
        Dim gpth As New System.Drawing.Drawing2D.GraphicsPath
        Dim d As Integer = 6
        ' Each straight edge stops d short of both corners so the arcs fill the gaps; the arcs
        ' start at 270, 0, 90 and 180 degrees and each sweeps 90 degrees.
        gpth.AddLine(x + d, y, x + width - d, y)                           ' Top Line     +--+
        gpth.AddArc(x + width - d, y, d, d, 270, 90)                       ' Top Ri Arc   +--+
        gpth.AddLine(x + width, y + d, x + width, y + height - d)          ' Right Line   +--+
        gpth.AddArc(x + width - d, y + height - d, d, d, 0, 90)            ' Bottom Ri Arc+--+
        gpth.AddLine(x + width - d, y + height, x + d, y + height)         ' Bottom Line  +--+
        gpth.AddArc(x, y + height - d, d, d, 90, 90)                       ' Bottom Le Arc+--+
        gpth.AddLine(x, y + height - d, x, y + d)                          ' Left Line    +--+
        gpth.AddArc(x, y, d, d, 180, 90)
        ' Joins the last arc back to the start of the top line.
        gpth.CloseFigure()
        ' The path is disposed only after the Region has been built from it.
        Ctrl.region = New System.Drawing.Region(gpth)
        gpth.Dispose()
    End Sub

    ''' <summary>
    ''' Turns the first two characters into IBAN letter digits, A as 10 through Z as 35, and
    ''' concatenates them, so "DE" gives "1314". Characters outside uppercase A to Z add nothing,
    ''' and a string shorter than two characters throws when indexed.
    ''' </summary>
    Private Function getStateCodeNumber(StateIdentifier As String) As String
        Dim rvalue As String = ""
        Dim i As Integer = 0

        For i = 0 To 1
            Select Case StateIdentifier(i)
                Case "A"
                    rvalue &= 10
                Case "B"
                    rvalue &= 11
                Case "C"
                    rvalue &= 12
                Case "D"
                    rvalue &= 13
                Case "E"
                    rvalue &= 14
                Case "F"
                    rvalue &= 15
                Case "G"
                    rvalue &= 16
                Case "H"
                    rvalue &= 17
                Case "I"
                    rvalue &= 18
                Case "J"
                    rvalue &= 19
                Case "K"
                    rvalue &= 20
                Case "L"
                    rvalue &= 21
                Case "M"
                    rvalue &= 22
                Case "N"
                    rvalue &= 23
                Case "O"
                    rvalue &= 24
                Case "P"
                    rvalue &= 25
                Case "Q"
                    rvalue &= 26
                Case "R"
                    rvalue &= 27
                Case "S"
                    rvalue &= 28
                Case "T"
                    rvalue &= 29
                Case "U"
                    rvalue &= 30
                Case "V"
                    rvalue &= 31
                Case "W"
                    rvalue &= 32
                Case "X"
                    rvalue &= 33
                Case "Y"
                    rvalue &= 34
                Case "Z"
                    rvalue &= 35
            End Select
        Next
        Return rvalue
    End Function

    ''' <summary>
    ''' Returns an empty string when any part is blank, when one of the four handled countries gets
    ''' a bank code of the wrong length, or when the country is not two characters long; a Nothing
    ''' argument throws at the Trim calls.
    ''' </summary>
    Public Function getIBAN(StateIdentifier As String, BankCodeNumber As String, AccountNumber As String) As String
        Dim rvalue As String = ""

        If (StateIdentifier.Trim = "" Or BankCodeNumber.Trim = "" Or AccountNumber.Trim = "") Then
            Return rvalue
        End If

        Dim checkValue As Double = 0
        Dim StateCodeNumber As Long = 0
        Dim checkNumber As String
        Dim CheckDigits As String

        ' Only DE, CH, NL and LU are normalised. The length test looks at the raw bank code before
        ' spaces and dashes are removed. The account is left-padded with zeros to the country's
        ' width: DE 10, CH 12, NL 10, LU 13. Other countries fall through and their inputs are
        ' used as given.
        Select Case StateIdentifier.ToUpper
            Case "DE"
                If (BankCodeNumber.Length = 8) Then
                    BankCodeNumber = BankCodeNumber.Replace(" ", "").Replace("-", "").PadLeft(8, "0").Trim
                    AccountNumber = AccountNumber.Replace(" ", "").Replace("-", "").PadLeft(10, "0").Trim
                Else
                    Return rvalue
                End If
            Case "CH"
                If (BankCodeNumber.Length = 5) Then
                    BankCodeNumber = BankCodeNumber.Replace(" ", "").Replace("-", "").PadLeft(5, "0").Trim
                    AccountNumber = AccountNumber.Replace(" ", "").Replace("-", "").PadLeft(12, "0").Trim
                Else
                    Return rvalue
                End If
            Case "NL"
                If (BankCodeNumber.Length = 4) Then
                    BankCodeNumber = BankCodeNumber.Replace(" ", "").Replace("-", "").PadLeft(4, "0").Trim
                    AccountNumber = AccountNumber.Replace(" ", "").Replace("-", "").PadLeft(10, "0").Trim
                Else
                    Return rvalue
                End If
            Case "LU"
                If (BankCodeNumber.Length = 3) Then
                    BankCodeNumber = BankCodeNumber.Replace(" ", "").Replace("-", "").PadLeft(3, "0").Trim
                    AccountNumber = AccountNumber.Replace(" ", "").Replace("-", "").PadLeft(13, "0").Trim
                Else
                    Return rvalue
                End If
        End Select

        If (StateIdentifier.Length = 2) Then
            StateCodeNumber = getStateCodeNumber(StateIdentifier.ToUpper)

            ' The country moves behind the BBAN as digits, followed by two zeros in the
            ' check-digit positions. For DE, bank code 37040044 and account 532013000 give
            ' "370400440532013000" & "1314" & "00".
            checkNumber = BankCodeNumber & AccountNumber & StateCodeNumber & "00"
            ' The remainder mod 97 is taken in two steps. The first 12 digits are reduced mod 97,
            ' and that remainder's digits are put in front of the rest, which gives the same final
            ' remainder while staying within Int64. Subtracting from 98 yields 2 to 98; the
            ' example gives 89.
            checkValue = 98 - Convert.ToInt64(Convert.ToInt64((CStr(checkNumber.Substring(0, 12) Mod 97D) + checkNumber.Substring(12))) Mod 97)
            ' Single-digit results get a leading zero, so 7 becomes "07".
            CheckDigits = checkValue.ToString.PadLeft(2, "0")

            ' For the example this gives DE89370400440532013000, without spaces.
            rvalue = StateIdentifier.ToUpper & CheckDigits & BankCodeNumber & AccountNumber
        Else
            Return rvalue
        End If

        Return rvalue
    End Function

    ''' <summary>
    ''' Returns True only when the two digits after the country code match the mod-97 value
    ''' recomputed from the rest. Any exception, such as one from Nothing input or from non-digits
    ''' after the check digits, yields False.
    ''' </summary>
    Public Function checkIBAN(IBAN As String) As Boolean
        Dim rvalue As Boolean = False
        Try

            If (IBAN.Trim = "" Or IBAN.Trim.Length < 5) Then
                Return rvalue
            End If

            Dim CountryCodeNumber As Long = 0
            Dim NumberBuild As String
            Dim checkValue As Double
            Dim checkchar() As String = {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z"}


            ' Spaces are removed only from this local copy; the caller's string is unchanged.
            IBAN = IBAN.Replace(" ", "")

            ' Both leading characters must be uppercase A to Z, so lowercase country codes are
            ' rejected; this also makes getStateCodeNumber return four digits.
            For i = 0 To 1
                If checkchar.Contains(IBAN(i)) = False Then
                    Return rvalue
                End If
            Next
            CountryCodeNumber = getStateCodeNumber(IBAN.Substring(0, 2))

            If (CountryCodeNumber <= 0) Then
                Return rvalue
            End If

            ' Mirrors getIBAN: everything after the check digits, then the country digits, then
            ' two zeros.
            NumberBuild = IBAN.Substring(4, IBAN.Length - 4) & CountryCodeNumber & "00"
            checkValue = 98 - Convert.ToInt64(Convert.ToInt64((CStr(NumberBuild.Substring(0, 12) Mod 97D) + NumberBuild.Substring(12))) Mod 97)

            ' The two-character string is compared with a Double, so the comparison is numeric and
            ' "07" matches 7.
            If IBAN.Substring(2, 2) = checkValue Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Returns the account part of a valid DE, CH, NL or LU IBAN with leading zeros removed; the
    ''' example IBAN gives "532013000". An IBAN that fails checkIBAN, names another country, or has
    ''' the wrong length gives an empty string. Spaces also give an empty string, because the length
    ''' is checked on the caller's string.
    ''' </summary>
    Public Function GetBankAccountNumberByIBAN(IBAN As String, Optional ByRef retEx As Exception = Nothing) As String
        Dim retString As String = ""

        If (String.IsNullOrWhiteSpace(IBAN) = False) Then
            If (checkIBAN(IBAN) = True) Then
                Try
                    ' The offsets skip the country, the check digits and the fixed-width bank
                    ' code: 4+8 for DE, 4+5 for CH, 4+4 for NL, 4+3 for LU.
                    Select Case IBAN.Substring(0, 2)
                        Case "DE"
                            If (IBAN.Length = 22) Then
                                retString = IBAN.Substring(12)
                            End If
                        Case "CH"
                            If (IBAN.Length = 21) Then
                                retString = IBAN.Substring(9)
                            End If
                        Case "NL"
                            If (IBAN.Length = 18) Then
                                retString = IBAN.Substring(8)
                            End If
                        Case "LU"
                            If (IBAN.Length = 20) Then
                                retString = IBAN.Substring(7)
                            End If
                    End Select
                Catch ex As Exception
                    ' retEx is assigned only here; on every other path it keeps the caller's
                    ' value.
                    retEx = ex
                End Try
            End If
        End If

        ' An all-zero part becomes an empty string.
        While (retString.StartsWith("0") AndAlso retString.Length > 0)
            retString = retString.Substring(1)
        End While

        Return retString
    End Function

    ''' <summary>
    ''' Same checks and fallbacks as GetBankAccountNumberByIBAN, but returns the bank code right
    ''' after the check digits with leading zeros dropped; the example IBAN gives "37040044".
    ''' </summary>
    Public Function GetBankCodeNumberByIBAN(IBAN As String, Optional ByRef retEx As Exception = Nothing) As String
        Dim retString As String = ""

        If (String.IsNullOrWhiteSpace(IBAN) = False) Then
            If (checkIBAN(IBAN) = True) Then
                Try
                    Select Case IBAN.Substring(0, 2)
                        Case "DE"
                            If (IBAN.Length = 22) Then
                                retString = IBAN.Substring(4, 8)
                            End If
                        Case "CH"
                            If (IBAN.Length = 21) Then
                                retString = IBAN.Substring(4, 5)
                            End If
                        Case "NL"
                            If (IBAN.Length = 18) Then
                                retString = IBAN.Substring(4, 4)
                            End If
                        Case "LU"
                            If (IBAN.Length = 20) Then
                                retString = IBAN.Substring(4, 3)
                            End If
                    End Select
                Catch ex As Exception
                    retEx = ex
                End Try
            End If
        End If

        While (retString.StartsWith("0") AndAlso retString.Length > 0)
            retString = retString.Substring(1)
        End While

        Return retString
    End Function

    ''' <summary>
    ''' These three getters read CSLanguageInit.CSlanguage without creating it, so it must be set
    ''' beforehand.
    ''' </summary>
    Public Function get_Salutation_Default_FormOfAddressStandard() As String
        Return CSLanguageInit.CSlanguage.def_Salutation_FormOfAddressStandard
    End Function

    Public Function getDocumentNoReleaseRequired_Description() As String
        Return CSLanguageInit.CSlanguage.des_Main_Document_NoReleaseRequired
    End Function

    Public Function getDocumentPaymentDone_Description() As String
        Return CSLanguageInit.CSlanguage.des_Main_Document_PaymentDone
    End Function

    ''' <summary>
    ''' Reads the file in one Read call into an array sized from the stream length. An empty file
    ''' gives an empty array because the upper bound is -1, and a missing file throws from the
    ''' FileStream constructor.
    ''' </summary>
    Public Function FileToByteArray(File As String) As Byte()
        Using fStream As New System.IO.FileStream(File, IO.FileMode.Open, IO.FileAccess.Read)
        Dim byteArray(fStream.Length - 1) As Byte
        fStream.Read(byteArray, 0, byteArray.Length)
        fStream.Close()
        Return byteArray
        End Using
    End Function

    ''' <summary>
    ''' Only Agent, CallCenter and ToShedule have captions, read through MeLanguage, which creates
    ''' the language object if needed; NONE gives an empty string.
    ''' </summary>
    Public Function GetAgentTypeTitle(AgentType As JalraTor.Shared.SharedStructure.CSStructure.clsMainAgentAdditionalInfo.enumAgentType) As String
        Select Case AgentType
            Case clsMainAgentAdditionalInfo.enumAgentType.Agent
                Return MeLanguage.enum_AgentType_Agent
            Case clsMainAgentAdditionalInfo.enumAgentType.CallCenter
                Return MeLanguage.enum_AgentType_CallCenter
            Case clsMainAgentAdditionalInfo.enumAgentType.ToShedule
                Return MeLanguage.enum_AgentType_ToShedule
            Case clsMainAgentAdditionalInfo.enumAgentType.NONE
                Return String.Empty
        End Select

        ' Any other value stops an attached debugger, then falls back to an empty string.
        If (Debugger.IsAttached) Then Debugger.Break()
        Return String.Empty
    End Function

    ''' <summary>
    ''' Mail types without a case here give an empty string.
    ''' </summary>
    Public Function getMailTypeFromEnum(value As JalraTor.Shared.SharedStructure.CSStructure.enumMailType) As String

        Select Case value
            Case enumMailType.Mail
                Return CSLanguageInit.CSlanguage.rad_MailTemplate_Type_Mail.Text
            Case enumMailType.Newsletter
                Return CSLanguageInit.CSlanguage.rad_MailTemplate_Type_Newsletter.Text
            Case enumMailType.MailDocument
                Return CSLanguageInit.CSlanguage.rad_MailTemplate_Type_MailDocument.Text
            Case enumMailType.MailEvent
                Return CSLanguageInit.CSlanguage.rad_MailTemplate_Type_MailEvent.Text
            Case enumMailType.MailAgreement
                Return CSLanguageInit.CSlanguage.rad_MailTemplate_Type_MailAgreement.Text
            Case enumMailType.MailShopArticleStockInfo
                Return CSLanguageInit.CSlanguage.rad_MailTemplate_Type_MailShopArticleStockInfo.Text
            Case enumMailType.CustomerPortal
                Return CSLanguageInit.CSlanguage.rad_MailTemplate_Type_MailCustomerPortal.Text
            Case enumMailType.RepresentativeBilling
                Return CSLanguageInit.CSlanguage.rad_MailTemplate_Type_MailRepresentativeBilling.Text
        End Select

        Return ""
    End Function

    Public Function getPriorityFromEnum(value As enumPriority) As String

        Select Case value
            Case enumPriority.Directly
                Return CSLanguageInit.CSlanguage.rad_Priority_Directly.Text
            Case enumPriority.High
                Return CSLanguageInit.CSlanguage.rad_Priority_High.Text
            Case enumPriority.Middle
                Return CSLanguageInit.CSlanguage.rad_Priority_Middle.Text
            Case enumPriority.Low
                Return CSLanguageInit.CSlanguage.rad_Priority_Low.Text
        End Select

        ' Normal has no case of its own, so it and every unlisted value get the Normal caption.
        Return CSLanguageInit.CSlanguage.rad_Priority_Normal.Text

    End Function

    ''' <summary>
    ''' Sources without a case here give an empty string.
    ''' </summary>
    Public Function getSourceOfDocumentFromEnum(value As enumSourceOfDocument) As String

        Select Case value
            Case enumSourceOfDocument.Shop1
                Return CSLanguageInit.CSlanguage.lsv_itm_MainDocument_SourceOfDocument_Shop1
            Case enumSourceOfDocument.Shop2
                Return CSLanguageInit.CSlanguage.lsv_itm_MainDocument_SourceOfDocument_Shop2
            Case enumSourceOfDocument.Shop3
                Return CSLanguageInit.CSlanguage.lsv_itm_MainDocument_SourceOfDocument_Shop3
            Case enumSourceOfDocument.Shop4
                Return CSLanguageInit.CSlanguage.lsv_itm_MainDocument_SourceOfDocument_Shop4
            Case enumSourceOfDocument.Shop5
                Return CSLanguageInit.CSlanguage.lsv_itm_MainDocument_SourceOfDocument_Shop5
            Case enumSourceOfDocument.Normal
                Return CSLanguageInit.CSlanguage.lsv_itm_MainDocument_SourceOfDocument_Normal
        End Select

        Return ""
    End Function

    ''' <summary>
    ''' Values without a case give "-", unlike the mail and source lookups, which give an empty
    ''' string.
    ''' </summary>
    Public Function getReminderRootIdentityByEnum(value As JalraTor.Shared.SharedStructure.CSStructure.enumSubIdentifier) As String
        Select Case value
            Case enumSubIdentifier.Event
                Return CSLanguageInit.CSlanguage.ListViewItemReminderIdentifierEvent_1Normal
            Case enumSubIdentifier.CommercialAgency
                Return CSLanguageInit.CSlanguage.ListViewItemReminderIdentifierCommercialAgency_1Normal
            Case enumSubIdentifier.Billing
                Return CSLanguageInit.CSlanguage.ListViewItemReminderIdentifierBilling_1Normal
            Case enumSubIdentifier.Ordering
                Return CSLanguageInit.CSlanguage.ListViewItemReminderIdentifierOrdering_1Normal
            Case enumSubIdentifier.Document
                Return CSLanguageInit.CSlanguage.ListViewItemReminderIdentifierDocument_1Normal
            Case enumSubIdentifier.DocumentPosition
                Return CSLanguageInit.CSlanguage.ListViewItemReminderIdentifierDocumentPositionModel_1Normal
        End Select

        Return "-"
    End Function

    ''' <summary>
    ''' Ticket states without a case here give "-".
    ''' </summary>
    Public Function getTicketStateFromEnum(value As JalraTor.Shared.SharedStructure.CSStructure.enumTicketState) As String
        Select Case value
            Case enumTicketState.Opened
                Return CSLanguageInit.CSlanguage.rad_Ticket_State_Opened.Text
            Case enumTicketState.Open_InternIsWaiting
                Return CSLanguageInit.CSlanguage.rad_Ticket_State_InternIsWaiting.Text
            Case enumTicketState.Open_InProcess
                Return CSLanguageInit.CSlanguage.rad_Ticket_State_InProcess.Text
            Case enumTicketState.Closed
                Return CSLanguageInit.CSlanguage.rad_Ticket_State_Closed.Text
            Case enumTicketState.Closed_Automatic
                Return CSLanguageInit.CSlanguage.rad_Ticket_State_Closed_Automatic.Text
        End Select

        Return "-"
    End Function

End Class
