''' <summary>
''' Tests the style sheet type's defaults, its file storage and its choice of file. A new style is
''' checked by reflection over its public instance properties, where a Nothing value or an empty
''' Color counts as missing. Save and Load are tried in both directions on a unique temporary file,
''' which the Finally block always deletes. Load is also given missing, unreadable and foreign
''' files, and each of these should give the default style named "CS-Style 1". ForeignData counts
''' its own deserializations in a shared counter, so the test can show that Load never builds it.
''' LoadStyle is tested against a Setup tree made beside the program and removed afterwards.
''' </summary>
Public Class StyleSheetTests

    ' A new style sheet holds the default style, with a value in every entry.
    <Fact>
    Public Sub NewStyleHasValueInEveryEntry()
        Dim style As New StyleSheetOptions()
        Dim missing As New List(Of String)
        For Each p In GetType(StyleSheetOptions).GetProperties(Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance)
            Dim v = p.GetValue(style)
            If v Is Nothing OrElse (TypeOf v Is Color AndAlso DirectCast(v, Color).IsEmpty) Then missing.Add(p.Name)
        Next
        Assert.True(missing.Count = 0, "without a value: " & String.Join(", ", missing))
        Assert.Equal("CS-Style 1", style.StyleName)
        Assert.True(style.ToolTipShow)
    End Sub

    ' Save writes a style sheet and Load reads it back with the same values.
    <Fact>
    Public Sub SaveThenLoadGivesSameValues()
        ' A GUID in the name keeps test runs from sharing a file.
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "010_" & Guid.NewGuid().ToString("N") & ".csstyle")
        Try
            Dim style As New StyleSheetOptions()
            style.StyleName = "Round trip"
            style.ToolTipShow = False
            style.GlobalBackColor = Color.FromArgb(12, 34, 56)
            style.FilterSelection_FontNormal = New Font("Verdana", 11.0F, FontStyle.Bold)
            Dim bmp As New Bitmap(16, 16)
            bmp.SetPixel(3, 4, Color.FromArgb(255, 200, 10, 20))
            style.img_MsgBox_Info = bmp
            style.img_Import_New.OK = New Bitmap(7, 5)
            StyleSheetOptions.Save(path, style)
            ' Saving again over an existing file replaces it.
            StyleSheetOptions.Save(path, style)

            Dim back = StyleSheetOptions.Load(path)
            Assert.Equal("Round trip", back.StyleName)
            Assert.False(back.ToolTipShow)
            Assert.Equal(Color.FromArgb(12, 34, 56).ToArgb(), back.GlobalBackColor.ToArgb())
            Assert.Equal(11.0F, back.FilterSelection_FontNormal.Size)
            Assert.True(back.FilterSelection_FontNormal.Bold)
            ' Comparing one pixel shows that the image data is stored, not just the image size.
            Assert.Equal(Color.FromArgb(255, 200, 10, 20).ToArgb(), DirectCast(back.img_MsgBox_Info, Bitmap).GetPixel(3, 4).ToArgb())
            Assert.Equal(New Size(7, 5), back.img_Import_New.OK.Size)
        Finally
            If IO.File.Exists(path) Then IO.File.Delete(path)
        End Try
    End Sub

    ' A missing or unreadable file gives the default style.
    <Fact>
    Public Sub LoadOfMissingOrUnreadableFileGivesDefaultStyle()
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "010_" & Guid.NewGuid().ToString("N") & ".csstyle")
        ' Load is called before the file exists, to cover the missing case.
        Assert.Equal("CS-Style 1", StyleSheetOptions.Load(path).StyleName)
        Try
            IO.File.WriteAllBytes(path, Text.Encoding.ASCII.GetBytes("no style sheet"))
            Dim style = StyleSheetOptions.Load(path)
            Assert.Equal("CS-Style 1", style.StyleName)
            Assert.NotNull(style.img_MsgBox_Info)
        Finally
            If IO.File.Exists(path) Then IO.File.Delete(path)
        End Try
    End Sub

    ' A file that holds another serializable object instead of a style sheet gives the default
    ' style without building that object.
    <Fact>
    Public Sub LoadOfForeignObjectGivesDefaultStyleWithoutBuildingIt()
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "010_" & Guid.NewGuid().ToString("N") & ".csstyle")
        Try
            Using s = IO.File.Create(path)
                Dim bf As New Runtime.Serialization.Formatters.Binary.BinaryFormatter
                bf.Serialize(s, New ForeignData With {.Name = "not a style"})
            End Using
            ' The counter is reset after writing, so it counts only what happens during Load.
            ForeignData.Built = 0
            Assert.Equal("CS-Style 1", StyleSheetOptions.Load(path).StyleName)
            Assert.Equal(0, ForeignData.Built)
        Finally
            If IO.File.Exists(path) Then IO.File.Delete(path)
        End Try
    End Sub

    <Serializable>
    Public Class ForeignData
        ''' <summary>
        ''' The counter is shared and goes up in the OnDeserialized callback, so it shows whether
        ''' the object was ever built.
        ''' </summary>
        Public Shared Built As Integer
        Public Name As String

        <Runtime.Serialization.OnDeserialized>
        Private Sub Deserialized(context As Runtime.Serialization.StreamingContext)
            Built += 1
        End Sub
    End Class

    ' LoadStyle reads <StartupPath>\Setup\CSBin\CsStyle\CsStyle.csstyle, or the variant folder
    ' that StyleIndividual.ini names, and gives the default style without a file.
    <Fact>
    Public Sub LoadStyleReadsBaseOrVariantFolder()
        Dim baseDir = IO.Path.Combine(Windows.Forms.Application.StartupPath, "Setup", "CSBin", "CsStyle")
        Dim blackDir = IO.Path.Combine(baseDir, "CSStyle_Black")
        Dim ini = IO.Path.Combine(baseDir, "StyleIndividual.ini")
        Dim setupDir = IO.Path.Combine(Windows.Forms.Application.StartupPath, "Setup")
        ' The Finally block deletes the whole Setup tree, so an existing one would be lost.
        Assert.False(IO.Directory.Exists(setupDir), "the test needs " & setupDir & " to be absent")
        Try
            IO.Directory.CreateDirectory(blackDir)
            ' Only an empty variant folder exists, so the default style comes back.
            Assert.Equal("CS-Style 1", StyleSheetOptions.LoadStyle().StyleName)

            Dim baseStyle As New StyleSheetOptions() With {.StyleName = "Base"}
            StyleSheetOptions.Save(IO.Path.Combine(baseDir, "CsStyle.csstyle"), baseStyle)
            Dim blackStyle As New StyleSheetOptions() With {.StyleName = "Black"}
            StyleSheetOptions.Save(IO.Path.Combine(blackDir, "CsStyle.csstyle"), blackStyle)
            Assert.Equal("Base", StyleSheetOptions.LoadStyle().StyleName)

            ' The text "black" selects the CSStyle_Black folder over the base file.
            IO.File.WriteAllText(ini, "black")
            Assert.Equal("Black", StyleSheetOptions.LoadStyle().StyleName)
        Finally
            If IO.Directory.Exists(setupDir) Then IO.Directory.Delete(setupDir, True)
        End Try
    End Sub

End Class
