Imports JalraTor.Style.StyleSheetOptions
Imports JalraTor.Language

''' <summary>
''' Dialog for editing a list's columns. Each row stands for one ColumnHeader: the checkbox means
''' visible, and sub-item 1 holds the width as text. Rows are moved to set the order, and the order
''' is read back through ListViewColumns once the dialog returns OK.
''' </summary>
Public Class CSListViewColumnConfiguration
    Inherits JalraTor.Forms.Form.CSForm

    Public Sub New()
        InitializeComponent()
        Me.BackColor = CSStyle.GlobalBackColor
        'Language
        Me.Text = CSlanguage.lbl_ListViewColumnConfiguration_Headline.Text
        lblHeadline.Language = CSlanguage.lbl_ListViewColumnConfiguration_Headline
        lblCaptionWidth.Language = CSlanguage.lbl_ListViewColumnConfiguration_WidthCaption
        btnActivate.Language = CSlanguage.btn_ListViewColumnConfiguration_Activate
        btnDeactivate.Language = CSlanguage.btn_ListViewColumnConfiguration_Deactivate
        btnTop.Language = CSlanguage.btn_ListViewColumnConfiguration_ToTop
        btnUp.Language = CSlanguage.btn_ListViewColumnConfiguration_Up
        btnDown.Language = CSlanguage.btn_ListViewColumnConfiguration_Down
        btnBottom.Language = CSlanguage.btn_ListViewColumnConfiguration_ToBottom
        btnSave.Language = CSlanguage.btn_ListViewColumnConfiguration_Save
        btnCancel.Language = CSlanguage.btn_ListViewColumnConfiguration_Cancel
        clmName.Text = CSlanguage.ListViewHeadline_ListViewColumnConfiguration_Name
        clmWidth.Text = CSlanguage.ListViewHeadline_ListViewColumnConfiguration_Width
    End Sub
    ''' <summary>
    ''' Datenquelle: Listview-Spalten. Als Rückgabewert wird eine neue Collection erzeugt 
    ''' und mit den ColumnHeaders aus den Tags der ListViewItems gefüllt. Die Breite der 
    ''' Spalten wird aus dem ListViewItem kopiert, nicht aus dem ColumnHeader! Dies ist 
    ''' kein Schreibfehler!
    ''' Erläuterung: ListViewItem.Checked <=> Spaltenbreite >0 => ListViewItem.Checked=True
    ''' </summary>
    ''' <remarks>
    ''' 20.02.2023
    ''' </remarks>
    Public Property ListViewColumns() As List(Of ColumnHeader)
        Set(ByVal value As List(Of ColumnHeader))
            Dim column As ColumnHeader
            Dim item As ListViewItem
            lsvColumn.Items.Clear()
            ' Jetzt einfügen
            For Each column In value.OrderBy(Function(subobj) subobj.DisplayIndex)
                item = New ListViewItem
                item.Text = If(column.Text.Trim = "", CSlanguage.ColumnConfiguration_UnnamedColumnText, column.Text)
                item.SubItems.Add(column.Width)
                item.Tag = column
                ' Sichtbar <=> item ist gecheckt <=> Spaltenbreite > 0
                item.Checked = column.Width > 0
                lsvColumn.Items.Add(item)
            Next column
        End Set
        Get
            Dim newColumn As ColumnHeader
            Dim result As New List(Of ColumnHeader)
            ' Each Tag holds the same header object the setter received. Reading this property
            ' writes DisplayIndex and Width onto those headers.
            For Each item As ListViewItem In lsvColumn.Items
                ' Die Spalte steckt im Tag des Listviewitems
                newColumn = CType(item.Tag, ColumnHeader)
                ' Die Position (0...n) entspricht dem Index (wenn sich die Spalten nicht untereinander noch verschieben lassen)
                newColumn.DisplayIndex = item.Index
                ' Die Breite kann 0 sein (Spalte ist invisible)
                If Not item.Checked Then
                    ' Breite 0
                    newColumn.Width = 0
                ElseIf IsNumeric(item.SubItems(1).Text) Then
                    newColumn.Width = Convert.ToInt32(item.SubItems(1).Text)
                Else
                    newColumn.Width = 0
                End If
                result.Add(newColumn)
            Next item
            Return result
        End Get
    End Property

    Private Sub lsvColumn_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles lsvColumn.ItemCheck
        ' ItemCheck fires before Checked changes, so the new state is taken from e.NewValue.
        ' Indeterminate counts as visible.
        With DirectCast(sender, CSListView).Items(e.Index)
            Select Case e.NewValue
                Case CheckState.Checked, CheckState.Indeterminate
                    ' Wenn es die Breite Null hat, soll hinterher ein Defaultwert rein
                    If .SubItems(1).Text = "0" Then
                        .SubItems(1).Text = "100"
                    End If                  ' Sonst bleibt's bei dem alten Wert
                Case CheckState.Unchecked
                    ' Breite Null
                    .SubItems(1).Text = "0"
            End Select
        End With
    End Sub


#Region "Die Gültigkeit der einzelnen Control zur Bedienung"
    ''' <summary>
    ''' Set while the selection handler fills txtWidth, so that txtWidth_TextChanged does not write
    ''' the text back into the row.
    ''' </summary>
    Dim _SetTextboxValueByLsi As Boolean = False
    ''' <summary>
    ''' Also handles ItemChecked so the buttons and txtWidth follow a checkbox toggle. By then
    ''' ItemCheck has already set the new width, for example "100".
    ''' </summary>
    Private Sub lsvColumn_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lsvColumn.SelectedIndexChanged, lsvColumn.ItemChecked
        _SetTextboxValueByLsi = True
        ' The move buttons and txtWidth are enabled only for exactly one selected row. The move
        ' handlers rely on this.
        Dim SI As Integer = lsvColumn.SelectedItems.Count
        If SI > 1 Then
            btnActivate.Enabled = (Aggregate obj As ListViewItem In lsvColumn.SelectedItems Where Not obj.Checked Into Count()) > 0
            btnDeactivate.Enabled = (Aggregate obj As ListViewItem In lsvColumn.SelectedItems Where obj.Checked Into Count()) > 0
            btnTop.Enabled = False
            btnUp.Enabled = False
            btnDown.Enabled = False
            btnBottom.Enabled = False
            txtWidth.Enabled = False
            txtWidth.Text = ""
        ElseIf SI = 1 Then
            btnActivate.Enabled = Not lsvColumn.SelectedItems(0).Checked
            btnDeactivate.Enabled = lsvColumn.SelectedItems(0).Checked
            btnTop.Enabled = lsvColumn.SelectedItems(0).Index > 0
            btnUp.Enabled = lsvColumn.SelectedItems(0).Index > 0
            btnDown.Enabled = lsvColumn.SelectedItems(0).Index < (lsvColumn.Items.Count - 1)
            btnBottom.Enabled = lsvColumn.SelectedItems(0).Index < (lsvColumn.Items.Count - 1)
            txtWidth.Enabled = True
            txtWidth.Text = lsvColumn.SelectedItems(0).SubItems(1).Text
        Else ' selectedItem = 0
            btnActivate.Enabled = False
            btnDeactivate.Enabled = False
            btnTop.Enabled = False
            btnUp.Enabled = False
            btnDown.Enabled = False
            btnBottom.Enabled = False
            txtWidth.Enabled = False
            txtWidth.Text = ""
        End If
        _SetTextboxValueByLsi = False
    End Sub
#End Region

#Region "Die Knöpfe speichern, abbrechen, hoch, runter ..."
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' The caller reads ListViewColumns after an OK result.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub txtWidth_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWidth.TextChanged
        If _SetTextboxValueByLsi Then Exit Sub
        If lsvColumn.SelectedItems.Count = 1 Then
            If IsNumeric(txtWidth.Text) Then
                ' Daten übernehmen
                lsvColumn.SelectedItems(0).SubItems(1).Text = txtWidth.TextValueLong
            Else
                ' Text that is not numeric, such as an empty box, sets the row's width to 0 but
                ' leaves the row checked.
                lsvColumn.SelectedItems(0).SubItems(1).Text = 0
            End If
        End If
    End Sub

    Private Sub btnActivate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnActivate.Click
        If lsvColumn.SelectedItems.Count > 0 Then
            For Each item As ListViewItem In lsvColumn.SelectedItems
                item.Checked = True
            Next item
        End If
    End Sub

    Private Sub btnDeactivate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDeactivate.Click
        If lsvColumn.SelectedItems.Count > 0 Then
            For Each item As ListViewItem In lsvColumn.SelectedItems
                item.Checked = False
            Next item
        End If
    End Sub

    Private Sub btnTop_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnTop.Click
        ' Falls nur eine Zeile selektiert, verschieben
        If lsvColumn.SelectedItems.Count = 1 Then
            ' Sind wir überhaupt oben? Oberste Zeile hat immer Index=0!
            Dim i As Integer = lsvColumn.SelectedItems(0).Index
            ' Removing and re-inserting is the only way the row is reordered.
            If i > 0 Then
                ' Es geht ja immer nur eine
                Dim x As ListViewItem = lsvColumn.SelectedItems(0)
                ' Report in ListViewItem[] -> Zeile anders darstellen geht nicht einfach
                ' -> "löschen" und neu an der richtigen Stelle einfügen
                x.Remove()
                lsvColumn.Items.Insert(0, x)
                ' The moved row is selected again so it stays the single selection and the buttons
                ' follow its new index.
                x.Selected = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' No selection count check is made here. This relies on btnUp being enabled only when exactly
    ''' one row is selected.
    ''' </summary>
    Private Sub btnUp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUp.Click
        ' Sind wir überhaupt oben? Oberste Zeile hat immer Index=0!
        Dim i As Integer = lsvColumn.SelectedItems(0).Index
        If i > 0 Then
            ' Es geht ja immer nur eine
            Dim x As ListViewItem = lsvColumn.SelectedItems(0)
            ' Report in ListViewItem[] -> Zeile anders darstellen geht nicht einfach
            ' -> "löschen" und neu an der richtigen Stelle einfügen
            x.Remove()
            ' After removal the rows above keep their index. The row from index 3 lands at 2.
            lsvColumn.Items.Insert((i - 1), x)
            x.Selected = True
        End If
    End Sub


    Private Sub btnDown_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDown.Click
        ' Falls nur eine Zeile selektiert, verschieben
        If lsvColumn.SelectedItems.Count = 1 Then
            ' Sind wir unten? Unterste Zeile hat immer Index=Items.Count-1!
            Dim i As Integer = lsvColumn.SelectedItems(0).Index
            If i < (lsvColumn.Items.Count - 1) Then
                ' Es geht ja immer nur eine
                Dim x As ListViewItem = lsvColumn.SelectedItems(0)
                ' Report in ListViewItem[] -> Zeile anders darstellen geht nicht einfach
                ' -> "löschen" und neu an der richtigen Stelle einfügen
                x.Remove()
                ' After removal the later rows shift up by one. The row from index 1 is inserted
                ' at 2, after the row that was at 2.
                lsvColumn.Items.Insert((i + 1), x)
                x.Selected = True
            End If
        End If
    End Sub


    Private Sub btnBottom_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBottom.Click
        ' Falls nur eine Zeile selektiert, verschieben
        If lsvColumn.SelectedItems.Count = 1 Then
            ' Sind wir unten? Unterste Zeile hat immer Index=Items.Count-1!
            Dim i As Integer = lsvColumn.SelectedItems(0).Index
            If i < (lsvColumn.Items.Count - 1) Then
                ' Es geht ja immer nur eine
                Dim x As ListViewItem = lsvColumn.SelectedItems(0)
                ' Report in ListViewItem[] -> Zeile anders darstellen geht nicht einfach
                ' -> "löschen" und neu an der richtigen Stelle einfügen
                x.Remove()
                ' Add appends, so the row becomes the last one.
                lsvColumn.Items.Add(x)
                x.Selected = True
            End If
        End If
    End Sub


#End Region

End Class
