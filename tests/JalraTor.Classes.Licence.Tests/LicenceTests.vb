''' <summary>
''' JalraTor.Classes.Licence: the licence check stays closed (every file refused, none can be made that passes)
''' and the customer checks answer by licence-number prefix. Paths are joined with "\" as the
''' code writes them; run under MONO_IOMAP=all.
''' </summary>
Public Class LicenceTests
    Implements IDisposable

    Private ReadOnly TempDir As String = Path.Combine(Path.GetTempPath(), "lic005_" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        Directory.CreateDirectory(TempDir)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(TempDir, True)
    End Sub

    Private Function FileIn(Dir As String, LicenceNumber As String) As String
        Return Dir & "\" & LicenceNumber & ".csl"
    End Function

    Private Shared Function SampleLicence(LicenceNumber As String) As CSStructure.clsLicenceData
        Dim Lic As New CSStructure.clsLicenceData With {.LicenceNumber = LicenceNumber, .PassWord = "geheim"}
        Lic.clsAddress_Licence.Company1 = "Musterfirma"
        Lic.clsAddress_Licence.clsCity.clsPostCodeCity.PostCode = "12345"
        Lic.clsAddress_Licence.clsCity.clsPostCodeCity.City = "Musterstadt"
        Return Lic
    End Function

    ' A file whose fields hold the plain number (what a pass-through cipher would accept),
    ' with and without the version header, and a missing file are all refused.
    <Theory>
    <InlineData("header")>
    <InlineData("plain38")>
    <InlineData("missing")>
    Public Sub IsLicenceValid_RefusesEveryFile(Kind As String)
        Dim LicPath As String = FileIn(TempDir, "0000001a")
        Dim Fields As New List(Of String)(Enumerable.Repeat("0000001a", 38))
        If Kind = "header" Then
            File.WriteAllText(LicPath, "Lizenzversion 14.0" & vbCrLf & String.Join("°", Fields))
        ElseIf Kind = "plain38" Then
            File.WriteAllText(LicPath, String.Join("°", Fields))
        End If

        Assert.Equal(PribeDex.LicenseType.NotValid, PribeDex.isLicenceValid(LicPath))
    End Sub

    ' Blank, wrong length and missing numbers give Nothing without throwing.
    <Theory>
    <InlineData(Nothing)>
    <InlineData("  ")>
    <InlineData("0000001")>
    <InlineData("0000002Q")>
    Public Sub GetLicenceByNameViaFile_NoFile_GivesNothing(LicenceNumber As String)
        Assert.Null(PribeDex.getLicenceByNameViaFile(LicenceNumber))
    End Sub

    ' A licence file in <assembly dir>\Lizenz is found, refused, and gives Nothing.
    <Fact>
    Public Sub GetLicenceByNameViaFile_RefusedFile_GivesNothing()
        Dim LicDir As String = Path.GetDirectoryName(GetType(PribeDex).Assembly.Location) & "\Lizenz"
        Dim LicPath As String = FileIn(LicDir, "0009999Z")
        Try
            PribeDex.CreateLicenceFile(LicPath, SampleLicence("0009999Z"))
            Assert.True(File.Exists(LicPath))
            Assert.Null(PribeDex.getLicenceByNameViaFile("0009999Z"))
        Finally
            File.Delete(LicPath)
        End Try
    End Sub

    ' The licence-data overload writes the 14.0 format, 49 encrypted fields, and the
    ' file it writes is refused like any other.
    <Fact>
    Public Sub CreateLicenceFile_LicenceData_WritesCurrentFormatThatIsRefused()
        Dim LicPath As String = FileIn(TempDir & "\new", "0000001A")
        PribeDex.CreateLicenceFile(LicPath, SampleLicence("0000001A"))

        Dim Text As String = File.ReadAllText(LicPath)
        Assert.StartsWith("Lizenzversion 14.0" & vbCrLf, Text)
        Assert.Equal(50, Text.Split("°"c).Length)
        Assert.DoesNotContain("Musterfirma", Text)
        Assert.DoesNotContain("0000001A", Text)
        Assert.Equal(PribeDex.LicenseType.NotValid, PribeDex.isLicenceValid(LicPath))
    End Sub

    ' The contract overload writes the same format from an agreement; refused as well.
    <Fact>
    Public Sub CreateLicenceFile_Agreement_WritesCurrentFormatThatIsRefused()
        Dim Software As New CSStructure.clsMainAgreementSoftwareInfo
        Software.clsSoftware.LicencePassword = "geheim"
        Software.clsSoftware.clsAddress_Licence.Company1 = "Musterfirma"
        Software.clsSoftware.clsAddress_Licence.clsCity.clsPostCodeCity.PostCode = "12345"
        Software.clsSoftware.clsAddress_Licence.clsCity.clsPostCodeCity.City = "Musterstadt"
        Dim Agreement As New CSStructure.clsMainAgreement
        Agreement.clsAgreement.AgreementNumber = "0000051B"
        Dim LicPath As String = FileIn(TempDir, "0000051B")

        PribeDex.CreateLicenceFile(LicPath, Software, Agreement)

        Dim Text As String = File.ReadAllText(LicPath)
        Assert.StartsWith("Lizenzversion 14.0" & vbCrLf, Text)
        Assert.Equal(50, Text.Split("°"c).Length)
        Assert.DoesNotContain("Musterfirma", Text)
        Assert.Equal(PribeDex.LicenseType.NotValid, PribeDex.isLicenceValid(LicPath))
    End Sub

    ' Naming a licence type does not skip the check: the parse of a written file gives Nothing.
    <Fact>
    Public Sub GetLicenceByFileName_WrittenFileWithForcedType_GivesNothing()
        Dim LicPath As String = FileIn(TempDir, "0000001A")
        PribeDex.CreateLicenceFile(LicPath, SampleLicence("0000001A"))

        Assert.Null(PribeDex.getLicenceByFileName(LicPath, PribeDex.LicenseType.LicenceWithRev_Since_2023_08_28))
        Assert.Null(PribeDex.getLicenceByFileName(LicPath, PribeDex.LicenseType.LicenseType2_Since_13_09_2010))
    End Sub

    ' The ident tag of a written licence comes from the 8th character, A-Z only.
    <Fact>
    Public Sub GetTempKey_MapsEighthLetter()
        Assert.Equal("a01A", PribeDex.GetTempKey("0000001A"))
        Assert.Equal("z26Z", PribeDex.GetTempKey("0000001z"))
        Assert.Equal("", PribeDex.GetTempKey("00000011"))
        Assert.Equal("", PribeDex.GetTempKey("0000001AB"))
    End Sub

    ' Prefix checks as CSMenu calls them; lower-case letters match, blank gives False.
    <Fact>
    Public Sub CustomerChecks_MatchByPrefix()
        Assert.True(mdlConst.IsCsBLicense("0000001b"))
        Assert.False(mdlConst.IsCsBLicense("0000001A"))
        Assert.True(mdlConst.IsCS("0000001A"))
        Assert.True(mdlConst.IsCode0095815("0095815c"))
        Assert.True(mdlConst.IsIxdaVan("0000376a"))
        Assert.False(mdlConst.IsIxdaVan("0000376B"))
        Assert.True(mdlConst.IsSysaRel("0010723A"))
        Assert.False(mdlConst.IsCS(""))
        Assert.False(mdlConst.IsCsBLicense(Nothing))
        Assert.False(mdlConst.IsCode0095815("   "))
    End Sub

    ' Group and variant rules: the AlleTia group takes every variant of its five members but not
    ' Albevio; Albevio takes only its A variant; Alraren tests 0001087; 0096595 covers Gartenia.
    <Fact>
    Public Sub CustomerChecks_GroupsAndVariants()
        Assert.True(mdlConst.IsAlleTiaGroup("0081434C"))
        Assert.True(mdlConst.IsAlleTiaGroup("0096598B"))
        Assert.False(mdlConst.IsAlleTiaGroup("0096565A"))
        Assert.False(mdlConst.IsAlleTiaGroup(Nothing))
        Assert.True(mdlConst.IsAlbevio("0096565a"))
        Assert.False(mdlConst.IsAlbevio("0096565B"))
        Assert.True(mdlConst.IsAlraren("0001087A"))
        Assert.True(mdlConst.IsCode0096595("0096595A"))
        Assert.True(mdlConst.IsDorlazaOrEvlaZa("0091029A"))
        Assert.False(mdlConst.IsDorlazaOrEvlaZa("0081434A"))
    End Sub

    ' Special grants: the newsletter demo is a fixed list; Datanorm and the statistic map go by
    ' number lists (no debugger attached here).
    <Fact>
    Public Sub SpecialGrants_FollowTheirLists()
        Assert.True(PribeDex.IsNewsletterDemo(" 0003095b "))
        Assert.False(PribeDex.IsNewsletterDemo("0003095C"))
        Assert.False(PribeDex.IsNewsletterDemo(""))
        Assert.True(PribeDex.IsDatanorm("0001952A"))
        Assert.False(PribeDex.IsDatanorm("0001087A"))
        Assert.True(PribeDex.IsStatisticMap("0003671A"))
        Assert.False(PribeDex.IsStatisticMap("0001952A"))
        Assert.False(PribeDex.IsStatisticMap(Nothing))
    End Sub

End Class
