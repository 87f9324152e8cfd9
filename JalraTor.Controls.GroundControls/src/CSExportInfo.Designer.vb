<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CSExportInfo
    Inherits JalraTor.Forms.Form.CSForm

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CSExportInfo))
        Me.lblHeadline = New JalraTor.Controls.GroundControls.CSLabel()
        Me.panBG = New JalraTor.Controls.GroundControls.CSPanel()
        Me.lblExportError = New JalraTor.Controls.GroundControls.CSLabel()
        Me.btnClose = New JalraTor.Controls.GroundControls.CSButton()
        Me.pbExportProgress = New System.Windows.Forms.ProgressBar()
        Me.txtError = New JalraTor.Controls.GroundControls.CSTextBox()
        Me.btnCancel = New JalraTor.Controls.GroundControls.CSButton()
        Me.lblCaption = New JalraTor.Controls.GroundControls.CSLabel()
        Me.panBG.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblHeadline
        '
        Me.lblHeadline.BackColor = System.Drawing.Color.Maroon
        Me.lblHeadline.CaptionActiv = False
        Me.lblHeadline.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblHeadline.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblHeadline.ForeColor = System.Drawing.Color.MistyRose
        Me.lblHeadline.HeadlineActiv = True
        Me.lblHeadline.LabelArt = JalraTor.Controls.GroundControls.CSLabel.LabelArt_Enum.MessageBoxHeadline
        Me.lblHeadline.Language = Nothing
        Me.lblHeadline.Location = New System.Drawing.Point(0, 0)
        Me.lblHeadline.Name = "lblHeadline"
        Me.lblHeadline.Size = New System.Drawing.Size(340, 20)
        Me.lblHeadline.TabIndex = 31
        Me.lblHeadline.Text = "... Daten werden exportiert"
        Me.lblHeadline.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'panBG
        '
        Me.panBG.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.panBG.BackGroundActiv = True
        Me.panBG.Controls.Add(Me.lblExportError)
        Me.panBG.Controls.Add(Me.btnClose)
        Me.panBG.Controls.Add(Me.pbExportProgress)
        Me.panBG.Controls.Add(Me.txtError)
        Me.panBG.Controls.Add(Me.btnCancel)
        Me.panBG.Controls.Add(Me.lblHeadline)
        Me.panBG.Controls.Add(Me.lblCaption)
        Me.panBG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panBG.FunctionActiv = False
        Me.panBG.Location = New System.Drawing.Point(0, 0)
        Me.panBG.Name = "panBG"
        Me.panBG.PanelArt = JalraTor.Controls.GroundControls.CSPanel.PanelArt_Enum.MessageBoxBackground
        Me.panBG.Size = New System.Drawing.Size(340, 105)
        Me.panBG.TabIndex = 35
        '
        'lblExportError
        '
        Me.lblExportError.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblExportError.AutoSize = True
        Me.lblExportError.BackColor = System.Drawing.Color.Transparent
        Me.lblExportError.CaptionActiv = False
        Me.lblExportError.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblExportError.ForeColor = System.Drawing.Color.Maroon
        Me.lblExportError.HeadlineActiv = False
        Me.lblExportError.LabelArt = JalraTor.Controls.GroundControls.CSLabel.LabelArt_Enum.MessageBoxMsg
        Me.lblExportError.Language = Nothing
        Me.lblExportError.Location = New System.Drawing.Point(12, 83)
        Me.lblExportError.Name = "lblExportError"
        Me.lblExportError.Size = New System.Drawing.Size(178, 13)
        Me.lblExportError.TabIndex = 37
        Me.lblExportError.Text = "...Fehler beim exportieren"
        Me.lblExportError.Visible = False
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.btnClose.ButtonArt = JalraTor.Controls.GroundControls.CSButton.ButtonArt_Enum.Functions
        Me.btnClose.ButtonOptionActiveClick = False
        Me.btnClose.ExistingRecords = 0
        Me.btnClose.ExistingRecordsShow = True
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnClose.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.btnClose.ForeColor = System.Drawing.Color.White
        Me.btnClose.Language = Nothing
        Me.btnClose.LanguageAlternative = False
        Me.btnClose.Location = New System.Drawing.Point(253, 79)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.SubOptionShowActive = False
        Me.btnClose.TabIndex = 36
        Me.btnClose.Text = "... Schließen"
        Me.btnClose.UseVisualStyleBackColor = False
        Me.btnClose.Visible = False
        '
        'pbExportProgress
        '
        Me.pbExportProgress.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbExportProgress.Location = New System.Drawing.Point(12, 51)
        Me.pbExportProgress.Name = "pbExportProgress"
        Me.pbExportProgress.Size = New System.Drawing.Size(316, 23)
        Me.pbExportProgress.TabIndex = 33
        '
        'txtError
        '
        Me.txtError.AllowDrop = True
        Me.txtError.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtError.BackColor = System.Drawing.Color.White
        Me.txtError.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtError.CsAutoSize = False
        Me.txtError.DoubleControl = False
        Me.txtError.FirstControl = False
        Me.txtError.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.txtError.ForeColor = System.Drawing.Color.Black
        Me.txtError.GrossInputAllowed = False
        Me.txtError.IsEmptyNotAllowed = False
        Me.txtError.Language = Nothing
        Me.txtError.LanguageMsg = CType(resources.GetObject("txtError.LanguageMsg"), JalraTor.Language.TextBoxLanguage_ErrorMsg)
        Me.txtError.LastControl = False
        Me.txtError.Location = New System.Drawing.Point(12, 49)
        Me.txtError.Multiline = True
        Me.txtError.Name = "txtError"
        Me.txtError.NumDigitsAfterDecimal = 0
        Me.txtError.ReadOnly = True
        Me.txtError.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtError.SelectionBox = False
        Me.txtError.SelectionBoxOnly = False
        Me.txtError.ShowInfo = False
        Me.txtError.Size = New System.Drawing.Size(316, 12)
        Me.txtError.SurpressSelectionOnFocusComplete = False
        Me.txtError.TabIndex = 38
        Me.txtError.TextBoxArt = JalraTor.Controls.GroundControls.CSTextBox.TextboxArt_Enum.Normal
        Me.txtError.TextBoxSelectionCharacter = JalraTor.Controls.GroundControls.CSTextBox.TextBoxSelectionCharacter_Enum.NONE
        Me.txtError.Warning = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.btnCancel.ButtonArt = JalraTor.Controls.GroundControls.CSButton.ButtonArt_Enum.Functions
        Me.btnCancel.ButtonOptionActiveClick = False
        Me.btnCancel.ExistingRecords = 0
        Me.btnCancel.ExistingRecordsShow = True
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnCancel.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.btnCancel.ForeColor = System.Drawing.Color.White
        Me.btnCancel.Language = Nothing
        Me.btnCancel.LanguageAlternative = False
        Me.btnCancel.Location = New System.Drawing.Point(253, 79)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.SubOptionShowActive = False
        Me.btnCancel.TabIndex = 36
        Me.btnCancel.Text = "... Schließen"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'lblCaption
        '
        Me.lblCaption.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCaption.BackColor = System.Drawing.Color.Transparent
        Me.lblCaption.CaptionActiv = False
        Me.lblCaption.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblCaption.ForeColor = System.Drawing.Color.Maroon
        Me.lblCaption.HeadlineActiv = False
        Me.lblCaption.LabelArt = JalraTor.Controls.GroundControls.CSLabel.LabelArt_Enum.MessageBoxMsg
        Me.lblCaption.Language = Nothing
        Me.lblCaption.Location = New System.Drawing.Point(12, 29)
        Me.lblCaption.Name = "lblCaption"
        Me.lblCaption.Size = New System.Drawing.Size(316, 18)
        Me.lblCaption.TabIndex = 32
        Me.lblCaption.Text = "#EXPORT_STATE#"
        Me.lblCaption.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CSExportExcelInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(340, 105)
        Me.ControlBox = False
        Me.Controls.Add(Me.panBG)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.HeadlineControl = Me.lblHeadline
        Me.KeyPreview = True
        Me.Name = "CSExportExcelInfo"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "... Daten werden exportiert"
        Me.TopMost = True
        Me.panBG.ResumeLayout(False)
        Me.panBG.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblHeadline As CSLabel
    Friend WithEvents panBG As CSPanel
    Friend WithEvents pbExportProgress As System.Windows.Forms.ProgressBar
    Friend WithEvents lblCaption As CSLabel
    Friend WithEvents lblExportError As CSLabel
    Friend WithEvents btnClose As CSButton
    Friend WithEvents txtError As CSTextBox
    Friend WithEvents btnCancel As CSButton
End Class
