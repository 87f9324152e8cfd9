<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CSListViewColumnConfiguration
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CSListViewColumnConfiguration))
        Me.pnlFooter = New CSPanel()
        Me.picResize = New CSPictureBox()
        Me.btnCancel = New CSButton()
        Me.btnSave = New CSButton()
        Me.panBG = New CSPanel()
        Me.lblCaptionWidth = New CSLabel()
        Me.txtWidth = New CSTextBox()
        Me.btnBottom = New CSButton()
        Me.btnDown = New CSButton()
        Me.btnDeactivate = New CSButton()
        Me.btnActivate = New CSButton()
        Me.btnUp = New CSButton()
        Me.btnTop = New CSButton()
        Me.lsvColumn = New CSListView()
        Me.clmName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.clmWidth = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lblHeadline = New CSLabel()
        Me.pnlFooter.SuspendLayout()
        CType(Me.picResize, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panBG.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlFooter
        '
        Me.pnlFooter.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.pnlFooter.BackGroundActiv = False
        Me.pnlFooter.Controls.Add(Me.picResize)
        Me.pnlFooter.Controls.Add(Me.btnCancel)
        Me.pnlFooter.Controls.Add(Me.btnSave)
        Me.pnlFooter.FunctionActiv = True
        Me.pnlFooter.Location = New System.Drawing.Point(2, 270)
        Me.pnlFooter.Name = "pnlFooter"
        Me.pnlFooter.Padding = New System.Windows.Forms.Padding(2, 0, 0, 1)
        Me.pnlFooter.PanelArt = CSPanel.PanelArt_Enum.Functions
        Me.pnlFooter.Size = New System.Drawing.Size(436, 28)
        Me.pnlFooter.TabIndex = 36
        '
        'picResize
        '
        Me.picResize.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picResize.Cursor = System.Windows.Forms.Cursors.SizeNWSE
        Me.picResize.Image = CType(resources.GetObject("picResize.Image"), System.Drawing.Image)
        Me.picResize.Location = New System.Drawing.Point(420, 12)
        Me.picResize.Name = "picResize"
        Me.picResize.PictureBoxActiv = False
        Me.picResize.PictureBoxActivHold = False
        Me.picResize.PictureBoxType = CSPictureBox.enumPictureBoxType.ResizeWindow
        Me.picResize.PictureBoxState = CSPictureBox.PictureBoxState_Enum.offState
        Me.picResize.Size = New System.Drawing.Size(16, 16)
        Me.picResize.TabIndex = 39
        Me.picResize.TabStop = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.btnCancel.ButtonArt = CSButton.ButtonArt_Enum.Functions
        Me.btnCancel.ButtonOptionActiveClick = False
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ExistingRecords = CType(0, Long)
        Me.btnCancel.ExistingRecordsShow = True
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnCancel.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.btnCancel.ForeColor = System.Drawing.Color.White
        Me.btnCancel.Language = Nothing
        Me.btnCancel.LanguageAlternative = False
        Me.btnCancel.Location = New System.Drawing.Point(336, 6)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 19)
        Me.btnCancel.SubOptionShowActive = False
        Me.btnCancel.TabIndex = 37
        Me.btnCancel.Text = "...Abbrechen"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.btnSave.ButtonArt = CSButton.ButtonArt_Enum.Functions
        Me.btnSave.ButtonOptionActiveClick = False
        Me.btnSave.ExistingRecords = CType(0, Long)
        Me.btnSave.ExistingRecordsShow = True
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnSave.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.btnSave.ForeColor = System.Drawing.Color.White
        Me.btnSave.Language = Nothing
        Me.btnSave.LanguageAlternative = False
        Me.btnSave.Location = New System.Drawing.Point(255, 6)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 19)
        Me.btnSave.SubOptionShowActive = False
        Me.btnSave.TabIndex = 35
        Me.btnSave.Text = "... &Speichern"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'panBG
        '
        Me.panBG.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.panBG.BackGroundActiv = True
        Me.panBG.Controls.Add(Me.lblCaptionWidth)
        Me.panBG.Controls.Add(Me.txtWidth)
        Me.panBG.Controls.Add(Me.btnBottom)
        Me.panBG.Controls.Add(Me.btnDown)
        Me.panBG.Controls.Add(Me.btnDeactivate)
        Me.panBG.Controls.Add(Me.btnActivate)
        Me.panBG.Controls.Add(Me.btnUp)
        Me.panBG.Controls.Add(Me.btnTop)
        Me.panBG.Controls.Add(Me.lsvColumn)
        Me.panBG.Controls.Add(Me.lblHeadline)
        Me.panBG.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panBG.FunctionActiv = False
        Me.panBG.Location = New System.Drawing.Point(0, 0)
        Me.panBG.Name = "panBG"
        Me.panBG.PanelArt = CSPanel.PanelArt_Enum.Background
        Me.panBG.Size = New System.Drawing.Size(440, 300)
        Me.panBG.TabIndex = 35
        '
        'lblCaptionWidth
        '
        Me.lblCaptionWidth.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCaptionWidth.AutoSize = True
        Me.lblCaptionWidth.BackColor = System.Drawing.Color.Transparent
        Me.lblCaptionWidth.CaptionActiv = False
        Me.lblCaptionWidth.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.lblCaptionWidth.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.lblCaptionWidth.HeadlineActiv = False
        Me.lblCaptionWidth.LabelArt = CSLabel.LabelArt_Enum.Caption
        Me.lblCaptionWidth.Language = Nothing
        Me.lblCaptionWidth.Location = New System.Drawing.Point(338, 231)
        Me.lblCaptionWidth.Name = "lblCaptionWidth"
        Me.lblCaptionWidth.Size = New System.Drawing.Size(44, 12)
        Me.lblCaptionWidth.TabIndex = 45
        Me.lblCaptionWidth.Tag = "normal"
        Me.lblCaptionWidth.Text = "...Breite"
        Me.lblCaptionWidth.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtWidth
        '
        Me.txtWidth.AllowDrop = True
        Me.txtWidth.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtWidth.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.txtWidth.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWidth.CsAutoSize = False
        Me.txtWidth.DoubleControl = False
        Me.txtWidth.Enabled = False
        Me.txtWidth.FirstControl = False
        Me.txtWidth.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.txtWidth.ForeColor = System.Drawing.Color.Black
        Me.txtWidth.GrossInputAllowed = False
        Me.txtWidth.IsEmptyNotAllowed = False
        Me.txtWidth.Language = Nothing
        Me.txtWidth.LanguageMsg = CType(resources.GetObject("txtWidth.LanguageMsg"), JalraTor.Language.TextBoxLanguage_ErrorMsg)
        Me.txtWidth.LastControl = False
        Me.txtWidth.Location = New System.Drawing.Point(338, 247)
        Me.txtWidth.MaxLength = 12
        Me.txtWidth.Name = "txtWidth"
        Me.txtWidth.NumDigitsAfterDecimal = 0
        Me.txtWidth.SelectionBox = False
        Me.txtWidth.SelectionBoxOnly = False
        Me.txtWidth.ShowInfo = False
        Me.txtWidth.Size = New System.Drawing.Size(92, 17)
        Me.txtWidth.SurpressSelectionOnFocusComplete = False
        Me.txtWidth.TabIndex = 44
        Me.txtWidth.Text = "0"
        Me.txtWidth.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtWidth.TextBoxArt = CSTextBox.TextboxArt_Enum.Numeric
        Me.txtWidth.TextBoxSelectionCharacter = CSTextBox.TextBoxSelectionCharacter_Enum.NONE
        Me.txtWidth.Warning = False
        '
        'btnBottom
        '
        Me.btnBottom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.btnBottom.ButtonArt = CSButton.ButtonArt_Enum.Functions
        Me.btnBottom.ButtonOptionActiveClick = False
        Me.btnBottom.Enabled = False
        Me.btnBottom.ExistingRecords = CType(0, Long)
        Me.btnBottom.ExistingRecordsShow = True
        Me.btnBottom.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnBottom.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.btnBottom.ForeColor = System.Drawing.Color.White
        Me.btnBottom.Language = Nothing
        Me.btnBottom.LanguageAlternative = False
        Me.btnBottom.Location = New System.Drawing.Point(338, 148)
        Me.btnBottom.Name = "btnBottom"
        Me.btnBottom.Size = New System.Drawing.Size(92, 19)
        Me.btnBottom.SubOptionShowActive = False
        Me.btnBottom.TabIndex = 43
        Me.btnBottom.Text = "... Ganz unten"
        Me.btnBottom.UseVisualStyleBackColor = True
        '
        'btnDown
        '
        Me.btnDown.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDown.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.btnDown.ButtonArt = CSButton.ButtonArt_Enum.Functions
        Me.btnDown.ButtonOptionActiveClick = False
        Me.btnDown.Enabled = False
        Me.btnDown.ExistingRecords = CType(0, Long)
        Me.btnDown.ExistingRecordsShow = True
        Me.btnDown.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnDown.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.btnDown.ForeColor = System.Drawing.Color.White
        Me.btnDown.Language = Nothing
        Me.btnDown.LanguageAlternative = False
        Me.btnDown.Location = New System.Drawing.Point(338, 123)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(92, 19)
        Me.btnDown.SubOptionShowActive = False
        Me.btnDown.TabIndex = 42
        Me.btnDown.Text = "...Abwärts"
        Me.btnDown.UseVisualStyleBackColor = True
        '
        'btnDeactivate
        '
        Me.btnDeactivate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDeactivate.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.btnDeactivate.ButtonArt = CSButton.ButtonArt_Enum.Functions
        Me.btnDeactivate.ButtonOptionActiveClick = False
        Me.btnDeactivate.Enabled = False
        Me.btnDeactivate.ExistingRecords = CType(0, Long)
        Me.btnDeactivate.ExistingRecordsShow = True
        Me.btnDeactivate.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnDeactivate.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.btnDeactivate.ForeColor = System.Drawing.Color.White
        Me.btnDeactivate.Language = Nothing
        Me.btnDeactivate.LanguageAlternative = False
        Me.btnDeactivate.Location = New System.Drawing.Point(338, 98)
        Me.btnDeactivate.Name = "btnDeactivate"
        Me.btnDeactivate.Size = New System.Drawing.Size(92, 19)
        Me.btnDeactivate.SubOptionShowActive = False
        Me.btnDeactivate.TabIndex = 41
        Me.btnDeactivate.Text = "...Deaktivieren"
        Me.btnDeactivate.UseVisualStyleBackColor = True
        '
        'btnActivate
        '
        Me.btnActivate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnActivate.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.btnActivate.ButtonArt = CSButton.ButtonArt_Enum.Functions
        Me.btnActivate.ButtonOptionActiveClick = False
        Me.btnActivate.Enabled = False
        Me.btnActivate.ExistingRecords = CType(0, Long)
        Me.btnActivate.ExistingRecordsShow = True
        Me.btnActivate.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnActivate.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.btnActivate.ForeColor = System.Drawing.Color.White
        Me.btnActivate.Language = Nothing
        Me.btnActivate.LanguageAlternative = False
        Me.btnActivate.Location = New System.Drawing.Point(338, 73)
        Me.btnActivate.Name = "btnActivate"
        Me.btnActivate.Size = New System.Drawing.Size(92, 19)
        Me.btnActivate.SubOptionShowActive = False
        Me.btnActivate.TabIndex = 40
        Me.btnActivate.Text = "...Aktivieren"
        Me.btnActivate.UseVisualStyleBackColor = True
        '
        'btnUp
        '
        Me.btnUp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUp.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.btnUp.ButtonArt = CSButton.ButtonArt_Enum.Functions
        Me.btnUp.ButtonOptionActiveClick = False
        Me.btnUp.Enabled = False
        Me.btnUp.ExistingRecords = CType(0, Long)
        Me.btnUp.ExistingRecordsShow = True
        Me.btnUp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnUp.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.btnUp.ForeColor = System.Drawing.Color.White
        Me.btnUp.Language = Nothing
        Me.btnUp.LanguageAlternative = False
        Me.btnUp.Location = New System.Drawing.Point(338, 48)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(92, 19)
        Me.btnUp.SubOptionShowActive = False
        Me.btnUp.TabIndex = 39
        Me.btnUp.Text = "...Aufwärts"
        Me.btnUp.UseVisualStyleBackColor = True
        '
        'btnTop
        '
        Me.btnTop.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTop.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.btnTop.ButtonArt = CSButton.ButtonArt_Enum.Functions
        Me.btnTop.ButtonOptionActiveClick = False
        Me.btnTop.Enabled = False
        Me.btnTop.ExistingRecords = CType(0, Long)
        Me.btnTop.ExistingRecordsShow = True
        Me.btnTop.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnTop.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.btnTop.ForeColor = System.Drawing.Color.White
        Me.btnTop.Language = Nothing
        Me.btnTop.LanguageAlternative = False
        Me.btnTop.Location = New System.Drawing.Point(338, 23)
        Me.btnTop.Name = "btnTop"
        Me.btnTop.Size = New System.Drawing.Size(92, 19)
        Me.btnTop.SubOptionShowActive = False
        Me.btnTop.TabIndex = 38
        Me.btnTop.Text = "...Ganz oben"
        Me.btnTop.UseVisualStyleBackColor = True
        '
        'lsvColumn
        '
        Me.lsvColumn.AllowCheckOnDoubleClick = False
        Me.lsvColumn.AllowDrop = True
        Me.lsvColumn.AllowRestoreHeaderContextMenue = False
        Me.lsvColumn.AllowRowCopy = False
        Me.lsvColumn.AllowRowReorder = True
        Me.lsvColumn.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lsvColumn.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.lsvColumn.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lsvColumn.CheckBoxes = True
        Me.lsvColumn.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.clmName, Me.clmWidth})
        Me.lsvColumn.ColumnSort = CType(-1, Short)
        Me.lsvColumn.CSReadOnly = False
        Me.lsvColumn.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.lsvColumn.FooterListViewItem = Nothing
        Me.lsvColumn.ForeColor = System.Drawing.Color.Black
        Me.lsvColumn.FullRowSelect = True
        Me.lsvColumn.GridLines = True
        Me.lsvColumn.HeaderListViewItem = Nothing
        Me.lsvColumn.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lsvColumn.HideSelection = False
        Me.lsvColumn.Language = Nothing
        Me.lsvColumn.LanguageMenu = Nothing
        Me.lsvColumn.ListViewLockItem = False
        Me.lsvColumn.Location = New System.Drawing.Point(12, 23)
        Me.lsvColumn.Name = "lsvColumn"
        Me.lsvColumn.NoChanges = False
        Me.lsvColumn.NoSort = True
        Me.lsvColumn.OwnerDraw = True
        Me.lsvColumn.SearchText = ""
        Me.lsvColumn.Size = New System.Drawing.Size(320, 241)
        Me.lsvColumn.SortAscending = True
        Me.lsvColumn.TabIndex = 32
        Me.lsvColumn.UseCompatibleStateImageBehavior = False
        Me.lsvColumn.View = System.Windows.Forms.View.Details
        '
        'clmName
        '
        Me.clmName.Text = "...Name"
        Me.clmName.Width = 200
        '
        'clmWidth
        '
        Me.clmWidth.Text = "...Breite"
        Me.clmWidth.Width = 90
        '
        'lblHeadline
        '
        Me.lblHeadline.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.lblHeadline.CaptionActiv = False
        Me.lblHeadline.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblHeadline.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.lblHeadline.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.lblHeadline.HeadlineActiv = True
        Me.lblHeadline.LabelArt = CSLabel.LabelArt_Enum.Headline
        Me.lblHeadline.Language = Nothing
        Me.lblHeadline.Location = New System.Drawing.Point(0, 0)
        Me.lblHeadline.Name = "lblHeadline"
        Me.lblHeadline.Size = New System.Drawing.Size(440, 20)
        Me.lblHeadline.TabIndex = 31
        Me.lblHeadline.Text = "... Spalten konfigurieren"
        Me.lblHeadline.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CSListViewColumnConfiguration
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(440, 300)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnlFooter)
        Me.Controls.Add(Me.panBG)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.HeadlineControl = Me.lblHeadline
        Me.KeyPreview = True
        Me.MinimumSize = New System.Drawing.Size(440, 250)
        Me.Name = "CSListViewColumnConfiguration"
        Me.ResizeControl = Me.picResize
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "... Spalten anpassen"
        Me.pnlFooter.ResumeLayout(False)
        CType(Me.picResize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panBG.ResumeLayout(False)
        Me.panBG.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlFooter As CSPanel
    Friend WithEvents picResize As CSPictureBox
    Friend WithEvents btnCancel As CSButton
    Friend WithEvents btnSave As CSButton
    Friend WithEvents panBG As CSPanel
    Friend WithEvents lblHeadline As CSLabel
    Friend WithEvents lsvColumn As CSListView
    Friend WithEvents clmName As System.Windows.Forms.ColumnHeader
    Friend WithEvents clmWidth As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnBottom As CSButton
    Friend WithEvents btnDown As CSButton
    Friend WithEvents btnDeactivate As CSButton
    Friend WithEvents btnActivate As CSButton
    Friend WithEvents btnUp As CSButton
    Friend WithEvents btnTop As CSButton
    Friend WithEvents txtWidth As CSTextBox
    Private WithEvents lblCaptionWidth As CSLabel
End Class
