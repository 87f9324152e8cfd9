<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CSDateBoxPopupCalendar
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
        Me.panBg = New JalraTor.Controls.GroundControls.CSPanel
        Me.mcDate = New System.Windows.Forms.MonthCalendar
        Me.panBg.SuspendLayout()
        Me.SuspendLayout()
        '
        'panBg
        '
        Me.panBg.BackGroundActiv = True
        Me.panBg.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panBg.Controls.Add(Me.mcDate)
        Me.panBg.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panBg.FunctionActiv = False
        Me.panBg.Location = New System.Drawing.Point(0, 0)
        Me.panBg.Name = "panBg"
        Me.panBg.PanelArt = JalraTor.Controls.GroundControls.CSPanel.PanelArt_Enum.Background
        Me.panBg.Size = New System.Drawing.Size(204, 164)
        Me.panBg.TabIndex = 2
        '
        'mcDate
        '
        Me.mcDate.Location = New System.Drawing.Point(1, 1)
        Me.mcDate.Name = "mcDate"
        Me.mcDate.ShowWeekNumbers = True
        Me.mcDate.TabIndex = 1
        '
        'CSDateBoxPopupCalendar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(204, 164)
        Me.ControlBox = False
        Me.Controls.Add(Me.panBg)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "CSDateBoxPopupCalendar"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "... Datum wählen"
        Me.panBg.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents panBg As JalraTor.Controls.GroundControls.CSPanel
    Friend WithEvents mcDate As MonthCalendar
End Class
