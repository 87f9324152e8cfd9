''' <summary>
''' The program's own file dialog: a folder listing filtered by the chosen "Name|ext" filter, a file
''' name box and OK/Cancel. A double click on a folder opens it, on a file takes it.
''' </summary>
Public MustInherit Class CsDialog_File
    Inherits JalraTor.Forms.Form.CSForm

    ''' <summary>
    ''' Listed first whenever the folder has a parent; IsFolderEntry treats it as a folder, and a
    ''' double click on it moves up one level.
    ''' </summary>
    Protected Const ParentFolder As String = ".."

    Protected WithEvents lblHeadline As New CSLabel With {.Dock = DockStyle.Top, .Height = 20, .TextAlign = ContentAlignment.MiddleCenter, .Name = "lblHeadline"}
    Protected WithEvents txtFolder As New TextBox With {.Dock = DockStyle.Top, .ReadOnly = True, .Name = "txtFolder"}
    Protected WithEvents lstFiles As New ListBox With {.Dock = DockStyle.Fill, .IntegralHeight = False, .Name = "lstFiles"}
    Protected WithEvents cboFilter As New ComboBox With {.Dock = DockStyle.Bottom, .DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList, .Name = "cboFilter"}
    Protected WithEvents txtFile As New CSTextBox With {.Dock = DockStyle.Bottom, .Name = "txtFile"}
    Protected WithEvents pnlFunction As New Panel With {.Dock = DockStyle.Bottom, .Height = 26, .Name = "pnlFunction"}
    ''' <summary>
    ''' DialogResult None keeps a click from closing the form by itself; btnOk_Click decides whether
    ''' it closes.
    ''' </summary>
    Protected WithEvents btnOk As New CSButton With {.ButtonArt = CSButton.ButtonArt_Enum.Functions, .DialogResult = DialogResult.None, .Size = New Size(75, 19), .Name = "btnOk"}
    ''' <summary>
    ''' As CancelButton this also answers Escape, closing the form with Cancel.
    ''' </summary>
    Protected WithEvents btnCancel As New CSButton With {.ButtonArt = CSButton.ButtonArt_Enum.Functions, .DialogResult = DialogResult.Cancel, .Size = New Size(75, 19), .Name = "btnCancel"}

    ''' <summary>
    ''' One {name, extension} pair per filter, kept at the same index as its text in
    ''' cboFilter.Items.
    ''' </summary>
    Private ReadOnly _Filters As New List(Of String())
    ''' <summary>
    ''' Stays "" until the constructor sets Folder; the filter handler checks this so it does not
    ''' list before a folder exists.
    ''' </summary>
    Private _Folder As String = ""

    ''' <summary>
    ''' Filters: "Name|ext" each, e.g. "HTML|html"; none shows every file.
    ''' </summary>
    Protected Sub New(ByVal Title As String, ByVal Folder As String, ByVal Filters() As String)
        MyBase.New()
        FormBorderStyle = FormBorderStyle.None
        StartPosition = FormStartPosition.CenterParent
        Size = New Size(480, 360)
        KeyPreview = True
        AcceptButton = btnOk
        CancelButton = btnCancel
        If JalraTor.Style.StyleSheetOptions.CSStyle IsNot Nothing Then BackColor = JalraTor.Style.StyleSheetOptions.CSStyle.GlobalBackColor

        ' At width 480, OK sits at x 318 and Cancel at 399, 75 wide each with a 6-pixel gap; the
        ' right anchor keeps them there on resize.
        btnOk.Location = New Point(Width - 2 * 81, 3)
        btnCancel.Location = New Point(Width - 81, 3)
        btnOk.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        btnCancel.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        pnlFunction.Controls.AddRange(New Control() {btnOk, btnCancel})
        ' Docking runs from the last control in the collection to the first: the headline, then
        ' the folder box, take the top; the button panel, then the file box and the filter, take
        ' the bottom; the list fills what remains.
        Controls.AddRange(New Control() {lstFiles, cboFilter, txtFile, pnlFunction, txtFolder, lblHeadline})
        HeadlineControl = lblHeadline

        lblHeadline.Text = Title
        Text = Title
        If JalraTor.Language.CSLanguageInit.CSlanguage IsNot Nothing Then
            btnOk.Language = JalraTor.Language.CSLanguageInit.CSlanguage.btn_OK
            btnCancel.Language = JalraTor.Language.CSLanguageInit.CSlanguage.btn_Cancel
        End If

        ' A Nothing Filters array counts as empty.
        For Each sFilter As String In If(Filters, New String() {})
            Dim sParts() As String = sFilter.Split("|"c)
            ' "HTML|*.html" gives "html", and a filter without "|" uses the same text as name and
            ' extension; "*.*" trims to "", which later lists every file.
            Dim sExt As String = If(sParts.Length > 1, sParts(1), sParts(0)).Trim().TrimStart("*"c, "."c)
            _Filters.Add(New String() {sParts(0), sExt})
            cboFilter.Items.Add(sParts(0) & " (*." & sExt & ")")
        Next
        ' Setting SelectedIndex raises SelectedIndexChanged while _Folder is still "", so no
        ' listing happens yet; with no filters the index stays -1 and FilterExtension is "".
        If cboFilter.Items.Count = 0 Then cboFilter.Visible = False Else cboFilter.SelectedIndex = 0

        ' A blank or missing folder falls back to My Documents; the property setter then fills the
        ' list.
        Me.Folder = If(String.IsNullOrWhiteSpace(Folder) OrElse Not IO.Directory.Exists(Folder), Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), Folder)
    End Sub

#Region " Properties "

    ''' <summary>
    ''' The folder listed; setting it lists it again.
    ''' </summary>
    Public Property Folder As String
        Get
            Return _Folder
        End Get
        Set(value As String)
            ' An invalid path is ignored without an error, and the previous folder stays listed.
            If String.IsNullOrWhiteSpace(value) OrElse Not IO.Directory.Exists(value) Then Exit Property
            ' GetFullPath turns input such as "C:\a\.." into "C:\", so both the folder box and
            ' relative names use an absolute path.
            _Folder = IO.Path.GetFullPath(value)
            txtFolder.Text = _Folder
            FillList()
        End Set
    End Property

    ''' <summary>
    ''' The extension of the chosen filter, without dot; "" without filters.
    ''' </summary>
    Public ReadOnly Property FilterExtension As String
        Get
            Return If(cboFilter.SelectedIndex < 0, "", _Filters(cboFilter.SelectedIndex)(1))
        End Get
    End Property

    ''' <summary>
    ''' The first file chosen (full path), or "" before OK.
    ''' </summary>
    Public ReadOnly Property SelectedFile As String
        Get
            Return If(SelectedFiles.Length > 0, SelectedFiles(0), "")
        End Get
    End Property

    Public Property SelectedFiles As String() = New String() {}

#End Region

#Region " List "

    Private Sub FillList()
        lstFiles.BeginUpdate()
        lstFiles.Items.Clear()
        ' A drive root has no parent, so it gets no ".." entry.
        If IO.Directory.GetParent(_Folder) IsNot Nothing Then lstFiles.Items.Add(ParentFolder)
        Try
            ' Folders come before files, each sorted case-insensitively, and carry a trailing
            ' separator that IsFolderEntry uses to tell them from files.
            For Each sDir As String In IO.Directory.GetDirectories(_Folder).OrderBy(Function(s) s, StringComparer.OrdinalIgnoreCase)
                lstFiles.Items.Add(IO.Path.GetFileName(sDir) & IO.Path.DirectorySeparatorChar)
            Next
            Dim sPattern As String = If(FilterExtension = "", "*", "*." & FilterExtension)
            ' Under GetFiles pattern rules, a three-letter extension such as "htm" also matches
            ' "html" files.
            For Each sFile As String In IO.Directory.GetFiles(_Folder, sPattern).OrderBy(Function(s) s, StringComparer.OrdinalIgnoreCase)
                lstFiles.Items.Add(IO.Path.GetFileName(sFile))
            Next
        Catch ex As UnauthorizedAccessException
        End Try
        ' Runs after an access error as well, and the entries added before that error stay in the
        ' list.
        lstFiles.EndUpdate()
    End Sub

    Private Sub cboFilter_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboFilter.SelectedIndexChanged
        If _Folder <> "" Then FillList()
    End Sub

    ''' <summary>
    ''' Joins the selected file names with ";", the separator GetEnteredFiles splits on; a selection
    ''' of only folders leaves the file box unchanged.
    ''' </summary>
    Private Sub lstFiles_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstFiles.SelectedIndexChanged
        Dim oNames As New List(Of String)
        For Each oItem As Object In lstFiles.SelectedItems
            If Not IsFolderEntry(CStr(oItem)) Then oNames.Add(CStr(oItem))
        Next
        If oNames.Count > 0 Then txtFile.Text = String.Join(";", oNames)
    End Sub

    Private Sub lstFiles_DoubleClick(sender As Object, e As EventArgs) Handles lstFiles.DoubleClick
        If lstFiles.SelectedItem Is Nothing Then Exit Sub
        Dim sEntry As String = CStr(lstFiles.SelectedItem)
        If sEntry = ParentFolder Then
            ' ".." is listed only when a parent exists, so GetParent does not return Nothing here.
            Folder = IO.Directory.GetParent(_Folder).FullName
        ElseIf IsFolderEntry(sEntry) Then
            Folder = IO.Path.Combine(_Folder, sEntry.TrimEnd(IO.Path.DirectorySeparatorChar))
        Else
            ' A file takes the same path as the OK button, including AcceptFiles.
            btnOk.PerformClick()
        End If
    End Sub

    Private Shared Function IsFolderEntry(Entry As String) As Boolean
        Return Entry = ParentFolder OrElse Entry.EndsWith(IO.Path.DirectorySeparatorChar)
    End Function

#End Region

#Region " OK "

    ''' <summary>
    ''' The full paths of the names in the file box (";" between several); a name without
    ''' folder lies in the listed folder.
    ''' </summary>
    Protected Function GetEnteredFiles() As List(Of String)
        Dim oFiles As New List(Of String)
        For Each sName As String In txtFile.Text.Split(";"c)
            If sName.Trim() = "" Then Continue For
            ' With folder C:\x, "a.txt; D:\b.txt" yields C:\x\a.txt and D:\b.txt; an empty box
            ' yields an empty list.
            oFiles.Add(If(IO.Path.IsPathRooted(sName.Trim()), sName.Trim(), IO.Path.Combine(_Folder, sName.Trim())))
        Next
        Return oFiles
    End Function

    ''' <summary>
    ''' Checks the entered files; True closes the dialog with OK.
    ''' </summary>
    Protected MustOverride Function AcceptFiles(Files As List(Of String)) As Boolean

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Dim oFiles As List(Of String) = GetEnteredFiles()
        ' A single entry naming a folder navigates there instead; typing ".." moves up because the
        ' setter resolves the combined path.
        If oFiles.Count = 1 AndAlso IO.Directory.Exists(oFiles(0)) Then
            Folder = oFiles(0)
            txtFile.Text = ""
            Exit Sub
        End If
        ' With no name or a refusal from AcceptFiles, the dialog stays open.
        If oFiles.Count = 0 OrElse Not AcceptFiles(oFiles) Then Exit Sub
        ' Copied after AcceptFiles, so changes it makes to the list, such as an added extension,
        ' reach SelectedFiles.
        SelectedFiles = oFiles.ToArray()
        DialogResult = DialogResult.OK
        Close()
    End Sub

#End Region

End Class

''' <summary>
''' Chooses one or (Multi) several existing files.
''' </summary>
Public Class CsDialog_FileLoad
    Inherits CsDialog_File

    Private ReadOnly _Multi As Boolean

    Public Sub New(ByVal Title As String, ByVal Folder As String, ByVal Filters() As String, ByVal Multi As Boolean)
        MyBase.New(Title, Folder, Filters)
        _Multi = Multi
        ' MultiExtended allows Shift and Ctrl selection; typed names can still be several, which
        ' is why AcceptFiles checks the count.
        lstFiles.SelectionMode = If(Multi, SelectionMode.MultiExtended, SelectionMode.One)
    End Sub

    Protected Overrides Function AcceptFiles(Files As List(Of String)) As Boolean
        ' Every entered path must be an existing file, and more than one is taken only with Multi.
        Return (_Multi OrElse Files.Count = 1) AndAlso Files.All(Function(f) IO.File.Exists(f))
    End Function
End Class

''' <summary>
''' Chooses the file to save to; the filter's extension is added when the name has none, and an
''' existing file is only taken after the user agrees to overwrite it (OverwritePrompt).
''' </summary>
Public Class CsDialog_FileSave
    Inherits CsDialog_File

    Private ReadOnly _OverwritePrompt As Boolean

    Public Sub New(ByVal Title As String, ByVal Folder As String, ByVal Filters() As String, ByVal FileName As String, ByVal OverwritePrompt As Boolean)
        MyBase.New(Title, Folder, Filters)
        _OverwritePrompt = OverwritePrompt
        ' Prefills the file box; a Nothing FileName leaves it empty.
        txtFile.Text = If(FileName, "")
    End Sub

    Protected Overrides Function AcceptFiles(Files As List(Of String)) As Boolean
        If Files.Count <> 1 Then Return False
        ' With filter "html", "report" becomes "report.html"; a name that already has any
        ' extension keeps it.
        If IO.Path.GetExtension(Files(0)) = "" AndAlso FilterExtension <> "" Then Files(0) &= "." & FilterExtension
        If _OverwritePrompt AndAlso IO.File.Exists(Files(0)) Then
            ' Only Yes accepts the existing file; No keeps the dialog open.
            Return CSMsgBox.Show(Files(0), Text, CSMsgBox.MsgBoxButtonsArt_Enum.CsYesNo, CSMsgBox.MsgBoxArt_Enum.CsQuestion) = DialogResult.Yes
        End If
        ' Refuses a name whose folder does not exist.
        Return IO.Directory.Exists(IO.Path.GetDirectoryName(Files(0)))
    End Function
End Class
