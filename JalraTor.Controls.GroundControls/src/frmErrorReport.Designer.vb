<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmErrorReport
    Inherits JalraTor.Forms.Form.CSForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pnlBackGround = New CSPanel()
        Me.pnlFunction = New CSPanel()
        Me.btnReportSend = New CSButton()
        Me.btnSchließen = New CSButton()
        Me.lblHeadline = New CSLabel()
        Me.txtErrorReport = New System.Windows.Forms.TextBox()
        Me.pnlBackGround.SuspendLayout()
        Me.pnlFunction.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlBackGround
        '
        Me.pnlBackGround.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.pnlBackGround.BackGroundActiv = False
        Me.pnlBackGround.Controls.Add(Me.pnlFunction)
        Me.pnlBackGround.Controls.Add(Me.lblHeadline)
        Me.pnlBackGround.Controls.Add(Me.txtErrorReport)
        Me.pnlBackGround.FunctionActiv = False
        Me.pnlBackGround.Location = New System.Drawing.Point(0, 0)
        Me.pnlBackGround.Name = "pnlBackGround"
        Me.pnlBackGround.PanelArt = CSPanel.PanelArt_Enum.ErrorBackground
        Me.pnlBackGround.Size = New System.Drawing.Size(594, 535)
        Me.pnlBackGround.TabIndex = 1
        '
        'pnlFunction
        '
        Me.pnlFunction.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.pnlFunction.BackGroundActiv = False
        Me.pnlFunction.Controls.Add(Me.btnReportSend)
        Me.pnlFunction.Controls.Add(Me.btnSchließen)
        Me.pnlFunction.FunctionActiv = False
        Me.pnlFunction.Location = New System.Drawing.Point(8, 500)
        Me.pnlFunction.Name = "pnlFunction"
        Me.pnlFunction.PanelArt = CSPanel.PanelArt_Enum.ErrorFunctions
        Me.pnlFunction.Size = New System.Drawing.Size(579, 28)
        Me.pnlFunction.TabIndex = 113
        '
        'btnReportSend
        '
        Me.btnReportSend.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnReportSend.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.btnReportSend.ButtonArt = CSButton.ButtonArt_Enum.Functions
        Me.btnReportSend.ButtonOptionActiveClick = False
        Me.btnReportSend.ExistingRecords = CType(0, Long)
        Me.btnReportSend.ExistingRecordsShow = True
        Me.btnReportSend.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnReportSend.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.btnReportSend.ForeColor = System.Drawing.Color.White
        Me.btnReportSend.Language = Nothing
        Me.btnReportSend.LanguageAlternative = False
        Me.btnReportSend.Location = New System.Drawing.Point(6, 3)
        Me.btnReportSend.Name = "btnReportSend"
        Me.btnReportSend.Size = New System.Drawing.Size(140, 19)
        Me.btnReportSend.SubOptionShowActive = False
        Me.btnReportSend.TabIndex = 65
        Me.btnReportSend.UseVisualStyleBackColor = True
        '
        'btnSchließen
        '
        Me.btnSchließen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSchließen.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.btnSchließen.ButtonArt = CSButton.ButtonArt_Enum.Functions
        Me.btnSchließen.ButtonOptionActiveClick = False
        Me.btnSchließen.ExistingRecords = CType(0, Long)
        Me.btnSchließen.ExistingRecordsShow = True
        Me.btnSchließen.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnSchließen.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.btnSchließen.ForeColor = System.Drawing.Color.White
        Me.btnSchließen.Language = Nothing
        Me.btnSchließen.LanguageAlternative = False
        Me.btnSchließen.Location = New System.Drawing.Point(499, 3)
        Me.btnSchließen.Name = "btnSchließen"
        Me.btnSchließen.Size = New System.Drawing.Size(75, 19)
        Me.btnSchließen.SubOptionShowActive = False
        Me.btnSchließen.TabIndex = 63
        Me.btnSchließen.UseVisualStyleBackColor = True
        '
        'lblHeadline
        '
        Me.lblHeadline.BackColor = System.Drawing.Color.Maroon
        Me.lblHeadline.CaptionActiv = False
        Me.lblHeadline.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblHeadline.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblHeadline.ForeColor = System.Drawing.Color.MistyRose
        Me.lblHeadline.HeadlineActiv = False
        Me.lblHeadline.LabelArt = CSLabel.LabelArt_Enum.ErrorHeadline
        Me.lblHeadline.Language = Nothing
        Me.lblHeadline.Location = New System.Drawing.Point(0, 0)
        Me.lblHeadline.Name = "lblHeadline"
        Me.lblHeadline.Size = New System.Drawing.Size(594, 20)
        Me.lblHeadline.TabIndex = 112
        Me.lblHeadline.Text = "Fehler"
        Me.lblHeadline.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtErrorReport
        '
        Me.txtErrorReport.BackColor = System.Drawing.Color.White
        Me.txtErrorReport.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtErrorReport.Location = New System.Drawing.Point(8, 27)
        Me.txtErrorReport.Multiline = True
        Me.txtErrorReport.Name = "txtErrorReport"
        Me.txtErrorReport.ReadOnly = True
        Me.txtErrorReport.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtErrorReport.Size = New System.Drawing.Size(579, 467)
        Me.txtErrorReport.TabIndex = 1
        '
        'frmErrorReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CaptureGrayScreenOnConnLost = True
        Me.ClientSize = New System.Drawing.Size(594, 535)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnlBackGround)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.HeadlineControl = Me.lblHeadline
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmErrorReport"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Fehler"
        Me.pnlBackGround.ResumeLayout(False)
        Me.pnlBackGround.PerformLayout()
        Me.pnlFunction.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlBackGround As CSPanel
    Friend WithEvents txtErrorReport As System.Windows.Forms.TextBox
    Friend WithEvents lblHeadline As CSLabel
    Friend WithEvents pnlFunction As CSPanel
    Friend WithEvents btnReportSend As CSButton
    Friend WithEvents btnSchließen As CSButton

End Class
