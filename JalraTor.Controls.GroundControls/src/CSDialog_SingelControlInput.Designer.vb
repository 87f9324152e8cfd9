<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CSDialog_SingelControlInput(Of T As Control)
    Inherits JalraTor.Forms.Form.CSForm

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
                If Me._Content IsNot Nothing Then
                    If TypeOf _Content Is IDisposable Then
                        If Not _Content.IsDisposed AndAlso Me.IsHandleCreated Then
                            _Content.Dispose()
                        End If
                    End If
                    _Content = Nothing
                End If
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CSDialog_SingelControlInput(Of T)))
        Me.pnlBackground = New JalraTor.Controls.GroundControls.CSPanel()
        Me.pnlContent = New JalraTor.Controls.GroundControls.CSPanel()
        Me.pnlFunction = New JalraTor.Controls.GroundControls.CSPanel()
        Me.btnOk = New JalraTor.Controls.GroundControls.CSButton()
        Me.btnCancel = New JalraTor.Controls.GroundControls.CSButton()
        Me.lblTitle = New JalraTor.Controls.GroundControls.CSLabel()
        Me.pcbResize = New JalraTor.Controls.GroundControls.CSPictureBox()
        Me.pnlBackground.SuspendLayout()
        Me.pnlFunction.SuspendLayout()
        CType(Me.pcbResize, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlBackground
        '
        Me.pnlBackground.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.pnlBackground.BackGroundActiv = True
        Me.pnlBackground.Controls.Add(Me.pnlContent)
        Me.pnlBackground.Controls.Add(Me.pnlFunction)
        Me.pnlBackground.Controls.Add(Me.lblTitle)
        Me.pnlBackground.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBackground.FunctionActiv = False
        Me.pnlBackground.Location = New System.Drawing.Point(0, 0)
        Me.pnlBackground.Name = "pnlBackground"
        Me.pnlBackground.PanelArt = JalraTor.Controls.GroundControls.CSPanel.PanelArt_Enum.Background
        Me.pnlBackground.BackGroundActiv = True
        Me.pnlBackground.Size = New System.Drawing.Size(292, 110)
        Me.pnlBackground.TabIndex = 0
        '
        'pnlContent
        '
        Me.pnlContent.AutoScroll = True
        Me.pnlContent.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.pnlContent.BackGroundActiv = False
        Me.pnlContent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlContent.FunctionActiv = False
        Me.pnlContent.Location = New System.Drawing.Point(0, 30)
        Me.pnlContent.Name = "pnlContent"
        Me.pnlContent.Padding = New System.Windows.Forms.Padding(10)
        Me.pnlContent.PanelArt = JalraTor.Controls.GroundControls.CSPanel.PanelArt_Enum.None
        Me.pnlContent.Size = New System.Drawing.Size(292, 50)
        Me.pnlContent.TabIndex = 2
        '
        'pnlFunction
        '
        Me.pnlFunction.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.pnlFunction.BackGroundActiv = False
        Me.pnlFunction.Controls.Add(Me.pcbResize)
        Me.pnlFunction.Controls.Add(Me.btnOk)
        Me.pnlFunction.Controls.Add(Me.btnCancel)
        Me.pnlFunction.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlFunction.FunctionActiv = True
        Me.pnlFunction.Location = New System.Drawing.Point(0, 72)
        Me.pnlFunction.Name = "pnlFunction"
        Me.pnlFunction.PanelArt = JalraTor.Controls.GroundControls.CSPanel.PanelArt_Enum.Functions_Highlighted
        Me.pnlFunction.Size = New System.Drawing.Size(292, 28)
        Me.pnlFunction.TabIndex = 1
        '
        'btnOk
        '
        Me.btnOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOk.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.btnOk.ButtonArt = JalraTor.Controls.GroundControls.CSButton.ButtonArt_Enum.Functions
        Me.btnOk.ButtonOptionActiveClick = False
        Me.btnOk.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOk.ExistingRecords = CType(0, Long)
        Me.btnOk.ExistingRecordsShow = True
        Me.btnOk.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnOk.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.btnOk.ForeColor = System.Drawing.Color.White
        Me.btnOk.Language = Nothing
        Me.btnOk.LanguageAlternative = False
        Me.btnOk.Location = New System.Drawing.Point(114, 3)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 19)
        Me.btnOk.SubOptionShowActive = False
        Me.btnOk.TabIndex = 1
        Me.btnOk.Text = "...Ok"
        Me.btnOk.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.btnCancel.Location = New System.Drawing.Point(195, 3)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 19)
        Me.btnCancel.SubOptionShowActive = False
        Me.btnCancel.TabIndex = 0
        Me.btnCancel.Text = "...Abbruch"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(99, Byte), Integer))
        Me.lblTitle.CaptionActiv = False
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitle.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.lblTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.lblTitle.HeadlineActiv = True
        Me.lblTitle.LabelArt = JalraTor.Controls.GroundControls.CSLabel.LabelArt_Enum.Headline_Highlighted
        Me.lblTitle.Language = Nothing
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(292, 20)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pcbResize
        '
        Me.pcbResize.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pcbResize.EditMode = JalraTor.Shared.SharedStructure.CSStructure.enumEditMode.None
        Me.pcbResize.Image = Nothing
        Me.pcbResize.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pcbResize.Location = New System.Drawing.Point(276, 4)
        Me.pcbResize.Name = "pcbResize"
        Me.pcbResize.PictureBoxActiv = False
        Me.pcbResize.PictureBoxActivHold = False
        Me.pcbResize.PictureBoxType = JalraTor.Controls.GroundControls.CSPictureBox.enumPictureBoxType.ResizeWindow
        Me.pcbResize.PictureBoxState = JalraTor.Controls.GroundControls.CSPictureBox.PictureBoxState_Enum.offState
        Me.pcbResize.Size = New System.Drawing.Size(16, 16)
        Me.pcbResize.TabIndex = 2
        Me.pcbResize.TabStop = False
        Me.pcbResize.Cursor = System.Windows.Forms.Cursors.SizeNWSE
        '
        'CSDialog_SingelControlInput
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(292, 110)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnlBackground)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.HeadlineControl = Me.lblTitle
        Me.KeyPreview = True
        Me.Name = "CSDialog_SingelControlInput"
        Me.pnlBackground.ResumeLayout(False)
        Me.pnlFunction.ResumeLayout(False)
        Me.ResizeControl = Me.pcbResize
        CType(Me.pcbResize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlBackground As JalraTor.Controls.GroundControls.CSPanel
    Friend WithEvents pnlFunction As JalraTor.Controls.GroundControls.CSPanel
    Friend WithEvents lblTitle As JalraTor.Controls.GroundControls.CSLabel
    Friend WithEvents pnlContent As JalraTor.Controls.GroundControls.CSPanel
    Friend WithEvents btnOk As JalraTor.Controls.GroundControls.CSButton
    Friend WithEvents btnCancel As JalraTor.Controls.GroundControls.CSButton
    Friend WithEvents pcbResize As JalraTor.Controls.GroundControls.CSPictureBox
End Class
