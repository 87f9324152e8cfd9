Imports JalraTor.Classes.Crypt


''' <summary>
''' Reads, checks and writes licence files with the .csl extension, whose fields are separated by
''' "°". isLicenceValid works out which field layout a file uses, getLicenceByFileName decodes that
''' layout into a clsLicenceData, and the two CreateLicenceFile overloads write the newest layout.
''' CsCipher and CsEncipher serve only the first layout; every later layout goes through Cryption.
''' All members are shared, and the cipher key lives in one shared field, so every caller's cipher
''' calls act on the same state.
''' </summary>
Public Class PribeDex


    ''' <summary>
    ''' Result of isLicenceValid, and the selector that getLicenceByFileName switches on. NotValid
    ''' means a failed number check or any exception. Unknown is returned when a file without a
    ''' version header passes the check but has neither 38 nor 40 fields. Each remaining member
    ''' stands for one field layout with its own Case in getLicenceByFileName. A new layout needs a
    ''' member here, a mapping in isLicenceValid and a Case there.
    ''' </summary>
    Public Enum LicenseType
        Unknown
        NotValid
        LicenseType1_Prev_13_09_2010
        LicenseType2_Since_13_09_2010
        LicenseType3_Since_16_09_2010
        LicenceWithRev_Since_05_01_2012
        LicenceWithRev_Since_13_11_2012
        LicenceWithRev_Since_25_11_2013
        LicenceWithRev_Since_23_04_2014
        LicenceWithRev_Since_13_04_2015
        LicenceWithRev_Since_30_10_2017
        LicenceWithRev_Since_2020_12_16
        LicenceWithRev_Since_2021_07_27
        LicenceWithRev_Since_2023_02_10
        LicenceWithRev_Since_2023_08_28
    End Enum
#Region "CpyTool"
    ''' <summary>
    ''' Key state that CsCipher builds and CsEncipher reads. After a CsCipher call that does not
    ''' throw, SeedKey holds exactly 128 characters.
    ''' </summary>
    Public Structure CsCypherStruc
        Dim EngineCount As Integer
        Dim EngineMode As Integer
        Dim SeedKey As String
    End Structure
    ''' <summary>
    ''' One key for the whole process. Each CsCipher call replaces it and each CsEncipher call reads
    ''' it, so the order is fixed: set the key, then encipher, and set it again before handling a
    ''' field that uses a different key. Calls from several threads at once would overwrite each
    ''' other's key.
    ''' </summary>
    Private Shared CsCypher As CsCypherStruc
    ''' <summary>
    ''' Derives a key from password and Seed and stores it in CsCypher.SeedKey, where CsEncipher
    ''' picks it up. With an empty Seed the password itself becomes the base, which is how every
    ''' call in this class uses it. Status is a String, so the final Status = 0 leaves "0" in it.
    ''' </summary>
    Public Shared Sub CsCipher(ByRef Status As String, ByVal password As String, ByVal Seed As String)
        CsCypher.EngineCount = 2
        If Len(Seed) = 0 Then
            Seed = password
        End If
        ' The number of characters rewritten is the shorter of password and seed, capped at 255,
        ' and that same count is the XOR value. Example: password "abc" with an empty Seed gives a
        ' count of 3. "abc" then becomes "ba`", because 97 Xor 3 = 98, 98 Xor 3 = 97 and 99 Xor 3
        ' = 96.
        Dim EngineNumber1 As Integer = Len(password)
        If EngineNumber1 > Len(Seed) Then EngineNumber1 = Len(Seed)
        If EngineNumber1 > 255 Then EngineNumber1 = 255
        Dim Position As Integer
        For Position = 1 To EngineNumber1
            ' The Mid statement overwrites characters of the local Seed in place. Seed is passed
            ' ByVal, so the caller's argument does not change.
            Mid(Seed, Position, 1) = Chr(Asc(Mid(password, Position, 1)) Xor EngineNumber1)
        Next Position
        CsCypher.EngineMode = 0
        Dim NullSeed As String
        NullSeed = ""
        ' Builds 128 spaces and replaces the front of them with the seed, so the key is the seed
        ' right-padded with spaces to 128 characters. For example, "ba`" becomes "ba`" followed by
        ' 125 spaces. A seed longer than 128 characters makes Remove throw
        ' ArgumentOutOfRangeException, which reaches the caller.
        For Position = 0 To 127
            NullSeed = NullSeed & " "
        Next
        NullSeed = NullSeed.Remove(0, Seed.Length)
        NullSeed = Seed & NullSeed
        CsCypher.SeedKey = NullSeed
        Seed = ""
        Status = 0

    End Sub

    'Returns TextOut as Encrypted of TextIn
    Public Shared Function CsEncipher(ByRef Status As String,
                        ByVal TextIn As String,
                        ByRef TextOut As String) As String
        ' XORs each character of TextIn with a value taken from the key left by the last CsCipher
        ' call, and returns the result, also writing it to TextOut. XOR undoes itself, so the same
        ' call with the same key both encodes and decodes. That is how the readers in this class
        ' recover plain text from first-layout files.
        TextOut = TextIn
        Dim TextInLen As Integer = Len(TextIn)
        Dim SeedLen, Position, SeedPosition, SeedAsc As Integer
        Dim TextInAsc As Integer
        Dim Seed As String = CsCypher.SeedKey
        SeedLen = Len(Seed)
        ' The 255 cap matches the one in CsCipher. With a key from CsCipher, SeedLen is 128, so
        ' key positions run from 1 to 128 and then wrap back to 1.
        If SeedLen > 255 Then SeedLen = 255
        TextOut = ""
        For Position = 1 To TextInLen
            ' SeedPosition starts at 0, the default for a local Integer, and is incremented before
            ' use, so the first character uses key position 1.
            SeedPosition = SeedPosition + 1
            If SeedPosition > SeedLen Then SeedPosition = 1
            SeedAsc = Asc(Mid(Seed, SeedPosition, 1))
            TextInAsc = Asc(Mid(TextIn, Position, 1))
            ' The XOR value is the distance between the key position and the key character's code.
            ' Example: at position 1 with key character "b" (98) the value is |1 - 98| = 97, so
            ' "x" (120) becomes code 25, and enciphering code 25 at the same position gives back
            ' 120. Positions past the seed fall on padding spaces (32), so position 40 uses |40 -
            ' 32| = 8.
            TextOut = TextOut & Chr(TextInAsc Xor (Math.Abs(SeedPosition - SeedAsc)))

        Next Position
        ' Status is a String, so this stores "0".
        Status = 0
        Return TextOut
    End Function
#End Region

    ''' <summary>
    ''' Works out which layout a licence file uses and whether it belongs to the licence number in
    ''' its own file name. Every layout is checked the same way: the decoded licence-number field
    ''' must equal both the first 8 characters of the lowercased file name and the first 8
    ''' characters of the decoded ident field. Returns a layout member on success, NotValid on a
    ''' mismatch or any exception, and Unknown for a matching header-less file with an unexpected
    ''' field count.
    ''' </summary>
    Public Shared Function isLicenceValid(PathToLicenceFile As String) As LicenseType
        Try
            Dim licType As LicenseType = LicenseType.Unknown
            ' Lowercases the path, takes the part after the last backslash and strips ".csl".
            ' Example: "C:\App\Lizenz\0001234A.csl" gives "0001234a". A path without a backslash
            ' makes LastIndexOf return -1 and Substring throw, which ends in NotValid.
            Dim licNumber As String = PathToLicenceFile.ToLower.Substring(PathToLicenceFile.LastIndexOf("\")).Replace("\", "").Replace(".csl", "")
            ' A name shorter than 8 characters makes Substring throw, which also ends in NotValid.
            ' The comparisons below match whole strings, so the decoded licence number must be
            ' exactly these 8 characters.
            Dim password As String = licNumber.Substring(0, 8).ToLower
            ' Reads with the system's default ANSI code page. The later layouts read the file
            ' again with File.ReadAllText, which uses UTF-8 unless a byte order mark says
            ' otherwise.
            Dim st As New IO.StreamReader(PathToLicenceFile, System.Text.Encoding.Default)
            ' In every layout, element 0 of the split holds the ident field and element 1 the
            ' licence number.
            Dim line() As String = st.ReadToEnd.Split("°")
            st.Close()
            'Try Type 1
            Dim status As String = ""
            ' The first layout is decoded in two key steps: the ident field with a fixed key, then
            ' the licence-number field with a key built from the still-encoded ident field. Each
            ' CsCipher call must come before its CsEncipher call, because the key is shared state.
            CsCipher(status, "CIPHER_KEY_PLACEHOLDER", "")
            Dim encStatus As String = ""
            Dim encOut As String = ""
            Dim identLine As String = line(0)
            ' CsEncipher returns the same string it writes to encOut, so only the return value is
            ' used.
            Dim identPlain As String = CsEncipher(encStatus, line(0), encOut)
            ' If the ident decodes to fewer than 8 characters, Substring throws and the result is
            ' NotValid.
            Dim LicenceNumber As String = identPlain.Substring(0, 8).ToLower
            status = ""
            ' The new key is built from identLine, the raw text of the ident field, not from its
            ' decoded form.
            CsCipher(status, identLine, "")
            encStatus = "" : encOut = ""
            ' The whole decoded field is lowercased and compared as a whole, so it must decode to
            ' exactly the 8-character number.
            Dim compNumber As String = CsEncipher(encStatus, line(1), encOut).ToLower
            ' Both conditions must hold. Example: file "0001234A.csl", element 1 decoding to
            ' "0001234A" and an ident starting with "0001234a" all reduce to "0001234a", so the
            ' file passes as the first layout.
            If compNumber = password And compNumber = LicenceNumber Then
                Return LicenseType.LicenseType1_Prev_13_09_2010
            Else
                'Try other Licence Type
                Dim V1 As New Cryption
                ' The file is read again as a single string for all layouts that use Cryption.
                Dim AllStr As String = System.IO.File.ReadAllText(PathToLicenceFile)

                ' Files written by CreateLicenceFile start with "Lizenzversion " and a version
                ' number on the first line. Header-less files are told apart by their field count
                ' instead.
                If AllStr.StartsWith("Lizenzversion ") Then
                    ' The version is whatever follows the prefix on the first line, so
                    ' "Lizenzversion 14.0" gives "14.0". It is trimmed in each comparison below.
                    Dim strVersion As String = AllStr.Split(vbCrLf)(0).Replace("Lizenzversion ", "")
                    line = AllStr.Split("°")
                    ' The ident field follows the header line, so everything up to and including
                    ' the carriage return of the header line is cut off before decoding.
                    identLine = line(0).Substring(line(0).IndexOf(vbCrLf) + 1)
                    identPlain = V1.Decrypt(identLine)
                    compNumber = V1.Decrypt(line(1)).ToLower
                    ' Unlike the first layout, the ident prefix is not lowercased here, so it only
                    ' matches if it is already lowercase. CreateLicenceFile makes sure of that by
                    ' putting the lowercase letter from GetTempKey at the eighth position.
                    ' Example: number "0001234A" gives the ident prefix "0001234" + "a".
                    LicenceNumber = identPlain.Substring(0, 8)
                    If compNumber = password And compNumber = LicenceNumber Then
                        ' Each listed header version selects one layout. Any other value,
                        ' including an unknown or misspelled number, falls to the oldest header
                        ' layout in the Else branch. Example: "14.0" selects the newest layout and
                        ' "5.0" the oldest.
                        If strVersion.Trim = "14.0" Then
                            Return LicenseType.LicenceWithRev_Since_2023_08_28
                        ElseIf strVersion.Trim = "13.0" Then
                            Return LicenseType.LicenceWithRev_Since_2023_02_10
                        ElseIf strVersion.Trim = "12.0" Then
                            Return LicenseType.LicenceWithRev_Since_2021_07_27
                        ElseIf strVersion.Trim = "11.0" Then
                            Return LicenseType.LicenceWithRev_Since_2020_12_16
                        ElseIf strVersion.Trim = "10.0" Then
                            Return LicenseType.LicenceWithRev_Since_30_10_2017
                        ElseIf strVersion.Trim = "9.0" Then
                            Return LicenseType.LicenceWithRev_Since_13_04_2015
                        ElseIf strVersion.Trim = "8.0" Then
                            Return LicenseType.LicenceWithRev_Since_23_04_2014
                        ElseIf strVersion.Trim = "7.0" Then
                            Return LicenseType.LicenceWithRev_Since_25_11_2013
                        ElseIf strVersion.Trim = "6.0" Then
                            Return LicenseType.LicenceWithRev_Since_13_11_2012
                        Else
                            Return LicenseType.LicenceWithRev_Since_05_01_2012
                        End If
                    Else
                        ' The header was present but the numbers did not match.
                        Return LicenseType.NotValid
                    End If

                Else
                    ' Header-less files that use Cryption: same check as above, except that
                    ' element 0 is decoded whole because there is no header line to skip.
                    line = AllStr.Split("°")
                    identLine = line(0)
                    identPlain = V1.Decrypt(identLine)
                    ' Lowercasing the decoded number lets a number stored with an uppercase final
                    ' letter match the lowercased file name.
                    compNumber = V1.Decrypt(line(1)).ToLower
                    LicenceNumber = identPlain.Substring(0, 8)
                    If compNumber = password And compNumber = LicenceNumber Then
                        ' The field count separates the two header-less layouts. 38 fields
                        ' (indexes 0 to 37) fit type 2, whose last field is read from index 37. 40
                        ' fields (0 to 39) fit type 3, whose last field is index 39. Any other
                        ' count gives Unknown even though the numbers matched.
                        If line.Length = 38 Then
                            Return LicenseType.LicenseType2_Since_13_09_2010
                        ElseIf line.Length = 40 Then
                            Return LicenseType.LicenseType3_Since_16_09_2010
                        Else
                            Return LicenseType.Unknown
                        End If
                    Else
                        Return LicenseType.NotValid
                    End If
                End If
            End If
        Catch
            ' Every exception ends here: a missing file, a short name, too few fields, a failing
            ' decode, or a throw from CsCipher. The Cryption layouts are only tried when the
            ' first-layout comparison fails without throwing.
            Return LicenseType.NotValid
        End Try
    End Function

    ''' <summary>
    ''' Maps an 8-character licence number to the file "Lizenz\&lt;number&gt;.csl" in the folder of
    ''' this assembly. Returns "" for a null, blank or wrongly sized number and for a file that does
    ''' not exist, so callers test the result instead of catching an exception. Example: "0001234A"
    ''' with the assembly in "C:\App" gives "C:\App\Lizenz\0001234A.csl".
    ''' </summary>
    Private Shared Function GetLicenceFilePath(License As String) As String
        Dim Path As String = ""
        ' IsNullOrWhiteSpace is tested first, and AndAlso short-circuits, so Length is never read
        ' on Nothing.
        If Not String.IsNullOrWhiteSpace(License) AndAlso License.Length = 8 Then
            Dim myType As System.Type = GetType(PribeDex)
            ' Assembly.Location is the path of the loaded assembly file, so the Lizenz folder is
            ' found next to this assembly rather than relative to the working directory.
            Dim myCodeBase As String = myType.Assembly.Location
            Dim licenceFile As New System.IO.FileInfo(myCodeBase)
            Dim tmpPath As String = licenceFile.DirectoryName & "\Lizenz\" & License & ".csl"
            If System.IO.File.Exists(tmpPath) Then
                Path = tmpPath
            Else
                ' With a debugger attached, a missing file stops execution here. Without one, the
                ' method just returns "".
                If Debugger.IsAttached Then Debugger.Break()
            End If
        End If
        Return Path
    End Function

    ''' <summary>
    ''' Looks up a licence by number and returns its decoded data. Returns Nothing when the number
    ''' is blank, the file is missing, the check fails or decoding throws. Validation runs before
    ''' decoding, and the layout it detects picks the decoder.
    ''' </summary>
    Public Shared Function getLicenceByNameViaFile(License As String) As JalraTor.Shared.SharedStructure.CSStructure.clsLicenceData
        Dim Liz As JalraTor.Shared.SharedStructure.CSStructure.clsLicenceData = Nothing
        If Not String.IsNullOrWhiteSpace(License) Then
            Try
                Dim LicenceFilePath As String = GetLicenceFilePath(License)
                If Not String.IsNullOrWhiteSpace(LicenceFilePath) Then
                    ' isLicenceValid reads the file itself, and getLicenceByFileName reads it
                    ' again, so one lookup reads the same file several times.
                    Dim LicenceType As LicenseType = PribeDex.isLicenceValid(LicenceFilePath)
                    ' Only NotValid is rejected. Unknown passes through, and since
                    ' getLicenceByFileName has no Case for it, the caller gets a freshly created
                    ' clsLicenceData with nothing read from the file.
                    If LicenceType <> LicenseType.NotValid Then
                        Liz = PribeDex.getLicenceByFileName(LicenceFilePath,
                                                          LicenceType)
                    End If
                Else
                    ' This exception is caught by this method's own handler, so callers never see
                    ' the message and only get Nothing. A number of the wrong length also ends up
                    ' here, because GetLicenceFilePath returns "" for it.
                    Throw New IO.FileNotFoundException("Die Lizenz-Datei ""...\Lizenz\" & License & ".csl wurde nicht gefunden. Bitte wenden Sie sich an die JalraTor GmbH.")
                End If
            Catch ex As Exception
                ' With a debugger attached, every failure in the lookup stops here before Nothing
                ' is returned.
                If Debugger.IsAttached Then Debugger.Break()
                Liz = Nothing
            End Try
        End If

        Return Liz
    End Function

    ''' <summary>
    ''' Decodes every field of the given layout into a new clsLicenceData. It does not check the
    ''' file itself; callers run isLicenceValid first and pass its result. Any exception, such as a
    ''' field index beyond the file's field count or a count field without ":", makes it return
    ''' Nothing. Unknown and NotValid have no Case, so for them the new object is returned with
    ''' nothing read from the file.
    ''' </summary>
    Public Shared Function getLicenceByFileName(PathToLicenceFile As String,
                                                LicenseType As LicenseType) _
        As JalraTor.Shared.SharedStructure.CSStructure.clsLicenceData
        Try
            ' Same file-name parsing as in isLicenceValid, with the same failure on a path without
            ' a backslash or a name shorter than 8 characters.
            Dim licNumber As String = PathToLicenceFile.ToLower.Substring(PathToLicenceFile.LastIndexOf("\")).Replace("\", "").Replace(".csl", "")
            Dim RelevantLicenceNumber As String = licNumber.Substring(0, 8)
            Dim st As New IO.StreamReader(PathToLicenceFile, System.Text.Encoding.Default)
            ' This ANSI split is only used by the first layout; every other Case rereads the file
            ' with File.ReadAllText before splitting.
            Dim line() As String = st.ReadToEnd.Split("°")
            st.Close()
            ' The object is created before the Select, so every path that does not throw returns
            ' it, including a layout member without a Case.
            Dim LicData As New JalraTor.Shared.SharedStructure.CSStructure.clsLicenceData
            Select Case LicenseType
                Case PribeDex.LicenseType.LicenseType1_Prev_13_09_2010

                    Dim status As String = ""
                    CsCipher(status, "CIPHER_KEY_PLACEHOLDER", "")
                    Dim encStatus As String = ""
                    Dim encOut As String = ""
                    Dim identLine As String = line(0)
                    Dim identPlain As String = CsEncipher(encStatus, line(0), encOut)
                    Dim LicenceNumber As String = identPlain.Substring(0, 8).ToLower
                    status = ""
                    ' The raw, still-encoded ident field becomes the key for every field decoded
                    ' in the With block below. Decoding these fields with any other key would give
                    ' wrong text.
                    CsCipher(status, identLine, "")
                    encStatus = "" : encOut = ""

                    With LicData
                        ' Index map of the first layout: 1 number, 2 password, 3 to 5 company
                        ' lines, 6 city, 7 street, 9 post code, 10 district, 16 to 18 counts, 19
                        ' onward module flags, 28 language. Indexes 8 and 11 to 15 are not read,
                        ' and the state is set to IdKey 1 instead.
                        .LicenceNumber = CsEncipher(encStatus, line(1), encOut)
                        .PassWord = CsEncipher(encStatus, line(2), encOut)
                        .clsAddress_Licence.Company1 = CsEncipher(encStatus, line(3), encOut)
                        .clsAddress_Licence.Company2 = CsEncipher(encStatus, line(4), encOut)
                        .clsAddress_Licence.Company3 = CsEncipher(encStatus, line(5), encOut)
                        ' City and post code go to clsPostCodeCity and the street to
                        ' clsPostCodeStreet, both under clsCity; every Case writes to these same
                        ' targets.
                        .clsAddress_Licence.clsCity.clsPostCodeCity.City = CsEncipher(encStatus, line(6), encOut)
                        .clsAddress_Licence.clsCity.clsPostCodeStreet.Street = CsEncipher(encStatus, line(7), encOut)
                        .clsAddress_Licence.clsState.IdKey = 1
                        .clsAddress_Licence.clsCity.clsPostCodeCity.PostCode = CsEncipher(encStatus, line(9), encOut)
                        .clsAddress_Licence.clsCity.clsPostCodeCity.District = CsEncipher(encStatus, line(10), encOut)
                        ' A count field holds a label and a number separated by ":", and element 1
                        ' of the split is converted with CLng. Example: "Benutzer:5" gives 5. A
                        ' field without ":" makes index 1 out of range, and a non-numeric value
                        ' makes CLng throw; either way the method returns Nothing.
                        .clsLicenceAuthority.CountUser = CLng(CsEncipher(encStatus, line(16), encOut).Split(":")(1))
                        .clsLicenceAuthority.CountExternUser = CLng(CsEncipher(encStatus, line(17), encOut).Split(":")(1))
                        .clsLicenceAuthority.CountMobilLicence = CLng(CsEncipher(encStatus, line(18), encOut).Split(":")(1))
                        ' In this layout a flag is True when "no" appears nowhere in the decoded
                        ' text; InStr searches the whole text and returns 0 when it is absent. The
                        ' Cryption layouts below only test the start of the text.
                        .clsLicenceAuthority.ModulAdmin = InStr(CsEncipher(encStatus, line(19), encOut), "no") < 1
                        .clsLicenceAuthority.ModuleDataCustomer = InStr(CsEncipher(encStatus, line(20), encOut), "no") < 1
                        .clsLicenceAuthority.ModuleDataDistributor = InStr(CsEncipher(encStatus, line(21), encOut), "no") < 1
                        .clsLicenceAuthority.ModuleDataAgent = InStr(CsEncipher(encStatus, line(22), encOut), "no") < 1
                        .clsLicenceAuthority.ModuleDataAssociation = InStr(CsEncipher(encStatus, line(23), encOut), "no") < 1
                        .clsLicenceAuthority.ModuleDataUser = InStr(CsEncipher(encStatus, line(23), encOut), "no") < 1
                        .clsLicenceAuthority.ModuleDataProducer = True
                        .clsLicenceAuthority.ModuleDataArticle = InStr(CsEncipher(encStatus, line(24), encOut), "no") < 1
                        .clsLicenceAuthority.ModuleCommercialAgency = InStr(CsEncipher(encStatus, line(25), encOut), "no") < 1
                        .clsLicenceAuthority.ModuleBilling = InStr(CsEncipher(encStatus, line(26), encOut), "no") < 1
                        .clsLicenceAuthority.ModuleCash = InStr(CsEncipher(encStatus, line(27), encOut), "no") < 1
                        ' LanguageKit keeps the decoded text itself rather than a flag.
                        .clsLicenceAuthority.LanguageKit = CsEncipher(encStatus, line(28), encOut)
                        ' The first layout has no fields for shops, stock, agreements or inventory
                        ' import, so these are set True without reading the file.
                        .clsLicenceAuthority.ModuleShop1 = True
                        .clsLicenceAuthority.ModuleShop2 = True
                        .clsLicenceAuthority.ModuleShop3 = True
                        .clsLicenceAuthority.ModuleShop4 = True
                        .clsLicenceAuthority.ModuleShop5 = True
                        .clsLicenceAuthority.ModuleStock = True
                        .clsLicenceAuthority.ModuleAgreement = True
                        .clsLicenceAuthority.ModuleInventoryImport = True
                    End With

                ' Type 2 has no house number, so index 8 holds the state. It adds a cash-licence
                ' count at 19, which moves the flags to indexes 20 to 37 and the language field to
                ' 29.
                Case PribeDex.LicenseType.LicenseType2_Since_13_09_2010

                    ' Reread as one string with File.ReadAllText, because the split above came
                    ' from the ANSI reader. Every later Case does the same.
                    line = IO.File.ReadAllText(PathToLicenceFile).Split("°")
                    Dim V2 As New Cryption
                    With LicData
                        .LicenceNumber = V2.Decrypt(line(1))
                        .PassWord = V2.Decrypt(line(2))
                        .clsAddress_Licence.Company1 = V2.Decrypt(line(3))
                        .clsAddress_Licence.Company2 = V2.Decrypt(line(4))
                        .clsAddress_Licence.Company3 = V2.Decrypt(line(5))
                        .clsAddress_Licence.clsCity.clsPostCodeCity.City = V2.Decrypt(line(6))
                        .clsAddress_Licence.clsCity.clsPostCodeStreet.Street = V2.Decrypt(line(7))
                        .clsAddress_Licence.clsState.State = V2.Decrypt(line(8))
                        .clsAddress_Licence.clsCity.clsPostCodeCity.PostCode = V2.Decrypt(line(9))
                        .clsAddress_Licence.clsCity.clsPostCodeCity.District = V2.Decrypt(line(10))
                        ' Counts are parsed the same way as in the first layout: element 1 of the
                        ' ":" split, converted with CLng.
                        .clsLicenceAuthority.CountUser = CLng(V2.Decrypt(line(16)).Split(":")(1))
                        .clsLicenceAuthority.CountExternUser = CLng(V2.Decrypt(line(17)).Split(":")(1))
                        .clsLicenceAuthority.CountMobilLicence = CLng(V2.Decrypt(line(18)).Split(":")(1))
                        .clsLicenceAuthority.CountCashLicense = CLng(V2.Decrypt(line(19)).Split(":")(1))
                        ' From here on, a flag is True unless the decoded text begins with "no".
                        ' Example: "noEDI" gives False and "EDI" gives True. The test is
                        ' case-sensitive, so text beginning with "No" counts as True.
                        .clsLicenceAuthority.ModulAdmin = Not V2.Decrypt(line(20)).StartsWith("no")
                        .clsLicenceAuthority.ModuleDataCustomer = Not V2.Decrypt(line(21)).StartsWith("no")
                        .clsLicenceAuthority.ModuleDataDistributor = Not V2.Decrypt(line(22)).StartsWith("no")
                        .clsLicenceAuthority.ModuleDataAgent = Not V2.Decrypt(line(23)).StartsWith("no")
                        .clsLicenceAuthority.ModuleDataAssociation = Not V2.Decrypt(line(24)).StartsWith("no")
                        .clsLicenceAuthority.ModuleDataArticle = Not V2.Decrypt(line(25)).StartsWith("no")
                        .clsLicenceAuthority.ModuleCommercialAgency = Not V2.Decrypt(line(26)).StartsWith("no")
                        .clsLicenceAuthority.ModuleBilling = Not V2.Decrypt(line(27)).StartsWith("no")
                        .clsLicenceAuthority.ModuleCash = Not V2.Decrypt(line(28)).StartsWith("no")
                        .clsLicenceAuthority.LanguageKit = V2.Decrypt(line(29))
                        .clsLicenceAuthority.ModuleShop1 = Not V2.Decrypt(line(30)).StartsWith("no")
                        .clsLicenceAuthority.ModuleShop2 = Not V2.Decrypt(line(31)).StartsWith("no")
                        .clsLicenceAuthority.ModuleShop3 = Not V2.Decrypt(line(32)).StartsWith("no")
                        .clsLicenceAuthority.ModuleShop4 = Not V2.Decrypt(line(33)).StartsWith("no")
                        .clsLicenceAuthority.ModuleShop5 = Not V2.Decrypt(line(34)).StartsWith("no")
                        .clsLicenceAuthority.ModulePhone = Not V2.Decrypt(line(35)).StartsWith("no")
                        .clsLicenceAuthority.ModuleCTI = Not V2.Decrypt(line(36)).StartsWith("no")
                        .clsLicenceAuthority.ModuleEDI = Not V2.Decrypt(line(37)).StartsWith("no")
                        ' Stock, user data, producer data, agreements and inventory import are not
                        ' stored in the type 2 or later layouts, and are always set True.
                        .clsLicenceAuthority.ModuleStock = True
                        .clsLicenceAuthority.ModuleDataUser = True
                        .clsLicenceAuthority.ModuleDataProducer = True
                        .clsLicenceAuthority.ModuleAgreement = True
                        .clsLicenceAuthority.ModuleInventoryImport = True
                    End With
                ' Type 3 inserts house number and house-number addition at indexes 8 and 9. That
                ' moves every later field two places up compared with type 2: state 10, post code
                ' 11, district 12, counts 18 to 21, flags 22 to 39.
                Case PribeDex.LicenseType.LicenseType3_Since_16_09_2010

                    line = IO.File.ReadAllText(PathToLicenceFile).Split("°")
                    Dim V3 As New Cryption
                    With LicData
                        .LicenceNumber = V3.Decrypt(line(1))
                        .PassWord = V3.Decrypt(line(2))
                        .clsAddress_Licence.Company1 = V3.Decrypt(line(3))
                        .clsAddress_Licence.Company2 = V3.Decrypt(line(4))
                        .clsAddress_Licence.Company3 = V3.Decrypt(line(5))
                        .clsAddress_Licence.clsCity.clsPostCodeCity.City = V3.Decrypt(line(6))
                        .clsAddress_Licence.clsCity.clsPostCodeStreet.Street = V3.Decrypt(line(7))
                        ' House number and addition are stored on clsCity, next to the post-code
                        ' objects.
                        .clsAddress_Licence.clsCity.HouseNumber = V3.Decrypt(line(8))
                        .clsAddress_Licence.clsCity.HouseNumberAddOn = V3.Decrypt(line(9))
                        .clsAddress_Licence.clsState.State = V3.Decrypt(line(10))
                        .clsAddress_Licence.clsCity.clsPostCodeCity.PostCode = V3.Decrypt(line(11))
                        .clsAddress_Licence.clsCity.clsPostCodeCity.District = V3.Decrypt(line(12))
                        .clsLicenceAuthority.CountUser = CLng(V3.Decrypt(line(18)).Split(":")(1))
                        .clsLicenceAuthority.CountExternUser = CLng(V3.Decrypt(line(19)).Split(":")(1))
                        .clsLicenceAuthority.CountMobilLicence = CLng(V3.Decrypt(line(20)).Split(":")(1))
                        .clsLicenceAuthority.CountCashLicense = CLng(V3.Decrypt(line(21)).Split(":")(1))
                        .clsLicenceAuthority.ModulAdmin = Not V3.Decrypt(line(22)).StartsWith("no")
                        .clsLicenceAuthority.ModuleDataCustomer = Not V3.Decrypt(line(23)).StartsWith("no")
                        .clsLicenceAuthority.ModuleDataDistributor = Not V3.Decrypt(line(24)).StartsWith("no")
                        .clsLicenceAuthority.ModuleDataAgent = Not V3.Decrypt(line(25)).StartsWith("no")
                        .clsLicenceAuthority.ModuleDataAssociation = Not V3.Decrypt(line(26)).StartsWith("no")
                        .clsLicenceAuthority.ModuleDataArticle = Not V3.Decrypt(line(27)).StartsWith("no")
                        .clsLicenceAuthority.ModuleCommercialAgency = Not V3.Decrypt(line(28)).StartsWith("no")
                        .clsLicenceAuthority.ModuleBilling = Not V3.Decrypt(line(29)).StartsWith("no")
                        .clsLicenceAuthority.ModuleCash = Not V3.Decrypt(line(30)).StartsWith("no")
                        ' The language field sits between the cash flag and the shop flags here,
                        ' as it does in every later layout.
                        .clsLicenceAuthority.LanguageKit = V3.Decrypt(line(31))
                        .clsLicenceAuthority.ModuleShop1 = Not V3.Decrypt(line(32)).StartsWith("no")
                        .clsLicenceAuthority.ModuleShop2 = Not V3.Decrypt(line(33)).StartsWith("no")
                        .clsLicenceAuthority.ModuleShop3 = Not V3.Decrypt(line(34)).StartsWith("no")
                        .clsLicenceAuthority.ModuleShop4 = Not V3.Decrypt(line(35)).StartsWith("no")
                        .clsLicenceAuthority.ModuleShop5 = Not V3.Decrypt(line(36)).StartsWith("no")
                        .clsLicenceAuthority.ModulePhone = Not V3.Decrypt(line(37)).StartsWith("no")
                        .clsLicenceAuthority.ModuleCTI = Not V3.Decrypt(line(38)).StartsWith("no")
                        .clsLicenceAuthority.ModuleEDI = Not V3.Decrypt(line(39)).StartsWith("no")
                        .clsLicenceAuthority.ModuleStock = True
                        .clsLicenceAuthority.ModuleDataUser = True
                        .clsLicenceAuthority.ModuleDataProducer = True
                        .clsLicenceAuthority.ModuleAgreement = True
                        .clsLicenceAuthority.ModuleInventoryImport = True
                    End With
                ' Oldest header layout. Address and count positions are the same as in type 3, but
                ' the admin and master-data flags are gone: commercial agency, billing and cash
                ' move to 22 to 24, language to 25, shops to 26 to 30, and phone, CTI and EDI to
                ' 31 to 33. ModulAdmin, ModuleDataCustomer, ModuleDataDistributor,
                ' ModuleDataAgent, ModuleDataAssociation and ModuleDataArticle are not assigned in
                ' this Case or any later one.
                Case PribeDex.LicenseType.LicenceWithRev_Since_05_01_2012

                    line = IO.File.ReadAllText(PathToLicenceFile).Split("°")
                    Dim V3 As New Cryption
                    With LicData
                        .LicenceNumber = V3.Decrypt(line(1))
                        .PassWord = V3.Decrypt(line(2))
                        .clsAddress_Licence.Company1 = V3.Decrypt(line(3))
                        .clsAddress_Licence.Company2 = V3.Decrypt(line(4))
                        .clsAddress_Licence.Company3 = V3.Decrypt(line(5))
                        .clsAddress_Licence.clsCity.clsPostCodeCity.City = V3.Decrypt(line(6))
                        .clsAddress_Licence.clsCity.clsPostCodeStreet.Street = V3.Decrypt(line(7))
                        .clsAddress_Licence.clsCity.HouseNumber = V3.Decrypt(line(8))
                        .clsAddress_Licence.clsCity.HouseNumberAddOn = V3.Decrypt(line(9))
                        .clsAddress_Licence.clsState.State = V3.Decrypt(line(10))
                        .clsAddress_Licence.clsCity.clsPostCodeCity.PostCode = V3.Decrypt(line(11))
                        .clsAddress_Licence.clsCity.clsPostCodeCity.District = V3.Decrypt(line(12))
                        .clsLicenceAuthority.CountUser = CLng(V3.Decrypt(line(18)).Split(":")(1))
                        .clsLicenceAuthority.CountExternUser = CLng(V3.Decrypt(line(19)).Split(":")(1))
                        .clsLicenceAuthority.CountMobilLicence = CLng(V3.Decrypt(line(20)).Split(":")(1))
                        .clsLicenceAuthority.CountCashLicense = CLng(V3.Decrypt(line(21)).Split(":")(1))
                        ' Index 22 is the first flag in every header layout.
                        .clsLicenceAuthority.ModuleCommercialAgency = Not V3.Decrypt(line(22)).StartsWith("no")
                        .clsLicenceAuthority.ModuleBilling = Not V3.Decrypt(line(23)).StartsWith("no")
                        .clsLicenceAuthority.ModuleCash = Not V3.Decrypt(line(24)).StartsWith("no")
                        .clsLicenceAuthority.LanguageKit = V3.Decrypt(line(25))
                        .clsLicenceAuthority.ModuleShop1 = Not V3.Decrypt(line(26)).StartsWith("no")
                        .clsLicenceAuthority.ModuleShop2 = Not V3.Decrypt(line(27)).StartsWith("no")
                        .clsLicenceAuthority.ModuleShop3 = Not V3.Decrypt(line(28)).StartsWith("no")
                        .clsLicenceAuthority.ModuleShop4 = Not V3.Decrypt(line(29)).StartsWith("no")
                        .clsLicenceAuthority.ModuleShop5 = Not V3.Decrypt(line(30)).StartsWith("no")
                        .clsLicenceAuthority.ModulePhone = Not V3.Decrypt(line(31)).StartsWith("no")
                        .clsLicenceAuthority.ModuleCTI = Not V3.Decrypt(line(32)).StartsWith("no")
                        .clsLicenceAuthority.ModuleEDI = Not V3.Decrypt(line(33)).StartsWith("no")
                        .clsLicenceAuthority.ModuleStock = True
                        .clsLicenceAuthority.ModuleDataUser = True
                        .clsLicenceAuthority.ModuleDataProducer = True
                        .clsLicenceAuthority.ModuleAgreement = True
                        .clsLicenceAuthority.ModuleInventoryImport = True
                    End With
                ' Header 6.0 layout: the oldest header layout plus a newsletter flag at index 34.
                Case PribeDex.LicenseType.LicenceWithRev_Since_13_11_2012

                    line = IO.File.ReadAllText(PathToLicenceFile).Split("°")
                    Dim V3 As New Cryption
                    With LicData
                        .LicenceNumber = V3.Decrypt(line(1))
                        .PassWord = V3.Decrypt(line(2))
                        .clsAddress_Licence.Company1 = V3.Decrypt(line(3))
                        .clsAddress_Licence.Company2 = V3.Decrypt(line(4))
                        .clsAddress_Licence.Company3 = V3.Decrypt(line(5))
                        .clsAddress_Licence.clsCity.clsPostCodeCity.City = V3.Decrypt(line(6))
                        .clsAddress_Licence.clsCity.clsPostCodeStreet.Street = V3.Decrypt(line(7))
                        .clsAddress_Licence.clsCity.HouseNumber = V3.Decrypt(line(8))
                        .clsAddress_Licence.clsCity.HouseNumberAddOn = V3.Decrypt(line(9))
                        .clsAddress_Licence.clsState.State = V3.Decrypt(line(10))
                        .clsAddress_Licence.clsCity.clsPostCodeCity.PostCode = V3.Decrypt(line(11))
                        .clsAddress_Licence.clsCity.clsPostCodeCity.District = V3.Decrypt(line(12))
                        .clsLicenceAuthority.CountUser = CLng(V3.Decrypt(line(18)).Split(":")(1))
                        .clsLicenceAuthority.CountExternUser = CLng(V3.Decrypt(line(19)).Split(":")(1))
                        .clsLicenceAuthority.CountMobilLicence = CLng(V3.Decrypt(line(20)).Split(":")(1))
                        .clsLicenceAuthority.CountCashLicense = CLng(V3.Decrypt(line(21)).Split(":")(1))
                        .clsLicenceAuthority.ModuleCommercialAgency = Not V3.Decrypt(line(22)).StartsWith("no")
                        .clsLicenceAuthority.ModuleBilling = Not V3.Decrypt(line(23)).StartsWith("no")
                        .clsLicenceAuthority.ModuleCash = Not V3.Decrypt(line(24)).StartsWith("no")
                        .clsLicenceAuthority.LanguageKit = V3.Decrypt(line(25))
                        .clsLicenceAuthority.ModuleShop1 = Not V3.Decrypt(line(26)).StartsWith("no")
                        .clsLicenceAuthority.ModuleShop2 = Not V3.Decrypt(line(27)).StartsWith("no")
                        .clsLicenceAuthority.ModuleShop3 = Not V3.Decrypt(line(28)).StartsWith("no")
                        .clsLicenceAuthority.ModuleShop4 = Not V3.Decrypt(line(29)).StartsWith("no")
                        .clsLicenceAuthority.ModuleShop5 = Not V3.Decrypt(line(30)).StartsWith("no")
                        .clsLicenceAuthority.ModulePhone = Not V3.Decrypt(line(31)).StartsWith("no")
                        .clsLicenceAuthority.ModuleCTI = Not V3.Decrypt(line(32)).StartsWith("no")
                        .clsLicenceAuthority.ModuleEDI = Not V3.Decrypt(line(33)).StartsWith("no")
                        .clsLicenceAuthority.ModuleNewsletter = Not V3.Decrypt(line(34)).StartsWith("no")
                        ' Datanorm and statistic map are not stored in this layout; they are
                        ' derived from the decoded number through IsDatanorm and IsStatisticMap.
                        ' LicData.LicenceNumber is assigned at the top of this With block, so
                        ' these helpers see the decoded number; moving them above that assignment
                        ' would test the value from before decoding.
                        .clsLicenceAuthority.ModuleDatanorm = IsDatanorm(LicData.LicenceNumber)
                        .clsLicenceAuthority.ModuleStatisticMap = IsStatisticMap(LicData.LicenceNumber)
                        .clsLicenceAuthority.ModuleStock = True
                        .clsLicenceAuthority.ModuleDataUser = True
                        .clsLicenceAuthority.ModuleDataProducer = True
                        .clsLicenceAuthority.ModuleAgreement = True
                        .clsLicenceAuthority.ModuleInventoryImport = True
                    End With
                ' Header 7.0 layout: the 6.0 layout plus serial-number management at index 35.
                Case PribeDex.LicenseType.LicenceWithRev_Since_25_11_2013

                    line = IO.File.ReadAllText(PathToLicenceFile).Split("°")
                    Dim V3 As New Cryption
                    With LicData
                        .LicenceNumber = V3.Decrypt(line(1))
                        .PassWord = V3.Decrypt(line(2))
                        .clsAddress_Licence.Company1 = V3.Decrypt(line(3))
                        .clsAddress_Licence.Company2 = V3.Decrypt(line(4))
                        .clsAddress_Licence.Company3 = V3.Decrypt(line(5))
                        .clsAddress_Licence.clsCity.clsPostCodeCity.City = V3.Decrypt(line(6))
                        .clsAddress_Licence.clsCity.clsPostCodeStreet.Street = V3.Decrypt(line(7))
                        .clsAddress_Licence.clsCity.HouseNumber = V3.Decrypt(line(8))
                        .clsAddress_Licence.clsCity.HouseNumberAddOn = V3.Decrypt(line(9))
                        .clsAddress_Licence.clsState.State = V3.Decrypt(line(10))
                        .clsAddress_Licence.clsCity.clsPostCodeCity.PostCode = V3.Decrypt(line(11))
                        .clsAddress_Licence.clsCity.clsPostCodeCity.District = V3.Decrypt(line(12))
                        .clsLicenceAuthority.CountUser = CLng(V3.Decrypt(line(18)).Split(":")(1))
                        .clsLicenceAuthority.CountExternUser = CLng(V3.Decrypt(line(19)).Split(":")(1))
                        .clsLicenceAuthority.CountMobilLicence = CLng(V3.Decrypt(line(20)).Split(":")(1))
                        .clsLicenceAuthority.CountCashLicense = CLng(V3.Decrypt(line(21)).Split(":")(1))
                        .clsLicenceAuthority.ModuleCommercialAgency = Not V3.Decrypt(line(22)).StartsWith("no")
                        .clsLicenceAuthority.ModuleBilling = Not V3.Decrypt(line(23)).StartsWith("no")
                        .clsLicenceAuthority.ModuleCash = Not V3.Decrypt(line(24)).StartsWith("no")
                        .clsLicenceAuthority.LanguageKit = V3.Decrypt(line(25))
                        .clsLicenceAuthority.ModuleShop1 = Not V3.Decrypt(line(26)).StartsWith("no")
                        .clsLicenceAuthority.ModuleShop2 = Not V3.Decrypt(line(27)).StartsWith("no")
                        .clsLicenceAuthority.ModuleShop3 = Not V3.Decrypt(line(28)).StartsWith("no")
                        .clsLicenceAuthority.ModuleShop4 = Not V3.Decrypt(line(29)).StartsWith("no")
                        .clsLicenceAuthority.ModuleShop5 = Not V3.Decrypt(line(30)).StartsWith("no")
                        .clsLicenceAuthority.ModulePhone = Not V3.Decrypt(line(31)).StartsWith("no")
                        .clsLicenceAuthority.ModuleCTI = Not V3.Decrypt(line(32)).StartsWith("no")
                        .clsLicenceAuthority.ModuleEDI = Not V3.Decrypt(line(33)).StartsWith("no")
                        .clsLicenceAuthority.ModuleNewsletter = Not V3.Decrypt(line(34)).StartsWith("no")
                        .clsLicenceAuthority.ModuleDatanorm = IsDatanorm(LicData.LicenceNumber)
                        .clsLicenceAuthority.ModuleStatisticMap = IsStatisticMap(LicData.LicenceNumber)
                        ' Statement order inside the With block does not change which index is
                        ' read. Only the two helper calls depend on order, because they read
                        ' LicData.LicenceNumber.
                        .clsLicenceAuthority.ModuleSerialNumberManagement = Not V3.Decrypt(line(35)).StartsWith("no")
                        .clsLicenceAuthority.ModuleStock = True
                        .clsLicenceAuthority.ModuleDataUser = True
                        .clsLicenceAuthority.ModuleDataProducer = True
                        .clsLicenceAuthority.ModuleAgreement = True
                        .clsLicenceAuthority.ModuleInventoryImport = True
                    End With
                ' Header 8.0 layout: the 7.0 layout plus the Ebay flag at index 36.
                Case PribeDex.LicenseType.LicenceWithRev_Since_23_04_2014
                    line = IO.File.ReadAllText(PathToLicenceFile).Split("°")
                    Dim V3 As New Cryption
                    With LicData
                        .LicenceNumber = V3.Decrypt(line(1))
                        .PassWord = V3.Decrypt(line(2))
                        .clsAddress_Licence.Company1 = V3.Decrypt(line(3))
                        .clsAddress_Licence.Company2 = V3.Decrypt(line(4))
                        .clsAddress_Licence.Company3 = V3.Decrypt(line(5))
                        .clsAddress_Licence.clsCity.clsPostCodeCity.City = V3.Decrypt(line(6))
                        .clsAddress_Licence.clsCity.clsPostCodeStreet.Street = V3.Decrypt(line(7))
                        .clsAddress_Licence.clsCity.HouseNumber = V3.Decrypt(line(8))
                        .clsAddress_Licence.clsCity.HouseNumberAddOn = V3.Decrypt(line(9))
                        .clsAddress_Licence.clsState.State = V3.Decrypt(line(10))
                        .clsAddress_Licence.clsCity.clsPostCodeCity.PostCode = V3.Decrypt(line(11))
                        .clsAddress_Licence.clsCity.clsPostCodeCity.District = V3.Decrypt(line(12))
                        .clsLicenceAuthority.CountUser = CLng(V3.Decrypt(line(18)).Split(":")(1))
                        .clsLicenceAuthority.CountExternUser = CLng(V3.Decrypt(line(19)).Split(":")(1))
                        .clsLicenceAuthority.CountMobilLicence = CLng(V3.Decrypt(line(20)).Split(":")(1))
                        .clsLicenceAuthority.CountCashLicense = CLng(V3.Decrypt(line(21)).Split(":")(1))
                        .clsLicenceAuthority.ModuleCommercialAgency = Not V3.Decrypt(line(22)).StartsWith("no")
                        .clsLicenceAuthority.ModuleBilling = Not V3.Decrypt(line(23)).StartsWith("no")
                        .clsLicenceAuthority.ModuleCash = Not V3.Decrypt(line(24)).StartsWith("no")
                        .clsLicenceAuthority.LanguageKit = V3.Decrypt(line(25))
                        .clsLicenceAuthority.ModuleShop1 = Not V3.Decrypt(line(26)).StartsWith("no")
                        .clsLicenceAuthority.ModuleShop2 = Not V3.Decrypt(line(27)).StartsWith("no")
                        .clsLicenceAuthority.ModuleShop3 = Not V3.Decrypt(line(28)).StartsWith("no")
                        .clsLicenceAuthority.ModuleShop4 = Not V3.Decrypt(line(29)).StartsWith("no")
                        .clsLicenceAuthority.ModuleShop5 = Not V3.Decrypt(line(30)).StartsWith("no")
                        .clsLicenceAuthority.ModulePhone = Not V3.Decrypt(line(31)).StartsWith("no")
                        .clsLicenceAuthority.ModuleCTI = Not V3.Decrypt(line(32)).StartsWith("no")
                        .clsLicenceAuthority.ModuleEDI = Not V3.Decrypt(line(33)).StartsWith("no")
                        .clsLicenceAuthority.ModuleNewsletter = Not V3.Decrypt(line(34)).StartsWith("no")
                        .clsLicenceAuthority.ModuleDatanorm = IsDatanorm(LicData.LicenceNumber)
                        .clsLicenceAuthority.ModuleStatisticMap = IsStatisticMap(LicData.LicenceNumber)
                        .clsLicenceAuthority.ModuleSerialNumberManagement = Not V3.Decrypt(line(35)).StartsWith("no")
                        .clsLicenceAuthority.ModuleEbay = Not V3.Decrypt(line(36)).StartsWith("no")
                        .clsLicenceAuthority.ModuleStock = True
                        .clsLicenceAuthority.ModuleDataUser = True
                        .clsLicenceAuthority.ModuleDataProducer = True
                        .clsLicenceAuthority.ModuleAgreement = True
                        .clsLicenceAuthority.ModuleInventoryImport = True
                    End With
                ' Header 9.0 layout: the 8.0 layout plus the customer-portal ticket flag at index
                ' 37.
                Case PribeDex.LicenseType.LicenceWithRev_Since_13_04_2015
                    line = IO.File.ReadAllText(PathToLicenceFile).Split("°")
                    Dim V3 As New Cryption
                    With LicData
                        .LicenceNumber = V3.Decrypt(line(1))
                        .PassWord = V3.Decrypt(line(2))
                        .clsAddress_Licence.Company1 = V3.Decrypt(line(3))
                        .clsAddress_Licence.Company2 = V3.Decrypt(line(4))
                        .clsAddress_Licence.Company3 = V3.Decrypt(line(5))
                        .clsAddress_Licence.clsCity.clsPostCodeCity.City = V3.Decrypt(line(6))
                        .clsAddress_Licence.clsCity.clsPostCodeStreet.Street = V3.Decrypt(line(7))
                        .clsAddress_Licence.clsCity.HouseNumber = V3.Decrypt(line(8))
                        .clsAddress_Licence.clsCity.HouseNumberAddOn = V3.Decrypt(line(9))
                        .clsAddress_Licence.clsState.State = V3.Decrypt(line(10))
                        .clsAddress_Licence.clsCity.clsPostCodeCity.PostCode = V3.Decrypt(line(11))
                        .clsAddress_Licence.clsCity.clsPostCodeCity.District = V3.Decrypt(line(12))
                        .clsLicenceAuthority.CountUser = CLng(V3.Decrypt(line(18)).Split(":")(1))
                        .clsLicenceAuthority.CountExternUser = CLng(V3.Decrypt(line(19)).Split(":")(1))
                        .clsLicenceAuthority.CountMobilLicence = CLng(V3.Decrypt(line(20)).Split(":")(1))
                        .clsLicenceAuthority.CountCashLicense = CLng(V3.Decrypt(line(21)).Split(":")(1))
                        .clsLicenceAuthority.ModuleCommercialAgency = Not V3.Decrypt(line(22)).StartsWith("no")
                        .clsLicenceAuthority.ModuleBilling = Not V3.Decrypt(line(23)).StartsWith("no")
                        .clsLicenceAuthority.ModuleCash = Not V3.Decrypt(line(24)).StartsWith("no")
                        .clsLicenceAuthority.LanguageKit = V3.Decrypt(line(25))
                        .clsLicenceAuthority.ModuleShop1 = Not V3.Decrypt(line(26)).StartsWith("no")
                        .clsLicenceAuthority.ModuleShop2 = Not V3.Decrypt(line(27)).StartsWith("no")
                        .clsLicenceAuthority.ModuleShop3 = Not V3.Decrypt(line(28)).StartsWith("no")
                        .clsLicenceAuthority.ModuleShop4 = Not V3.Decrypt(line(29)).StartsWith("no")
                        .clsLicenceAuthority.ModuleShop5 = Not V3.Decrypt(line(30)).StartsWith("no")
                        .clsLicenceAuthority.ModulePhone = Not V3.Decrypt(line(31)).StartsWith("no")
                        .clsLicenceAuthority.ModuleCTI = Not V3.Decrypt(line(32)).StartsWith("no")
                        .clsLicenceAuthority.ModuleEDI = Not V3.Decrypt(line(33)).StartsWith("no")
                        .clsLicenceAuthority.ModuleNewsletter = Not V3.Decrypt(line(34)).StartsWith("no")
                        .clsLicenceAuthority.ModuleDatanorm = IsDatanorm(LicData.LicenceNumber)
                        .clsLicenceAuthority.ModuleStatisticMap = IsStatisticMap(LicData.LicenceNumber)
                        .clsLicenceAuthority.ModuleSerialNumberManagement = Not V3.Decrypt(line(35)).StartsWith("no")
                        .clsLicenceAuthority.ModuleEbay = Not V3.Decrypt(line(36)).StartsWith("no")
                        .clsLicenceAuthority.ModuleCustomerPortal_Ticket = Not V3.Decrypt(line(37)).StartsWith("no")
                        .clsLicenceAuthority.ModuleStock = True
                        .clsLicenceAuthority.ModuleDataUser = True
                        .clsLicenceAuthority.ModuleDataProducer = True
                        .clsLicenceAuthority.ModuleAgreement = True
                        .clsLicenceAuthority.ModuleInventoryImport = True
                    End With
                ' Header 10.0 layout: index 37 now holds the customer-portal agreement flag, 38
                ' the document flag and 39 the ticket flag.
                Case PribeDex.LicenseType.LicenceWithRev_Since_30_10_2017
                    line = IO.File.ReadAllText(PathToLicenceFile).Split("°")
                    Dim V3 As New Cryption
                    With LicData
                        .LicenceNumber = V3.Decrypt(line(1))
                        .PassWord = V3.Decrypt(line(2))
                        .clsAddress_Licence.Company1 = V3.Decrypt(line(3))
                        .clsAddress_Licence.Company2 = V3.Decrypt(line(4))
                        .clsAddress_Licence.Company3 = V3.Decrypt(line(5))
                        .clsAddress_Licence.clsCity.clsPostCodeCity.City = V3.Decrypt(line(6))
                        .clsAddress_Licence.clsCity.clsPostCodeStreet.Street = V3.Decrypt(line(7))
                        .clsAddress_Licence.clsCity.HouseNumber = V3.Decrypt(line(8))
                        .clsAddress_Licence.clsCity.HouseNumberAddOn = V3.Decrypt(line(9))
                        .clsAddress_Licence.clsState.State = V3.Decrypt(line(10))
                        .clsAddress_Licence.clsCity.clsPostCodeCity.PostCode = V3.Decrypt(line(11))
                        .clsAddress_Licence.clsCity.clsPostCodeCity.District = V3.Decrypt(line(12))
                        .clsLicenceAuthority.CountUser = CLng(V3.Decrypt(line(18)).Split(":")(1))
                        .clsLicenceAuthority.CountExternUser = CLng(V3.Decrypt(line(19)).Split(":")(1))
                        .clsLicenceAuthority.CountMobilLicence = CLng(V3.Decrypt(line(20)).Split(":")(1))
                        .clsLicenceAuthority.CountCashLicense = CLng(V3.Decrypt(line(21)).Split(":")(1))
                        .clsLicenceAuthority.ModuleCommercialAgency = Not V3.Decrypt(line(22)).StartsWith("no")
                        .clsLicenceAuthority.ModuleBilling = Not V3.Decrypt(line(23)).StartsWith("no")
                        .clsLicenceAuthority.ModuleCash = Not V3.Decrypt(line(24)).StartsWith("no")
                        .clsLicenceAuthority.LanguageKit = V3.Decrypt(line(25))
                        .clsLicenceAuthority.ModuleShop1 = Not V3.Decrypt(line(26)).StartsWith("no")
                        .clsLicenceAuthority.ModuleShop2 = Not V3.Decrypt(line(27)).StartsWith("no")
                        .clsLicenceAuthority.ModuleShop3 = Not V3.Decrypt(line(28)).StartsWith("no")
                        .clsLicenceAuthority.ModuleShop4 = Not V3.Decrypt(line(29)).StartsWith("no")
                        .clsLicenceAuthority.ModuleShop5 = Not V3.Decrypt(line(30)).StartsWith("no")
                        .clsLicenceAuthority.ModulePhone = Not V3.Decrypt(line(31)).StartsWith("no")
                        .clsLicenceAuthority.ModuleCTI = Not V3.Decrypt(line(32)).StartsWith("no")
                        .clsLicenceAuthority.ModuleEDI = Not V3.Decrypt(line(33)).StartsWith("no")
                        .clsLicenceAuthority.ModuleNewsletter = Not V3.Decrypt(line(34)).StartsWith("no")
                        .clsLicenceAuthority.ModuleDatanorm = IsDatanorm(LicData.LicenceNumber)
                        .clsLicenceAuthority.ModuleStatisticMap = IsStatisticMap(LicData.LicenceNumber)
                        .clsLicenceAuthority.ModuleSerialNumberManagement = Not V3.Decrypt(line(35)).StartsWith("no")
                        .clsLicenceAuthority.ModuleEbay = Not V3.Decrypt(line(36)).StartsWith("no")
                        .clsLicenceAuthority.ModuleCustomerPortal_Agreement = Not V3.Decrypt(line(37)).StartsWith("no")
                        .clsLicenceAuthority.ModuleCustomerPortal_Document = Not V3.Decrypt(line(38)).StartsWith("no")
                        .clsLicenceAuthority.ModuleCustomerPortal_Ticket = Not V3.Decrypt(line(39)).StartsWith("no")
                        .clsLicenceAuthority.ModuleStock = True
                        .clsLicenceAuthority.ModuleDataUser = True
                        .clsLicenceAuthority.ModuleDataProducer = True
                        .clsLicenceAuthority.ModuleAgreement = True
                        .clsLicenceAuthority.ModuleInventoryImport = True
                    End With

                ' Header 11.0 layout. Calendar and Agent3 follow at 40 and 41. Datanorm and
                ' statistic map are now read from fields 42 and 43 instead of the helper
                ' functions. Stock movement and collective bill follow at 44 and 45.
                Case PribeDex.LicenseType.LicenceWithRev_Since_2020_12_16
                    line = IO.File.ReadAllText(PathToLicenceFile).Split("°")
                    Dim V3 As New Cryption

                    With LicData
                        .LicenceNumber = V3.Decrypt(line(1))
                        .PassWord = V3.Decrypt(line(2))
                        .clsAddress_Licence.Company1 = V3.Decrypt(line(3))
                        .clsAddress_Licence.Company2 = V3.Decrypt(line(4))
                        .clsAddress_Licence.Company3 = V3.Decrypt(line(5))
                        .clsAddress_Licence.clsCity.clsPostCodeCity.City = V3.Decrypt(line(6))
                        .clsAddress_Licence.clsCity.clsPostCodeStreet.Street = V3.Decrypt(line(7))
                        .clsAddress_Licence.clsCity.HouseNumber = V3.Decrypt(line(8))
                        .clsAddress_Licence.clsCity.HouseNumberAddOn = V3.Decrypt(line(9))
                        .clsAddress_Licence.clsState.State = V3.Decrypt(line(10))
                        .clsAddress_Licence.clsCity.clsPostCodeCity.PostCode = V3.Decrypt(line(11))
                        .clsAddress_Licence.clsCity.clsPostCodeCity.District = V3.Decrypt(line(12))
                        .clsLicenceAuthority.CountUser = CLng(V3.Decrypt(line(18)).Split(":")(1))
                        .clsLicenceAuthority.CountExternUser = CLng(V3.Decrypt(line(19)).Split(":")(1))
                        .clsLicenceAuthority.CountMobilLicence = CLng(V3.Decrypt(line(20)).Split(":")(1))
                        .clsLicenceAuthority.CountCashLicense = CLng(V3.Decrypt(line(21)).Split(":")(1))
                        .clsLicenceAuthority.ModuleCommercialAgency = Not V3.Decrypt(line(22)).StartsWith("no")
                        .clsLicenceAuthority.ModuleBilling = Not V3.Decrypt(line(23)).StartsWith("no")
                        .clsLicenceAuthority.ModuleCash = Not V3.Decrypt(line(24)).StartsWith("no")
                        .clsLicenceAuthority.LanguageKit = V3.Decrypt(line(25))
                        .clsLicenceAuthority.ModuleShop1 = Not V3.Decrypt(line(26)).StartsWith("no")
                        .clsLicenceAuthority.ModuleShop2 = Not V3.Decrypt(line(27)).StartsWith("no")
                        .clsLicenceAuthority.ModuleShop3 = Not V3.Decrypt(line(28)).StartsWith("no")
                        .clsLicenceAuthority.ModuleShop4 = Not V3.Decrypt(line(29)).StartsWith("no")
                        .clsLicenceAuthority.ModuleShop5 = Not V3.Decrypt(line(30)).StartsWith("no")
                        .clsLicenceAuthority.ModulePhone = Not V3.Decrypt(line(31)).StartsWith("no")
                        .clsLicenceAuthority.ModuleCTI = Not V3.Decrypt(line(32)).StartsWith("no")
                        .clsLicenceAuthority.ModuleEDI = Not V3.Decrypt(line(33)).StartsWith("no")
                        .clsLicenceAuthority.ModuleNewsletter = Not V3.Decrypt(line(34)).StartsWith("no")
                        .clsLicenceAuthority.ModuleSerialNumberManagement = Not V3.Decrypt(line(35)).StartsWith("no")
                        .clsLicenceAuthority.ModuleEbay = Not V3.Decrypt(line(36)).StartsWith("no")
                        .clsLicenceAuthority.ModuleCustomerPortal_Agreement = Not V3.Decrypt(line(37)).StartsWith("no")
                        .clsLicenceAuthority.ModuleCustomerPortal_Document = Not V3.Decrypt(line(38)).StartsWith("no")
                        .clsLicenceAuthority.ModuleCustomerPortal_Ticket = Not V3.Decrypt(line(39)).StartsWith("no")
                        .clsLicenceAuthority.ModuleCalendar = Not V3.Decrypt(line(40)).StartsWith("no")
                        .clsLicenceAuthority.ModuleAgent3 = Not V3.Decrypt(line(41)).StartsWith("no")
                        .clsLicenceAuthority.ModuleDatanorm = Not V3.Decrypt(line(42)).StartsWith("no")
                        .clsLicenceAuthority.ModuleStatisticMap = Not V3.Decrypt(line(43)).StartsWith("no")
                        .clsLicenceAuthority.ArticleStockMovement_OnlyDelivery = Not V3.Decrypt(line(44)).StartsWith("no")
                        .clsLicenceAuthority.CollectiveBillPrint = Not V3.Decrypt(line(45)).StartsWith("no")
                        ' Kanban is not stored in this layout. It is True when either of the two
                        ' mdlConst checks on the decoded number returns True, and Or evaluates
                        ' both calls.
                        .clsLicenceAuthority.ModuleKanban = mdlConst.IsCS(LicData.LicenceNumber) Or mdlConst.IsCode0096595(LicData.LicenceNumber)
                        .clsLicenceAuthority.ModuleStock = True
                        .clsLicenceAuthority.ModuleDataUser = True
                        .clsLicenceAuthority.ModuleDataProducer = True
                        .clsLicenceAuthority.ModuleAgreement = True
                        .clsLicenceAuthority.ModuleInventoryImport = True

                    End With

                ' Header 12.0 layout: the 11.0 layout with kanban stored in the file at index 46.
                Case PribeDex.LicenseType.LicenceWithRev_Since_2021_07_27
                    line = IO.File.ReadAllText(PathToLicenceFile).Split("°")
                    Dim V3 As New Cryption

                    With LicData
                        .LicenceNumber = V3.Decrypt(line(1))
                        .PassWord = V3.Decrypt(line(2))
                        .clsAddress_Licence.Company1 = V3.Decrypt(line(3))
                        .clsAddress_Licence.Company2 = V3.Decrypt(line(4))
                        .clsAddress_Licence.Company3 = V3.Decrypt(line(5))
                        .clsAddress_Licence.clsCity.clsPostCodeCity.City = V3.Decrypt(line(6))
                        .clsAddress_Licence.clsCity.clsPostCodeStreet.Street = V3.Decrypt(line(7))
                        .clsAddress_Licence.clsCity.HouseNumber = V3.Decrypt(line(8))
                        .clsAddress_Licence.clsCity.HouseNumberAddOn = V3.Decrypt(line(9))
                        .clsAddress_Licence.clsState.State = V3.Decrypt(line(10))
                        .clsAddress_Licence.clsCity.clsPostCodeCity.PostCode = V3.Decrypt(line(11))
                        .clsAddress_Licence.clsCity.clsPostCodeCity.District = V3.Decrypt(line(12))
                        .clsLicenceAuthority.CountUser = CLng(V3.Decrypt(line(18)).Split(":")(1))
                        .clsLicenceAuthority.CountExternUser = CLng(V3.Decrypt(line(19)).Split(":")(1))
                        .clsLicenceAuthority.CountMobilLicence = CLng(V3.Decrypt(line(20)).Split(":")(1))
                        .clsLicenceAuthority.CountCashLicense = CLng(V3.Decrypt(line(21)).Split(":")(1))
                        .clsLicenceAuthority.ModuleCommercialAgency = Not V3.Decrypt(line(22)).StartsWith("no")
                        .clsLicenceAuthority.ModuleBilling = Not V3.Decrypt(line(23)).StartsWith("no")
                        .clsLicenceAuthority.ModuleCash = Not V3.Decrypt(line(24)).StartsWith("no")
                        .clsLicenceAuthority.LanguageKit = V3.Decrypt(line(25))
                        .clsLicenceAuthority.ModuleShop1 = Not V3.Decrypt(line(26)).StartsWith("no")
                        .clsLicenceAuthority.ModuleShop2 = Not V3.Decrypt(line(27)).StartsWith("no")
                        .clsLicenceAuthority.ModuleShop3 = Not V3.Decrypt(line(28)).StartsWith("no")
                        .clsLicenceAuthority.ModuleShop4 = Not V3.Decrypt(line(29)).StartsWith("no")
                        .clsLicenceAuthority.ModuleShop5 = Not V3.Decrypt(line(30)).StartsWith("no")
                        .clsLicenceAuthority.ModulePhone = Not V3.Decrypt(line(31)).StartsWith("no")
                        .clsLicenceAuthority.ModuleCTI = Not V3.Decrypt(line(32)).StartsWith("no")
                        .clsLicenceAuthority.ModuleEDI = Not V3.Decrypt(line(33)).StartsWith("no")
                        .clsLicenceAuthority.ModuleNewsletter = Not V3.Decrypt(line(34)).StartsWith("no")
                        .clsLicenceAuthority.ModuleSerialNumberManagement = Not V3.Decrypt(line(35)).StartsWith("no")
                        .clsLicenceAuthority.ModuleEbay = Not V3.Decrypt(line(36)).StartsWith("no")
                        .clsLicenceAuthority.ModuleCustomerPortal_Agreement = Not V3.Decrypt(line(37)).StartsWith("no")
                        .clsLicenceAuthority.ModuleCustomerPortal_Document = Not V3.Decrypt(line(38)).StartsWith("no")
                        .clsLicenceAuthority.ModuleCustomerPortal_Ticket = Not V3.Decrypt(line(39)).StartsWith("no")
                        .clsLicenceAuthority.ModuleCalendar = Not V3.Decrypt(line(40)).StartsWith("no")
                        .clsLicenceAuthority.ModuleAgent3 = Not V3.Decrypt(line(41)).StartsWith("no")
                        .clsLicenceAuthority.ModuleDatanorm = Not V3.Decrypt(line(42)).StartsWith("no")
                        .clsLicenceAuthority.ModuleStatisticMap = Not V3.Decrypt(line(43)).StartsWith("no")
                        .clsLicenceAuthority.ArticleStockMovement_OnlyDelivery = Not V3.Decrypt(line(44)).StartsWith("no")
                        .clsLicenceAuthority.CollectiveBillPrint = Not V3.Decrypt(line(45)).StartsWith("no")
                        .clsLicenceAuthority.ModuleKanban = Not V3.Decrypt(line(46)).StartsWith("no")
                        .clsLicenceAuthority.ModuleStock = True
                        .clsLicenceAuthority.ModuleDataUser = True
                        .clsLicenceAuthority.ModuleDataProducer = True
                        .clsLicenceAuthority.ModuleAgreement = True
                        .clsLicenceAuthority.ModuleInventoryImport = True

                    End With

                ' Header 13.0 layout: XBill is inserted at index 34, moving newsletter and every
                ' later flag one index up, so kanban is read from 47. Only the header version, not
                ' the field count, tells this layout apart from 12.0.
                Case PribeDex.LicenseType.LicenceWithRev_Since_2023_02_10
                    line = IO.File.ReadAllText(PathToLicenceFile).Split("°")
                    Dim V4 As New Cryption

                    With LicData
                        .LicenceNumber = V4.Decrypt(line(1))
                        .PassWord = V4.Decrypt(line(2))
                        .clsAddress_Licence.Company1 = V4.Decrypt(line(3))
                        .clsAddress_Licence.Company2 = V4.Decrypt(line(4))
                        .clsAddress_Licence.Company3 = V4.Decrypt(line(5))
                        .clsAddress_Licence.clsCity.clsPostCodeCity.City = V4.Decrypt(line(6))
                        .clsAddress_Licence.clsCity.clsPostCodeStreet.Street = V4.Decrypt(line(7))
                        .clsAddress_Licence.clsCity.HouseNumber = V4.Decrypt(line(8))
                        .clsAddress_Licence.clsCity.HouseNumberAddOn = V4.Decrypt(line(9))
                        .clsAddress_Licence.clsState.State = V4.Decrypt(line(10))
                        .clsAddress_Licence.clsCity.clsPostCodeCity.PostCode = V4.Decrypt(line(11))
                        .clsAddress_Licence.clsCity.clsPostCodeCity.District = V4.Decrypt(line(12))
                        .clsLicenceAuthority.CountUser = CLng(V4.Decrypt(line(18)).Split(":")(1))
                        .clsLicenceAuthority.CountExternUser = CLng(V4.Decrypt(line(19)).Split(":")(1))
                        .clsLicenceAuthority.CountMobilLicence = CLng(V4.Decrypt(line(20)).Split(":")(1))
                        .clsLicenceAuthority.CountCashLicense = CLng(V4.Decrypt(line(21)).Split(":")(1))
                        .clsLicenceAuthority.ModuleCommercialAgency = Not V4.Decrypt(line(22)).StartsWith("no")
                        .clsLicenceAuthority.ModuleBilling = Not V4.Decrypt(line(23)).StartsWith("no")
                        .clsLicenceAuthority.ModuleCash = Not V4.Decrypt(line(24)).StartsWith("no")
                        .clsLicenceAuthority.LanguageKit = V4.Decrypt(line(25))
                        .clsLicenceAuthority.ModuleShop1 = Not V4.Decrypt(line(26)).StartsWith("no")
                        .clsLicenceAuthority.ModuleShop2 = Not V4.Decrypt(line(27)).StartsWith("no")
                        .clsLicenceAuthority.ModuleShop3 = Not V4.Decrypt(line(28)).StartsWith("no")
                        .clsLicenceAuthority.ModuleShop4 = Not V4.Decrypt(line(29)).StartsWith("no")
                        .clsLicenceAuthority.ModuleShop5 = Not V4.Decrypt(line(30)).StartsWith("no")
                        .clsLicenceAuthority.ModulePhone = Not V4.Decrypt(line(31)).StartsWith("no")
                        .clsLicenceAuthority.ModuleCTI = Not V4.Decrypt(line(32)).StartsWith("no")
                        .clsLicenceAuthority.ModuleEDI = Not V4.Decrypt(line(33)).StartsWith("no")
                        ' XBill takes index 34, the place newsletter held in the 12.0 layout.
                        .clsLicenceAuthority.ModuleXBill = Not V4.Decrypt(line(34)).StartsWith("no")
                        .clsLicenceAuthority.ModuleNewsletter = Not V4.Decrypt(line(35)).StartsWith("no")
                        .clsLicenceAuthority.ModuleSerialNumberManagement = Not V4.Decrypt(line(36)).StartsWith("no")
                        .clsLicenceAuthority.ModuleEbay = Not V4.Decrypt(line(37)).StartsWith("no")
                        .clsLicenceAuthority.ModuleCustomerPortal_Agreement = Not V4.Decrypt(line(38)).StartsWith("no")
                        .clsLicenceAuthority.ModuleCustomerPortal_Document = Not V4.Decrypt(line(39)).StartsWith("no")
                        .clsLicenceAuthority.ModuleCustomerPortal_Ticket = Not V4.Decrypt(line(40)).StartsWith("no")
                        .clsLicenceAuthority.ModuleCalendar = Not V4.Decrypt(line(41)).StartsWith("no")
                        .clsLicenceAuthority.ModuleAgent3 = Not V4.Decrypt(line(42)).StartsWith("no")
                        .clsLicenceAuthority.ModuleDatanorm = Not V4.Decrypt(line(43)).StartsWith("no")
                        .clsLicenceAuthority.ModuleStatisticMap = Not V4.Decrypt(line(44)).StartsWith("no")
                        .clsLicenceAuthority.ArticleStockMovement_OnlyDelivery = Not V4.Decrypt(line(45)).StartsWith("no")
                        .clsLicenceAuthority.CollectiveBillPrint = Not V4.Decrypt(line(46)).StartsWith("no")
                        .clsLicenceAuthority.ModuleKanban = Not V4.Decrypt(line(47)).StartsWith("no")
                        .clsLicenceAuthority.ModuleStock = True
                        .clsLicenceAuthority.ModuleDataUser = True
                        .clsLicenceAuthority.ModuleDataProducer = True
                        .clsLicenceAuthority.ModuleAgreement = True
                        .clsLicenceAuthority.ModuleInventoryImport = True

                    End With


                ' Header 14.0 layout, the one both CreateLicenceFile overloads write: the 13.0
                ' layout plus time tracking at index 48. The writer's closing "°" adds an empty
                ' element at index 49, which nothing reads.
                Case PribeDex.LicenseType.LicenceWithRev_Since_2023_08_28
                    line = IO.File.ReadAllText(PathToLicenceFile).Split("°")
                    Dim V4 As New Cryption

                    With LicData
                        .LicenceNumber = V4.Decrypt(line(1))
                        .PassWord = V4.Decrypt(line(2))
                        .clsAddress_Licence.Company1 = V4.Decrypt(line(3))
                        .clsAddress_Licence.Company2 = V4.Decrypt(line(4))
                        .clsAddress_Licence.Company3 = V4.Decrypt(line(5))
                        .clsAddress_Licence.clsCity.clsPostCodeCity.City = V4.Decrypt(line(6))
                        .clsAddress_Licence.clsCity.clsPostCodeStreet.Street = V4.Decrypt(line(7))
                        .clsAddress_Licence.clsCity.HouseNumber = V4.Decrypt(line(8))
                        .clsAddress_Licence.clsCity.HouseNumberAddOn = V4.Decrypt(line(9))
                        .clsAddress_Licence.clsState.State = V4.Decrypt(line(10))
                        .clsAddress_Licence.clsCity.clsPostCodeCity.PostCode = V4.Decrypt(line(11))
                        .clsAddress_Licence.clsCity.clsPostCodeCity.District = V4.Decrypt(line(12))
                        .clsLicenceAuthority.CountUser = CLng(V4.Decrypt(line(18)).Split(":")(1))
                        .clsLicenceAuthority.CountExternUser = CLng(V4.Decrypt(line(19)).Split(":")(1))
                        .clsLicenceAuthority.CountMobilLicence = CLng(V4.Decrypt(line(20)).Split(":")(1))
                        .clsLicenceAuthority.CountCashLicense = CLng(V4.Decrypt(line(21)).Split(":")(1))
                        .clsLicenceAuthority.ModuleCommercialAgency = Not V4.Decrypt(line(22)).StartsWith("no")
                        .clsLicenceAuthority.ModuleBilling = Not V4.Decrypt(line(23)).StartsWith("no")
                        .clsLicenceAuthority.ModuleCash = Not V4.Decrypt(line(24)).StartsWith("no")
                        .clsLicenceAuthority.LanguageKit = V4.Decrypt(line(25))
                        .clsLicenceAuthority.ModuleShop1 = Not V4.Decrypt(line(26)).StartsWith("no")
                        .clsLicenceAuthority.ModuleShop2 = Not V4.Decrypt(line(27)).StartsWith("no")
                        .clsLicenceAuthority.ModuleShop3 = Not V4.Decrypt(line(28)).StartsWith("no")
                        .clsLicenceAuthority.ModuleShop4 = Not V4.Decrypt(line(29)).StartsWith("no")
                        .clsLicenceAuthority.ModuleShop5 = Not V4.Decrypt(line(30)).StartsWith("no")
                        .clsLicenceAuthority.ModulePhone = Not V4.Decrypt(line(31)).StartsWith("no")
                        .clsLicenceAuthority.ModuleCTI = Not V4.Decrypt(line(32)).StartsWith("no")
                        .clsLicenceAuthority.ModuleEDI = Not V4.Decrypt(line(33)).StartsWith("no")
                        .clsLicenceAuthority.ModuleXBill = Not V4.Decrypt(line(34)).StartsWith("no")
                        .clsLicenceAuthority.ModuleNewsletter = Not V4.Decrypt(line(35)).StartsWith("no")
                        .clsLicenceAuthority.ModuleSerialNumberManagement = Not V4.Decrypt(line(36)).StartsWith("no")
                        .clsLicenceAuthority.ModuleEbay = Not V4.Decrypt(line(37)).StartsWith("no")
                        .clsLicenceAuthority.ModuleCustomerPortal_Agreement = Not V4.Decrypt(line(38)).StartsWith("no")
                        .clsLicenceAuthority.ModuleCustomerPortal_Document = Not V4.Decrypt(line(39)).StartsWith("no")
                        .clsLicenceAuthority.ModuleCustomerPortal_Ticket = Not V4.Decrypt(line(40)).StartsWith("no")
                        .clsLicenceAuthority.ModuleCalendar = Not V4.Decrypt(line(41)).StartsWith("no")
                        .clsLicenceAuthority.ModuleAgent3 = Not V4.Decrypt(line(42)).StartsWith("no")
                        .clsLicenceAuthority.ModuleDatanorm = Not V4.Decrypt(line(43)).StartsWith("no")
                        .clsLicenceAuthority.ModuleStatisticMap = Not V4.Decrypt(line(44)).StartsWith("no")
                        .clsLicenceAuthority.ArticleStockMovement_OnlyDelivery = Not V4.Decrypt(line(45)).StartsWith("no")
                        .clsLicenceAuthority.CollectiveBillPrint = Not V4.Decrypt(line(46)).StartsWith("no")
                        .clsLicenceAuthority.ModuleKanban = Not V4.Decrypt(line(47)).StartsWith("no")
                        ' Index 48 is the last field CreateLicenceFile writes.
                        .clsLicenceAuthority.ModuleTimeTracking = Not V4.Decrypt(line(48)).StartsWith("no")
                        .clsLicenceAuthority.ModuleStock = True
                        .clsLicenceAuthority.ModuleDataUser = True
                        .clsLicenceAuthority.ModuleDataProducer = True
                        .clsLicenceAuthority.ModuleAgreement = True
                        .clsLicenceAuthority.ModuleInventoryImport = True

                    End With


            End Select

            ' On success the decoded object is returned; any exception above returns Nothing
            ' instead.
            Return LicData
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Builds the four-character insert that CreateLicenceFile places after the first seven
    ''' characters of the licence ident. For an 8-character number ending in a letter, it is the
    ''' lowercase letter, the letter's two-digit position in the alphabet, and the uppercase letter,
    ''' so "0001234C" gives "c03C". Any other length, or a last character outside A to Z after
    ''' ToUpper, gives "". A null number throws at Length.
    ''' </summary>
    Public Shared Function GetTempKey(AgreementNumber As String) As String
        Dim strTmpKey As String = ""
        If AgreementNumber.Length = 8 Then
            ' The lowercase first character of the result makes the ident's first 8 characters
            ' equal the lowercased licence number, which is what isLicenceValid compares for
            ' header files.
            Select Case AgreementNumber.Substring(7, 1).ToUpper
                Case "A"
                    strTmpKey = "a01A"
                Case "B"
                    strTmpKey = "b02B"
                Case "C"
                    strTmpKey = "c03C"
                Case "D"
                    strTmpKey = "d04D"
                Case "E"
                    strTmpKey = "e05E"
                Case "F"
                    strTmpKey = "f06F"
                Case "G"
                    strTmpKey = "g07G"
                Case "H"
                    strTmpKey = "h08H"
                Case "I"
                    strTmpKey = "i09I"
                Case "J"
                    strTmpKey = "j10J"
                Case "K"
                    strTmpKey = "k11K"
                Case "L"
                    strTmpKey = "l12L"
                Case "M"
                    strTmpKey = "m13M"
                Case "N"
                    strTmpKey = "n14N"
                Case "O"
                    strTmpKey = "o15O"
                Case "P"
                    strTmpKey = "p16P"
                Case "Q"
                    strTmpKey = "q17Q"
                Case "R"
                    strTmpKey = "r18R"
                Case "S"
                    strTmpKey = "s19S"
                Case "T"
                    strTmpKey = "t20T"
                Case "U"
                    strTmpKey = "u21U"
                Case "V"
                    strTmpKey = "v22V"
                Case "W"
                    strTmpKey = "w23W"
                Case "X"
                    strTmpKey = "x24X"
                Case "Y"
                    strTmpKey = "y25Y"
                Case "Z"
                    strTmpKey = "z26Z"
            End Select
        End If
        Return strTmpKey
    End Function

    ''' <summary>
    ''' Writes a licence file in the header 14.0 layout from a clsLicenceData, so isLicenceValid
    ''' reports the newest layout and getLicenceByFileName reads every field back from the index it
    ''' was written to. The ident is built from the number's first 7 characters, the temp key, the
    ''' first letter of Company1, characters 3 to 5 of the post code and the first letter of the
    ''' city. Only the first 8 decoded characters of the ident are checked on reading.
    ''' </summary>
    Public Shared Sub CreateLicenceFile(LicenceFilePath As String, LicenceData As JalraTor.Shared.SharedStructure.CSStructure.clsLicenceData)

        Dim strFileData As String = ""
        ' The temp key depends only on the last character of the licence number.
        Dim strTmpKey As String = GetTempKey(LicenceData.LicenceNumber)

        Dim strStatus As String = ""
        CsCipher(strStatus, "CIPHER_KEY_PLACEHOLDER", "")

        Dim V4 As New Cryption
        ' Each optional part is left out when its source is too short. Example: number "0001234A",
        ' Company1 "Alpha", post code "12345" and city "Delta" give "0001234" + "a01A" + "A" +
        ' "345" + "D" = "0001234a01AA345D". A number shorter than 7 characters makes Substring
        ' throw.
        Dim strLicenceIdent As String = V4.Encrypt(LicenceData.LicenceNumber.Substring(0, 7) & strTmpKey &
                                                    If(LicenceData.clsAddress_Licence.Company1.Length >= 1, LicenceData.clsAddress_Licence.Company1.Substring(0, 1), "") &
                                                    If(LicenceData.clsAddress_Licence.clsCity.clsPostCodeCity.PostCode.Length >= 5, LicenceData.clsAddress_Licence.clsCity.clsPostCodeCity.PostCode.Substring(2, 3), "") &
                                                    If(LicenceData.clsAddress_Licence.clsCity.clsPostCodeCity.City.Length >= 1, LicenceData.clsAddress_Licence.clsCity.clsPostCodeCity.City.Substring(0, 1), ""))
        ' The header line comes first, then the encrypted ident, and "°" ends every field,
        ' including the last one. The body that follows must match the 14.0 Case of
        ' getLicenceByFileName index for index: 1 number, 2 password, 3 to 12 address, 13 to 16
        ' empty, 17 the text "CSSQL", 18 to 21 counts as "label:number", 22 onward the flags.
        strFileData = strFileData & "Lizenzversion 14.0" & vbCrLf & strLicenceIdent & "°"
        strStatus = ""
        CsCipher(strStatus, strLicenceIdent, "")
        ' Each flag is written as its name or as "no" plus its name, and the reader only tests for
        ' the "no" prefix, so the trailing space in "Vertreter3 " has no effect. Two flags are
        ' derived: commercial agency is written when billing or commercial agency is set, and cash
        ' when the cash flag is set or the cash count is above 0. A licence with 2 cash seats
        ' therefore reads back with ModuleCash True. Language is always written as "Deutschland".
        strFileData = strFileData & V4.Encrypt(LicenceData.LicenceNumber) & "°" & V4.Encrypt(LicenceData.PassWord) & "°" & V4.Encrypt(LicenceData.clsAddress_Licence.Company1) & "°" & V4.Encrypt(LicenceData.clsAddress_Licence.Company2) & "°" & V4.Encrypt(LicenceData.clsAddress_Licence.Company3) & "°" & V4.Encrypt(LicenceData.clsAddress_Licence.clsCity.clsPostCodeCity.City) & "°" & V4.Encrypt(LicenceData.clsAddress_Licence.clsCity.clsPostCodeStreet.Street) & "°" & V4.Encrypt(LicenceData.clsAddress_Licence.clsCity.HouseNumber) & "°" & V4.Encrypt(LicenceData.clsAddress_Licence.clsCity.HouseNumberAddOn) & "°" & V4.Encrypt(LicenceData.clsAddress_Licence.clsState.State) & "°" & V4.Encrypt(LicenceData.clsAddress_Licence.clsCity.clsPostCodeCity.PostCode) & "°" & V4.Encrypt(LicenceData.clsAddress_Licence.clsCity.clsPostCodeCity.District) & "°" & V4.Encrypt("") & "°" & V4.Encrypt("") & "°" & V4.Encrypt("") & "°" & V4.Encrypt("") & "°" & V4.Encrypt("CSSQL") & "°" & V4.Encrypt("Benutzer:" & LicenceData.clsLicenceAuthority.CountUser) & "°" & V4.Encrypt("ExterneBenutzter:" & LicenceData.clsLicenceAuthority.CountExternUser) & "°" & V4.Encrypt("MobileLizenzen:" & LicenceData.clsLicenceAuthority.CountMobilLicence) & "°" & V4.Encrypt("KassenLizenzen:" & LicenceData.clsLicenceAuthority.CountCashLicense) & "°" & V4.Encrypt(If((LicenceData.clsLicenceAuthority.ModuleBilling Or LicenceData.clsLicenceAuthority.ModuleCommercialAgency), "Handelsvertretung", "noHandelsvertretung")) & "°" & V4.Encrypt(If(LicenceData.clsLicenceAuthority.ModuleBilling, "Fakturation", "noFakturation")) & "°" & V4.Encrypt(If((LicenceData.clsLicenceAuthority.ModuleCash Or LicenceData.clsLicenceAuthority.CountCashLicense > 0), "Kasse", "noKasse")) & "°" & V4.Encrypt("Deutschland") & "°" & V4.Encrypt(If(LicenceData.clsLicenceAuthority.ModuleShop1, "Shop1", "noShop1")) & "°" & V4.Encrypt(If(LicenceData.clsLicenceAuthority.ModuleShop2, "Shop2", "noShop2")) & "°" & V4.Encrypt(If(LicenceData.clsLicenceAuthority.ModuleShop3, "Shop3", "noShop3")) & "°" & V4.Encrypt(If(LicenceData.clsLicenceAuthority.ModuleShop4, "Shop4", "noShop4")) & "°" & V4.Encrypt(If(LicenceData.clsLicenceAuthority.ModuleShop5, "Shop5", "noShop5")) & "°" & V4.Encrypt(If(LicenceData.clsLicenceAuthority.ModulePhone, "Telefonie", "noTelefonie")) & "°" & V4.Encrypt(If(LicenceData.clsLicenceAuthority.ModuleCTI, "CTI", "noCTI")) & "°" & V4.Encrypt(If(LicenceData.clsLicenceAuthority.ModuleEDI, "EDI", "noEDI")) & "°" & V4.Encrypt(If(LicenceData.clsLicenceAuthority.ModuleXBill, "XRg", "noXRg")) & "°" & V4.Encrypt(If(LicenceData.clsLicenceAuthority.ModuleNewsletter, "Newsletter", "noNewsletter")) & "°" & V4.Encrypt(If(LicenceData.clsLicenceAuthority.ModuleSerialNumberManagement, "Seriennummer", "noSeriennummer")) & "°" & V4.Encrypt(If(LicenceData.clsLicenceAuthority.ModuleEbay, "Ebay", "noEbay")) & "°" & V4.Encrypt(If(LicenceData.clsLicenceAuthority.ModuleCustomerPortal_Agreement, "Kundenportal_Vertrag", "noKundenportal_Vertrag")) & "°" & V4.Encrypt(If(LicenceData.clsLicenceAuthority.ModuleCustomerPortal_Document, "Kundenportal_Beleg", "noKundenportal_Beleg")) & "°" & V4.Encrypt(If(LicenceData.clsLicenceAuthority.ModuleCustomerPortal_Ticket, "Kundenportal_Ticket", "noKundenportal_Ticket")) & "°" & V4.Encrypt(If(LicenceData.clsLicenceAuthority.ModuleCalendar, "Kalender", "noKalender")) & "°" & V4.Encrypt(If(LicenceData.clsLicenceAuthority.ModuleAgent3, "Vertreter3 ", "noVertreter3 ")) & "°" & V4.Encrypt(If(LicenceData.clsLicenceAuthority.ModuleDatanorm, "Datanorm", "noDatanorm")) & "°" & V4.Encrypt(If(LicenceData.clsLicenceAuthority.ModuleStatisticMap, "StatistikKarte", "noStatistikKarte")) & "°" & V4.Encrypt(If(LicenceData.clsLicenceAuthority.ArticleStockMovement_OnlyDelivery, "LagerbewegungNurLieferant", "noLagerbewegungNurLieferant")) & "°" & V4.Encrypt(If(LicenceData.clsLicenceAuthority.CollectiveBillPrint, "Sammelrechnung", "noSammelrechnung")) & "°" & V4.Encrypt(If(LicenceData.clsLicenceAuthority.ModuleKanban, "KanBan", "noKanBan")) & "°" & V4.Encrypt(If(LicenceData.clsLicenceAuthority.ModuleTimeTracking, "Zeiterfassung", "noZeiterfassung")) & "°"

        'Writefile
        Dim strFilePath As String = LicenceFilePath.Substring(0, LicenceFilePath.LastIndexOf("\"))
        ' The licence path must contain a backslash, otherwise Substring(0, -1) throws. A failing
        ' CreateDirectory is ignored here; WriteAllText then throws for the missing folder, and
        ' that exception reaches the caller.
        If Not System.IO.Directory.Exists(strFilePath) Then
            Try
                System.IO.Directory.CreateDirectory(strFilePath)
            Catch
            End Try
        End If
        If System.IO.File.Exists(LicenceFilePath) Then
            System.IO.File.Delete(LicenceFilePath)
        End If
        ' WriteAllText without an encoding writes UTF-8 without a byte order mark. isLicenceValid
        ' reads header files with File.ReadAllText, which also defaults to UTF-8, so the "°"
        ' separators are read back as written.
        System.IO.File.WriteAllText(LicenceFilePath, strFileData)
    End Sub
    ''' <summary>
    ''' Writes the same header 14.0 layout from agreement and software records instead of a
    ''' clsLicenceData. The number comes from the agreement and the password from LicencePassword,
    ''' and the base modules are derived from ProgramVersion. The ident parts are taken without
    ''' length guards, and an existing file is replaced by WriteAllText without being deleted first.
    ''' </summary>
    Public Shared Sub CreateLicenceFile(LicenceFilePath As String, SoftwareAgreement As JalraTor.Shared.SharedStructure.CSStructure.clsMainAgreementSoftwareInfo, MainAgreement As JalraTor.Shared.SharedStructure.CSStructure.clsMainAgreement)
        Dim strFileData As String = ""
        ' The temp key comes from the last character of the agreement number, which also becomes
        ' the licence number in field 1.
        Dim strTmpKey As String = GetTempKey(MainAgreement.clsAgreement.AgreementNumber)

        Dim strStatus As String = ""
        CsCipher(strStatus, "CIPHER_KEY_PLACEHOLDER", "")
        Dim V4 As New Cryption
        ' Company1 and City must not be empty, because Substring(0, 1) throws on an empty string.
        ' The post code is padded to 5 characters first, so "123" becomes "123  " and contributes
        ' "3  ". The agreement number needs at least 7 characters.
        Dim strLicenceIdent As String = V4.Encrypt(MainAgreement.clsAgreement.AgreementNumber.Substring(0, 7) & strTmpKey & SoftwareAgreement.clsSoftware.clsAddress_Licence.Company1.Substring(0, 1) & SoftwareAgreement.clsSoftware.clsAddress_Licence.clsCity.clsPostCodeCity.PostCode.PadRight(5, " ").Substring(2, 3) & SoftwareAgreement.clsSoftware.clsAddress_Licence.clsCity.clsPostCodeCity.City.Substring(0, 1))
        strFileData = strFileData & "Lizenzversion 14.0" & vbCrLf & strLicenceIdent & "°"
        strStatus = ""
        CsCipher(strStatus, strLicenceIdent, "")
        ' ProgramVersion decides the base modules: 2 or 3 writes commercial agency, only 3 writes
        ' billing, and 4 or any cash licence writes cash. Example: version 3 with 0 cash licences
        ' gives "Handelsvertretung", "Fakturation" and "noKasse". Field 25 holds "Deutschland" or
        ' "noDeutschland", which getLicenceByFileName stores as LanguageKit text.
        strFileData = strFileData &
                      V4.Encrypt(MainAgreement.clsAgreement.AgreementNumber) & "°" &
                      V4.Encrypt(SoftwareAgreement.clsSoftware.LicencePassword) & "°" &
                      V4.Encrypt(SoftwareAgreement.clsSoftware.clsAddress_Licence.Company1) & "°" &
                      V4.Encrypt(SoftwareAgreement.clsSoftware.clsAddress_Licence.Company2) & "°" &
                      V4.Encrypt(SoftwareAgreement.clsSoftware.clsAddress_Licence.Company3) & "°" &
                      V4.Encrypt(SoftwareAgreement.clsSoftware.clsAddress_Licence.clsCity.clsPostCodeCity.City) & "°" &
                      V4.Encrypt(SoftwareAgreement.clsSoftware.clsAddress_Licence.clsCity.clsPostCodeStreet.Street) & "°" &
                      V4.Encrypt(SoftwareAgreement.clsSoftware.clsAddress_Licence.clsCity.HouseNumber) & "°" &
                      V4.Encrypt(SoftwareAgreement.clsSoftware.clsAddress_Licence.clsCity.HouseNumberAddOn) & "°" &
                      V4.Encrypt(SoftwareAgreement.clsSoftware.clsAddress_Licence.clsState.State) & "°" &
                      V4.Encrypt(SoftwareAgreement.clsSoftware.clsAddress_Licence.clsCity.clsPostCodeCity.PostCode) & "°" &
                      V4.Encrypt(SoftwareAgreement.clsSoftware.clsAddress_Licence.clsCity.clsPostCodeCity.District) & "°" &
                      V4.Encrypt("") & "°" &
                      V4.Encrypt("") & "°" &
                      V4.Encrypt("") & "°" &
                      V4.Encrypt("") & "°" &
                      V4.Encrypt("CSSQL") & "°" &
                      V4.Encrypt("Benutzer:" & SoftwareAgreement.clsSoftware.CountUser) & "°" &
                      V4.Encrypt("ExterneBenutzter:" & SoftwareAgreement.clsSoftware.CountUserExtern) & "°" &
                      V4.Encrypt("MobileLizenzen:" & SoftwareAgreement.clsSoftware.CountUserMobile) & "°" &
                      V4.Encrypt("KassenLizenzen:" & SoftwareAgreement.clsSoftware.CountCashLicence) & "°" &
                      V4.Encrypt(If((SoftwareAgreement.clsSoftware.ProgramVersion = 2 Or SoftwareAgreement.clsSoftware.ProgramVersion = 3), "Handelsvertretung", "noHandelsvertretung")) & "°" &
                      V4.Encrypt(If(SoftwareAgreement.clsSoftware.ProgramVersion = 3, "Fakturation", "noFakturation")) & "°" &
                      V4.Encrypt(If((SoftwareAgreement.clsSoftware.ProgramVersion = 4 Or SoftwareAgreement.clsSoftware.CountCashLicence > 0), "Kasse", "noKasse")) & "°" &
                      V4.Encrypt(If(SoftwareAgreement.clsSoftware.LanguageGermanLicence, "Deutschland", "noDeutschland")) & "°" &
                      V4.Encrypt(If(SoftwareAgreement.clsSoftware.Shop1Licence, "Shop1", "noShop1")) & "°" &
                      V4.Encrypt(If(SoftwareAgreement.clsSoftware.Shop2Licence, "Shop2", "noShop2")) & "°" &
                      V4.Encrypt(If(SoftwareAgreement.clsSoftware.Shop3Licence, "Shop3", "noShop3")) & "°" &
                      V4.Encrypt(If(SoftwareAgreement.clsSoftware.Shop4Licence, "Shop4", "noShop4")) & "°" &
                      V4.Encrypt(If(SoftwareAgreement.clsSoftware.Shop5Licence, "Shop5", "noShop5")) & "°" &
                      V4.Encrypt(If(SoftwareAgreement.clsSoftware.PhoneLicence, "Telefonie", "noTelefonie")) & "°" &
                      V4.Encrypt(If(SoftwareAgreement.clsSoftware.CTILicence, "CTI", "noCTI")) & "°" &
                      V4.Encrypt(If(SoftwareAgreement.clsSoftware.EDILicence, "EDI", "noEDI")) & "°" &
                      V4.Encrypt(If(SoftwareAgreement.clsSoftware.XBillLicence, "XRg", "noXRg")) & "°" &
                      V4.Encrypt(If(SoftwareAgreement.clsSoftware.NewsletterLicence, "Newsletter", "noNewsletter")) & "°" &
                      V4.Encrypt(If(SoftwareAgreement.clsSoftware.SerialNumberManagementLicence, "Seriennummer", "noSeriennummer")) & "°" &
                      V4.Encrypt(If(SoftwareAgreement.clsSoftware.Ebay, "Ebay", "noEbay")) & "°" &
                      V4.Encrypt(If(SoftwareAgreement.clsSoftware.CustomerPortal_Agreement, "Kundenportal_Vertrag", "noKundenportal_Vertrag")) & "°" &
                      V4.Encrypt(If(SoftwareAgreement.clsSoftware.CustomerPortal_Document, "Kundenportal_Beleg", "noKundenportal_Beleg")) & "°" &
                      V4.Encrypt(If(SoftwareAgreement.clsSoftware.CustomerPortal_Ticket, "Kundenportal_Ticket", "noKundenportal_Ticket")) & "°" &
                      V4.Encrypt(If(SoftwareAgreement.clsSoftware.IsModuleCalendar, "Kalender", "noKalender")) & "°" &
                      V4.Encrypt(If(SoftwareAgreement.clsSoftware.IsModuleAgent3, "Vertreter3 ", "noVertreter3 ")) & "°" &
                      V4.Encrypt(If(SoftwareAgreement.clsSoftware.IsModuleDatanorm, "Datanorm", "noDatanorm")) & "°" &
                      V4.Encrypt(If(SoftwareAgreement.clsSoftware.IsModuleStatisticMap, "StatistikKarte", "noStatistikKarte")) & "°" &
                      V4.Encrypt(If(SoftwareAgreement.clsSoftware.IsArticleStockMovement_OnlyDelivery, "LagerbewegungNurLieferant", "noLagerbewegungNurLieferant")) & "°" &
                      V4.Encrypt(If(SoftwareAgreement.clsSoftware.IsCollectiveBillPrint, "Sammelrechnung", "noSammelrechnung")) & "°" &
                      V4.Encrypt(If(SoftwareAgreement.clsSoftware.IsModuleKanBan, "KanBan", "noKanBan")) & "°" &
                      V4.Encrypt(If(SoftwareAgreement.clsSoftware.IsModuleTimeTracking, "Zeiterfassung", "noZeiterfassung")) & "°"

        'Writefile
        Dim strFilePath As String = LicenceFilePath.Substring(0, LicenceFilePath.LastIndexOf("\"))
        ' As in the other overload: a failure to create the folder is ignored, and the write below
        ' then throws.
        If Not System.IO.Directory.Exists(strFilePath) Then
            Try
                System.IO.Directory.CreateDirectory(strFilePath)
            Catch
            End Try
        End If
        ' WriteAllText replaces an existing file at this path.
        System.IO.File.WriteAllText(LicenceFilePath, strFileData)
    End Sub

    ''' <summary>
    ''' Gibt an ob die Lizenz zur Newsletter-Demo gehört und damit keine Version annehmen darf, die bereits vollwertig ist.
    ''' </summary>
    Public Shared Function IsNewsletterDemo(LicenceNumber As String) As Boolean
        ' A blank or null number is never a demo licence.
        If Not String.IsNullOrWhiteSpace(LicenceNumber) Then
            Dim DemoLicences() As String = {"0000382A", "0001952A", "0003095A", "0003095B", "0096594A"}
            ' Matches only a whole list entry after upper-casing and trimming, so a lowercase or
            ' padded entry matches but a prefix or a longer number does not.
            Return DemoLicences.Contains(LicenceNumber.ToUpper().Trim)
        End If
        Return False
    End Function

    ''' <summary>
    ''' Gibt true zurück, wenn die Lizenz ein Datanorm-Module verwenden darf.
    ''' </summary>
    Public Shared Function IsDatanorm(LicenceNumber As String) As Boolean
        If Not String.IsNullOrWhiteSpace(LicenceNumber) Then
            ' True for every number while a debugger is attached; otherwise only for numbers
            ' beginning with one of the two listed prefixes. Or evaluates every part. Only the
            ' header 6.0 to 10.0 layouts call this; later layouts read the flag from the file.
            Return Debugger.IsAttached Or LicenceNumber.StartsWith("0000001") Or LicenceNumber.StartsWith("0001952")
        End If
        Return False
    End Function
    ''' <summary>
    ''' Gibt true zurück, wenn die Lizenz ein Statistikkarten-Modul verwenden darf.
    ''' </summary>
    Public Shared Function IsStatisticMap(LicenceNumber As String) As Boolean
        If Not String.IsNullOrWhiteSpace(LicenceNumber) Then
            ' Same rule as IsDatanorm with its own prefix list: always True under a debugger,
            ' otherwise True only for the listed prefixes. Used by the same header layouts as
            ' IsDatanorm.
            Return Debugger.IsAttached Or LicenceNumber.StartsWith("0000001") Or LicenceNumber.StartsWith("0001087") Or LicenceNumber.StartsWith("0003299") Or LicenceNumber.StartsWith("0003671") Or LicenceNumber.StartsWith("0006442")
        End If
        Return False
    End Function
End Class
