Namespace Dialog_Customization.Dialogs

    ''' <summary>
    ''' The symbol dialog of the HTML editor: a click on a symbol closes it with OK; the editor
    ''' inserts the symbol as a numeric HTML entity, which survives any file encoding.
    ''' </summary>
    Public Class HTMLControl_SymbolDialog
        Inherits JalraTor.Forms.Form.CSForm
        Implements SpiceLogic.HtmlEditorControl.Domain.Dialogs.ISymbolDialog

        ''' <summary>
        ''' Each character becomes one button, and all are single UTF-16 chars, so Text(0) recovers
        ''' the whole symbol; a character outside the Basic Multilingual Plane would break that.
        ''' </summary>
        Private Const Symbols As String = "©®™€£¥¢§¶°±×÷µ·•…–—‰«»‹›„“”‚‘’¼½¾¹²³αβγδεπΣΩ∞≈≠≤≥←↑→↓♠♣♥♦"

        Protected WithEvents lblHeadline As New CSLabel With {.Dock = DockStyle.Top, .Height = 20, .TextAlign = ContentAlignment.MiddleCenter, .Name = "lblHeadline"}
        Protected WithEvents pnlSymbols As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .Name = "pnlSymbols"}
        ''' <summary>
        ''' Its DialogResult of Cancel closes the modal dialog with Cancel without a click handler.
        ''' </summary>
        Protected WithEvents btnCancel As New CSButton With {.ButtonArt = CSButton.ButtonArt_Enum.Functions, .DialogResult = DialogResult.Cancel, .Dock = DockStyle.Bottom, .Name = "btnCancel"}

        Public Sub New()
            MyBase.New()
            FormBorderStyle = FormBorderStyle.None
            StartPosition = FormStartPosition.CenterParent
            Size = New Size(300, 220)
            CancelButton = btnCancel
            ' WinForms docks the last-added control first, so the headline takes the top, Cancel
            ' the bottom, and the symbol panel fills what is left.
            Controls.AddRange(New Control() {pnlSymbols, btnCancel, lblHeadline})
            HeadlineControl = lblHeadline
            ' Without a language object, the headline and Cancel button keep their default text.
            If JalraTor.Language.CSLanguageInit.CSlanguage IsNot Nothing Then
                lblHeadline.Text = JalraTor.Language.CSLanguageInit.CSlanguage.tt_TextEditor_Symbol
                btnCancel.Language = JalraTor.Language.CSLanguageInit.CSlanguage.btn_Cancel
            End If
            For Each cSymbol As Char In Symbols
                ' The name carries the decimal code point, for example "©" gives btnSymbol169; it
                ' is unique because no character repeats in Symbols.
                Dim btnSymbol As New Button With {.Text = cSymbol, .Size = New Size(28, 28), .Name = "btnSymbol" & AscW(cSymbol)}
                AddHandler btnSymbol.Click, AddressOf Symbol_Click
                pnlSymbols.Controls.Add(btnSymbol)
            Next
        End Sub

        ''' <summary>
        ''' The chosen symbol as "&amp;#NNN;", or "" before one is chosen.
        ''' </summary>
        Public Property SelectedSymbol As String = "" Implements SpiceLogic.HtmlEditorControl.Domain.Dialogs.ISymbolDialog.SelectedSymbol

        Private Sub Symbol_Click(sender As Object, e As EventArgs)
            ' AscW gives the code point in decimal, so "€" (8364) becomes "&#8364;".
            SelectedSymbol = "&#" & AscW(DirectCast(sender, Button).Text(0)) & ";"
            ' OK tells the caller to read SelectedSymbol; a cancelled reopening of the same
            ' instance keeps the earlier pick, since only this handler sets it.
            DialogResult = DialogResult.OK
            Close()
        End Sub

        Public Overloads Function ShowDialog() As DialogResult Implements SpiceLogic.HtmlEditorControl.Domain.Dialogs.ISymbolDialog.ShowDialog
            Return MyBase.ShowDialog()
        End Function

    End Class

End Namespace
