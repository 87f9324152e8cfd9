' Shows a progress dialog that exports the contents of a ListView or a DataGridView either to a
' semicolon-separated text file in the temp folder or to a new Excel workbook through COM interop.
' A constructor stores the source control and the format, and the Shown event dispatches to one of
' four export routines, so an export starts only once the dialog is on screen. Each routine
' disables the source control, reports progress through UpdateState, pumps messages with
' Application.DoEvents so the Cancel button can set _Cancel, and checks that flag after every row.
' On success the dialog closes itself; on an exception it stays open, enlarged, showing the error
' text and a Close button.
Imports JalraTor.Style
Imports JalraTor.Language

Imports JalraTor.Shared.SharedFunctionLanguage.CsSharedFunctionLanguageInit
Imports System.IO

Public Class CSExportInfo
    ''' <summary>
    ''' Only one of _ListView and _GridView is set, depending on which constructor ran; Me_Shown
    ''' tests each for Nothing to choose the export path.
    ''' </summary>
    Dim _ListView As ListView = Nothing
    Dim _GridView As DataGridView = Nothing
    Dim _ExportFormat As enumExportFormat = enumExportFormat.None
    ''' <summary>
    ''' Set by btnCancel_Click and read by the export loops after each row's DoEvents. After a
    ''' confirmed cancel it stays True, which is what makes the routines skip writing the file or
    ''' showing Excel.
    ''' </summary>
    Dim _Cancel As Boolean = False

    ''' <summary>
    ''' Me_Shown checks only for Text, so None and Excel both lead to the Excel export routines.
    ''' </summary>
    Public Enum enumExportFormat
        None = 0
        Excel = 1
        Text = 2
    End Enum

    ''' <summary>
    ''' Builds the dialog for a ListView source, leaving _GridView as Nothing. The fields are
    ''' assigned here, but no export runs until the Shown event fires.
    ''' </summary>
    Public Sub New(ByVal ListView As ListView, ByVal ExportFormat As enumExportFormat)
        MyBase.New()
        _ListView = ListView
        _ExportFormat = ExportFormat

        InitializeComponent()

        Me.BackColor = StyleSheetOptions.CSStyle.GlobalBackColor

        Me.Text = CSlanguage.lbl_ListViewExportInfo_Headline.Text
        lblHeadline.Language = CSlanguage.lbl_ListViewExportInfo_Headline
        ' The caption stays empty until the first UpdateState call from an export routine fills
        ' it.
        lblCaption.Text = ""
        lblExportError.Language = CSlanguage.lbl_ListViewExportInfo_Error
        btnClose.Language = CSlanguage.btn_Cancel
        btnCancel.Language = CSlanguage.btn_Cancel
        btnCancel.LanguageAlternative = True

    End Sub
    ''' <summary>
    ''' Same setup as the ListView constructor, but for a DataGridView source, leaving _ListView as
    ''' Nothing.
    ''' </summary>
    Public Sub New(ByVal GridView As DataGridView, ByVal ExportFormat As enumExportFormat)
        MyBase.New()
        _GridView = GridView
        _ExportFormat = ExportFormat

        InitializeComponent()

        Me.BackColor = StyleSheetOptions.CSStyle.GlobalBackColor

        Me.Text = CSlanguage.lbl_ListViewExportInfo_Headline.Text
        lblHeadline.Language = CSlanguage.lbl_ListViewExportInfo_Headline
        lblCaption.Text = ""
        lblExportError.Language = CSlanguage.lbl_ListViewExportInfo_Error
        btnClose.Language = CSlanguage.btn_Cancel
        btnCancel.Language = CSlanguage.btn_Cancel
        btnCancel.LanguageAlternative = True

    End Sub

    ''' <summary>
    ''' Updates the caption and the progress bar, then pumps messages so the dialog repaints and the
    ''' Cancel click can be processed during the export loops.
    ''' </summary>
    Sub UpdateState(ByVal InfoText As String, ByVal Value As Integer, ByVal Maximum As Integer)
        lblCaption.Text = InfoText
        'Groesstes Maximum wieder herstellen
        If Not pbExportProgress.Value > Maximum Then pbExportProgress.Maximum = Maximum
        ' This guard keeps Value inside the bar's range. Example with 5 items: Maximum is 4, rows
        ' 0 to 3 pass Values 1 to 4, and the last row passes 5, so Value stays at 4. With an empty
        ' ListView the call (0, -1) leaves Maximum at 1, because the current Value 0 is above -1.
        If Not pbExportProgress.Maximum < Value Then pbExportProgress.Value = Value

        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Runs on Shown rather than in the constructor, so the dialog is visible before the long
    ''' export loop blocks the UI thread, apart from the DoEvents calls.
    ''' </summary>
    Private Sub Me_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        If _ListView IsNot Nothing Then
            If _ExportFormat = enumExportFormat.Text Then
                ListViewExportText()
            Else
                ListViewExportExcel()
            End If
        End If
        If _GridView IsNot Nothing Then
            If _ExportFormat = enumExportFormat.Text Then
                GridViewExportText()
            Else
                GridViewExportExcel()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds the whole CSV text in memory, one line per item with a trailing ';' per cell, then
    ''' writes it to CSExport.txt in the temp path and opens it.
    ''' </summary>
    Private Sub ListViewExportText()
        ' Remembers the ListView's Enabled state so it can be restored after the export, whether
        ' it finished, was cancelled or failed.
        Dim State As Boolean = _ListView.Enabled


        _ListView.Enabled = False

        Try
            UpdateState(CSlanguage.ExportInfo_CalculatingText, 0, 1)
            ' Index of the last item: -1 for an empty list, in which case the row loop below does
            ' not run and only the header line is written.
            Dim lMaximum As Integer = _ListView.Items.Count - 1
            UpdateState(CSlanguage.ExportInfo_ExportHeaderText, 0, lMaximum)

            Dim lRow As String = ""
            Dim lColumnCount As Integer = 0
            ' Only columns with a width above zero are exported, in on-screen DisplayIndex order.
            ' The query is deferred, so it is re-evaluated by each For Each, and the header and
            ' every row use the same column order.
            Dim ObjOrderedCol = From obj As ColumnHeader In _ListView.Columns
                                Where obj.Width > 0
                                Order By obj.DisplayIndex
            'Header
            For Each HeaderColumn As ColumnHeader In ObjOrderedCol
                Dim lBoolImage As Boolean = False
                ' Column 0 with empty header text is treated as an icon-only column when a
                ' SmallImageList is set, and it is left out of both the header and the rows.
                If _ListView.SmallImageList IsNot Nothing And HeaderColumn.Index = 0 And Not HeaderColumn.Text.Any Then
                    lBoolImage = True
                End If
                If lBoolImage = False Then
                    lRow = lRow & HeaderColumn.Text & ";"
                    lColumnCount += 1
                End If
            Next
            lRow = lRow & vbNewLine
            'Row('s())
            For lRowCount = 0 To lMaximum
                ' #VALUE# shows the 1-based row number and #MAX# shows lMaximum, which is the item
                ' count minus one.
                UpdateState(CSlanguage.ExportInfo_ExportRowText.Replace("#VALUE#", lRowCount + 1).Replace("#MAX#", CStr(lMaximum)), lRowCount + 1, lMaximum)

                Dim Item = _ListView.Items(lRowCount)
                For Each HeaderColumn As ColumnHeader In ObjOrderedCol
                    ' Items can have fewer subitems than the list has columns; those missing cells
                    ' are skipped rather than written as empty fields.
                    If HeaderColumn.Index < Item.SubItems.Count Then
                        Dim lBoolImage As Boolean = False
                        If _ListView.SmallImageList IsNot Nothing And HeaderColumn.Index = 0 And Not HeaderColumn.Text.Any Then
                            lBoolImage = True
                        End If
                        ' Column 0's text comes from Item.Text, and for checkbox lists it is
                        ' prefixed with the localized yes/no for the checked state.
                        If HeaderColumn.Index = 0 Then
                            If lBoolImage = False Then
                                If _ListView.CheckBoxes Then
                                    'Hat Checkboxen
                                    lRow = lRow & If(Item.Checked = True, CSlanguage.MessageYes, CSlanguage.MessageNo)
                                    If Item.Text.Trim.Length > 0 Then
                                        lRow = lRow & " | " & Item.Text
                                    End If
                                    lRow = lRow & ";"
                                Else
                                    'Datum bzw. Datumzeit checken und richtig exportieren
                                    Dim FirstPoint As Integer = Item.Text.IndexOf(".")
                                    Dim LastPoint As Integer = Item.Text.LastIndexOf(".")
                                    ' A value counts as a date only if IsDate accepts it (after "
                                    ' - " is turned into a space) and its first and last '.' are 3
                                    ' apart, e.g. "12.05.2023" has dots at 2 and 5. "1.5" has a
                                    ' single dot, so 1 - 1 = 0 and it falls through. Numbers are
                                    ' parsed only in right-aligned columns.
                                    If IsDate(Item.Text.Replace(" - ", " ")) And LastPoint - FirstPoint = 3 Then
                                        'Datum bzw. Datumzeit wird richtig exportiert
                                        lRow = lRow & CDate(Item.Text.Replace(" - ", " ")).ToString & ";"
                                    ElseIf IsNumeric(Item.Text) And HeaderColumn.TextAlign = HorizontalAlignment.Right Then
                                        'Als Zahl exportieren
                                        lRow = lRow & CDbl(Item.Text).ToString & ";"
                                    Else
                                        'Standard - Als Text exportieren
                                        lRow = lRow & Item.Text & ";"
                                    End If

                                End If
                            End If
                        Else
                            'Datum bzw. Datumzeit checken und richtig exportieren
                            Dim FirstPoint As Integer = Item.SubItems(HeaderColumn.Index).Text.IndexOf(".")
                            Dim LastPoint As Integer = Item.SubItems(HeaderColumn.Index).Text.LastIndexOf(".")
                            If IsDate(Item.SubItems(HeaderColumn.Index).Text.Replace(" - ", " ")) And LastPoint - FirstPoint = 3 Then
                                'Datum bzw. Datumzeit wird richtig exportiert
                                lRow = lRow & CDate(Item.SubItems(HeaderColumn.Index).Text.Replace(" - ", " ")).ToString & ";"
                            ElseIf IsNumeric(Item.SubItems(HeaderColumn.Index).Text) And HeaderColumn.TextAlign = HorizontalAlignment.Right Then
                                'Als Zahl exportieren
                                lRow = lRow & CDbl(Item.SubItems(HeaderColumn.Index).Text).ToString & ";"
                            Else
                                'Standard - Als Text exportieren
                                lRow = lRow & Item.SubItems(HeaderColumn.Index).Text & ";"
                            End If
                        End If
                    End If
                Next
                lRow = lRow & vbNewLine
                Application.DoEvents()
                ' The user must confirm the cancel. On No the flag is cleared and the export
                ' carries on with the next row.
                If _Cancel Then
                    If MessageBox.Show(CSlanguage.msg_Export_Cancel, CSlanguage.lbl_ListViewExportInfo_Headline.Text, MessageBoxButtons.YesNo) = System.Windows.Forms.DialogResult.Yes Then
                        _ListView.Enabled = State
                        Exit For
                    Else
                        _Cancel = False
                    End If
                End If
            Next
            'Datei schreiben
            If Not _Cancel Then
                UpdateState(CSlanguage.ExportInfo_FinishText, 1, 1)
                Dim tmpInfo As IO.DirectoryInfo = New IO.DirectoryInfo(CsSharedFunctionLanguage.clsWorkflowComputer.TempPath & "\CSExport.txt")
                If tmpInfo.Exists Then IO.File.Delete(tmpInfo.FullName)

                ' File.CreateText overwrites any existing CSExport.txt, so each export replaces
                ' the previous one.
                Dim tmpStreamWriter As StreamWriter = File.CreateText(CsSharedFunctionLanguage.clsWorkflowComputer.TempPath & "\CSExport.txt")
                tmpStreamWriter.Write(lRow)
                tmpStreamWriter.Close()
                ' Process.Start is handed the text file itself, so the file is opened with
                ' whatever program the system runs for that file name.
                Dim Proc = New Process
                Proc.StartInfo.FileName = CsSharedFunctionLanguage.clsWorkflowComputer.TempPath & "\CSExport.txt"
                Proc.Start()
            End If
            ' Closing happens inside the Try, so on an exception the dialog stays open to show the
            ' error.
            Me.Close()
        Catch ex As Exception
            ' Switches the dialog into error mode: it grows to show the message, and Cancel is
            ' swapped for Close because there is nothing left to cancel.
            Me.Height = 180
            txtError.Text = ex.Message
            lblExportError.Visible = True
            btnClose.Visible = True
            btnCancel.Visible = False
            pbExportProgress.Visible = False
            Application.DoEvents()
        End Try
        _ListView.Enabled = State
    End Sub

    Private Sub ListViewExportExcel()
        Dim State As Boolean = _ListView.Enabled
        _ListView.Enabled = False
        ' Declared outside the Try so the Catch block can still quit the Excel instance if
        ' anything fails after it was started.
        Dim myExcel As Microsoft.Office.Interop.Excel.Application = Nothing

        Try
            UpdateState(CSlanguage.ExportInfo_CalculatingText, 0, 1)
            Dim lMaximum As Integer = _ListView.Items.Count - 1
            UpdateState(CSlanguage.ExportInfo_ExportHeaderText, 0, lMaximum)

            Dim eAppl As New Microsoft.Office.Interop.Excel.Application
            Dim eWbk As Microsoft.Office.Interop.Excel.Workbook
            Dim eWks As Microsoft.Office.Interop.Excel.Worksheet
            Dim eRange As Microsoft.Office.Interop.Excel.Range

            myExcel = eAppl
            ' A new workbook is added, and its active sheet receives the header in row 1 and the
            ' data from row 2.
            eWbk = myExcel.Workbooks.Add
            eWks = eWbk.ActiveSheet

            Dim lColumnCount As Integer = 0
            Dim ObjOrderedCol = From obj As ColumnHeader In _ListView.Columns
                                Where obj.Width > 0
                                Order By obj.DisplayIndex

            For Each HeaderColumn As ColumnHeader In ObjOrderedCol
                Dim lBoolImage As Boolean = False
                If _ListView.SmallImageList IsNot Nothing And HeaderColumn.Index = 0 And Not HeaderColumn.Text.Any Then
                    lBoolImage = True
                End If
                If lBoolImage = False Then
                    ' Header cells go into consecutive sheet columns counted by lColumnCount, so
                    ' columns skipped for width or icon leave no gaps.
                    eRange = eWks.Cells(1, lColumnCount + 1)
                    eRange.Value = HeaderColumn.Text
                    eRange.Font.Bold = True
                    eRange.Borders(Microsoft.Office.Interop.Excel.XlBordersIndex.xlEdgeBottom).Color = 0
                    eRange.Borders(Microsoft.Office.Interop.Excel.XlBordersIndex.xlEdgeBottom).LineStyle = Microsoft.Office.Interop.Excel.XlLineStyle.xlContinuous
                    eRange.Borders(Microsoft.Office.Interop.Excel.XlBordersIndex.xlEdgeBottom).Weight = 2
                    eRange.Interior.Color = Color.LightGreen
                    lColumnCount += 1
                End If
            Next

            For lRowCount = 0 To lMaximum
                UpdateState(CSlanguage.ExportInfo_ExportRowText.Replace("#VALUE#", lRowCount + 1).Replace("#MAX#", CStr(lMaximum)), lRowCount + 1, lMaximum)

                Dim Item = _ListView.Items(lRowCount)
                ' Despite its name, RowCount counts sheet columns within the current item,
                ' starting at 0 for each row.
                Dim RowCount As Integer = 0
                For Each HeaderColumn As ColumnHeader In ObjOrderedCol
                    If HeaderColumn.Index < Item.SubItems.Count Then
                        Dim lBoolImage As Boolean = False
                        If _ListView.SmallImageList IsNot Nothing And HeaderColumn.Index = 0 And Not HeaderColumn.Text.Any Then
                            lBoolImage = True
                        End If
                        If HeaderColumn.Index = 0 Then
                            If lBoolImage = False Then
                                ' Sheet row is lRowCount + 2, because sheet rows are 1-based and
                                ' row 1 holds the header; item 0 lands in row 2.
                                eRange = eWks.Cells(lRowCount + 1 + 1, RowCount + 1)
                                If _ListView.CheckBoxes Then
                                    'Hat Checkboxen
                                    eRange.Value = If(Item.Checked = True, CSlanguage.MessageYes, CSlanguage.MessageNo)
                                    If Item.Text.Trim.Count > 0 Then
                                        eRange.Value = eRange.Value & " | " & Item.Text
                                    End If
                                Else
                                    'Datum bzw. Datumzeit checken und richtig exportieren
                                    Dim FirstPoint As Integer = Item.Text.IndexOf(".")
                                    Dim LastPoint As Integer = Item.Text.LastIndexOf(".")

                                    If IsDate(Item.Text.Replace(" - ", " ")) And LastPoint - FirstPoint = 3 Then
                                        'Datum bzw. Datumzeit wird richtig exportiert
                                        eRange.Value = CDate(Item.Text.Replace(" - ", " "))
                                    ElseIf IsNumeric(Item.Text) And HeaderColumn.TextAlign = HorizontalAlignment.Right Then
                                        'Als Zahl exportieren
                                        eRange.Value = CDbl(Item.Text)
                                    Else
                                        'Standard - Als Text exportieren
                                        eRange.NumberFormat = "@"
                                        eRange.Value = Item.Text
                                    End If
                                End If
                                ' Copies the ListView column's alignment onto the cell; other
                                ' alignment values leave the cell's default.
                                Select Case _ListView.Columns(0).TextAlign
                                    Case Is = HorizontalAlignment.Center
                                        eRange.HorizontalAlignment = Microsoft.Office.Interop.Excel.XlHAlign.xlHAlignCenter
                                    Case Is = HorizontalAlignment.Left
                                        eRange.HorizontalAlignment = Microsoft.Office.Interop.Excel.XlHAlign.xlHAlignLeft
                                    Case Is = HorizontalAlignment.Right
                                        eRange.HorizontalAlignment = Microsoft.Office.Interop.Excel.XlHAlign.xlHAlignRight
                                End Select
                                RowCount += 1
                            End If
                        Else
                            eRange = eWks.Cells(lRowCount + 1 + 1, RowCount + 1)

                            'Datum bzw. Datumzeit checken und richtig exportieren
                            Dim FirstPoint As Integer = Item.SubItems(HeaderColumn.Index).Text.IndexOf(".")
                            Dim LastPoint As Integer = Item.SubItems(HeaderColumn.Index).Text.LastIndexOf(".")
                            If IsDate(Item.SubItems(HeaderColumn.Index).Text.Replace(" - ", " ")) And LastPoint - FirstPoint = 3 Then
                                'Datum bzw. Datumzeit wird richtig exportiert
                                eRange.Value = CDate(Item.SubItems(HeaderColumn.Index).Text.Replace(" - ", " "))
                            ElseIf IsNumeric(Item.SubItems(HeaderColumn.Index).Text) And HeaderColumn.TextAlign = HorizontalAlignment.Right Then
                                'Als Zahl exportieren
                                eRange.Value = CDbl(Item.SubItems(HeaderColumn.Index).Text)
                            Else
                                'Standard - Als Text exportieren
                                eRange.NumberFormat = "@"
                                eRange.Value = Item.SubItems(HeaderColumn.Index).Text
                            End If
                            ' Index comes from the same Columns collection, so this check always
                            ' passes here; the alignment is copied from that column.
                            If HeaderColumn.Index < _ListView.Columns.Count Then
                                Select Case _ListView.Columns(HeaderColumn.Index).TextAlign
                                    Case Is = HorizontalAlignment.Center
                                        eRange.HorizontalAlignment = Microsoft.Office.Interop.Excel.XlHAlign.xlHAlignCenter
                                    Case Is = HorizontalAlignment.Left
                                        eRange.HorizontalAlignment = Microsoft.Office.Interop.Excel.XlHAlign.xlHAlignLeft
                                    Case Is = HorizontalAlignment.Right
                                        eRange.HorizontalAlignment = Microsoft.Office.Interop.Excel.XlHAlign.xlHAlignRight
                                End Select
                            End If
                            RowCount += 1
                        End If
                    End If
                Next
                Application.DoEvents()
                If _Cancel Then
                    If MessageBox.Show(CSlanguage.msg_Export_Cancel, CSlanguage.lbl_ListViewExportInfo_Headline.Text, MessageBoxButtons.YesNo) = System.Windows.Forms.DialogResult.Yes Then
                        _ListView.Enabled = State

                        Exit For
                    Else
                        _Cancel = False
                    End If
                End If
            Next
            ' On success Excel is made visible with the columns fitted, and the user is left with
            ' the open workbook. On cancel the instance is quit and released.
            If Not _Cancel Then
                UpdateState(CSlanguage.ExportInfo_FinishText, 1, 1)
                myExcel.Columns.AutoFit()
                myExcel.Visible = True
            Else
                QuitExcel(myExcel)
            End If
            Me.Close()
        Catch ex As Exception
            ' QuitExcel returns at once if the error happened before Excel was created, since
            ' myExcel is still Nothing then.
            QuitExcel(myExcel)
            Me.Height = 180
            txtError.Text = ex.Message
            lblExportError.Visible = True
            btnClose.Visible = True
            btnCancel.Visible = False
            pbExportProgress.Visible = False
            Application.DoEvents()
        End Try
        _ListView.Enabled = State
    End Sub

    ''' <summary>
    ''' Text export for a DataGridView. The cell values of the first row become the header line, and
    ''' the rows after it become data lines.
    ''' </summary>
    Private Sub GridViewExportText()
        Dim State As Boolean = _GridView.Enabled
        _GridView.Enabled = False
        Try
            UpdateState(CSlanguage.ExportInfo_CalculatingText, 0, 1)
            ' Index of the last grid row. With no rows at all, Rows(0) below throws, and the Catch
            ' block shows that error.
            Dim lMaximum As Integer = _GridView.RowCount - 1
            UpdateState(CSlanguage.ExportInfo_ExportHeaderText, 0, lMaximum)

            Dim lRow As String = ""
            Dim lColumnCount As Integer = 0

            'Header
            For Each Column As DataGridViewCell In _GridView.Rows(0).Cells
                If Column.Visible Then
                    lRow &= Column.Value & ";"
                    lColumnCount += 1
                End If
            Next
            lRow = lRow & vbNewLine
            'Row('s())
            For lRowCount = 1 To lMaximum
                ' Value lRowCount + 1 goes past Maximum for the last row, so UpdateState leaves
                ' the bar at its previous value there.
                UpdateState(CSlanguage.ExportInfo_ExportRowText.Replace("#VALUE#", lRowCount).Replace("#MAX#", CStr(lMaximum)), lRowCount + 1, lMaximum)

                Dim Row As DataGridViewCellCollection = _GridView.Rows(lRowCount).Cells
                For Each Column As DataGridViewCell In Row
                    If Column.Visible Then
                        ' Values are exported by their runtime type. Only strings are checked for
                        ' date or number text, and unlike the ListView path, numbers need no right
                        ' alignment here.
                        If TypeOf Column.Value Is String Then
                            'Datum bzw. Datumzeit checken und richtig exportieren
                            Dim FirstPoint As Integer = Column.Value.IndexOf(".")
                            Dim LastPoint As Integer = Column.Value.LastIndexOf(".")
                            If IsDate(Column.Value.Replace(" - ", " ")) And LastPoint - FirstPoint = 3 Then
                                'Datum bzw. Datumzeit wird richtig exportiert
                                lRow = lRow & CDate(Column.Value.Replace(" - ", " ")).ToString & ";"
                            ElseIf IsNumeric(Column.Value) Then
                                'Als Zahl exportieren
                                lRow = lRow & CDbl(Column.Value).ToString & ";"
                            Else
                                'Standard - Als Text exportieren
                                lRow = lRow & Column.Value & ";"
                            End If
                        ElseIf TypeOf Column.Value Is Double Then
                            ' Double, Decimal and Long values are written using ToString, so the
                            ' output follows the current culture's number format.
                            lRow = lRow & CDbl(Column.Value).ToString & ";"
                        ElseIf TypeOf Column.Value Is Decimal Then
                            lRow = lRow & CDec(Column.Value).ToString & ";"
                        ElseIf TypeOf Column.Value Is Long Then
                            lRow = lRow & CLng(Column.Value).ToString & ";"
                        Else
                            'Standard - Als Text exportieren
                            lRow = lRow & Column.Value & ";"
                        End If
                    End If
                Next
                lRow = lRow & vbNewLine
                Application.DoEvents()
                If _Cancel Then
                    If MessageBox.Show(CSlanguage.msg_Export_Cancel, CSlanguage.lbl_ListViewExportInfo_Headline.Text, MessageBoxButtons.YesNo) = System.Windows.Forms.DialogResult.Yes Then
                        _GridView.Enabled = State
                        Exit For
                    Else
                        _Cancel = False
                    End If
                End If
            Next
            ' The finish text is shown here even after a confirmed cancel; the block below repeats
            ' it only when the export was not cancelled.
            UpdateState(CSlanguage.ExportInfo_FinishText, 1, 1)
            If Not _Cancel Then
                UpdateState(CSlanguage.ExportInfo_FinishText, 1, 1)
                Dim tmpInfo As IO.DirectoryInfo = New IO.DirectoryInfo(CsSharedFunctionLanguage.clsWorkflowComputer.TempPath & "\CSExport.txt")
                If tmpInfo.Exists Then IO.File.Delete(tmpInfo.FullName)

                Dim tmpStreamWriter As StreamWriter = File.CreateText(CsSharedFunctionLanguage.clsWorkflowComputer.TempPath & "\CSExport.txt")
                tmpStreamWriter.Write(lRow)
                tmpStreamWriter.Close()
                Dim Proc = New Process
                Proc.StartInfo.FileName = CsSharedFunctionLanguage.clsWorkflowComputer.TempPath & "\CSExport.txt"
                Proc.Start()
            End If
            Me.Close()
        Catch ex As Exception
            Me.Height = 180
            txtError.Text = ex.Message
            lblExportError.Visible = True
            btnClose.Visible = True
            btnCancel.Visible = False
            pbExportProgress.Visible = False
            Application.DoEvents()
        End Try
        _GridView.Enabled = State
    End Sub
    ''' <summary>
    ''' Excel export for a DataGridView. Grid row 0 fills the bold, green header row, and grid rows
    ''' 1 onward fill sheet rows 2 onward.
    ''' </summary>
    Private Sub GridViewExportExcel()
        Dim State As Boolean = _GridView.Enabled
        _GridView.Enabled = False
        Dim myExcel As Microsoft.Office.Interop.Excel.Application = Nothing
        Try
            UpdateState(CSlanguage.ExportInfo_CalculatingText, 0, 1)
            Dim lMaximum As Integer = _GridView.RowCount - 1
            UpdateState(CSlanguage.ExportInfo_ExportHeaderText, 0, lMaximum)

            Dim eAppl As New Microsoft.Office.Interop.Excel.Application
            Dim eWbk As Microsoft.Office.Interop.Excel.Workbook
            Dim eWks As Microsoft.Office.Interop.Excel.Worksheet
            Dim eRange As Microsoft.Office.Interop.Excel.Range

            myExcel = eAppl
            eWbk = myExcel.Workbooks.Add
            eWks = eWbk.ActiveSheet

            Dim lColumnCount As Integer = 0

            ' As in the text export, the first grid row supplies the header values, and only its
            ' visible cells are used.
            For Each Column As DataGridViewCell In _GridView.Rows(0).Cells
                If Column.Visible Then
                    eRange = eWks.Cells(1, lColumnCount + 1)
                    eRange.Value = Column.Value
                    eRange.Font.Bold = True
                    eRange.Borders(Microsoft.Office.Interop.Excel.XlBordersIndex.xlEdgeBottom).Color = 0
                    eRange.Borders(Microsoft.Office.Interop.Excel.XlBordersIndex.xlEdgeBottom).LineStyle = Microsoft.Office.Interop.Excel.XlLineStyle.xlContinuous
                    eRange.Borders(Microsoft.Office.Interop.Excel.XlBordersIndex.xlEdgeBottom).Weight = 2
                    eRange.Interior.Color = Color.LightGreen
                    lColumnCount += 1
                End If
            Next

            For lRowCount = 1 To lMaximum
                UpdateState(CSlanguage.ExportInfo_ExportRowText.Replace("#VALUE#", lRowCount).Replace("#MAX#", CStr(lMaximum)), lRowCount + 1, lMaximum)

                Dim RowCount As Integer = 0
                For Each Column As DataGridViewCell In _GridView.Rows(lRowCount).Cells
                    If Column.Visible Then
                        ' Sheet row is lRowCount + 1 because the loop starts at grid row 1, which
                        ' lands in sheet row 2, under the header.
                        eRange = eWks.Cells(lRowCount + 1, RowCount + 1)
                        If TypeOf Column.Value Is String Then
                            'Datum bzw. Datumzeit checken und richtig exportieren
                            Dim FirstPoint As Integer = Column.Value.IndexOf(".")
                            Dim LastPoint As Integer = Column.Value.LastIndexOf(".")
                            ' Same date rule as the other paths: IsDate must accept the value, and
                            ' the first and last '.' must be 3 characters apart.
                            If IsDate(Column.Value.Replace(" - ", " ")) And LastPoint - FirstPoint = 3 Then
                                'Datum bzw. Datumzeit wird richtig exportiert
                                eRange.Value = CDate(Column.Value.Replace(" - ", " "))
                            ElseIf IsNumeric(Column.Value) Then
                                'Als Zahl exportieren
                                eRange.Value = CDbl(Column.Value)
                            Else
                                'Standard - Als Text exportieren
                                eRange.Value = Column.Value
                            End If
                        ElseIf TypeOf Column.Value Is Double Then
                            eRange.Value = CDbl(Column.Value)
                        ElseIf TypeOf Column.Value Is Decimal Then
                            eRange.Value = CDec(Column.Value)
                        ElseIf TypeOf Column.Value Is Long Then
                            eRange.Value = CLng(Column.Value)
                        Else
                            'Standard - Als Text exportieren
                            eRange.NumberFormat = "@"
                            eRange.Value = Column.Value
                        End If
                        RowCount += 1
                    End If
                Next
                Application.DoEvents()
                If _Cancel Then
                    If MessageBox.Show(CSlanguage.msg_Export_Cancel, CSlanguage.lbl_ListViewExportInfo_Headline.Text, MessageBoxButtons.YesNo) = System.Windows.Forms.DialogResult.Yes Then
                        _GridView.Enabled = State

                        Exit For
                    Else
                        _Cancel = False
                    End If
                End If
            Next
            ' Shown before the cancel check, so it also appears when the user confirmed the
            ' cancel.
            UpdateState(CSlanguage.ExportInfo_FinishText, 1, 1)
            If Not _Cancel Then
                myExcel.Columns.AutoFit()
                myExcel.Visible = True
            Else
                QuitExcel(myExcel)
            End If
            Me.Close()
        Catch ex As Exception
            QuitExcel(myExcel)
            Me.Height = 180
            txtError.Text = ex.Message
            lblExportError.Visible = True
            btnClose.Visible = True
            btnCancel.Visible = False
            pbExportProgress.Visible = False
            Application.DoEvents()
        End Try
        _GridView.Enabled = State
    End Sub

    ''' <summary>
    ''' Shuts down an Excel instance started by an export and releases its COM reference, so the
    ''' process is not left running hidden.
    ''' </summary>
    Private Sub QuitExcel(ByVal Excel As Microsoft.Office.Interop.Excel.Application)
        If Excel Is Nothing Then Exit Sub
        ' Turning alerts off stops Quit from prompting to save the unsaved workbook.
        Excel.DisplayAlerts = False
        Excel.Quit()
        If System.Runtime.InteropServices.Marshal.IsComObject(Excel) Then System.Runtime.InteropServices.Marshal.ReleaseComObject(Excel)
    End Sub

    ''' <summary>
    ''' The Close button is shown only in error mode, after an export routine's Catch block has run.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Only sets the flag; the running export loop notices it after its next DoEvents and asks the
    ''' user to confirm.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        _Cancel = True
    End Sub
End Class
