<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CSMsgBox
    Inherits JalraTor.Forms.Form.CSForm

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(CSMsgBox))
        Me.pnlBackGround = New JalraTor.Controls.GroundControls.CSPanel()
        Me.pnlMsg = New JalraTor.Controls.GroundControls.CSPanel()
        Me.lblMsg = New JalraTor.Controls.GroundControls.CSLabel()
        Me.picMsg = New System.Windows.Forms.PictureBox()
        Me.pnlFunction = New JalraTor.Controls.GroundControls.CSPanel()
        Me.lblHeadline = New JalraTor.Controls.GroundControls.CSLabel()
        Me.pnlBackGround.SuspendLayout()
        Me.pnlMsg.SuspendLayout()
        CType(Me.picMsg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlBackGround
        '
        Me.pnlBackGround.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.pnlBackGround.BackGroundActiv = False
        Me.pnlBackGround.Controls.Add(Me.pnlMsg)
        Me.pnlBackGround.Controls.Add(Me.picMsg)
        Me.pnlBackGround.Controls.Add(Me.pnlFunction)
        Me.pnlBackGround.Controls.Add(Me.lblHeadline)
        Me.pnlBackGround.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBackGround.FunctionActiv = False
        Me.pnlBackGround.Location = New System.Drawing.Point(0, 0)
        Me.pnlBackGround.Name = "pnlBackGround"
        Me.pnlBackGround.PanelArt = JalraTor.Controls.GroundControls.CSPanel.PanelArt_Enum.MessageBoxBackground
        Me.pnlBackGround.Size = New System.Drawing.Size(450, 150)
        Me.pnlBackGround.TabIndex = 0
        '
        'pnlMsg
        '
        Me.pnlMsg.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Right) _
                Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        Me.pnlMsg.AutoScroll = True
        Me.pnlMsg.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.pnlMsg.BackGroundActiv = False
        Me.pnlMsg.Controls.Add(Me.lblMsg)
        Me.pnlMsg.FunctionActiv = False
        Me.pnlMsg.Location = New System.Drawing.Point(80, 31)
        Me.pnlMsg.Name = "pnlMsg"
        Me.pnlMsg.PanelArt = JalraTor.Controls.GroundControls.CSPanel.PanelArt_Enum.None
        Me.pnlMsg.Size = New System.Drawing.Size(357, 80)
        Me.pnlMsg.TabIndex = 14
        '
        'lblMsg
        '
        Me.lblMsg.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right) _
                Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblMsg.AutoSize = True
        Me.lblMsg.BackColor = System.Drawing.Color.Transparent
        Me.lblMsg.CaptionActiv = False
        Me.lblMsg.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblMsg.ForeColor = System.Drawing.Color.Maroon
        Me.lblMsg.HeadlineActiv = False
        Me.lblMsg.LabelArt = JalraTor.Controls.GroundControls.CSLabel.LabelArt_Enum.MessageBoxMsg
        Me.lblMsg.Language = Nothing
        Me.lblMsg.Location = New System.Drawing.Point(0, 0)
        Me.lblMsg.Margin = New System.Windows.Forms.Padding(0)
        Me.lblMsg.MaximumSize = New System.Drawing.Size(287, 0)
        Me.lblMsg.MinimumSize = New System.Drawing.Size(357, 80)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.Size = New System.Drawing.Size(357, 80)
        Me.lblMsg.TabIndex = 13
        Me.lblMsg.Text = "Message"
        Me.lblMsg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMsg.UseMnemonic = False
        '
        'picMsg
        '
        Me.picMsg.Image = CType(resources.GetObject("picMsg.Image"), System.Drawing.Image)
        Me.picMsg.Location = New System.Drawing.Point(22, 58)
        Me.picMsg.Name = "picMsg"
        Me.picMsg.Size = New System.Drawing.Size(32, 32)
        Me.picMsg.TabIndex = 13
        Me.picMsg.TabStop = False
        '
        'pnlFunction
        '
        Me.pnlFunction.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right) _
                Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlFunction.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.pnlFunction.BackGroundActiv = False
        Me.pnlFunction.FunctionActiv = False
        Me.pnlFunction.Location = New System.Drawing.Point(1, 120)
        Me.pnlFunction.Name = "pnlFunction"
        Me.pnlFunction.PanelArt = JalraTor.Controls.GroundControls.CSPanel.PanelArt_Enum.MessageBoxFunctions
        Me.pnlFunction.Size = New System.Drawing.Size(448, 28)
        Me.pnlFunction.TabIndex = 0
        Me.pnlFunction.TabStop = True
        '
        'lblHeadline
        '
        Me.lblHeadline.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right) _
                Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblHeadline.BackColor = System.Drawing.Color.Maroon
        Me.lblHeadline.CaptionActiv = False
        Me.lblHeadline.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblHeadline.ForeColor = System.Drawing.Color.MistyRose
        Me.lblHeadline.HeadlineActiv = True
        Me.lblHeadline.LabelArt = JalraTor.Controls.GroundControls.CSLabel.LabelArt_Enum.MessageBoxHeadline
        Me.lblHeadline.Language = Nothing
        Me.lblHeadline.Location = New System.Drawing.Point(1, 1)
        Me.lblHeadline.Name = "lblHeadline"
        Me.lblHeadline.Size = New System.Drawing.Size(448, 20)
        Me.lblHeadline.TabIndex = 1
        Me.lblHeadline.Text = "CS-MessageBox"
        Me.lblHeadline.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CSMsgBox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CaptureGrayScreenOnConnLost = True
        Me.ClientSize = New System.Drawing.Size(450, 150)
        Me.Controls.Add(Me.pnlBackGround)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.HeadlineControl = Me.lblHeadline
        Me.KeyPreview = True
        Me.MaximumSize = New System.Drawing.Size(450, 450)
        Me.Name = "CSMsgBox"
        Me.Text = "CS-MessageBox"
        Me.TopMost = True
        Me.pnlBackGround.ResumeLayout(False)
        Me.pnlMsg.ResumeLayout(False)
        Me.pnlMsg.PerformLayout()
        CType(Me.picMsg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Protected WithEvents pnlBackGround As CSPanel
    Protected WithEvents lblHeadline As CSLabel
    Protected WithEvents pnlFunction As CSPanel
    Protected WithEvents picMsg As PictureBox
    Protected WithEvents pnlMsg As CSPanel
    Protected WithEvents lblMsg As CSLabel
End Class
