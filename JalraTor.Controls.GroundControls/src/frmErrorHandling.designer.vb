<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmErrorHandling
    Inherits JalraTor.Forms.Form.CSForm

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim CSStructure_clsWorkflowProgramNumDigits1 As JalraTor.Shared.SharedStructure.CSStructure.clsWorkflowProgramNumDigits = New JalraTor.Shared.SharedStructure.CSStructure.clsWorkflowProgramNumDigits()
        Me.pnlBackGround = New CSPanel()
        Me.lblErrorDataProtectionInfo = New CSLabel()
        Me.txtErrorModulText = New CSTextBox()
        Me.txtErrorNumberText = New CSTextBox()
        Me.txtErrorDebugText = New CSTextBox()
        Me.txtErrorCustomerInfo = New CSTextBox()
        Me.txtErrorDescriptionText = New CSTextBox()
        Me.lblErrorText = New CSLabel()
        Me.lblHeadline = New CSLabel()
        Me.lblErrorDebug = New CSLabel()
        Me.lblErrorModul = New CSLabel()
        Me.lblErrorCustomerInfo = New CSLabel()
        Me.lblErrorNumber = New CSLabel()
        Me.lblErrorDescription = New CSLabel()
        Me.pnlFunction = New CSPanel()
        Me.btnReportSend = New CSButton()
        Me.btnReportShow = New CSButton()
        Me.btnSchließen = New CSButton()
        Me.pnlBackGround.SuspendLayout()
        Me.pnlFunction.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlBackGround
        '
        Me.pnlBackGround.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.pnlBackGround.BackGroundActiv = False
        Me.pnlBackGround.Controls.Add(Me.lblErrorDataProtectionInfo)
        Me.pnlBackGround.Controls.Add(Me.txtErrorModulText)
        Me.pnlBackGround.Controls.Add(Me.txtErrorNumberText)
        Me.pnlBackGround.Controls.Add(Me.txtErrorDebugText)
        Me.pnlBackGround.Controls.Add(Me.txtErrorCustomerInfo)
        Me.pnlBackGround.Controls.Add(Me.txtErrorDescriptionText)
        Me.pnlBackGround.Controls.Add(Me.lblErrorText)
        Me.pnlBackGround.Controls.Add(Me.lblHeadline)
        Me.pnlBackGround.Controls.Add(Me.lblErrorDebug)
        Me.pnlBackGround.Controls.Add(Me.lblErrorModul)
        Me.pnlBackGround.Controls.Add(Me.lblErrorCustomerInfo)
        Me.pnlBackGround.Controls.Add(Me.lblErrorNumber)
        Me.pnlBackGround.Controls.Add(Me.lblErrorDescription)
        Me.pnlBackGround.Controls.Add(Me.pnlFunction)
        Me.pnlBackGround.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlBackGround.ForeColor = System.Drawing.Color.Black
        Me.pnlBackGround.FunctionActiv = False
        Me.pnlBackGround.Location = New System.Drawing.Point(0, 0)
        Me.pnlBackGround.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlBackGround.Name = "pnlBackGround"
        Me.pnlBackGround.PanelArt = CSPanel.PanelArt_Enum.ErrorBackground
        Me.pnlBackGround.Size = New System.Drawing.Size(838, 619)
        Me.pnlBackGround.TabIndex = 111
        '
        'lblErrorDataProtectionInfo
        '
        Me.lblErrorDataProtectionInfo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or (System.Windows.Forms.AnchorStyles.Left)) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblErrorDataProtectionInfo.BackColor = System.Drawing.Color.Transparent
        Me.lblErrorDataProtectionInfo.CaptionActiv = False
        Me.lblErrorDataProtectionInfo.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.lblErrorDataProtectionInfo.ForeColor = System.Drawing.Color.Black
        Me.lblErrorDataProtectionInfo.HeadlineActiv = False
        Me.lblErrorDataProtectionInfo.LabelArt = CSLabel.LabelArt_Enum.ErrorInfo
        Me.lblErrorDataProtectionInfo.Language = Nothing
        Me.lblErrorDataProtectionInfo.Location = New System.Drawing.Point(31, 507)
        Me.lblErrorDataProtectionInfo.Name = "lblErrorDataProtectionInfo"
        Me.lblErrorDataProtectionInfo.Size = New System.Drawing.Size(779, 76)
        Me.lblErrorDataProtectionInfo.TabIndex = 117
        Me.lblErrorDataProtectionInfo.Text = "Text"
        Me.lblErrorDataProtectionInfo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtErrorModulText
        '
        Me.txtErrorModulText.AllowDrop = True
        Me.txtErrorModulText.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtErrorModulText.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtErrorModulText.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtErrorModulText.CsAutoSize = False
        Me.txtErrorModulText.DoubleControl = False
        Me.txtErrorModulText.DoubleControl_CaseSensitive = False
        Me.txtErrorModulText.FirstControl = False
        Me.txtErrorModulText.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtErrorModulText.ForeColor = System.Drawing.Color.Maroon
        Me.txtErrorModulText.GotoX = False
        Me.txtErrorModulText.GrossInputAllowed = False
        Me.txtErrorModulText.isAdditionField = False
        Me.txtErrorModulText.IsEmptyNotAllowed = False
        Me.txtErrorModulText.Language = Nothing
        Me.txtErrorModulText.LanguageMsg = Nothing
        Me.txtErrorModulText.LastControl = False
        Me.txtErrorModulText.Location = New System.Drawing.Point(134, 119)
        Me.txtErrorModulText.MaxLength = 0
        Me.txtErrorModulText.MaxNumericValue = CType(0, Long)
        Me.txtErrorModulText.MinNumericValue = CType(0, Long)
        Me.txtErrorModulText.Multiline = True
        Me.txtErrorModulText.Name = "txtErrorModulText"
        Me.txtErrorModulText.NumDigitsAfterDecimal = 0
        CSStructure_clsWorkflowProgramNumDigits1.NumDigitsAfterDecimalForAddition = 2
        CSStructure_clsWorkflowProgramNumDigits1.NumDigitsAfterDecimalForAllowance = 2
        CSStructure_clsWorkflowProgramNumDigits1.NumDigitsAfterDecimalForCurrency = 2
        CSStructure_clsWorkflowProgramNumDigits1.NumDigitsAfterDecimalForDimensions = 2
        CSStructure_clsWorkflowProgramNumDigits1.NumDigitsAfterDecimalForLot = 2
        CSStructure_clsWorkflowProgramNumDigits1.NumDigitsAfterDecimalForProvisions = 2
        CSStructure_clsWorkflowProgramNumDigits1.NumDigitsAfterDecimalForSalesTax = 2
        CSStructure_clsWorkflowProgramNumDigits1.NumDigitsAfterDecimalForVolume = 3
        CSStructure_clsWorkflowProgramNumDigits1.NumDigitsAfterDecimalForWeight = 3
        Me.txtErrorModulText.ProgramWorkflow_NumDigs = CSStructure_clsWorkflowProgramNumDigits1
        Me.txtErrorModulText.ReadOnly = True
        Me.txtErrorModulText.SelectionBox = False
        Me.txtErrorModulText.SelectionBoxOnly = False
        Me.txtErrorModulText.ShowInfo = False
        Me.txtErrorModulText.Size = New System.Drawing.Size(697, 17)
        Me.txtErrorModulText.SurpressSelectionOnFocusComplete = False
        Me.txtErrorModulText.TabIndex = 116
        Me.txtErrorModulText.TextBoxArt = CSTextBox.TextboxArt_Enum.ErrorMsg
        Me.txtErrorModulText.TextBoxSelectionCharacter = CSTextBox.TextBoxSelectionCharacter_Enum.NONE
        Me.txtErrorModulText.UseLocalNumDigs = False
        Me.txtErrorModulText.Warning = False
        '
        'txtErrorNumberText
        '
        Me.txtErrorNumberText.AllowDrop = True
        Me.txtErrorNumberText.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtErrorNumberText.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtErrorNumberText.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtErrorNumberText.CsAutoSize = False
        Me.txtErrorNumberText.DoubleControl = False
        Me.txtErrorNumberText.DoubleControl_CaseSensitive = False
        Me.txtErrorNumberText.FirstControl = False
        Me.txtErrorNumberText.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtErrorNumberText.ForeColor = System.Drawing.Color.Maroon
        Me.txtErrorNumberText.GotoX = False
        Me.txtErrorNumberText.GrossInputAllowed = False
        Me.txtErrorNumberText.isAdditionField = False
        Me.txtErrorNumberText.IsEmptyNotAllowed = False
        Me.txtErrorNumberText.Language = Nothing
        Me.txtErrorNumberText.LanguageMsg = Nothing
        Me.txtErrorNumberText.LastControl = False
        Me.txtErrorNumberText.Location = New System.Drawing.Point(134, 142)
        Me.txtErrorNumberText.MaxLength = 0
        Me.txtErrorNumberText.MaxNumericValue = CType(0, Long)
        Me.txtErrorNumberText.MinNumericValue = CType(0, Long)
        Me.txtErrorNumberText.Multiline = True
        Me.txtErrorNumberText.Name = "txtErrorNumberText"
        Me.txtErrorNumberText.NumDigitsAfterDecimal = 0
        Me.txtErrorNumberText.ProgramWorkflow_NumDigs = CSStructure_clsWorkflowProgramNumDigits1
        Me.txtErrorNumberText.ReadOnly = True
        Me.txtErrorNumberText.SelectionBox = False
        Me.txtErrorNumberText.SelectionBoxOnly = False
        Me.txtErrorNumberText.ShowInfo = False
        Me.txtErrorNumberText.Size = New System.Drawing.Size(697, 17)
        Me.txtErrorNumberText.SurpressSelectionOnFocusComplete = False
        Me.txtErrorNumberText.TabIndex = 115
        Me.txtErrorNumberText.TextBoxArt = CSTextBox.TextboxArt_Enum.ErrorMsg
        Me.txtErrorNumberText.TextBoxSelectionCharacter = CSTextBox.TextBoxSelectionCharacter_Enum.NONE
        Me.txtErrorNumberText.UseLocalNumDigs = False
        Me.txtErrorNumberText.Warning = False
        '
        'txtErrorDebugText
        '
        Me.txtErrorDebugText.AllowDrop = True
        Me.txtErrorDebugText.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtErrorDebugText.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtErrorDebugText.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtErrorDebugText.CsAutoSize = False
        Me.txtErrorDebugText.DoubleControl = False
        Me.txtErrorDebugText.DoubleControl_CaseSensitive = False
        Me.txtErrorDebugText.FirstControl = False
        Me.txtErrorDebugText.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtErrorDebugText.ForeColor = System.Drawing.Color.Maroon
        Me.txtErrorDebugText.GotoX = False
        Me.txtErrorDebugText.GrossInputAllowed = False
        Me.txtErrorDebugText.isAdditionField = False
        Me.txtErrorDebugText.IsEmptyNotAllowed = False
        Me.txtErrorDebugText.Language = Nothing
        Me.txtErrorDebugText.LanguageMsg = Nothing
        Me.txtErrorDebugText.LastControl = False
        Me.txtErrorDebugText.Location = New System.Drawing.Point(134, 240)
        Me.txtErrorDebugText.MaxLength = 0
        Me.txtErrorDebugText.MaxNumericValue = CType(0, Long)
        Me.txtErrorDebugText.MinNumericValue = CType(0, Long)
        Me.txtErrorDebugText.Multiline = True
        Me.txtErrorDebugText.Name = "txtErrorDebugText"
        Me.txtErrorDebugText.NumDigitsAfterDecimal = 0
        Me.txtErrorDebugText.ProgramWorkflow_NumDigs = CSStructure_clsWorkflowProgramNumDigits1
        Me.txtErrorDebugText.ReadOnly = True
        Me.txtErrorDebugText.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtErrorDebugText.SelectionBox = False
        Me.txtErrorDebugText.SelectionBoxOnly = False
        Me.txtErrorDebugText.ShowInfo = False
        Me.txtErrorDebugText.Size = New System.Drawing.Size(697, 120)
        Me.txtErrorDebugText.SurpressSelectionOnFocusComplete = False
        Me.txtErrorDebugText.TabIndex = 114
        Me.txtErrorDebugText.TextBoxArt = CSTextBox.TextboxArt_Enum.ErrorMsg
        Me.txtErrorDebugText.TextBoxSelectionCharacter = CSTextBox.TextBoxSelectionCharacter_Enum.NONE
        Me.txtErrorDebugText.UseLocalNumDigs = False
        Me.txtErrorDebugText.Warning = False
        '
        'txtErrorCustomerInfo
        '
        Me.txtErrorCustomerInfo.AcceptsReturn = True
        Me.txtErrorCustomerInfo.AllowDrop = True
        Me.txtErrorCustomerInfo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtErrorCustomerInfo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtErrorCustomerInfo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtErrorCustomerInfo.CsAutoSize = False
        Me.txtErrorCustomerInfo.DoubleControl = False
        Me.txtErrorCustomerInfo.DoubleControl_CaseSensitive = False
        Me.txtErrorCustomerInfo.FirstControl = False
        Me.txtErrorCustomerInfo.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtErrorCustomerInfo.ForeColor = System.Drawing.Color.Black
        Me.txtErrorCustomerInfo.GotoX = False
        Me.txtErrorCustomerInfo.GrossInputAllowed = False
        Me.txtErrorCustomerInfo.isAdditionField = False
        Me.txtErrorCustomerInfo.IsEmptyNotAllowed = False
        Me.txtErrorCustomerInfo.Language = Nothing
        Me.txtErrorCustomerInfo.LanguageMsg = Nothing
        Me.txtErrorCustomerInfo.LastControl = False
        Me.txtErrorCustomerInfo.Location = New System.Drawing.Point(134, 367)
        Me.txtErrorCustomerInfo.MaxLength = 0
        Me.txtErrorCustomerInfo.MaxNumericValue = CType(0, Long)
        Me.txtErrorCustomerInfo.MinNumericValue = CType(0, Long)
        Me.txtErrorCustomerInfo.Multiline = True
        Me.txtErrorCustomerInfo.Name = "txtErrorCustomerInfo"
        Me.txtErrorCustomerInfo.NumDigitsAfterDecimal = 0
        Me.txtErrorCustomerInfo.ProgramWorkflow_NumDigs = CSStructure_clsWorkflowProgramNumDigits1
        Me.txtErrorCustomerInfo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtErrorCustomerInfo.SelectionBox = False
        Me.txtErrorCustomerInfo.SelectionBoxOnly = False
        Me.txtErrorCustomerInfo.ShowInfo = False
        Me.txtErrorCustomerInfo.Size = New System.Drawing.Size(697, 129)
        Me.txtErrorCustomerInfo.SurpressSelectionOnFocusComplete = False
        Me.txtErrorCustomerInfo.TabIndex = 113
        Me.txtErrorCustomerInfo.TextBoxArt = CSTextBox.TextboxArt_Enum.ErrorInfo
        Me.txtErrorCustomerInfo.TextBoxSelectionCharacter = CSTextBox.TextBoxSelectionCharacter_Enum.NONE
        Me.txtErrorCustomerInfo.UseLocalNumDigs = False
        Me.txtErrorCustomerInfo.Warning = False
        '
        'txtErrorDescriptionText
        '
        Me.txtErrorDescriptionText.AllowDrop = True
        Me.txtErrorDescriptionText.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtErrorDescriptionText.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.txtErrorDescriptionText.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtErrorDescriptionText.CsAutoSize = False
        Me.txtErrorDescriptionText.DoubleControl = False
        Me.txtErrorDescriptionText.DoubleControl_CaseSensitive = False
        Me.txtErrorDescriptionText.FirstControl = False
        Me.txtErrorDescriptionText.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold)
        Me.txtErrorDescriptionText.ForeColor = System.Drawing.Color.Maroon
        Me.txtErrorDescriptionText.GotoX = False
        Me.txtErrorDescriptionText.GrossInputAllowed = False
        Me.txtErrorDescriptionText.isAdditionField = False
        Me.txtErrorDescriptionText.IsEmptyNotAllowed = False
        Me.txtErrorDescriptionText.Language = Nothing
        Me.txtErrorDescriptionText.LanguageMsg = Nothing
        Me.txtErrorDescriptionText.LastControl = False
        Me.txtErrorDescriptionText.Location = New System.Drawing.Point(134, 165)
        Me.txtErrorDescriptionText.MaxLength = 0
        Me.txtErrorDescriptionText.MaxNumericValue = CType(0, Long)
        Me.txtErrorDescriptionText.MinNumericValue = CType(0, Long)
        Me.txtErrorDescriptionText.Multiline = True
        Me.txtErrorDescriptionText.Name = "txtErrorDescriptionText"
        Me.txtErrorDescriptionText.NumDigitsAfterDecimal = 0
        Me.txtErrorDescriptionText.ProgramWorkflow_NumDigs = CSStructure_clsWorkflowProgramNumDigits1
        Me.txtErrorDescriptionText.ReadOnly = True
        Me.txtErrorDescriptionText.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtErrorDescriptionText.SelectionBox = False
        Me.txtErrorDescriptionText.SelectionBoxOnly = False
        Me.txtErrorDescriptionText.ShowInfo = False
        Me.txtErrorDescriptionText.Size = New System.Drawing.Size(697, 68)
        Me.txtErrorDescriptionText.SurpressSelectionOnFocusComplete = False
        Me.txtErrorDescriptionText.TabIndex = 113
        Me.txtErrorDescriptionText.TextBoxArt = CSTextBox.TextboxArt_Enum.ErrorMsg
        Me.txtErrorDescriptionText.TextBoxSelectionCharacter = CSTextBox.TextBoxSelectionCharacter_Enum.NONE
        Me.txtErrorDescriptionText.UseLocalNumDigs = False
        Me.txtErrorDescriptionText.Warning = False
        '
        'lblErrorText
        '
        Me.lblErrorText.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblErrorText.BackColor = System.Drawing.Color.Transparent
        Me.lblErrorText.CaptionActiv = False
        Me.lblErrorText.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.lblErrorText.ForeColor = System.Drawing.Color.Maroon
        Me.lblErrorText.HeadlineActiv = False
        Me.lblErrorText.LabelArt = CSLabel.LabelArt_Enum.ErrorCaption
        Me.lblErrorText.Language = Nothing
        Me.lblErrorText.Location = New System.Drawing.Point(8, 30)
        Me.lblErrorText.Name = "lblErrorText"
        Me.lblErrorText.Size = New System.Drawing.Size(823, 80)
        Me.lblErrorText.TabIndex = 112
        Me.lblErrorText.Text = "Text"
        Me.lblErrorText.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblHeadline
        '
        Me.lblHeadline.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblHeadline.BackColor = System.Drawing.Color.Maroon
        Me.lblHeadline.CaptionActiv = False
        Me.lblHeadline.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblHeadline.ForeColor = System.Drawing.Color.MistyRose
        Me.lblHeadline.HeadlineActiv = False
        Me.lblHeadline.LabelArt = CSLabel.LabelArt_Enum.ErrorHeadline
        Me.lblHeadline.Language = Nothing
        Me.lblHeadline.Location = New System.Drawing.Point(1, 1)
        Me.lblHeadline.Name = "lblHeadline"
        Me.lblHeadline.Size = New System.Drawing.Size(836, 20)
        Me.lblHeadline.TabIndex = 111
        Me.lblHeadline.Text = "Fehler"
        Me.lblHeadline.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblErrorDebug
        '
        Me.lblErrorDebug.BackColor = System.Drawing.Color.Transparent
        Me.lblErrorDebug.CaptionActiv = False
        Me.lblErrorDebug.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.lblErrorDebug.ForeColor = System.Drawing.Color.Maroon
        Me.lblErrorDebug.HeadlineActiv = False
        Me.lblErrorDebug.LabelArt = CSLabel.LabelArt_Enum.ErrorCaption
        Me.lblErrorDebug.Language = Nothing
        Me.lblErrorDebug.Location = New System.Drawing.Point(5, 240)
        Me.lblErrorDebug.Name = "lblErrorDebug"
        Me.lblErrorDebug.Size = New System.Drawing.Size(123, 18)
        Me.lblErrorDebug.TabIndex = 109
        Me.lblErrorDebug.Text = "Fehlerinfo:"
        '
        'lblErrorModul
        '
        Me.lblErrorModul.BackColor = System.Drawing.Color.Transparent
        Me.lblErrorModul.CaptionActiv = False
        Me.lblErrorModul.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.lblErrorModul.ForeColor = System.Drawing.Color.Maroon
        Me.lblErrorModul.HeadlineActiv = False
        Me.lblErrorModul.LabelArt = CSLabel.LabelArt_Enum.ErrorCaption
        Me.lblErrorModul.Language = Nothing
        Me.lblErrorModul.Location = New System.Drawing.Point(5, 119)
        Me.lblErrorModul.Name = "lblErrorModul"
        Me.lblErrorModul.Size = New System.Drawing.Size(123, 18)
        Me.lblErrorModul.TabIndex = 107
        Me.lblErrorModul.Text = "Fehler in Modul:"
        '
        'lblErrorCustomerInfo
        '
        Me.lblErrorCustomerInfo.BackColor = System.Drawing.Color.Transparent
        Me.lblErrorCustomerInfo.CaptionActiv = False
        Me.lblErrorCustomerInfo.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.lblErrorCustomerInfo.ForeColor = System.Drawing.Color.Maroon
        Me.lblErrorCustomerInfo.HeadlineActiv = False
        Me.lblErrorCustomerInfo.LabelArt = CSLabel.LabelArt_Enum.ErrorCaption
        Me.lblErrorCustomerInfo.Language = Nothing
        Me.lblErrorCustomerInfo.Location = New System.Drawing.Point(5, 367)
        Me.lblErrorCustomerInfo.Name = "lblErrorCustomerInfo"
        Me.lblErrorCustomerInfo.Size = New System.Drawing.Size(123, 129)
        Me.lblErrorCustomerInfo.TabIndex = 103
        Me.lblErrorCustomerInfo.Text = "Fehlerbeschreibung:"
        '
        'lblErrorNumber
        '
        Me.lblErrorNumber.BackColor = System.Drawing.Color.Transparent
        Me.lblErrorNumber.CaptionActiv = False
        Me.lblErrorNumber.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.lblErrorNumber.ForeColor = System.Drawing.Color.Maroon
        Me.lblErrorNumber.HeadlineActiv = False
        Me.lblErrorNumber.LabelArt = CSLabel.LabelArt_Enum.ErrorCaption
        Me.lblErrorNumber.Language = Nothing
        Me.lblErrorNumber.Location = New System.Drawing.Point(5, 142)
        Me.lblErrorNumber.Name = "lblErrorNumber"
        Me.lblErrorNumber.Size = New System.Drawing.Size(123, 18)
        Me.lblErrorNumber.TabIndex = 105
        Me.lblErrorNumber.Text = "Fehlernummer:"
        '
        'lblErrorDescription
        '
        Me.lblErrorDescription.BackColor = System.Drawing.Color.Transparent
        Me.lblErrorDescription.CaptionActiv = False
        Me.lblErrorDescription.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.lblErrorDescription.ForeColor = System.Drawing.Color.Maroon
        Me.lblErrorDescription.HeadlineActiv = False
        Me.lblErrorDescription.LabelArt = CSLabel.LabelArt_Enum.ErrorCaption
        Me.lblErrorDescription.Language = Nothing
        Me.lblErrorDescription.Location = New System.Drawing.Point(5, 165)
        Me.lblErrorDescription.Name = "lblErrorDescription"
        Me.lblErrorDescription.Size = New System.Drawing.Size(123, 18)
        Me.lblErrorDescription.TabIndex = 103
        Me.lblErrorDescription.Text = "Fehlerbeschreibung:"
        '
        'pnlFunction
        '
        Me.pnlFunction.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlFunction.BackColor = System.Drawing.Color.FromArgb(CType(CType(167, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(188, Byte), Integer))
        Me.pnlFunction.BackGroundActiv = False
        Me.pnlFunction.Controls.Add(Me.btnReportSend)
        Me.pnlFunction.Controls.Add(Me.btnReportShow)
        Me.pnlFunction.Controls.Add(Me.btnSchließen)
        Me.pnlFunction.FunctionActiv = False
        Me.pnlFunction.Location = New System.Drawing.Point(2, 586)
        Me.pnlFunction.Name = "pnlFunction"
        Me.pnlFunction.PanelArt = CSPanel.PanelArt_Enum.ErrorFunctions
        Me.pnlFunction.Size = New System.Drawing.Size(834, 28)
        Me.pnlFunction.TabIndex = 0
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
        Me.btnReportSend.Location = New System.Drawing.Point(32, 3)
        Me.btnReportSend.Name = "btnReportSend"
        Me.btnReportSend.Size = New System.Drawing.Size(140, 19)
        Me.btnReportSend.SubOptionShowActive = False
        Me.btnReportSend.TabIndex = 65
        Me.btnReportSend.UseVisualStyleBackColor = True
        '
        'btnReportShow
        '
        Me.btnReportShow.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnReportShow.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.btnReportShow.ButtonArt = CSButton.ButtonArt_Enum.Functions
        Me.btnReportShow.ButtonOptionActiveClick = False
        Me.btnReportShow.ExistingRecords = CType(0, Long)
        Me.btnReportShow.ExistingRecordsShow = True
        Me.btnReportShow.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnReportShow.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.btnReportShow.ForeColor = System.Drawing.Color.White
        Me.btnReportShow.Language = Nothing
        Me.btnReportShow.LanguageAlternative = False
        Me.btnReportShow.Location = New System.Drawing.Point(178, 3)
        Me.btnReportShow.Name = "btnReportShow"
        Me.btnReportShow.Size = New System.Drawing.Size(140, 19)
        Me.btnReportShow.SubOptionShowActive = False
        Me.btnReportShow.TabIndex = 64
        Me.btnReportShow.UseVisualStyleBackColor = True
        '
        'btnSchließen
        '
        Me.btnSchließen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSchließen.BackColor = System.Drawing.Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.btnSchließen.ButtonArt = CSButton.ButtonArt_Enum.Functions
        Me.btnSchließen.ButtonOptionActiveClick = False
        Me.btnSchließen.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnSchließen.ExistingRecords = CType(0, Long)
        Me.btnSchließen.ExistingRecordsShow = True
        Me.btnSchließen.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnSchließen.Font = New System.Drawing.Font("Verdana", 6.75!)
        Me.btnSchließen.ForeColor = System.Drawing.Color.White
        Me.btnSchließen.Language = Nothing
        Me.btnSchließen.LanguageAlternative = False
        Me.btnSchließen.Location = New System.Drawing.Point(754, 3)
        Me.btnSchließen.Name = "btnSchließen"
        Me.btnSchließen.Size = New System.Drawing.Size(75, 19)
        Me.btnSchließen.SubOptionShowActive = False
        Me.btnSchließen.TabIndex = 63
        Me.btnSchließen.UseVisualStyleBackColor = True
        '
        'frmErrorHandling
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.btnSchließen
        Me.CaptureGrayScreenOnConnLost = True
        Me.ClientSize = New System.Drawing.Size(838, 619)
        Me.Controls.Add(Me.pnlBackGround)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.HeadlineControl = Me.lblHeadline
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmErrorHandling"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Fehler"
        Me.pnlBackGround.ResumeLayout(False)
        Me.pnlFunction.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlBackGround As CSPanel
    Friend WithEvents lblErrorDescription As CSLabel
    Friend WithEvents pnlFunction As CSPanel
    Friend WithEvents btnSchließen As CSButton
    Friend WithEvents lblErrorNumber As CSLabel
    Friend WithEvents lblErrorModul As CSLabel
    Friend WithEvents lblErrorDebug As CSLabel
    Friend WithEvents lblHeadline As CSLabel
    Friend WithEvents btnReportShow As CSButton
    Friend WithEvents btnReportSend As CSButton
    Friend WithEvents lblErrorText As CSLabel
    Friend WithEvents txtErrorDescriptionText As CSTextBox
    Friend WithEvents txtErrorDebugText As CSTextBox
    Friend WithEvents txtErrorModulText As CSTextBox
    Friend WithEvents txtErrorNumberText As CSTextBox
    Friend WithEvents lblErrorDataProtectionInfo As CSLabel
    Friend WithEvents txtErrorCustomerInfo As CSTextBox
    Friend WithEvents lblErrorCustomerInfo As CSLabel
End Class
