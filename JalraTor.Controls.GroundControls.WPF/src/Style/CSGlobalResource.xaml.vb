' Fills the global WPF resource dictionary with colors, font sizes, font families, weights, styles
' and alignments taken from the application's style objects. Values are written through the
' dictionary indexer under keys built from a fixed prefix plus a name, with the two SetStyle
' overloads doing the work for one style each. LoadStyle copies the label, list view, button and
' tab control styles and then passes the style sheet options to the merged Images dictionary found
' by Mg_Images. LoadStyleByProgramWorkflow sets the calendar weekend colors on its own. The
' indexer adds a new entry for any spelling it does not find, so key strings must match the names
' the XAML looks up.
Imports System.Drawing
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Markup
Imports System.Linq
Imports JalraTor.Controls.GroundControls.WPF.Style.Resources

Namespace Style
Partial Public Class GlobalResource

    ''' <summary>
    ''' Returns the first merged dictionary of type Images, or Nothing when none is merged, so
    ''' callers must allow for Nothing, as LoadStyle does with its null-conditional call.
    ''' </summary>
    Public ReadOnly Property Mg_Images As JalraTor.Controls.GroundControls.WPF.Style.Resources.Images
        Get
            Dim Result As JalraTor.Controls.GroundControls.WPF.Style.Resources.Images = Nothing

            If MyBase.MergedDictionaries IsNot Nothing Then
                Dim MergedImages As IEnumerable(Of JalraTor.Controls.GroundControls.WPF.Style.Resources.Images) = MyBase.MergedDictionaries.OfType(Of JalraTor.Controls.GroundControls.WPF.Style.Resources.Images)
                If MergedImages.Any Then
                    Result = MergedImages.FirstOrDefault
                End If
            End If

            Return Result
        End Get
    End Property

    Public Sub New()
        Me.InitializeComponent()
    End Sub

    ''' <summary>
    ''' Copies the four channels one by one and keeps alpha, so a Transparent source stays
    ''' transparent in WPF.
    ''' </summary>
    Private Function ConvertColor(Color As equColor) As Media.Color
        Return Media.Color.FromArgb(Color.A, Color.R, Color.G, Color.B)
    End Function

    ''' <summary>
    ''' Writes up to six resources for one TextStyle. With Key "Label_Click" it sets fszLabel_Click,
    ''' fntLabel_Click, fwdLabel_Click, fsyLabel_Click, colForegroundLabel_Click and
    ''' colBackgroundLabel_Click. Style must not be Nothing. When its Font is Nothing only the two
    ''' color keys change and the font keys keep their earlier values.
    ''' </summary>
    Private Sub SetStyle(Key As String, Style As JalraTor.Style.TextStyle)
        If Style.Font IsNot Nothing Then
            ' The size goes through LengthConverter as a point value, so it is stored in
            ' device-independent pixels: 6.75 becomes "6.75pt" and then 6.75 × 96 / 72 = 9.
            Dim cnvFontSize As New LengthConverter
            Me("fsz" & Key) = cnvFontSize.ConvertFrom(CStr(Style.Font.Size) & "pt")
            Me("fnt" & Key) = New Media.FontFamily(Style.Font.FontFamily.Name)
            If Style.Font.Bold Then
                Me("fwd" & Key) = FontWeights.Bold
            Else
                Me("fwd" & Key) = FontWeights.Normal
            End If
            If Style.Font.Italic Then
                Me("fsy" & Key) = FontStyles.Italic
            Else
                Me("fsy" & Key) = FontStyles.Normal
            End If
        End If
        Me("colForeground" & Key) = ConvertColor(Style.ForeColor)
        Me("colBackground" & Key) = ConvertColor(Style.BackColor)
    End Sub

    ''' <summary>
    ''' Button variant: it writes the same font keys, but the colors follow the pattern col + Key +
    ''' Foreground, so Key "Button_Functions" yields colButton_FunctionsForeground. It also writes
    ''' the NotEnabled colors and two alignment keys.
    ''' </summary>
    Private Sub SetStyle(Key As String, Style As JalraTor.Style.ButtonStyle)
        If Style.Font IsNot Nothing Then
            Dim cnvFontSize As New LengthConverter
            Me("fsz" & Key) = cnvFontSize.ConvertFrom(CStr(Style.Font.Size) & "pt")
            Me("fnt" & Key) = New Media.FontFamily(Style.Font.FontFamily.Name)
            If Style.Font.Bold Then
                Me("fwd" & Key) = FontWeights.Bold
            Else
                Me("fwd" & Key) = FontWeights.Normal
            End If
            If Style.Font.Italic Then
                Me("fsy" & Key) = FontStyles.Italic
            Else
                Me("fsy" & Key) = FontStyles.Normal
            End If
        End If
        Me("col" & Key & "Foreground") = ConvertColor(Style.ForeColor)
        Me("col" & Key & "Background") = ConvertColor(Style.BackColor)

        ' The disabled foreground is always Black whatever the style says, while the disabled
        ' background reuses the normal BackColor.
        Dim NotEnableColor As equColor = equColor.Black
        Me("col" & Key & "NotEnabledForeground") = ConvertColor(NotEnableColor)
        Me("col" & Key & "NotEnabledBackground") = ConvertColor(Style.BackColor)

        ' The row of TextAlign picks the vertical alignment and its column picks the horizontal
        ' one, so MiddleRight gives vca Center and hca Right. A value outside the nine
        ' ContentAlignment members falls to Case Else and stretches on both axes.
        Select Case Style.TextAlign
            Case ContentAlignment.BottomLeft, ContentAlignment.BottomCenter, ContentAlignment.BottomRight
                Me("vca" & Key) = VerticalAlignment.Bottom
            Case ContentAlignment.MiddleLeft, ContentAlignment.MiddleCenter, ContentAlignment.MiddleRight
                Me("vca" & Key) = VerticalAlignment.Center
            Case ContentAlignment.TopLeft, ContentAlignment.TopCenter, ContentAlignment.TopRight
                Me("vca" & Key) = VerticalAlignment.Top
            Case Else
                Me("vca" & Key) = VerticalAlignment.Stretch
        End Select
        Select Case Style.TextAlign
            Case ContentAlignment.TopRight, ContentAlignment.MiddleRight, ContentAlignment.BottomRight
                Me("hca" & Key) = HorizontalAlignment.Right
            Case ContentAlignment.TopCenter, ContentAlignment.MiddleCenter, ContentAlignment.BottomCenter
                Me("hca" & Key) = HorizontalAlignment.Center
            Case ContentAlignment.TopLeft, ContentAlignment.MiddleLeft, ContentAlignment.BottomLeft
                Me("hca" & Key) = HorizontalAlignment.Left
            Case Else
                Me("hca" & Key) = HorizontalAlignment.Stretch
        End Select
    End Sub

    ''' <summary>
    ''' Both weekend colors must have values. If either is missing, neither key is written, so the
    ''' pair is never half updated. clsWorkflowProgram_Calendar is read without a check and must be
    ''' set.
    ''' </summary>
    Public Sub LoadStyleByProgramWorkflow(WrkFlw As JalraTor.Shared.SharedStructure.CSStructure.clsWorkflowProgram)
        If WrkFlw IsNot Nothing Then
            If WrkFlw.clsWorkflowProgram_Calendar.Weekend_BackColor.HasValue = True AndAlso WrkFlw.clsWorkflowProgram_Calendar.Weekend_ForeColor.HasValue = True Then
                Me("colProgramWorkflow_Calendar_Weekend_BackColor") = ConvertColor(WrkFlw.clsWorkflowProgram_Calendar.Weekend_BackColor.Value)
                Me("colProgramWorkflow_Calendar_Weekend_ForeColor") = ConvertColor(WrkFlw.clsWorkflowProgram_Calendar.Weekend_ForeColor.Value)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each style group is applied only when its argument is not Nothing, and the groups are
    ''' independent, so a Nothing argument leaves that group's keys at their earlier values. A
    ''' repeated call replaces earlier values because the indexer overwrites existing keys.
    ''' </summary>
    Public Sub LoadStyle(TargetType As Type, ButtonStyle As CSButtonStyle, CheckboxStyle As CSCheckboxStyle, ComboBoxStyle As CSComboBoxStyle, LabelStyle As CSLabelStyle, ListViewStyle As CSListViewStyle, OverlayIconStyle As CSOverlayIconStyle, PanelStyle As CSGridStyle, TabControlStyle As CSTabControlStyle, BaseStyle As JalraTor.Style.StyleSheetOptions)
        Dim cnvFontSize As New LengthConverter

        If LabelStyle IsNot Nothing Then
            ' The menu header keys reuse Label_HeadlineActive and read its Font without a check,
            ' so that style must have a font. No fsy key is written for the header.
            Me("fszMenuItem_Header") = cnvFontSize.ConvertFrom(CStr(LabelStyle.Label_HeadlineActive.Font.Size) & "pt")
            Me("colMenuItem_HeaderForeground") = ConvertColor(LabelStyle.Label_HeadlineActive.ForeColor)
            Me("colMenuItem_HeaderBackground") = ConvertColor(LabelStyle.Label_HeadlineActive.BackColor)

            Me("fntMenuItem_Header") = New Media.FontFamily(LabelStyle.Label_HeadlineActive.Font.FontFamily.Name)
            If LabelStyle.Label_HeadlineActive.Font.Bold Then
                Me("fwdMenuItem_Header") = FontWeights.Bold
            Else
                Me("fwdMenuItem_Header") = FontWeights.Normal
            End If

            ' Each key is the LabelStyle property name, which gives, for example,
            ' fntLabel_Error_Message and colForegroundLabel_Error_Message through the TextStyle
            ' overload.
            SetStyle("Label_CaptionActive", LabelStyle.Label_CaptionActive)
            SetStyle("Label_CaptionNormal", LabelStyle.Label_CaptionNormal)
            SetStyle("Label_CaptionImportant", LabelStyle.Label_CaptionImportant)
            SetStyle("Label_Click", LabelStyle.Label_Click)
            SetStyle("Label_Error_Headline", LabelStyle.Label_Error_Headline)
            SetStyle("Label_Error_Message", LabelStyle.Label_Error_Message)
            SetStyle("Label_Error_Normal", LabelStyle.Label_Error_Normal)
            SetStyle("Label_FilterSelection_Normal", LabelStyle.Label_FilterSelection_Normal)
            SetStyle("Label_Headline", LabelStyle.Label_Headline)
            SetStyle("Label_HeadlineActive", LabelStyle.Label_HeadlineActive)
            SetStyle("Label_HeadlineHighlighted", LabelStyle.Label_HeadlineHighlighted)
            SetStyle("Label_HeadlineHighlightedActive", LabelStyle.Label_HeadlineHighlightedActive)
            SetStyle("Label_Layer", LabelStyle.Label_Layer)
            SetStyle("Label_Login_Normal", LabelStyle.Label_Login_Normal)
            SetStyle("Label_MessageBox_Headline", LabelStyle.Label_MessageBox_Headline)
            SetStyle("Label_MessageBox_Normal", LabelStyle.Label_MessageBox_Normal)

        End If

        If ListViewStyle IsNot Nothing Then
            ' List view keys follow the TextStyle pattern but use two background colors,
            ' colBackground1ListView_SelectedItem and colBackground2ListView_SelectedItem. The
            ' font keys are skipped when the font is Nothing.
            Dim KeyBase As String = "ListView_SelectedItem"

            If ListViewStyle.ListView_SelectedItem_Font IsNot Nothing Then
                Me("fsz" & KeyBase) = cnvFontSize.ConvertFrom(CStr(ListViewStyle.ListView_SelectedItem_Font.Size) & "pt")
                Me("fnt" & KeyBase) = New Media.FontFamily(ListViewStyle.ListView_SelectedItem_Font.FontFamily.Name)
                If ListViewStyle.ListView_SelectedItem_Font.Bold Then
                    Me("fwd" & KeyBase) = FontWeights.Bold
                Else
                    Me("fwd" & KeyBase) = FontWeights.Normal
                End If
                If ListViewStyle.ListView_SelectedItem_Font.Italic Then
                    Me("fsy" & KeyBase) = FontStyles.Italic
                Else
                    Me("fsy" & KeyBase) = FontStyles.Normal
                End If
            End If
            Me("colForeground" & KeyBase) = ConvertColor(ListViewStyle.ListView_SelectedItem_ForeColor)
            Me("colBackground1" & KeyBase) = ConvertColor(ListViewStyle.ListView_SelectedItem_BackgroundColor1)
            Me("colBackground2" & KeyBase) = ConvertColor(ListViewStyle.ListView_SelectedItem_BackgroundColor2)
        End If

        If ButtonStyle IsNot Nothing Then
            ' These keys do not repeat the property names, so renaming a key means changing it
            ' where the XAML looks it up too. For example, Button_OptionNormal feeds the
            ' NotActiv_NotExistRecords key.
            SetStyle("Button_Options_Activ", ButtonStyle.Button_OptionActive)
            SetStyle("Button_Options_NotActiv_ExistRecords", ButtonStyle.Button_OptionExistingRecords)
            SetStyle("Button_Options_NotActiv_NotExistRecords", ButtonStyle.Button_OptionNormal)
            SetStyle("Button_Functions", ButtonStyle.Button_Function)
            SetStyle("Button_SubOptions_Activ", ButtonStyle.Button_OptionSubActive)
            SetStyle("Button_SubOptions_NotActiv_ExistRecords", ButtonStyle.Button_OptionSubExistingRecords)
            SetStyle("Button_SubOptions_NotActiv_NotExistRecords", ButtonStyle.Button_OptionSubNormal)
        End If

        If TabControlStyle IsNot Nothing Then
            ' Each caption font is optional and only its own four keys depend on it, while the
            ' colors below are written whatever the fonts are. Key strings are matched literally,
            ' so keep their spelling exactly when editing.
            If TabControlStyle.TabControl_EnabledCaptionTextFont IsNot Nothing Then
                Me("fszTabControl_EnabledCaptionText") = cnvFontSize.ConvertFrom(CStr(TabControlStyle.TabControl_EnabledCaptionTextFont.Size) & "pt")
                Me("fntControl_EnabledCaptionText") = New Media.FontFamily(TabControlStyle.TabControl_EnabledCaptionTextFont.FontFamily.Name)
                If TabControlStyle.TabControl_EnabledCaptionTextFont.Bold = True Then
                    Me("fwdControl_EnabledCaptionText") = FontWeights.Bold
                Else
                    Me("fwdControl_EnabledCaptionText") = FontWeights.Normal
                End If
                If TabControlStyle.TabControl_EnabledCaptionTextFont.Italic = True Then
                    Me("fsyControl_EnabledCaptionText") = FontStyles.Italic
                Else
                    Me("fsyControl_EnabledCaptionText") = FontStyles.Normal
                End If
            End If

            If TabControlStyle.TabControl_DisabledCaptionTextFont IsNot Nothing Then
                Me("fszTabControl_DisabledCaptionText") = cnvFontSize.ConvertFrom(CStr(TabControlStyle.TabControl_DisabledCaptionTextFont.Size) & "pt")
                Me("fntTabControl_DisabledCaptionText") = New Media.FontFamily(TabControlStyle.TabControl_DisabledCaptionTextFont.FontFamily.Name)
                If TabControlStyle.TabControl_DisabledCaptionTextFont.Bold = True Then
                    Me("fwdTabControl_DisabledCaptionText") = FontWeights.Bold
                Else
                    Me("fwdTabControl_DisabledCaptionText") = FontWeights.Normal
                End If
                If TabControlStyle.TabControl_DisabledCaptionTextFont.Italic = True Then
                    Me("fsyTabControl_DisabledCaptionText") = FontStyles.Italic
                Else
                    Me("fsyTabControl_DisabledCaptionText") = FontStyles.Normal
                End If
            End If

            Me("colTabControl_DisabledCaptionBackgroundColor1") = ConvertColor(TabControlStyle.TabControl_DisabledCaptionBackgroundColor1)
            Me("colTabControl_DisabledCaptionBackgroundColor2") = ConvertColor(TabControlStyle.TabControl_DisabledCaptionBackgroundColor2)

            Me("colTabControl_DisabledForeColor") = ConvertColor(TabControlStyle.TabControl_DisabledForeColor)

            Me("colTabControl_EnabledForeColor") = ConvertColor(TabControlStyle.TabControl_EnabledForeColor)
            Me("colTabControl_EnabledCaptionBackgroundColor") = ConvertColor(TabControlStyle.TabControl_EnabledCaptionBackgroundColor)

            Me("colTabControl_TabBorderColor") = ConvertColor(TabControlStyle.TabControl_TabBorderColor)
            Me("colTabControl_TabPagesBackColor") = ConvertColor(TabControlStyle.TabControl_TabPagesBackColor)
        End If

        If BaseStyle IsNot Nothing Then
            ' Image loading is handed to the merged Images dictionary. The null-conditional call
            ' does nothing when Mg_Images finds none.
            Me.Mg_Images?.LoadStyle(BaseStyle)
        End If
    End Sub

End Class
End Namespace
