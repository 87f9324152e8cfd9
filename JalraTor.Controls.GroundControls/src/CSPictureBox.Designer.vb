Partial Class CSPictureBox
    Inherits PictureBox

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not Me.MeToolTip Is Nothing Then
                Me.MeToolTip.Dispose()
                Me.MeToolTip = Nothing
            End If
            If Not Me._picEnabled Is Nothing Then
                Me._picEnabled.Dispose()
                Me._picEnabled = Nothing
            End If
            If Not Me._picDisabled Is Nothing Then
                Me._picDisabled.Dispose()
                Me._picDisabled = Nothing
            End If
            If Not Me._picActiv Is Nothing Then
                Me._picActiv.Dispose()
                Me._picActiv = Nothing
            End If

            If Not Me.cmnu Is Nothing Then
                Me.cmnu.Dispose()
                Me.cmnu = Nothing
            End If
            If Not Me.mnuPaste Is Nothing Then
                Me.mnuPaste.Dispose()
                Me.mnuPaste = Nothing
            End If
            If Not Me.mnuCopy Is Nothing Then
                Me.mnuCopy.Dispose()
                Me.mnuCopy = Nothing
            End If
            If Not Me.mnuSaveOnDesktop Is Nothing Then
                Me.mnuSaveOnDesktop.Dispose()
                Me.mnuSaveOnDesktop = Nothing
            End If
        End If
        If disposing AndAlso (components IsNot Nothing) Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

#Region " Windows Form Designer generated code "

    Friend WithEvents cmnu As ContextMenuStrip
    Private components As System.ComponentModel.IContainer
    Friend WithEvents mnuPaste As ToolStripMenuItem
    Friend WithEvents mnuCopy As ToolStripMenuItem
    Friend WithEvents mnuSaveOnDesktop As ToolStripMenuItem

    'Do not modify the contents of this method with the code editor.
    Private Sub InitializeComponent()

        Me.components = New System.ComponentModel.Container()
        Me.cmnu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPaste = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSaveOnDesktop = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnu.SuspendLayout()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmnu
        '
        Me.cmnu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuCopy, Me.mnuPaste, Me.mnuSaveOnDesktop})
        Me.cmnu.Name = "cmnu"
        Me.cmnu.Size = New System.Drawing.Size(131, 48)
        '
        'mnuCopy
        '
        Me.mnuCopy.Name = "mnuCopy"
        Me.mnuCopy.Size = New System.Drawing.Size(130, 22)
        Me.mnuCopy.Text = "...kopieren"
        Me.mnuCopy.Visible = False
        '
        'mnuPaste
        '
        Me.mnuPaste.Name = "mnuPaste"
        Me.mnuPaste.Size = New System.Drawing.Size(130, 22)
        Me.mnuPaste.Text = "...einfügen"
        Me.mnuPaste.TextDirection = System.Windows.Forms.ToolStripTextDirection.Horizontal
        '
        'mnuSaveOnDesktop
        '
        Me.mnuSaveOnDesktop.Name = "mnuSaveOnDesktop"
        Me.mnuSaveOnDesktop.Size = New System.Drawing.Size(130, 22)
        Me.mnuSaveOnDesktop.Text = "...speichern auf dem Desktop"
        Me.mnuSaveOnDesktop.Visible = False
        '
        'CSPictureBox
        '
        Me.cmnu.ResumeLayout(False)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
