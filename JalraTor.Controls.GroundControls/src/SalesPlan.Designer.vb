Imports JalraTor.Language

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SalesPlan
    Inherits System.Windows.Forms.UserControl

    'UserControl überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SalesPlan))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblM01 = New JalraTor.Controls.GroundControls.CSLabel()
        Me.lblM02 = New JalraTor.Controls.GroundControls.CSLabel()
        Me.lblM03 = New JalraTor.Controls.GroundControls.CSLabel()
        Me.lblM04 = New JalraTor.Controls.GroundControls.CSLabel()
        Me.lblM05 = New JalraTor.Controls.GroundControls.CSLabel()
        Me.lblM06 = New JalraTor.Controls.GroundControls.CSLabel()
        Me.lblM07 = New JalraTor.Controls.GroundControls.CSLabel()
        Me.lblM08 = New JalraTor.Controls.GroundControls.CSLabel()
        Me.lblM09 = New JalraTor.Controls.GroundControls.CSLabel()
        Me.lblM10 = New JalraTor.Controls.GroundControls.CSLabel()
        Me.lblM11 = New JalraTor.Controls.GroundControls.CSLabel()
        Me.lblM12 = New JalraTor.Controls.GroundControls.CSLabel()
        Me.txtM01 = New JalraTor.Controls.GroundControls.CSTextBox()
        Me.txtM02 = New JalraTor.Controls.GroundControls.CSTextBox()
        Me.txtM03 = New JalraTor.Controls.GroundControls.CSTextBox()
        Me.txtM04 = New JalraTor.Controls.GroundControls.CSTextBox()
        Me.txtM05 = New JalraTor.Controls.GroundControls.CSTextBox()
        Me.txtM06 = New JalraTor.Controls.GroundControls.CSTextBox()
        Me.txtM07 = New JalraTor.Controls.GroundControls.CSTextBox()
        Me.txtM08 = New JalraTor.Controls.GroundControls.CSTextBox()
        Me.txtM09 = New JalraTor.Controls.GroundControls.CSTextBox()
        Me.txtM10 = New JalraTor.Controls.GroundControls.CSTextBox()
        Me.txtM11 = New JalraTor.Controls.GroundControls.CSTextBox()
        Me.txtM12 = New JalraTor.Controls.GroundControls.CSTextBox()
        Me.cmnuSet = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuSplitPercent = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSplitInputToPercent = New System.Windows.Forms.ToolStripMenuItem()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.cmnuSet.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 12
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.333333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.333333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.333333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.333333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.333333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.333333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.333333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.333333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.333333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.333333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.333333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 8.333333!))
        Me.TableLayoutPanel1.Controls.Add(Me.lblM01, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblM02, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblM03, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblM04, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblM05, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblM06, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblM07, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblM08, 7, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblM09, 8, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblM10, 9, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblM11, 10, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblM12, 11, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.txtM01, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.txtM02, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.txtM03, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.txtM04, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.txtM05, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.txtM06, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.txtM07, 6, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.txtM08, 7, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.txtM09, 8, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.txtM10, 9, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.txtM11, 10, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.txtM12, 11, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 17.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1200, 40)
        Me.TableLayoutPanel1.TabIndex = 47
        '
        'lblM01
        '
        Me.lblM01.AutoSize = True
        Me.lblM01.BackColor = System.Drawing.Color.Transparent
        Me.lblM01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblM01.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.lblM01.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.lblM01.HeadlineActiv = False
        Me.lblM01.LabelArt = JalraTor.Controls.GroundControls.CSLabel.LabelArt_Enum.Caption
        Me.lblM01.Language = Nothing
        Me.lblM01.Location = New System.Drawing.Point(4, 1)
        Me.lblM01.Name = "lblM01"
        Me.lblM01.Size = New System.Drawing.Size(92, 17)
        Me.lblM01.TabIndex = 0
        Me.lblM01.Text = "...Monat"
        Me.lblM01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblM02
        '
        Me.lblM02.AutoSize = True
        Me.lblM02.BackColor = System.Drawing.Color.Transparent
        Me.lblM02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblM02.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.lblM02.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.lblM02.HeadlineActiv = False
        Me.lblM02.LabelArt = JalraTor.Controls.GroundControls.CSLabel.LabelArt_Enum.Caption
        Me.lblM02.Language = Nothing
        Me.lblM02.Location = New System.Drawing.Point(103, 1)
        Me.lblM02.Name = "lblM02"
        Me.lblM02.Size = New System.Drawing.Size(92, 17)
        Me.lblM02.TabIndex = 1
        Me.lblM02.Text = "...Monat"
        Me.lblM02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblM03
        '
        Me.lblM03.AutoSize = True
        Me.lblM03.BackColor = System.Drawing.Color.Transparent
        Me.lblM03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblM03.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.lblM03.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.lblM03.HeadlineActiv = False
        Me.lblM03.LabelArt = JalraTor.Controls.GroundControls.CSLabel.LabelArt_Enum.Caption
        Me.lblM03.Language = Nothing
        Me.lblM03.Location = New System.Drawing.Point(202, 1)
        Me.lblM03.Name = "lblM03"
        Me.lblM03.Size = New System.Drawing.Size(92, 17)
        Me.lblM03.TabIndex = 2
        Me.lblM03.Text = "...Monat"
        Me.lblM03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblM04
        '
        Me.lblM04.AutoSize = True
        Me.lblM04.BackColor = System.Drawing.Color.Transparent
        Me.lblM04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblM04.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.lblM04.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.lblM04.HeadlineActiv = False
        Me.lblM04.LabelArt = JalraTor.Controls.GroundControls.CSLabel.LabelArt_Enum.Caption
        Me.lblM04.Language = Nothing
        Me.lblM04.Location = New System.Drawing.Point(301, 1)
        Me.lblM04.Name = "lblM04"
        Me.lblM04.Size = New System.Drawing.Size(92, 17)
        Me.lblM04.TabIndex = 3
        Me.lblM04.Text = "...Monat"
        Me.lblM04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblM05
        '
        Me.lblM05.AutoSize = True
        Me.lblM05.BackColor = System.Drawing.Color.Transparent
        Me.lblM05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblM05.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.lblM05.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.lblM05.HeadlineActiv = False
        Me.lblM05.LabelArt = JalraTor.Controls.GroundControls.CSLabel.LabelArt_Enum.Caption
        Me.lblM05.Language = Nothing
        Me.lblM05.Location = New System.Drawing.Point(400, 1)
        Me.lblM05.Name = "lblM05"
        Me.lblM05.Size = New System.Drawing.Size(92, 17)
        Me.lblM05.TabIndex = 4
        Me.lblM05.Text = "...Monat"
        Me.lblM05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblM06
        '
        Me.lblM06.AutoSize = True
        Me.lblM06.BackColor = System.Drawing.Color.Transparent
        Me.lblM06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblM06.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.lblM06.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.lblM06.HeadlineActiv = False
        Me.lblM06.LabelArt = JalraTor.Controls.GroundControls.CSLabel.LabelArt_Enum.Caption
        Me.lblM06.Language = Nothing
        Me.lblM06.Location = New System.Drawing.Point(499, 1)
        Me.lblM06.Name = "lblM06"
        Me.lblM06.Size = New System.Drawing.Size(92, 17)
        Me.lblM06.TabIndex = 5
        Me.lblM06.Text = "...Monat"
        Me.lblM06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblM07
        '
        Me.lblM07.AutoSize = True
        Me.lblM07.BackColor = System.Drawing.Color.Transparent
        Me.lblM07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblM07.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.lblM07.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.lblM07.HeadlineActiv = False
        Me.lblM07.LabelArt = JalraTor.Controls.GroundControls.CSLabel.LabelArt_Enum.Caption
        Me.lblM07.Language = Nothing
        Me.lblM07.Location = New System.Drawing.Point(598, 1)
        Me.lblM07.Name = "lblM07"
        Me.lblM07.Size = New System.Drawing.Size(92, 17)
        Me.lblM07.TabIndex = 6
        Me.lblM07.Text = "...Monat"
        Me.lblM07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblM08
        '
        Me.lblM08.AutoSize = True
        Me.lblM08.BackColor = System.Drawing.Color.Transparent
        Me.lblM08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblM08.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.lblM08.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.lblM08.HeadlineActiv = False
        Me.lblM08.LabelArt = JalraTor.Controls.GroundControls.CSLabel.LabelArt_Enum.Caption
        Me.lblM08.Language = Nothing
        Me.lblM08.Location = New System.Drawing.Point(697, 1)
        Me.lblM08.Name = "lblM08"
        Me.lblM08.Size = New System.Drawing.Size(92, 17)
        Me.lblM08.TabIndex = 7
        Me.lblM08.Text = "...Monat"
        Me.lblM08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblM09
        '
        Me.lblM09.AutoSize = True
        Me.lblM09.BackColor = System.Drawing.Color.Transparent
        Me.lblM09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblM09.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.lblM09.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.lblM09.HeadlineActiv = False
        Me.lblM09.LabelArt = JalraTor.Controls.GroundControls.CSLabel.LabelArt_Enum.Caption
        Me.lblM09.Language = Nothing
        Me.lblM09.Location = New System.Drawing.Point(796, 1)
        Me.lblM09.Name = "lblM09"
        Me.lblM09.Size = New System.Drawing.Size(92, 17)
        Me.lblM09.TabIndex = 8
        Me.lblM09.Text = "...Monat"
        Me.lblM09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblM10
        '
        Me.lblM10.AutoSize = True
        Me.lblM10.BackColor = System.Drawing.Color.Transparent
        Me.lblM10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblM10.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.lblM10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.lblM10.HeadlineActiv = False
        Me.lblM10.LabelArt = JalraTor.Controls.GroundControls.CSLabel.LabelArt_Enum.Caption
        Me.lblM10.Language = Nothing
        Me.lblM10.Location = New System.Drawing.Point(895, 1)
        Me.lblM10.Name = "lblM10"
        Me.lblM10.Size = New System.Drawing.Size(92, 17)
        Me.lblM10.TabIndex = 9
        Me.lblM10.Text = "...Monat"
        Me.lblM10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblM11
        '
        Me.lblM11.AutoSize = True
        Me.lblM11.BackColor = System.Drawing.Color.Transparent
        Me.lblM11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblM11.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.lblM11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.lblM11.HeadlineActiv = False
        Me.lblM11.LabelArt = JalraTor.Controls.GroundControls.CSLabel.LabelArt_Enum.Caption
        Me.lblM11.Language = Nothing
        Me.lblM11.Location = New System.Drawing.Point(994, 1)
        Me.lblM11.Name = "lblM11"
        Me.lblM11.Size = New System.Drawing.Size(92, 17)
        Me.lblM11.TabIndex = 10
        Me.lblM11.Text = "...Monat"
        Me.lblM11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblM12
        '
        Me.lblM12.AutoSize = True
        Me.lblM12.BackColor = System.Drawing.Color.Transparent
        Me.lblM12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblM12.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.lblM12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(71, Byte), Integer), CType(CType(81, Byte), Integer))
        Me.lblM12.HeadlineActiv = False
        Me.lblM12.LabelArt = JalraTor.Controls.GroundControls.CSLabel.LabelArt_Enum.Caption
        Me.lblM12.Language = Nothing
        Me.lblM12.Location = New System.Drawing.Point(1093, 1)
        Me.lblM12.Name = "lblM12"
        Me.lblM12.Size = New System.Drawing.Size(103, 17)
        Me.lblM12.TabIndex = 11
        Me.lblM12.Text = "...Monat"
        Me.lblM12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtM01
        '
        Me.txtM01.AllowDrop = True
        Me.txtM01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.txtM01.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtM01.CsAutoSize = False
        Me.txtM01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtM01.DoubleControl = False
        Me.txtM01.FirstControl = False
        Me.txtM01.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.txtM01.ForeColor = System.Drawing.Color.Black
        Me.txtM01.IsEmptyNotAllowed = False
        Me.txtM01.Language = Nothing
        Me.txtM01.LanguageMsg = CType(resources.GetObject("txtM01.LanguageMsg"), JalraTor.Language.TextBoxLanguage_ErrorMsg)
        Me.txtM01.LastControl = False
        Me.txtM01.Location = New System.Drawing.Point(4, 22)
        Me.txtM01.MaxLength = 15
        Me.txtM01.Name = "txtM01"
        Me.txtM01.NumDigitsAfterDecimal = 0
        Me.txtM01.SelectionBox = False
        Me.txtM01.SelectionBoxOnly = False
        Me.txtM01.ShowInfo = False
        Me.txtM01.Size = New System.Drawing.Size(92, 14)
        Me.txtM01.SurpressSelectionOnFocusComplete = False
        Me.txtM01.TabIndex = 12
        Me.txtM01.Text = "0"
        Me.txtM01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtM01.TextBoxArt = JalraTor.Controls.GroundControls.CSTextBox.TextboxArt_Enum.Number
        Me.txtM01.TextBoxSelectionCharacter = JalraTor.Controls.GroundControls.CSTextBox.TextBoxSelectionCharacter_Enum.NONE
        Me.txtM01.Warning = False
        '
        'txtM02
        '
        Me.txtM02.AllowDrop = True
        Me.txtM02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.txtM02.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtM02.CsAutoSize = False
        Me.txtM02.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtM02.DoubleControl = False
        Me.txtM02.FirstControl = False
        Me.txtM02.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.txtM02.ForeColor = System.Drawing.Color.Black
        Me.txtM02.IsEmptyNotAllowed = False
        Me.txtM02.Language = Nothing
        Me.txtM02.LanguageMsg = CType(resources.GetObject("txtM02.LanguageMsg"), JalraTor.Language.TextBoxLanguage_ErrorMsg)
        Me.txtM02.LastControl = False
        Me.txtM02.Location = New System.Drawing.Point(103, 22)
        Me.txtM02.MaxLength = 15
        Me.txtM02.Name = "txtM02"
        Me.txtM02.NumDigitsAfterDecimal = 0
        Me.txtM02.SelectionBox = False
        Me.txtM02.SelectionBoxOnly = False
        Me.txtM02.ShowInfo = False
        Me.txtM02.Size = New System.Drawing.Size(92, 14)
        Me.txtM02.SurpressSelectionOnFocusComplete = False
        Me.txtM02.TabIndex = 13
        Me.txtM02.Text = "0"
        Me.txtM02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtM02.TextBoxArt = JalraTor.Controls.GroundControls.CSTextBox.TextboxArt_Enum.Number
        Me.txtM02.TextBoxSelectionCharacter = JalraTor.Controls.GroundControls.CSTextBox.TextBoxSelectionCharacter_Enum.NONE
        Me.txtM02.Warning = False
        '
        'txtM03
        '
        Me.txtM03.AllowDrop = True
        Me.txtM03.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.txtM03.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtM03.CsAutoSize = False
        Me.txtM03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtM03.DoubleControl = False
        Me.txtM03.FirstControl = False
        Me.txtM03.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.txtM03.ForeColor = System.Drawing.Color.Black
        Me.txtM03.IsEmptyNotAllowed = False
        Me.txtM03.Language = Nothing
        Me.txtM03.LanguageMsg = CType(resources.GetObject("txtM03.LanguageMsg"), JalraTor.Language.TextBoxLanguage_ErrorMsg)
        Me.txtM03.LastControl = False
        Me.txtM03.Location = New System.Drawing.Point(202, 22)
        Me.txtM03.MaxLength = 15
        Me.txtM03.Name = "txtM03"
        Me.txtM03.NumDigitsAfterDecimal = 0
        Me.txtM03.SelectionBox = False
        Me.txtM03.SelectionBoxOnly = False
        Me.txtM03.ShowInfo = False
        Me.txtM03.Size = New System.Drawing.Size(92, 14)
        Me.txtM03.SurpressSelectionOnFocusComplete = False
        Me.txtM03.TabIndex = 14
        Me.txtM03.Text = "0"
        Me.txtM03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtM03.TextBoxArt = JalraTor.Controls.GroundControls.CSTextBox.TextboxArt_Enum.Number
        Me.txtM03.TextBoxSelectionCharacter = JalraTor.Controls.GroundControls.CSTextBox.TextBoxSelectionCharacter_Enum.NONE
        Me.txtM03.Warning = False
        '
        'txtM04
        '
        Me.txtM04.AllowDrop = True
        Me.txtM04.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.txtM04.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtM04.CsAutoSize = False
        Me.txtM04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtM04.DoubleControl = False
        Me.txtM04.FirstControl = False
        Me.txtM04.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.txtM04.ForeColor = System.Drawing.Color.Black
        Me.txtM04.IsEmptyNotAllowed = False
        Me.txtM04.Language = Nothing
        Me.txtM04.LanguageMsg = CType(resources.GetObject("txtM04.LanguageMsg"), JalraTor.Language.TextBoxLanguage_ErrorMsg)
        Me.txtM04.LastControl = False
        Me.txtM04.Location = New System.Drawing.Point(301, 22)
        Me.txtM04.MaxLength = 15
        Me.txtM04.Name = "txtM04"
        Me.txtM04.NumDigitsAfterDecimal = 0
        Me.txtM04.SelectionBox = False
        Me.txtM04.SelectionBoxOnly = False
        Me.txtM04.ShowInfo = False
        Me.txtM04.Size = New System.Drawing.Size(92, 14)
        Me.txtM04.SurpressSelectionOnFocusComplete = False
        Me.txtM04.TabIndex = 15
        Me.txtM04.Text = "0"
        Me.txtM04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtM04.TextBoxArt = JalraTor.Controls.GroundControls.CSTextBox.TextboxArt_Enum.Number
        Me.txtM04.TextBoxSelectionCharacter = JalraTor.Controls.GroundControls.CSTextBox.TextBoxSelectionCharacter_Enum.NONE
        Me.txtM04.Warning = False
        '
        'txtM05
        '
        Me.txtM05.AllowDrop = True
        Me.txtM05.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.txtM05.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtM05.CsAutoSize = False
        Me.txtM05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtM05.DoubleControl = False
        Me.txtM05.FirstControl = False
        Me.txtM05.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.txtM05.ForeColor = System.Drawing.Color.Black
        Me.txtM05.IsEmptyNotAllowed = False
        Me.txtM05.Language = Nothing
        Me.txtM05.LanguageMsg = CType(resources.GetObject("txtM05.LanguageMsg"), JalraTor.Language.TextBoxLanguage_ErrorMsg)
        Me.txtM05.LastControl = False
        Me.txtM05.Location = New System.Drawing.Point(400, 22)
        Me.txtM05.MaxLength = 15
        Me.txtM05.Name = "txtM05"
        Me.txtM05.NumDigitsAfterDecimal = 0
        Me.txtM05.SelectionBox = False
        Me.txtM05.SelectionBoxOnly = False
        Me.txtM05.ShowInfo = False
        Me.txtM05.Size = New System.Drawing.Size(92, 14)
        Me.txtM05.SurpressSelectionOnFocusComplete = False
        Me.txtM05.TabIndex = 16
        Me.txtM05.Text = "0"
        Me.txtM05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtM05.TextBoxArt = JalraTor.Controls.GroundControls.CSTextBox.TextboxArt_Enum.Number
        Me.txtM05.TextBoxSelectionCharacter = JalraTor.Controls.GroundControls.CSTextBox.TextBoxSelectionCharacter_Enum.NONE
        Me.txtM05.Warning = False
        '
        'txtM06
        '
        Me.txtM06.AllowDrop = True
        Me.txtM06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.txtM06.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtM06.CsAutoSize = False
        Me.txtM06.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtM06.DoubleControl = False
        Me.txtM06.FirstControl = False
        Me.txtM06.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.txtM06.ForeColor = System.Drawing.Color.Black
        Me.txtM06.IsEmptyNotAllowed = False
        Me.txtM06.Language = Nothing
        Me.txtM06.LanguageMsg = CType(resources.GetObject("txtM06.LanguageMsg"), JalraTor.Language.TextBoxLanguage_ErrorMsg)
        Me.txtM06.LastControl = False
        Me.txtM06.Location = New System.Drawing.Point(499, 22)
        Me.txtM06.MaxLength = 15
        Me.txtM06.Name = "txtM06"
        Me.txtM06.NumDigitsAfterDecimal = 0
        Me.txtM06.SelectionBox = False
        Me.txtM06.SelectionBoxOnly = False
        Me.txtM06.ShowInfo = False
        Me.txtM06.Size = New System.Drawing.Size(92, 14)
        Me.txtM06.SurpressSelectionOnFocusComplete = False
        Me.txtM06.TabIndex = 17
        Me.txtM06.Text = "0"
        Me.txtM06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtM06.TextBoxArt = JalraTor.Controls.GroundControls.CSTextBox.TextboxArt_Enum.Number
        Me.txtM06.TextBoxSelectionCharacter = JalraTor.Controls.GroundControls.CSTextBox.TextBoxSelectionCharacter_Enum.NONE
        Me.txtM06.Warning = False
        '
        'txtM07
        '
        Me.txtM07.AllowDrop = True
        Me.txtM07.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.txtM07.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtM07.CsAutoSize = False
        Me.txtM07.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtM07.DoubleControl = False
        Me.txtM07.FirstControl = False
        Me.txtM07.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.txtM07.ForeColor = System.Drawing.Color.Black
        Me.txtM07.IsEmptyNotAllowed = False
        Me.txtM07.Language = Nothing
        Me.txtM07.LanguageMsg = CType(resources.GetObject("txtM07.LanguageMsg"), JalraTor.Language.TextBoxLanguage_ErrorMsg)
        Me.txtM07.LastControl = False
        Me.txtM07.Location = New System.Drawing.Point(598, 22)
        Me.txtM07.MaxLength = 15
        Me.txtM07.Name = "txtM07"
        Me.txtM07.NumDigitsAfterDecimal = 0
        Me.txtM07.SelectionBox = False
        Me.txtM07.SelectionBoxOnly = False
        Me.txtM07.ShowInfo = False
        Me.txtM07.Size = New System.Drawing.Size(92, 14)
        Me.txtM07.SurpressSelectionOnFocusComplete = False
        Me.txtM07.TabIndex = 18
        Me.txtM07.Text = "0"
        Me.txtM07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtM07.TextBoxArt = JalraTor.Controls.GroundControls.CSTextBox.TextboxArt_Enum.Number
        Me.txtM07.TextBoxSelectionCharacter = JalraTor.Controls.GroundControls.CSTextBox.TextBoxSelectionCharacter_Enum.NONE
        Me.txtM07.Warning = False
        '
        'txtM08
        '
        Me.txtM08.AllowDrop = True
        Me.txtM08.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.txtM08.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtM08.CsAutoSize = False
        Me.txtM08.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtM08.DoubleControl = False
        Me.txtM08.FirstControl = False
        Me.txtM08.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.txtM08.ForeColor = System.Drawing.Color.Black
        Me.txtM08.IsEmptyNotAllowed = False
        Me.txtM08.Language = Nothing
        Me.txtM08.LanguageMsg = CType(resources.GetObject("txtM08.LanguageMsg"), JalraTor.Language.TextBoxLanguage_ErrorMsg)
        Me.txtM08.LastControl = False
        Me.txtM08.Location = New System.Drawing.Point(697, 22)
        Me.txtM08.MaxLength = 15
        Me.txtM08.Name = "txtM08"
        Me.txtM08.NumDigitsAfterDecimal = 0
        Me.txtM08.SelectionBox = False
        Me.txtM08.SelectionBoxOnly = False
        Me.txtM08.ShowInfo = False
        Me.txtM08.Size = New System.Drawing.Size(92, 14)
        Me.txtM08.SurpressSelectionOnFocusComplete = False
        Me.txtM08.TabIndex = 19
        Me.txtM08.Text = "0"
        Me.txtM08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtM08.TextBoxArt = JalraTor.Controls.GroundControls.CSTextBox.TextboxArt_Enum.Number
        Me.txtM08.TextBoxSelectionCharacter = JalraTor.Controls.GroundControls.CSTextBox.TextBoxSelectionCharacter_Enum.NONE
        Me.txtM08.Warning = False
        '
        'txtM09
        '
        Me.txtM09.AllowDrop = True
        Me.txtM09.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.txtM09.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtM09.CsAutoSize = False
        Me.txtM09.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtM09.DoubleControl = False
        Me.txtM09.FirstControl = False
        Me.txtM09.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.txtM09.ForeColor = System.Drawing.Color.Black
        Me.txtM09.IsEmptyNotAllowed = False
        Me.txtM09.Language = Nothing
        Me.txtM09.LanguageMsg = CType(resources.GetObject("txtM09.LanguageMsg"), JalraTor.Language.TextBoxLanguage_ErrorMsg)
        Me.txtM09.LastControl = False
        Me.txtM09.Location = New System.Drawing.Point(796, 22)
        Me.txtM09.MaxLength = 15
        Me.txtM09.Name = "txtM09"
        Me.txtM09.NumDigitsAfterDecimal = 0
        Me.txtM09.SelectionBox = False
        Me.txtM09.SelectionBoxOnly = False
        Me.txtM09.ShowInfo = False
        Me.txtM09.Size = New System.Drawing.Size(92, 14)
        Me.txtM09.SurpressSelectionOnFocusComplete = False
        Me.txtM09.TabIndex = 20
        Me.txtM09.Text = "0"
        Me.txtM09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtM09.TextBoxArt = JalraTor.Controls.GroundControls.CSTextBox.TextboxArt_Enum.Number
        Me.txtM09.TextBoxSelectionCharacter = JalraTor.Controls.GroundControls.CSTextBox.TextBoxSelectionCharacter_Enum.NONE
        Me.txtM09.Warning = False
        '
        'txtM10
        '
        Me.txtM10.AllowDrop = True
        Me.txtM10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.txtM10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtM10.CsAutoSize = False
        Me.txtM10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtM10.DoubleControl = False
        Me.txtM10.FirstControl = False
        Me.txtM10.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.txtM10.ForeColor = System.Drawing.Color.Black
        Me.txtM10.IsEmptyNotAllowed = False
        Me.txtM10.Language = Nothing
        Me.txtM10.LanguageMsg = CType(resources.GetObject("txtM10.LanguageMsg"), JalraTor.Language.TextBoxLanguage_ErrorMsg)
        Me.txtM10.LastControl = False
        Me.txtM10.Location = New System.Drawing.Point(895, 22)
        Me.txtM10.MaxLength = 15
        Me.txtM10.Name = "txtM10"
        Me.txtM10.NumDigitsAfterDecimal = 0
        Me.txtM10.SelectionBox = False
        Me.txtM10.SelectionBoxOnly = False
        Me.txtM10.ShowInfo = False
        Me.txtM10.Size = New System.Drawing.Size(92, 14)
        Me.txtM10.SurpressSelectionOnFocusComplete = False
        Me.txtM10.TabIndex = 21
        Me.txtM10.Text = "0"
        Me.txtM10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtM10.TextBoxArt = JalraTor.Controls.GroundControls.CSTextBox.TextboxArt_Enum.Number
        Me.txtM10.TextBoxSelectionCharacter = JalraTor.Controls.GroundControls.CSTextBox.TextBoxSelectionCharacter_Enum.NONE
        Me.txtM10.Warning = False
        '
        'txtM11
        '
        Me.txtM11.AllowDrop = True
        Me.txtM11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.txtM11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtM11.CsAutoSize = False
        Me.txtM11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtM11.DoubleControl = False
        Me.txtM11.FirstControl = False
        Me.txtM11.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.txtM11.ForeColor = System.Drawing.Color.Black
        Me.txtM11.IsEmptyNotAllowed = False
        Me.txtM11.Language = Nothing
        Me.txtM11.LanguageMsg = CType(resources.GetObject("txtM11.LanguageMsg"), JalraTor.Language.TextBoxLanguage_ErrorMsg)
        Me.txtM11.LastControl = False
        Me.txtM11.Location = New System.Drawing.Point(994, 22)
        Me.txtM11.MaxLength = 15
        Me.txtM11.Name = "txtM11"
        Me.txtM11.NumDigitsAfterDecimal = 0
        Me.txtM11.SelectionBox = False
        Me.txtM11.SelectionBoxOnly = False
        Me.txtM11.ShowInfo = False
        Me.txtM11.Size = New System.Drawing.Size(92, 14)
        Me.txtM11.SurpressSelectionOnFocusComplete = False
        Me.txtM11.TabIndex = 22
        Me.txtM11.Text = "0"
        Me.txtM11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtM11.TextBoxArt = JalraTor.Controls.GroundControls.CSTextBox.TextboxArt_Enum.Number
        Me.txtM11.TextBoxSelectionCharacter = JalraTor.Controls.GroundControls.CSTextBox.TextBoxSelectionCharacter_Enum.NONE
        Me.txtM11.Warning = False
        '
        'txtM12
        '
        Me.txtM12.AllowDrop = True
        Me.txtM12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(246, Byte), Integer), CType(CType(219, Byte), Integer))
        Me.txtM12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtM12.CsAutoSize = False
        Me.txtM12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtM12.DoubleControl = False
        Me.txtM12.FirstControl = False
        Me.txtM12.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.txtM12.ForeColor = System.Drawing.Color.Black
        Me.txtM12.IsEmptyNotAllowed = False
        Me.txtM12.Language = Nothing
        Me.txtM12.LanguageMsg = CType(resources.GetObject("txtM12.LanguageMsg"), JalraTor.Language.TextBoxLanguage_ErrorMsg)
        Me.txtM12.LastControl = False
        Me.txtM12.Location = New System.Drawing.Point(1093, 22)
        Me.txtM12.MaxLength = 15
        Me.txtM12.Name = "txtM12"
        Me.txtM12.NumDigitsAfterDecimal = 0
        Me.txtM12.SelectionBox = False
        Me.txtM12.SelectionBoxOnly = False
        Me.txtM12.ShowInfo = False
        Me.txtM12.Size = New System.Drawing.Size(103, 14)
        Me.txtM12.SurpressSelectionOnFocusComplete = False
        Me.txtM12.TabIndex = 23
        Me.txtM12.Text = "0"
        Me.txtM12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtM12.TextBoxArt = JalraTor.Controls.GroundControls.CSTextBox.TextboxArt_Enum.Number
        Me.txtM12.TextBoxSelectionCharacter = JalraTor.Controls.GroundControls.CSTextBox.TextBoxSelectionCharacter_Enum.NONE
        Me.txtM12.Warning = False
        '
        'cmnuSet
        '
        Me.cmnuSet.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSplitPercent, Me.mnuSplitInputToPercent})
        Me.cmnuSet.Name = "cmnuSet"
        Me.cmnuSet.Size = New System.Drawing.Size(234, 70)
        '
        'mnuSplitPercent
        '
        Me.mnuSplitPercent.Name = "mnuSplitPercent"
        Me.mnuSplitPercent.Size = New System.Drawing.Size(233, 22)
        Me.mnuSplitPercent.Text = "...Prozentual aufteilen"
        '
        'mnuSplitInputToPercent
        '
        Me.mnuSplitInputToPercent.Name = "mnuSplitInputToPercent"
        Me.mnuSplitInputToPercent.Size = New System.Drawing.Size(233, 22)
        Me.mnuSplitInputToPercent.Text = "...Eingabe prozentual aufteilen"
        '
        'SalesPlan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "SalesPlan"
        Me.Size = New System.Drawing.Size(1200, 40)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.cmnuSet.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblM01 As JalraTor.Controls.GroundControls.CSLabel
    Friend WithEvents lblM02 As JalraTor.Controls.GroundControls.CSLabel
    Friend WithEvents lblM03 As JalraTor.Controls.GroundControls.CSLabel
    Friend WithEvents lblM04 As JalraTor.Controls.GroundControls.CSLabel
    Friend WithEvents lblM05 As JalraTor.Controls.GroundControls.CSLabel
    Friend WithEvents lblM06 As JalraTor.Controls.GroundControls.CSLabel
    Friend WithEvents lblM07 As JalraTor.Controls.GroundControls.CSLabel
    Friend WithEvents lblM08 As JalraTor.Controls.GroundControls.CSLabel
    Friend WithEvents lblM09 As JalraTor.Controls.GroundControls.CSLabel
    Friend WithEvents lblM10 As JalraTor.Controls.GroundControls.CSLabel
    Friend WithEvents lblM11 As JalraTor.Controls.GroundControls.CSLabel
    Friend WithEvents lblM12 As JalraTor.Controls.GroundControls.CSLabel
    Friend WithEvents txtM01 As JalraTor.Controls.GroundControls.CSTextBox
    Friend WithEvents txtM02 As JalraTor.Controls.GroundControls.CSTextBox
    Friend WithEvents txtM03 As JalraTor.Controls.GroundControls.CSTextBox
    Friend WithEvents txtM04 As JalraTor.Controls.GroundControls.CSTextBox
    Friend WithEvents txtM05 As JalraTor.Controls.GroundControls.CSTextBox
    Friend WithEvents txtM06 As JalraTor.Controls.GroundControls.CSTextBox
    Friend WithEvents txtM07 As JalraTor.Controls.GroundControls.CSTextBox
    Friend WithEvents txtM08 As JalraTor.Controls.GroundControls.CSTextBox
    Friend WithEvents txtM09 As JalraTor.Controls.GroundControls.CSTextBox
    Friend WithEvents txtM10 As JalraTor.Controls.GroundControls.CSTextBox
    Friend WithEvents txtM11 As JalraTor.Controls.GroundControls.CSTextBox
    Friend WithEvents txtM12 As JalraTor.Controls.GroundControls.CSTextBox
    Friend WithEvents cmnuSet As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuSplitPercent As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSplitInputToPercent As System.Windows.Forms.ToolStripMenuItem

End Class
