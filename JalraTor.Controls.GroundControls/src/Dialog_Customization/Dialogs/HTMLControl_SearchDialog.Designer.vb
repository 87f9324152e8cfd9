Namespace Dialog_Customization.Dialogs
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HTMLControl_SearchDialog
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HTMLControl_SearchDialog))
        Me.ilDrive = New System.Windows.Forms.ImageList(Me.components)
        Me.pnlBackground = New JalraTor.Controls.GroundControls.CSPanel()
        Me.chkMatchCase = New JalraTor.Controls.GroundControls.CSCheckBox()
        Me.chkMatchWholeWordOnly = New JalraTor.Controls.GroundControls.CSCheckBox()
        Me.groupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblDirection = New JalraTor.Controls.GroundControls.CSLabel()
        Me.radDirectionDown = New JalraTor.Controls.GroundControls.CSRadioButton()
        Me.radDirectionUp = New JalraTor.Controls.GroundControls.CSRadioButton()
        Me.btnReplaceAll = New JalraTor.Controls.GroundControls.CSButton()
        Me.btnReplace = New JalraTor.Controls.GroundControls.CSButton()
        Me.txtReplace = New JalraTor.Controls.GroundControls.CSTextBox()
        Me.lblReplace = New JalraTor.Controls.GroundControls.CSLabel()
        Me.btnCancel = New JalraTor.Controls.GroundControls.CSButton()
        Me.btnFindNext = New JalraTor.Controls.GroundControls.CSButton()
        Me.txtSearch = New JalraTor.Controls.GroundControls.CSTextBox()
        Me.lblSearch = New JalraTor.Controls.GroundControls.CSLabel()
        Me.lblHeadline = New JalraTor.Controls.GroundControls.CSLabel()
        Me.cmnuFolder = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmnuNewFolder = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuRenameFolder = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuRemoveFolder = New System.Windows.Forms.ToolStripMenuItem()
        Me.pnlBackground.SuspendLayout()
        Me.groupBox1.SuspendLayout()
        Me.cmnuFolder.SuspendLayout()
        Me.SuspendLayout()
        '
        'ilDrive
        '
        Me.ilDrive.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ilDrive.ImageSize = New System.Drawing.Size(16, 16)
        Me.ilDrive.TransparentColor = System.Drawing.Color.Transparent
        '
        'pnlBackground
        '
        Me.pnlBackground.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.pnlBackground.BackGroundActiv = True
        Me.pnlBackground.Controls.Add(Me.chkMatchCase)
        Me.pnlBackground.Controls.Add(Me.chkMatchWholeWordOnly)
        Me.pnlBackground.Controls.Add(Me.groupBox1)
        Me.pnlBackground.Controls.Add(Me.btnReplaceAll)
        Me.pnlBackground.Controls.Add(Me.btnReplace)
        Me.pnlBackground.Controls.Add(Me.txtReplace)
        Me.pnlBackground.Controls.Add(Me.lblReplace)
        Me.pnlBackground.Controls.Add(Me.btnCancel)
        Me.pnlBackground.Controls.Add(Me.btnFindNext)
        Me.pnlBackground.Controls.Add(Me.txtSearch)
        Me.pnlBackground.Controls.Add(Me.lblSearch)
        Me.pnlBackground.Controls.Add(Me.lblHeadline)
        Me.pnlBackground.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBackground.FunctionActiv = False
        Me.pnlBackground.Location = New System.Drawing.Point(0, 0)
        Me.pnlBackground.Name = "pnlBackground"
        Me.pnlBackground.PanelArt = JalraTor.Controls.GroundControls.CSPanel.PanelArt_Enum.Background
        Me.pnlBackground.Size = New System.Drawing.Size(368, 142)
        Me.pnlBackground.TabIndex = 0
        '
        'chkMatchCase
        '
        Me.chkMatchCase.AutoSize = True
        Me.chkMatchCase.BackColor = System.Drawing.Color.Transparent
        Me.chkMatchCase.CheckBoxArt = JalraTor.Controls.GroundControls.CSCheckBox.CheckBoxArt_Enum.Global
        Me.chkMatchCase.FirstControl = False
        Me.chkMatchCase.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.chkMatchCase.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.chkMatchCase.Language = Nothing
        Me.chkMatchCase.LastControl = False
        Me.chkMatchCase.Location = New System.Drawing.Point(7, 114)
        Me.chkMatchCase.Name = "chkMatchCase"
        Me.chkMatchCase.Size = New System.Drawing.Size(141, 16)
        Me.chkMatchCase.TabIndex = 20
        Me.chkMatchCase.Text = "...Groß/Kleinschreibung"
        Me.chkMatchCase.UseVisualStyleBackColor = False
        '
        'chkMatchWholeWordOnly
        '
        Me.chkMatchWholeWordOnly.AutoSize = True
        Me.chkMatchWholeWordOnly.BackColor = System.Drawing.Color.Transparent
        Me.chkMatchWholeWordOnly.CheckBoxArt = JalraTor.Controls.GroundControls.CSCheckBox.CheckBoxArt_Enum.Global
        Me.chkMatchWholeWordOnly.FirstControl = False
        Me.chkMatchWholeWordOnly.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.chkMatchWholeWordOnly.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.chkMatchWholeWordOnly.Language = Nothing
        Me.chkMatchWholeWordOnly.LastControl = False
        Me.chkMatchWholeWordOnly.Location = New System.Drawing.Point(7, 88)
        Me.chkMatchWholeWordOnly.Name = "chkMatchWholeWordOnly"
        Me.chkMatchWholeWordOnly.Size = New System.Drawing.Size(98, 16)
        Me.chkMatchWholeWordOnly.TabIndex = 19
        Me.chkMatchWholeWordOnly.Text = "...ganze Wörter"
        Me.chkMatchWholeWordOnly.UseVisualStyleBackColor = False
        '
        'groupBox1
        '
        Me.groupBox1.Controls.Add(Me.lblDirection)
        Me.groupBox1.Controls.Add(Me.radDirectionDown)
        Me.groupBox1.Controls.Add(Me.radDirectionUp)
        Me.groupBox1.Location = New System.Drawing.Point(148, 85)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(125, 47)
        Me.groupBox1.TabIndex = 21
        Me.groupBox1.TabStop = False
        '
        'lblDirection
        '
        Me.lblDirection.AutoSize = True
        Me.lblDirection.BackColor = System.Drawing.Color.Transparent
        Me.lblDirection.CaptionActiv = False
        Me.lblDirection.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.lblDirection.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.lblDirection.HeadlineActiv = False
        Me.lblDirection.LabelArt = JalraTor.Controls.GroundControls.CSLabel.LabelArt_Enum.Caption
        Me.lblDirection.Language = Nothing
        Me.lblDirection.Location = New System.Drawing.Point(6, 1)
        Me.lblDirection.Name = "lblDirection"
        Me.lblDirection.Size = New System.Drawing.Size(64, 12)
        Me.lblDirection.TabIndex = 26
        Me.lblDirection.Text = "...Direction:"
        '
        'radDirectionDown
        '
        Me.radDirectionDown.AutoSize = True
        Me.radDirectionDown.BackColor = System.Drawing.Color.Transparent
        Me.radDirectionDown.Checked = True
        Me.radDirectionDown.FirstControl = False
        Me.radDirectionDown.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.radDirectionDown.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.radDirectionDown.Language = Nothing
        Me.radDirectionDown.LastControl = False
        Me.radDirectionDown.Location = New System.Drawing.Point(66, 19)
        Me.radDirectionDown.Name = "radDirectionDown"
        Me.radDirectionDown.RadioButtonArt = JalraTor.Controls.GroundControls.CSRadioButton.RadioButtonArt_Enum.NORMAL
        Me.radDirectionDown.Size = New System.Drawing.Size(59, 16)
        Me.radDirectionDown.TabIndex = 1
        Me.radDirectionDown.TabStop = True
        Me.radDirectionDown.Text = "...&Down"
        Me.radDirectionDown.UseVisualStyleBackColor = False
        '
        'radDirectionUp
        '
        Me.radDirectionUp.AutoSize = True
        Me.radDirectionUp.BackColor = System.Drawing.Color.Transparent
        Me.radDirectionUp.FirstControl = False
        Me.radDirectionUp.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.radDirectionUp.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.radDirectionUp.Language = Nothing
        Me.radDirectionUp.LastControl = False
        Me.radDirectionUp.Location = New System.Drawing.Point(6, 19)
        Me.radDirectionUp.Name = "radDirectionUp"
        Me.radDirectionUp.RadioButtonArt = JalraTor.Controls.GroundControls.CSRadioButton.RadioButtonArt_Enum.NORMAL
        Me.radDirectionUp.Size = New System.Drawing.Size(46, 16)
        Me.radDirectionUp.TabIndex = 0
        Me.radDirectionUp.TabStop = True
        Me.radDirectionUp.Text = "...&Up"
        Me.radDirectionUp.UseVisualStyleBackColor = False
        '
        'btnReplaceAll
        '
        Me.btnReplaceAll.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.btnReplaceAll.ButtonArt = JalraTor.Controls.GroundControls.CSButton.ButtonArt_Enum.Functions
        Me.btnReplaceAll.ButtonOptionActiveClick = False
        Me.btnReplaceAll.ExistingRecords = CType(0, Long)
        Me.btnReplaceAll.ExistingRecordsShow = True
        Me.btnReplaceAll.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnReplaceAll.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.btnReplaceAll.ForeColor = System.Drawing.Color.White
        Me.btnReplaceAll.Language = Nothing
        Me.btnReplaceAll.LanguageAlternative = False
        Me.btnReplaceAll.Location = New System.Drawing.Point(279, 85)
        Me.btnReplaceAll.Name = "btnReplaceAll"
        Me.btnReplaceAll.Size = New System.Drawing.Size(84, 19)
        Me.btnReplaceAll.SubOptionShowActive = False
        Me.btnReplaceAll.TabIndex = 24
        Me.btnReplaceAll.Text = "...Replace &All"
        Me.btnReplaceAll.UseVisualStyleBackColor = True
        '
        'btnReplace
        '
        Me.btnReplace.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.btnReplace.ButtonArt = JalraTor.Controls.GroundControls.CSButton.ButtonArt_Enum.Functions
        Me.btnReplace.ButtonOptionActiveClick = False
        Me.btnReplace.ExistingRecords = CType(0, Long)
        Me.btnReplace.ExistingRecordsShow = True
        Me.btnReplace.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnReplace.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.btnReplace.ForeColor = System.Drawing.Color.White
        Me.btnReplace.Language = Nothing
        Me.btnReplace.LanguageAlternative = False
        Me.btnReplace.Location = New System.Drawing.Point(279, 55)
        Me.btnReplace.Name = "btnReplace"
        Me.btnReplace.Size = New System.Drawing.Size(84, 19)
        Me.btnReplace.SubOptionShowActive = False
        Me.btnReplace.TabIndex = 23
        Me.btnReplace.Text = "...&Replace"
        Me.btnReplace.UseVisualStyleBackColor = True
        '
        'txtReplace
        '
        Me.txtReplace.AllowDrop = True
        Me.txtReplace.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.txtReplace.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtReplace.CsAutoSize = False
        Me.txtReplace.DoubleControl = False
        Me.txtReplace.FirstControl = False
        Me.txtReplace.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.txtReplace.ForeColor = System.Drawing.Color.Black
        Me.txtReplace.GrossInputAllowed = False
        Me.txtReplace.isAdditionField = False
        Me.txtReplace.IsEmptyNotAllowed = False
        Me.txtReplace.Language = Nothing
        Me.txtReplace.LanguageMsg = CType(resources.GetObject("txtReplace.LanguageMsg"), JalraTor.Language.TextBoxLanguage_ErrorMsg)
        Me.txtReplace.LastControl = False
        Me.txtReplace.Location = New System.Drawing.Point(83, 54)
        Me.txtReplace.MaxNumericValue = CType(0, Long)
        Me.txtReplace.MinNumericValue = CType(0, Long)
        Me.txtReplace.Name = "txtReplace"
        Me.txtReplace.NumDigitsAfterDecimal = 0
        Me.txtReplace.SelectionBox = False
        Me.txtReplace.SelectionBoxOnly = False
        Me.txtReplace.ShowInfo = False
        Me.txtReplace.Size = New System.Drawing.Size(190, 20)
        Me.txtReplace.SurpressSelectionOnFocusComplete = False
        Me.txtReplace.TabIndex = 18
        Me.txtReplace.TextBoxArt = JalraTor.Controls.GroundControls.CSTextBox.TextboxArt_Enum.Normal
        Me.txtReplace.TextBoxSelectionCharacter = JalraTor.Controls.GroundControls.CSTextBox.TextBoxSelectionCharacter_Enum.NONE
        Me.txtReplace.Warning = False
        '
        'lblReplace
        '
        Me.lblReplace.AutoSize = True
        Me.lblReplace.BackColor = System.Drawing.Color.Transparent
        Me.lblReplace.CaptionActiv = False
        Me.lblReplace.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.lblReplace.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.lblReplace.HeadlineActiv = False
        Me.lblReplace.LabelArt = JalraTor.Controls.GroundControls.CSLabel.LabelArt_Enum.Caption
        Me.lblReplace.Language = Nothing
        Me.lblReplace.Location = New System.Drawing.Point(4, 56)
        Me.lblReplace.Name = "lblReplace"
        Me.lblReplace.Size = New System.Drawing.Size(75, 12)
        Me.lblReplace.TabIndex = 27
        Me.lblReplace.Text = "...Ersetze mit:"
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.btnCancel.ButtonArt = JalraTor.Controls.GroundControls.CSButton.ButtonArt_Enum.Functions
        Me.btnCancel.ButtonOptionActiveClick = False
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ExistingRecords = CType(0, Long)
        Me.btnCancel.ExistingRecordsShow = True
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnCancel.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.btnCancel.ForeColor = System.Drawing.Color.White
        Me.btnCancel.Language = Nothing
        Me.btnCancel.LanguageAlternative = False
        Me.btnCancel.Location = New System.Drawing.Point(279, 115)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(84, 19)
        Me.btnCancel.SubOptionShowActive = False
        Me.btnCancel.TabIndex = 26
        Me.btnCancel.Text = "...Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnFindNext
        '
        Me.btnFindNext.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.btnFindNext.ButtonArt = JalraTor.Controls.GroundControls.CSButton.ButtonArt_Enum.Functions
        Me.btnFindNext.ButtonOptionActiveClick = False
        Me.btnFindNext.ExistingRecords = CType(0, Long)
        Me.btnFindNext.ExistingRecordsShow = True
        Me.btnFindNext.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnFindNext.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.btnFindNext.ForeColor = System.Drawing.Color.White
        Me.btnFindNext.Language = Nothing
        Me.btnFindNext.LanguageAlternative = False
        Me.btnFindNext.Location = New System.Drawing.Point(279, 25)
        Me.btnFindNext.Name = "btnFindNext"
        Me.btnFindNext.Size = New System.Drawing.Size(84, 19)
        Me.btnFindNext.SubOptionShowActive = False
        Me.btnFindNext.TabIndex = 22
        Me.btnFindNext.Text = "...&Find Next"
        Me.btnFindNext.UseVisualStyleBackColor = True
        '
        'txtSearch
        '
        Me.txtSearch.AllowDrop = True
        Me.txtSearch.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.txtSearch.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSearch.CsAutoSize = False
        Me.txtSearch.DoubleControl = False
        Me.txtSearch.FirstControl = False
        Me.txtSearch.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.txtSearch.ForeColor = System.Drawing.Color.Black
        Me.txtSearch.GrossInputAllowed = False
        Me.txtSearch.isAdditionField = False
        Me.txtSearch.IsEmptyNotAllowed = False
        Me.txtSearch.Language = Nothing
        Me.txtSearch.LanguageMsg = CType(resources.GetObject("txtSearch.LanguageMsg"), JalraTor.Language.TextBoxLanguage_ErrorMsg)
        Me.txtSearch.LastControl = False
        Me.txtSearch.Location = New System.Drawing.Point(83, 25)
        Me.txtSearch.MaxNumericValue = CType(0, Long)
        Me.txtSearch.MinNumericValue = CType(0, Long)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.NumDigitsAfterDecimal = 0
        Me.txtSearch.SelectionBox = False
        Me.txtSearch.SelectionBoxOnly = False
        Me.txtSearch.ShowInfo = False
        Me.txtSearch.Size = New System.Drawing.Size(190, 20)
        Me.txtSearch.SurpressSelectionOnFocusComplete = False
        Me.txtSearch.TabIndex = 17
        Me.txtSearch.TextBoxArt = JalraTor.Controls.GroundControls.CSTextBox.TextboxArt_Enum.Normal
        Me.txtSearch.TextBoxSelectionCharacter = JalraTor.Controls.GroundControls.CSTextBox.TextBoxSelectionCharacter_Enum.NONE
        Me.txtSearch.Warning = False
        '
        'lblSearch
        '
        Me.lblSearch.AutoSize = True
        Me.lblSearch.BackColor = System.Drawing.Color.Transparent
        Me.lblSearch.CaptionActiv = False
        Me.lblSearch.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.lblSearch.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.lblSearch.HeadlineActiv = False
        Me.lblSearch.LabelArt = JalraTor.Controls.GroundControls.CSLabel.LabelArt_Enum.Caption
        Me.lblSearch.Language = Nothing
        Me.lblSearch.Location = New System.Drawing.Point(4, 27)
        Me.lblSearch.Name = "lblSearch"
        Me.lblSearch.Size = New System.Drawing.Size(49, 12)
        Me.lblSearch.TabIndex = 25
        Me.lblSearch.Text = "...Suche:"
        '
        'lblHeadline
        '
        Me.lblHeadline.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblHeadline.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.lblHeadline.CaptionActiv = False
        Me.lblHeadline.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.lblHeadline.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.lblHeadline.HeadlineActiv = True
        Me.lblHeadline.LabelArt = JalraTor.Controls.GroundControls.CSLabel.LabelArt_Enum.Headline
        Me.lblHeadline.Language = Nothing
        Me.lblHeadline.Location = New System.Drawing.Point(1, 1)
        Me.lblHeadline.Name = "lblHeadline"
        Me.lblHeadline.Size = New System.Drawing.Size(366, 20)
        Me.lblHeadline.TabIndex = 1
        Me.lblHeadline.Text = "... Datei auswählen"
        Me.lblHeadline.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmnuFolder
        '
        Me.cmnuFolder.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmnuNewFolder, Me.cmnuRenameFolder, Me.cmnuRemoveFolder})
        Me.cmnuFolder.Name = "cmnuFolder"
        Me.cmnuFolder.Size = New System.Drawing.Size(158, 70)
        '
        'cmnuNewFolder
        '
        Me.cmnuNewFolder.Name = "cmnuNewFolder"
        Me.cmnuNewFolder.Size = New System.Drawing.Size(157, 22)
        Me.cmnuNewFolder.Text = "... neu"
        '
        'cmnuRenameFolder
        '
        Me.cmnuRenameFolder.Name = "cmnuRenameFolder"
        Me.cmnuRenameFolder.Size = New System.Drawing.Size(157, 22)
        Me.cmnuRenameFolder.Text = "... umbenennen"
        '
        'cmnuRemoveFolder
        '
        Me.cmnuRemoveFolder.Name = "cmnuRemoveFolder"
        Me.cmnuRemoveFolder.Size = New System.Drawing.Size(157, 22)
        Me.cmnuRemoveFolder.Text = "... entfernen"
        '
        'HTMLControl_SearchDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CaptureGrayScreenOnConnLost = True
        Me.ClientSize = New System.Drawing.Size(368, 142)
        Me.Controls.Add(Me.pnlBackground)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.HeadlineControl = Me.lblHeadline
        Me.KeyPreview = True
        Me.Name = "HTMLControl_SearchDialog"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Folder"
        Me.pnlBackground.ResumeLayout(False)
        Me.pnlBackground.PerformLayout()
        Me.groupBox1.ResumeLayout(False)
        Me.groupBox1.PerformLayout()
        Me.cmnuFolder.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ilDrive As System.Windows.Forms.ImageList
    Friend WithEvents pnlBackground As JalraTor.Controls.GroundControls.CSPanel
    Friend WithEvents lblHeadline As JalraTor.Controls.GroundControls.CSLabel
    Friend WithEvents cmnuFolder As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cmnuNewFolder As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmnuRenameFolder As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmnuRemoveFolder As System.Windows.Forms.ToolStripMenuItem

#Region "Components"

    Private WithEvents chkMatchCase As JalraTor.Controls.GroundControls.CSCheckBox
    Private WithEvents chkMatchWholeWordOnly As JalraTor.Controls.GroundControls.CSCheckBox
    Private WithEvents groupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents btnReplaceAll As JalraTor.Controls.GroundControls.CSButton
    Private WithEvents btnReplace As JalraTor.Controls.GroundControls.CSButton
    Private WithEvents txtReplace As JalraTor.Controls.GroundControls.CSTextBox
    Private WithEvents lblReplace As JalraTor.Controls.GroundControls.CSLabel
    Private WithEvents btnCancel As JalraTor.Controls.GroundControls.CSButton
    Private WithEvents btnFindNext As JalraTor.Controls.GroundControls.CSButton
    Private WithEvents txtSearch As JalraTor.Controls.GroundControls.CSTextBox
    Private WithEvents lblSearch As JalraTor.Controls.GroundControls.CSLabel
    Private WithEvents lblDirection As JalraTor.Controls.GroundControls.CSLabel
    Private WithEvents radDirectionDown As JalraTor.Controls.GroundControls.CSRadioButton
    Private WithEvents radDirectionUp As JalraTor.Controls.GroundControls.CSRadioButton
#End Region

End Class
End Namespace
