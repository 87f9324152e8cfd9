Imports JalraTor.Shared.SharedFunctionLanguage
Imports SpiceLogic.WinHTMLEditor.WinForm
Imports JalraTor.Controls.GroundControls.Dialog_Customization.Dialogs

''' <summary>
''' CSHtmlControl with the editor stand-in, its search dialog and its file dialogs.
''' </summary>
Public Class HtmlControlTests

    ''' <summary>
    ''' Finds the editor inside the control by its designer name.
    ''' </summary>
    Private Shared Function Editor(Control As CSHtmlControl) As WinFormHtmlEditor
        Return TestEnv.Find(Of WinFormHtmlEditor)(Control, "WinFormHtmlEditor1")
    End Function

    ''' <summary>
    ''' The editor's inner TextBox, named EditorBox, holds the raw HTML; these tests drive selection
    ''' and typing through it.
    ''' </summary>
    Private Shared Function Box(Control As CSHtmlControl) As TextBox
        Return TestEnv.Find(Of TextBox)(Editor(Control), "EditorBox")
    End Function

    <Fact>
    Public Sub HtmlControl_EditsTheHtmlTextAndFollowsReadOnly()
        Using oForm = TestEnv.NewForm()
            Dim oHtml As New CSHtmlControl()
            oForm.Controls.Add(oHtml)
            oHtml.HtmlText = "<html><body><p>Hallo</p></body></html>"
            Assert.Equal("<html><body><p>Hallo</p></body></html>", oHtml.HtmlText)
            ' With no selection, SelectedText inserts at the caret, which is at 0 here, so the
            ' HTML starts with "Neu ".
            Box(oHtml).SelectedText = "Neu "
            Assert.StartsWith("Neu ", oHtml.HtmlText)
            ' A blank value is stored as an empty html/body skeleton rather than as the blank
            ' itself.
            oHtml.HtmlText = " "
            Assert.Equal("<html><body></body></html>", oHtml.HtmlText)
            oHtml.ReadOnly = True
            Assert.True(Box(oHtml).ReadOnly)
            ' Read-only also disables the Save toolbar item, not just the text box.
            Assert.False(Editor(oHtml).ToolbarItemOverrider.ToolbarItems.Save.Enabled)
            oHtml.ReadOnly = False
            Assert.False(Box(oHtml).ReadOnly)
        End Using
    End Sub

    <Fact>
    Public Sub HtmlControl_SearchesAndReplacesThroughItsDialog()
        Using oForm = TestEnv.NewForm()
            Dim oHtml As New CSHtmlControl()
            oForm.Controls.Add(oHtml)
            oHtml.HtmlText = "<p>Apfel und Birne, apfel</p>"
            Dim oSearch As HTMLControl_SearchDialog = Nothing
            TestEnv.WithDialog(Of HTMLControl_SearchDialog, Boolean)(
                Sub(oDialog)
                    oSearch = oDialog
                    TestEnv.Find(Of CSTextBox)(oDialog, "txtSearch").Text = "Apfel"
                    TestEnv.Find(Of CSCheckBox)(oDialog, "chkMatchCase").Checked = True
                    ' With match case on, the first "Apfel" is found at index 3, just after "<p>",
                    ' and left selected.
                    TestEnv.Find(Of CSButton)(oDialog, "btnFindNext").PerformClick()
                    Assert.Equal("Apfel", Box(oHtml).SelectedText)
                    Assert.Equal(3, Box(oHtml).SelectionStart)
                    TestEnv.Find(Of CSTextBox)(oDialog, "txtReplace").Text = "Kirsche"
                    ' Replace changes only the current selection, so the lower-case "apfel" at the
                    ' end stays as it is.
                    TestEnv.Find(Of CSButton)(oDialog, "btnReplace").PerformClick()
                    TestEnv.Find(Of CSCheckBox)(oDialog, "chkMatchCase").Checked = False
                    TestEnv.Find(Of CSTextBox)(oDialog, "txtSearch").Text = "Birne"
                    TestEnv.Find(Of CSTextBox)(oDialog, "txtReplace").Text = "Pflaume"
                    ' Replace All runs with match case off; the text holds only one "Birne".
                    TestEnv.Find(Of CSButton)(oDialog, "btnReplaceAll").PerformClick()
                    oDialog.Close()
                End Sub,
                Function()
                    ' The Search toolbar item opens the dialog; this lambda only triggers it, and
                    ' True is a placeholder result.
                    Editor(oHtml).ToolbarItemOverrider.ToolbarItems.Search.PerformClick()
                    Return True
                End Function)
            Assert.Equal("<p>Kirsche und Pflaume, apfel</p>", oHtml.HtmlText)
            ' After the replacements, the editor's status text is expected to begin with "1".
            Assert.StartsWith("1", Editor(oHtml).StatusText)
        End Using
    End Sub

    <Fact>
    Public Sub HtmlControl_OpensAndSavesHtmlFilesThroughTheProgramsFileDialogs()
        Using oForm = TestEnv.NewForm()
            Dim oHtml As New CSHtmlControl()
            oForm.Controls.Add(oHtml)
            Dim sFolder = Path.Combine(TestEnv.Folder, "Html")
            Directory.CreateDirectory(sFolder)
            File.WriteAllText(Path.Combine(sFolder, "Brief.html"), "<p>Brief</p>")
            File.WriteAllText(Path.Combine(sFolder, "Notiz.txt"), "Notiz")
            ' LastFolder sets where the program's file dialogs start; the save dialog below is
            ' expected to open there.
            CsSharedFunctionLanguageInit.CsSharedFunctionLanguage.LastFolder = sFolder

            Dim oListed As String() = Nothing
            TestEnv.WithDialog(Of CsDialog_FileLoad, Boolean)(
                Sub(oDialog)
                    oDialog.Folder = sFolder
                    Dim oFiles = TestEnv.Find(Of ListBox)(oDialog, "lstFiles")
                    ' The load dialog lists only .html files, so Notiz.txt must be missing from
                    ' the list.
                    oListed = oFiles.Items.Cast(Of String)().ToArray()
                    oFiles.SelectedItem = "Brief.html"
                    TestEnv.Find(Of CSButton)(oDialog, "btnOk").PerformClick()
                End Sub,
                Function()
                    ' The Open toolbar item shows CsDialog_FileLoad, and choosing Brief.html loads
                    ' its content into HtmlText.
                    Editor(oHtml).ToolbarItemOverrider.ToolbarItems.Open.PerformClick()
                    Return True
                End Function)
            Assert.Contains("Brief.html", oListed)
            Assert.DoesNotContain("Notiz.txt", oListed)
            Assert.Equal("<p>Brief</p>", oHtml.HtmlText)

            oHtml.HtmlText = "<p>Antwort</p>"
            TestEnv.WithDialog(Of CsDialog_FileSave, Boolean)(
                Sub(oDialog)
                    ' The paths are compared in full form, since the dialog reports its folder as
                    ' a full path.
                    Assert.Equal(Path.GetFullPath(sFolder), oDialog.Folder)
                    ' The name is typed without an extension, and the saved file is expected to be
                    ' Antwort.html.
                    TestEnv.Find(Of CSTextBox)(oDialog, "txtFile").Text = "Antwort"
                    TestEnv.Find(Of CSButton)(oDialog, "btnOk").PerformClick()
                End Sub,
                Function()
                    Editor(oHtml).ToolbarItemOverrider.ToolbarItems.Save.PerformClick()
                    Return True
                End Function)
            ' TrimEnd lets the saved file end with a line break and still match.
            Assert.Equal("<p>Antwort</p>", File.ReadAllText(Path.Combine(sFolder, "Antwort.html")).TrimEnd())
        End Using
    End Sub

    <Fact>
    Public Sub HtmlControl_InsertsTheSymbolChosenInItsDialog()
        Using oForm = TestEnv.NewForm()
            Dim oHtml As New CSHtmlControl()
            oForm.Controls.Add(oHtml)
            oHtml.HtmlText = "<p></p>"
            ' Puts the caret at index 3, between "<p>" and "</p>", with nothing selected.
            Box(oHtml).Select(3, 0)
            ' Symbol buttons are named "btnSymbol" plus the character code, which is 8364 for "€";
            ' the symbol is inserted as the numeric entity &#8364;.
            TestEnv.WithDialog(Of HTMLControl_SymbolDialog, Boolean)(
                Sub(oDialog) TestEnv.Find(Of Button)(oDialog, "btnSymbol" & AscW("€"c)).PerformClick(),
                Function()
                    Editor(oHtml).ToolbarItemOverrider.ToolbarItems.Symbol.PerformClick()
                    Return True
                End Function)
            Assert.Equal("<p>&#8364;</p>", oHtml.HtmlText)
        End Using
    End Sub

    <Fact>
    Public Sub SearchDialog_ReportsItsClosingOnce()
        TestEnv.Init()
        Dim iClosed As Integer = 0
        Using oDialog As New HTMLControl_SearchDialog()
            ' Counts DialogClosed across both Close and the Dispose at the end of Using; the test
            ' requires exactly one event.
            AddHandler oDialog.DialogClosed, Sub(s, e) iClosed += 1
            oDialog.Show()
            Application.DoEvents()
            oDialog.Close()
        End Using
        Assert.Equal(1, iClosed)
    End Sub

End Class
