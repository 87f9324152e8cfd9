' Provides a WinForms user control with twelve monthly boxes, txtM01 to txtM12, that either show
' figures (SumShow) or take one percentage per month (PercentInput). Display and CsReadonly
' together decide, by the same rule in setDisplay and in the CsReadonly setter, whether the boxes
' are editable and how they format input. Values go in and out through structSalesPlanValue. In
' editable PercentInput mode, each text change raises PercentChanged with the twelve-month total,
' and navigation keys are passed to the host as events. A context menu, opened only in editable
' PercentInput mode, either splits 100 percent evenly or rescales the entered values so they add
' up to 100.
Imports System.ComponentModel
Imports JalraTor.Language
Imports JalraTor.Style
Imports JalraTor.Shared

Public Class SalesPlan

#Region "Events"
    ''' <summary>
    ''' Carries SalesPlanComplete, so it is the sum of all twelve boxes at the moment one box
    ''' changed, not the value of that box.
    ''' </summary>
    Public Event PercentChanged(ByVal actPercent As Decimal)
    ''' <summary>
    ''' Raised by txt_KeyDown for Home, End, PageUp and PageDown; the control does no navigation
    ''' itself and leaves the reaction to the host.
    ''' </summary>
    Public Event setHome()
    Public Event setEnd()
    Public Event setPageUp()
    Public Event setPageDown()
#End Region

#Region "Variablen"
    Private WithEvents MeToolTip As New System.Windows.Forms.ToolTip
    Private _CsReadonly As Boolean = False
    Private _Display As enumDisplay = enumDisplay.None
    ''' <summary>
    ''' Holds the object last passed to the structSalesPlanValue setter; the getter writes the
    ''' current box values back into it before returning it.
    ''' </summary>
    Private _structSalesPlanValue As SharedStructure.CSStructure.clsSalesPlanValue
    ''' <summary>
    ''' Written only by the SalesPlanComplete getter, so it holds the total of the most recent read,
    ''' not a live value.
    ''' </summary>
    Private _SalesPlanComplete As Decimal = 0

    ''' <summary>
    ''' None leaves the box format as the designer set it; SumShow formats as plain numbers;
    ''' PercentInput formats as percentages and is the only mode in which the boxes can be edited.
    ''' </summary>
    Public Enum enumDisplay
        None
        SumShow
        PercentInput
    End Enum
#End Region

#Region "Public Control-Properties"

    ''' <summary>
    ''' Festlegen, ob das Control eine Readonly-Funktion hat.
    ''' </summary>
    <Category("Musterfirma")> _
    Public Property CsReadonly() As Boolean
        Get
            Return _CsReadonly
        End Get
        Set(ByVal value As Boolean)
            _CsReadonly = value

            ' Not binds more loosely than =, so this reads as (Not Display = PercentInput) Or
            ' CsReadonly; e.g. Display SumShow with CsReadonly False still gives ReadOnly True.
            ' The same rule is repeated in setDisplay, so a change here must be made there too.
            txtM01.ReadOnly = Not _Display = enumDisplay.PercentInput Or _CsReadonly
            txtM02.ReadOnly = Not _Display = enumDisplay.PercentInput Or _CsReadonly
            txtM03.ReadOnly = Not _Display = enumDisplay.PercentInput Or _CsReadonly
            txtM04.ReadOnly = Not _Display = enumDisplay.PercentInput Or _CsReadonly
            txtM05.ReadOnly = Not _Display = enumDisplay.PercentInput Or _CsReadonly
            txtM06.ReadOnly = Not _Display = enumDisplay.PercentInput Or _CsReadonly
            txtM07.ReadOnly = Not _Display = enumDisplay.PercentInput Or _CsReadonly
            txtM08.ReadOnly = Not _Display = enumDisplay.PercentInput Or _CsReadonly
            txtM09.ReadOnly = Not _Display = enumDisplay.PercentInput Or _CsReadonly
            txtM10.ReadOnly = Not _Display = enumDisplay.PercentInput Or _CsReadonly
            txtM11.ReadOnly = Not _Display = enumDisplay.PercentInput Or _CsReadonly
            txtM12.ReadOnly = Not _Display = enumDisplay.PercentInput Or _CsReadonly
        End Set
    End Property

    ''' <summary>
    ''' Anzeige- bzw. Eingabemodus festlegen.
    ''' </summary>
    <Category("Musterfirma")> _
    Public Property Display() As enumDisplay
        Get
            Return _Display
        End Get
        Set(ByVal value As enumDisplay)
            ' setDisplay runs even when the new value equals the old one, so assigning Display
            ' again reapplies ReadOnly and the box format.
            _Display = value
            setDisplay()
        End Set
    End Property

    ''' <summary>
    ''' Verkaufspläne lesen/schreiben.
    ''' </summary>
    <Category("Musterfirma")> _
    Public Property structSalesPlanValue() As SharedStructure.CSStructure.clsSalesPlanValue
        Get
            ' Overwrites the twelve values of the stored object with the current box contents, so
            ' anything typed since the setter ran wins over the values passed in.
            _structSalesPlanValue.value01 = txtM01.TextValueDecimal
            _structSalesPlanValue.value02 = txtM02.TextValueDecimal
            _structSalesPlanValue.value03 = txtM03.TextValueDecimal
            _structSalesPlanValue.value04 = txtM04.TextValueDecimal
            _structSalesPlanValue.value05 = txtM05.TextValueDecimal
            _structSalesPlanValue.value06 = txtM06.TextValueDecimal
            _structSalesPlanValue.value07 = txtM07.TextValueDecimal
            _structSalesPlanValue.value08 = txtM08.TextValueDecimal
            _structSalesPlanValue.value09 = txtM09.TextValueDecimal
            _structSalesPlanValue.value10 = txtM10.TextValueDecimal
            _structSalesPlanValue.value11 = txtM11.TextValueDecimal
            _structSalesPlanValue.value12 = txtM12.TextValueDecimal

            Return _structSalesPlanValue
        End Get
        Set(ByVal value As SharedStructure.CSStructure.clsSalesPlanValue)
            _structSalesPlanValue = value
            ' The Decimal values are converted to text by implicit conversion. Each assignment
            ' fires txt_TextChanged, so in editable PercentInput mode PercentChanged is raised
            ' twelve times, with totals that mix new months and not-yet-replaced old ones.
            txtM01.Text = _structSalesPlanValue.value01
            txtM02.Text = _structSalesPlanValue.value02
            txtM03.Text = _structSalesPlanValue.value03
            txtM04.Text = _structSalesPlanValue.value04
            txtM05.Text = _structSalesPlanValue.value05
            txtM06.Text = _structSalesPlanValue.value06
            txtM07.Text = _structSalesPlanValue.value07
            txtM08.Text = _structSalesPlanValue.value08
            txtM09.Text = _structSalesPlanValue.value09
            txtM10.Text = _structSalesPlanValue.value10
            txtM11.Text = _structSalesPlanValue.value11
            txtM12.Text = _structSalesPlanValue.value12
        End Set
    End Property

    ''' <summary>
    ''' Gesamtergebnis nur bei kompletter Eingabe ungleich NULL
    ''' </summary>
    <Category("Musterfirma")> _
    Public ReadOnly Property SalesPlanComplete() As Decimal
        Get
            ' Outside PercentInput the result is always 0, whatever the boxes show; e.g. in
            ' SumShow with twelve boxes of 10 it returns 0, not 120.
            If _Display = enumDisplay.PercentInput Then
                _SalesPlanComplete = txtM01.TextValueDecimal +
                                     txtM02.TextValueDecimal +
                                     txtM03.TextValueDecimal +
                                     txtM04.TextValueDecimal +
                                     txtM05.TextValueDecimal +
                                     txtM06.TextValueDecimal +
                                     txtM07.TextValueDecimal +
                                     txtM08.TextValueDecimal +
                                     txtM09.TextValueDecimal +
                                     txtM10.TextValueDecimal +
                                     txtM11.TextValueDecimal +
                                     txtM12.TextValueDecimal
            Else
                _SalesPlanComplete = 0
            End If

            Return _SalesPlanComplete
        End Get
    End Property

#End Region

#Region "Control - Subs&Functions"

    ''' <summary>
    ''' new
    ''' </summary>
    Public Sub New()
        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Sprachunterstützung
        If Language.CSLanguageInit.CSlanguage IsNot Nothing Then
            ' Month captions are localised only when the language object is already loaded at
            ' construction; otherwise the designer texts stay, and nothing updates them later.
            lblM01.Text = Language.CSLanguageInit.CSlanguage.des_Month_Short_01
            lblM02.Text = Language.CSLanguageInit.CSlanguage.des_Month_Short_02
            lblM03.Text = Language.CSLanguageInit.CSlanguage.des_Month_Short_03
            lblM04.Text = Language.CSLanguageInit.CSlanguage.des_Month_Short_04
            lblM05.Text = Language.CSLanguageInit.CSlanguage.des_Month_Short_05
            lblM06.Text = Language.CSLanguageInit.CSlanguage.des_Month_Short_06
            lblM07.Text = Language.CSLanguageInit.CSlanguage.des_Month_Short_07
            lblM08.Text = Language.CSLanguageInit.CSlanguage.des_Month_Short_08
            lblM09.Text = Language.CSLanguageInit.CSlanguage.des_Month_Short_09
            lblM10.Text = Language.CSLanguageInit.CSlanguage.des_Month_Short_10
            lblM11.Text = Language.CSLanguageInit.CSlanguage.des_Month_Short_11
            lblM12.Text = Language.CSLanguageInit.CSlanguage.des_Month_Short_12

            mnuSplitInputToPercent.Text = Language.CSLanguageInit.CSlanguage.ContextMenu_Main_Distributor_SalesPlan_SplitInputToPercent
            mnuSplitPercent.Text = Language.CSLanguageInit.CSlanguage.ContextMenu_Main_Distributor_SalesPlan_SplitPercent
        End If

        ' Styles the control's own tooltip once at construction; whether a tip appears at all is
        ' decided per popup in MeToolTip_Popup.
        MeToolTip.BackColor = CSGroundControlStyles.ToolTipStyle.ToolTipBackColor
        MeToolTip.ForeColor = CSGroundControlStyles.ToolTipStyle.ToolTipForeColor
        MeToolTip.IsBalloon = CSGroundControlStyles.ToolTipStyle.ToolTipIsBalloon

        ' Attaches the split menu to the control itself; cmnuSet_Opening decides on each opening
        ' whether it may show.
        ContextMenuStrip = cmnuSet
    End Sub

    ''' <summary>
    ''' Applies the editable rule and the box format for the current Display. Both SumShow and
    ''' PercentInput set TextBoxArt; None changes only ReadOnly, which then becomes True for every
    ''' box.
    ''' </summary>
    Private Sub setDisplay()
        txtM01.ReadOnly = Not _Display = enumDisplay.PercentInput Or _CsReadonly
        txtM02.ReadOnly = Not _Display = enumDisplay.PercentInput Or _CsReadonly
        txtM03.ReadOnly = Not _Display = enumDisplay.PercentInput Or _CsReadonly
        txtM04.ReadOnly = Not _Display = enumDisplay.PercentInput Or _CsReadonly
        txtM05.ReadOnly = Not _Display = enumDisplay.PercentInput Or _CsReadonly
        txtM06.ReadOnly = Not _Display = enumDisplay.PercentInput Or _CsReadonly
        txtM07.ReadOnly = Not _Display = enumDisplay.PercentInput Or _CsReadonly
        txtM08.ReadOnly = Not _Display = enumDisplay.PercentInput Or _CsReadonly
        txtM09.ReadOnly = Not _Display = enumDisplay.PercentInput Or _CsReadonly
        txtM10.ReadOnly = Not _Display = enumDisplay.PercentInput Or _CsReadonly
        txtM11.ReadOnly = Not _Display = enumDisplay.PercentInput Or _CsReadonly
        txtM12.ReadOnly = Not _Display = enumDisplay.PercentInput Or _CsReadonly

        Select Case _Display
            Case enumDisplay.SumShow
                txtM01.TextBoxArt = CSTextBox.TextboxArt_Enum.Number
                txtM02.TextBoxArt = CSTextBox.TextboxArt_Enum.Number
                txtM03.TextBoxArt = CSTextBox.TextboxArt_Enum.Number
                txtM04.TextBoxArt = CSTextBox.TextboxArt_Enum.Number
                txtM05.TextBoxArt = CSTextBox.TextboxArt_Enum.Number
                txtM06.TextBoxArt = CSTextBox.TextboxArt_Enum.Number
                txtM07.TextBoxArt = CSTextBox.TextboxArt_Enum.Number
                txtM08.TextBoxArt = CSTextBox.TextboxArt_Enum.Number
                txtM09.TextBoxArt = CSTextBox.TextboxArt_Enum.Number
                txtM10.TextBoxArt = CSTextBox.TextboxArt_Enum.Number
                txtM11.TextBoxArt = CSTextBox.TextboxArt_Enum.Number
                txtM12.TextBoxArt = CSTextBox.TextboxArt_Enum.Number

            Case enumDisplay.PercentInput
                txtM01.TextBoxArt = CSTextBox.TextboxArt_Enum.Percent_Allowance
                txtM02.TextBoxArt = CSTextBox.TextboxArt_Enum.Percent_Allowance
                txtM03.TextBoxArt = CSTextBox.TextboxArt_Enum.Percent_Allowance
                txtM04.TextBoxArt = CSTextBox.TextboxArt_Enum.Percent_Allowance
                txtM05.TextBoxArt = CSTextBox.TextboxArt_Enum.Percent_Allowance
                txtM06.TextBoxArt = CSTextBox.TextboxArt_Enum.Percent_Allowance
                txtM07.TextBoxArt = CSTextBox.TextboxArt_Enum.Percent_Allowance
                txtM08.TextBoxArt = CSTextBox.TextboxArt_Enum.Percent_Allowance
                txtM09.TextBoxArt = CSTextBox.TextboxArt_Enum.Percent_Allowance
                txtM10.TextBoxArt = CSTextBox.TextboxArt_Enum.Percent_Allowance
                txtM11.TextBoxArt = CSTextBox.TextboxArt_Enum.Percent_Allowance
                txtM12.TextBoxArt = CSTextBox.TextboxArt_Enum.Percent_Allowance
        End Select
    End Sub

    ''' <summary>
    ''' One handler serves all twelve boxes; sender is typed Object, so sender.ReadOnly is resolved
    ''' by late binding at run time.
    ''' </summary>
    Private Sub txt_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtM01.KeyDown,
                                                                                              txtM02.KeyDown,
                                                                                              txtM03.KeyDown,
                                                                                              txtM04.KeyDown,
                                                                                              txtM05.KeyDown,
                                                                                              txtM06.KeyDown,
                                                                                              txtM07.KeyDown,
                                                                                              txtM08.KeyDown,
                                                                                              txtM09.KeyDown,
                                                                                              txtM10.KeyDown,
                                                                                              txtM11.KeyDown,
                                                                                              txtM12.KeyDown
        ' Not applies only to sender.ReadOnly, so the condition is "box editable" And "mode is
        ' PercentInput"; in any other case the keys act on the box as usual.
        If Not sender.ReadOnly And _Display = enumDisplay.PercentInput Then
            Select Case e.KeyCode
                Case System.Windows.Forms.Keys.Home
                    RaiseEvent setHome()
                    ' Suppressing the key press keeps the box from also acting on the key, e.g.
                    ' moving its caret on Home or End, once the host has been told.
                    e.SuppressKeyPress = True
                Case System.Windows.Forms.Keys.End
                    RaiseEvent setEnd()
                    e.SuppressKeyPress = True
                Case System.Windows.Forms.Keys.PageUp
                    RaiseEvent setPageUp()
                    e.SuppressKeyPress = True
                Case System.Windows.Forms.Keys.PageDown
                    RaiseEvent setPageDown()
                    e.SuppressKeyPress = True
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Runs for text set in code as well as typed text, so the split routines and the
    ''' structSalesPlanValue setter raise PercentChanged too, once per box they write.
    ''' </summary>
    Private Sub txt_TextChanged(sender As Object, e As System.EventArgs) Handles txtM01.TextChanged,
                                                                                 txtM02.TextChanged,
                                                                                 txtM03.TextChanged,
                                                                                 txtM04.TextChanged,
                                                                                 txtM05.TextChanged,
                                                                                 txtM06.TextChanged,
                                                                                 txtM07.TextChanged,
                                                                                 txtM08.TextChanged,
                                                                                 txtM09.TextChanged,
                                                                                 txtM10.TextChanged,
                                                                                 txtM11.TextChanged,
                                                                                 txtM12.TextChanged
        ' Raised with the total across all months, read through SalesPlanComplete, which gives a
        ' nonzero sum only in PercentInput mode.
        If Not sender.ReadOnly And _Display = enumDisplay.PercentInput Then
            RaiseEvent PercentChanged(SalesPlanComplete)
        End If

        ' Runs in every mode and state, replacing the box's Language object with one whose text
        ' and tooltip both equal the current box text.
        sender.Language = New Language.Text("", "") With {.Text = sender.Text, .TooltipText = sender.Text}
    End Sub

    Private Sub cmnuSet_Opening(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles cmnuSet.Opening
        ' CsReadonly or any mode other than PercentInput cancels the menu, so both split items are
        ' offered only in PercentInput mode.
        If CsReadonly Or _Display <> enumDisplay.PercentInput Then
            e.Cancel = True
        Else
            ' Each box is switched off and then on again, so all twelve end Enabled; the toggle
            ' takes focus off a box being edited before a menu item writes to the boxes.
            txtM01.Enabled = False
            txtM02.Enabled = False
            txtM03.Enabled = False
            txtM04.Enabled = False
            txtM05.Enabled = False
            txtM06.Enabled = False
            txtM07.Enabled = False
            txtM08.Enabled = False
            txtM09.Enabled = False
            txtM10.Enabled = False
            txtM11.Enabled = False
            txtM12.Enabled = False

            txtM01.Enabled = True
            txtM02.Enabled = True
            txtM03.Enabled = True
            txtM04.Enabled = True
            txtM05.Enabled = True
            txtM06.Enabled = True
            txtM07.Enabled = True
            txtM08.Enabled = True
            txtM09.Enabled = True
            txtM10.Enabled = True
            txtM11.Enabled = True
            txtM12.Enabled = True
        End If
    End Sub

    Private Sub mnuSplitPercent_Click(sender As System.Object, e As System.EventArgs) Handles mnuSplitPercent.Click
        ' 100 / 12 is about 8.3333; rounded to two places this gives 8.33 for each of the first
        ' eleven months.
        Dim actPercent As Decimal = Math.Round(100 / 12, 2)

        txtM01.Text = actPercent
        txtM02.Text = actPercent
        txtM03.Text = actPercent
        txtM04.Text = actPercent
        txtM05.Text = actPercent
        txtM06.Text = actPercent
        txtM07.Text = actPercent
        txtM08.Text = actPercent
        txtM09.Text = actPercent
        txtM10.Text = actPercent
        txtM11.Text = actPercent
        ' December takes the remainder so the twelve values add up to exactly 100: 100 - 8.33 * 11
        ' = 100 - 91.63 = 8.37.
        txtM12.Text = Decimal.Subtract(100, actPercent * 11)
    End Sub

    Private Sub mnuSplitInputToPercent_Click(sender As System.Object, e As System.EventArgs) Handles mnuSplitInputToPercent.Click
        SplitInputToPercent()
    End Sub

    ''' <summary>
    ''' Public and does no Display or CsReadonly check itself; only the menu path is limited to
    ''' editable PercentInput mode, by cmnuSet_Opening.
    ''' </summary>
    Public Sub SplitInputToPercent()
        ' Total of the entered values, read once before any box is rewritten, so every month is
        ' scaled by the same factor 100 / total.
        Dim actPercent As Decimal = txtM01.TextValueDecimal +
                                    txtM02.TextValueDecimal +
                                    txtM03.TextValueDecimal +
                                    txtM04.TextValueDecimal +
                                    txtM05.TextValueDecimal +
                                    txtM06.TextValueDecimal +
                                    txtM07.TextValueDecimal +
                                    txtM08.TextValueDecimal +
                                    txtM09.TextValueDecimal +
                                    txtM10.TextValueDecimal +
                                    txtM11.TextValueDecimal +
                                    txtM12.TextValueDecimal

        ' A zero month stays 0. Because If evaluates only the chosen branch, no division happens
        ' when a box is zero, so with all twelve boxes at 0 nothing is divided and every box stays
        ' 0. Example: 2, 3 and 5 in January to March give a total of 10 and become 20, 30 and 50.
        txtM01.Text = If(txtM01.TextValueDecimal = 0, 0, txtM01.TextValueDecimal * (100 / actPercent))
        txtM02.Text = If(txtM02.TextValueDecimal = 0, 0, txtM02.TextValueDecimal * (100 / actPercent))
        txtM03.Text = If(txtM03.TextValueDecimal = 0, 0, txtM03.TextValueDecimal * (100 / actPercent))
        txtM04.Text = If(txtM04.TextValueDecimal = 0, 0, txtM04.TextValueDecimal * (100 / actPercent))
        txtM05.Text = If(txtM05.TextValueDecimal = 0, 0, txtM05.TextValueDecimal * (100 / actPercent))
        txtM06.Text = If(txtM06.TextValueDecimal = 0, 0, txtM06.TextValueDecimal * (100 / actPercent))
        txtM07.Text = If(txtM07.TextValueDecimal = 0, 0, txtM07.TextValueDecimal * (100 / actPercent))
        txtM08.Text = If(txtM08.TextValueDecimal = 0, 0, txtM08.TextValueDecimal * (100 / actPercent))
        txtM09.Text = If(txtM09.TextValueDecimal = 0, 0, txtM09.TextValueDecimal * (100 / actPercent))
        txtM10.Text = If(txtM10.TextValueDecimal = 0, 0, txtM10.TextValueDecimal * (100 / actPercent))
        txtM11.Text = If(txtM11.TextValueDecimal = 0, 0, txtM11.TextValueDecimal * (100 / actPercent))
        txtM12.Text = If(txtM12.TextValueDecimal = 0, 0, txtM12.TextValueDecimal * (100 / actPercent))

        ' Sums again from what the boxes now hold, since a value written as text and read back
        ' through TextValueDecimal may differ from the exact quotient.
        actPercent = txtM01.TextValueDecimal +
                     txtM02.TextValueDecimal +
                     txtM03.TextValueDecimal +
                     txtM04.TextValueDecimal +
                     txtM05.TextValueDecimal +
                     txtM06.TextValueDecimal +
                     txtM07.TextValueDecimal +
                     txtM08.TextValueDecimal +
                     txtM09.TextValueDecimal +
                     txtM10.TextValueDecimal +
                     txtM11.TextValueDecimal +
                     txtM12.TextValueDecimal

        ' Any gap to 100 is added to the last nonzero month, scanning from December back to
        ' January, so a month with no input never takes the correction. Example: if 1, 1 and 1 in
        ' January to March read back as 33.33 each, the sum is 99.99 and March becomes 33.34. With
        ' all boxes at 0 no branch matches and the boxes stay at 0.
        If actPercent <> 100 Then
            actPercent = 100 - actPercent

            If txtM12.TextValueDecimal <> 0 Then
                txtM12.Text = txtM12.TextValueDecimal + actPercent
            ElseIf txtM11.TextValueDecimal <> 0 Then
                txtM11.Text = txtM11.TextValueDecimal + actPercent
            ElseIf txtM10.TextValueDecimal <> 0 Then
                txtM10.Text = txtM10.TextValueDecimal + actPercent
            ElseIf txtM09.TextValueDecimal <> 0 Then
                txtM09.Text = txtM09.TextValueDecimal + actPercent
            ElseIf txtM08.TextValueDecimal <> 0 Then
                txtM08.Text = txtM08.TextValueDecimal + actPercent
            ElseIf txtM07.TextValueDecimal <> 0 Then
                txtM07.Text = txtM07.TextValueDecimal + actPercent
            ElseIf txtM06.TextValueDecimal <> 0 Then
                txtM06.Text = txtM06.TextValueDecimal + actPercent
            ElseIf txtM05.TextValueDecimal <> 0 Then
                txtM05.Text = txtM05.TextValueDecimal + actPercent
            ElseIf txtM04.TextValueDecimal <> 0 Then
                txtM04.Text = txtM04.TextValueDecimal + actPercent
            ElseIf txtM03.TextValueDecimal <> 0 Then
                txtM03.Text = txtM03.TextValueDecimal + actPercent
            ElseIf txtM02.TextValueDecimal <> 0 Then
                txtM02.Text = txtM02.TextValueDecimal + actPercent
            ElseIf txtM01.TextValueDecimal <> 0 Then
                txtM01.Text = txtM01.TextValueDecimal + actPercent
            End If
        End If
    End Sub

    ''' <summary>
    ''' The setting is read on every popup, so a change of StyleSheetOptions.CSStyle.ToolTipShow at
    ''' run time applies to the next tip without rebuilding the control.
    ''' </summary>
    Private Sub MeToolTip_Popup(sender As Object, e As System.Windows.Forms.PopupEventArgs) Handles MeToolTip.Popup
        e.Cancel = Not StyleSheetOptions.CSStyle.ToolTipShow ' Erst bei true wird ein Tooltip angezeigt
    End Sub
#End Region

End Class
