Imports JalraTor.Shared.SharedStructure
Imports JalraTor.Style
Namespace Style
Public Module mdlCSStyle
    ''' <summary>
    ''' Stays Nothing until `BaseStyle` is first read, or until `SetOldStyle` sets it.
    ''' </summary>
    Private _BaseStyle As JalraTor.Style.StyleSheetOptions
    ''' <summary>
    ''' Nullable so that "not checked yet" differs from False; `DesignerMode` fills it once.
    ''' </summary>
    Private _DesignerMode As Boolean? = Nothing
    ''' <summary>
    ''' Empty means not resolved yet. A failed resolve also leaves it empty, so the next read tries
    ''' again.
    ''' </summary>
    Private _AppStartPath As String = String.Empty
    ''' <summary>
    ''' Lookup order: the control's resource chain, then the application resources. If both miss,
    ''' the style set for the control's type is loaded into the control's own `Resources` and the
    ''' key is looked up again. A blank key clears the control's style.
    ''' </summary>
    Public Sub GetStyle(Of T As FrameworkElement)(StyleKey As String, Control As T)
        If Control Is Nothing Then Exit Sub
        If String.IsNullOrWhiteSpace(StyleKey) = False Then
            Dim SourcesFromSettings = Control.TryFindResource(StyleKey)
            If SourcesFromSettings Is Nothing Then
                Dim App = System.Windows.Application.Current
                If Not App Is Nothing Then
                    SourcesFromSettings = App.TryFindResource(StyleKey)
                End If
            End If
            ' The label, date picker, progress bar and status display branches load nothing. For
            ' those types the second lookup finds nothing new from this call, and the style ends
            ' up Nothing.
            If SourcesFromSettings Is Nothing Then
                If TypeOf (Control) Is CSLabel Then

                ElseIf TypeOf (Control) Is CSButton Then
                    ButtonStyle.LoadStyle(Control.Resources)
                ElseIf TypeOf (Control) Is CSCheckBox Then
                    CheckboxStyle.LoadStyle(Control.Resources)
                ElseIf TypeOf (Control) Is CSComboBox Then
                    ComboBoxStyle.LoadStyle(Control.Resources)
                ElseIf TypeOf (Control) Is CSDatePicker Then

                ElseIf (TypeOf (Control) Is CSGrid) _
                    Or (TypeOf (Control) Is CSStackPanel) _
                    Or (TypeOf (Control) Is CSPanel) Then
                    PanelStyle.LoadStyle(Control.Resources)
                ElseIf TypeOf (Control) Is CSListView Then
                    ListViewStyle.LoadStyle(Control.Resources)
                ElseIf TypeOf (Control) Is CSProgressBar Then

                ElseIf TypeOf (Control) Is CSStatusDisplay Then

                ElseIf TypeOf (Control) Is CSOverlayIcon Then
                    OverlayIconStyle.LoadStyle(Control.Resources)
                ElseIf TypeOf (Control) Is CSTabControl Then
                    TabControlStyle.LoadStyle(Control.Resources)
                Else
                    ' Reached for any control type not listed above. It only pauses an attached
                    ' debugger; the retry below still runs.
                    If Debugger.IsAttached Then Debugger.Break()
                End If
                ' This runs after the type-specific dictionary has been merged into
                ' `Control.Resources`, so a key defined by that style set is now found.
                SourcesFromSettings = Control.TryFindResource(StyleKey)
            End If
            Control.Style = SourcesFromSettings
        Else
            Control.Style = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Computed on first read and cached. If the check throws, the value is cached as False, so the
    ''' check is never retried.
    ''' </summary>
    Private ReadOnly Property DesignerMode() As Boolean
        Get
            If _DesignerMode.HasValue = False Then
                Try
                    _DesignerMode = IsInDesigner()
                Catch ex As Exception
                    If Debugger.IsAttached Then Debugger.Break()
                    _DesignerMode = False
                End Try
            End If
            Return _DesignerMode
        End Get
    End Property

    ''' <summary>
    ''' True only when the current process name, lowercased and trimmed, equals `devenv`; for
    ''' example `DevEnv` counts. The Process object is disposed before returning.
    ''' </summary>
    Public Function IsInDesigner() As Boolean
        Dim _ret As Boolean = False
        Dim proc = Process.GetCurrentProcess()
        _ret = proc.ProcessName.ToLower().Trim() = "devenv"
        proc.Dispose()
        proc = Nothing
        Return _ret
    End Function
    ''' <summary>
    ''' Directory of the main module's executable. In designer mode the control-library folder
    ''' segment of the path is swapped for the main application's folder.
    ''' </summary>
    Private ReadOnly Property AppStartPath() As String
        Get
            If String.IsNullOrWhiteSpace(_AppStartPath) Then
                Try
                    Dim p = System.IO.Path.GetDirectoryName(Process.GetCurrentProcess.MainModule.FileName)
                    If DesignerMode = True Then p = p.Replace("\CSControls\CSGroundControls\", "\CSMain\")
                    _AppStartPath = p
                Catch ex As Exception
                    If Debugger.IsAttached Then Debugger.Break()
                    _AppStartPath = ""
                End Try
            End If

            Return _AppStartPath
        End Get
    End Property
    ''' <summary>
    ''' Not cached, so every style property that is loading re-reads the marker file. On any
    ''' exception it returns "", which makes the style file paths plain file names that start with a
    ''' backslash.
    ''' </summary>
    Private ReadOnly Property getStylePath As String
        Get
            Dim StylePath As String = ""
            Try
                StylePath = System.IO.Path.GetDirectoryName(Process.GetCurrentProcess.MainModule.FileName).Replace("\CSControls\CSGroundControls\", "\CSMain\") & "\Setup\CSBin\CsStyle"
                Dim FileName = StylePath & "\StyleIndividual.ini"
                ' The whole file text must equal a case label exactly; trailing whitespace or a
                ' newline matches nothing, and the base `CsStyle` folder is used.
                If System.IO.File.Exists(FileName) = True Then
                    Select Case System.IO.File.ReadAllText(FileName, System.Text.Encoding.Default)
                        Case "0091029A"
                            StylePath = StylePath & "\CSStyle_Individual_DORLAZA"
                        Case "black"
                            StylePath = StylePath & "\CSStyle_Black"
                    End Select

                End If
            Catch ex As Exception
                If Debugger.IsAttached Then Debugger.Break()
                StylePath = ""
            End Try
            Return StylePath
        End Get
    End Property

    ''' <summary>
    ''' Loaded on first read through `StyleSheetOptions.LoadStyle`, unless `SetOldStyle` has already
    ''' supplied one.
    ''' </summary>
    Public ReadOnly Property BaseStyle As JalraTor.Style.StyleSheetOptions
        Get
            If _BaseStyle Is Nothing Then
                _BaseStyle = JalraTor.Style.StyleSheetOptions.LoadStyle()
            End If
            Return _BaseStyle
        End Get
    End Property


    Private _ButtonStyle As CSButtonStyle = Nothing
    ''' <summary>
    ''' Each style property below follows the same pattern: the first read loads the `.csstyle` file
    ''' if it exists, otherwise it converts the legacy style object. The exception output of the
    ''' conversion is discarded.
    ''' </summary>
    Public ReadOnly Property ButtonStyle As CSButtonStyle
        Get
            If _ButtonStyle Is Nothing Then
                Dim p = getStylePath & "\CSButtonStyle_WPF.csstyle"
                If System.IO.File.Exists(p) = True Then
                    _ButtonStyle = Load(Of CSButtonStyle)(p)

                Else
                    Dim OldStyle As JalraTor.Controls.GroundControls.CSButtonStyle = CSGroundControlStyles.ButtonStyle
                    Dim P_ex As Exception = Nothing
                    _ButtonStyle = mdlConvert.ConvertStyleToWpfStyle(OldStyle, P_ex)
                End If
            End If
            Return _ButtonStyle
        End Get
    End Property
    Private _CheckboxStyle As CSCheckboxStyle = Nothing
    ''' <summary>
    ''' Same lazy pattern as `ButtonStyle`: file first, then conversion of
    ''' `CSGroundControlStyles.CheckBoxStyle`.
    ''' </summary>
    Public ReadOnly Property CheckboxStyle As CSCheckboxStyle
        Get
            If _CheckboxStyle Is Nothing Then
                Dim p = getStylePath & "\CSCheckBoxStyle_WPF.csstyle"
                If System.IO.File.Exists(p) = True Then
                    _CheckboxStyle = Load(Of CSCheckboxStyle)(p)
                Else
                    Dim OldStyle As JalraTor.Controls.GroundControls.CSCheckboxStyle = CSGroundControlStyles.CheckBoxStyle
                    Dim P_ex As Exception = Nothing
                    _CheckboxStyle = mdlConvert.ConvertStyleToWpfStyle(OldStyle, P_ex)

                End If

            End If
            Return _CheckboxStyle
        End Get
    End Property

    Private _ComboBoxStyle As CSComboBoxStyle = Nothing
    ''' <summary>
    ''' Same lazy pattern as `ButtonStyle`, with `CSGroundControlStyles.ComboBoxStyle` as the
    ''' fallback source.
    ''' </summary>
    Public ReadOnly Property ComboBoxStyle As CSComboBoxStyle
        Get
            If _ComboBoxStyle Is Nothing Then
                Dim p = getStylePath & "\CSComboBoxStyle_WPF.csstyle"
                If System.IO.File.Exists(p) = True Then
                    _ComboBoxStyle = Load(Of CSComboBoxStyle)(p)
                Else

                    Dim OldStyle As JalraTor.Controls.GroundControls.CSComboBoxStyle = CSGroundControlStyles.ComboBoxStyle
                    Dim P_ex As Exception = Nothing
                    _ComboBoxStyle = mdlConvert.ConvertStyleToWpfStyle(OldStyle, P_ex)
                End If

            End If
            Return _ComboBoxStyle
        End Get
    End Property
    Private _LabelStyle As CSLabelStyle = Nothing
    ''' <summary>
    ''' Same lazy pattern as `ButtonStyle`. It is used by `LoadStyle` and `Scal`, but `GetStyle`
    ''' never loads it for a label.
    ''' </summary>
    Public ReadOnly Property LabelStyle As CSLabelStyle
        Get
            If _LabelStyle Is Nothing Then
                Dim p = getStylePath & "\CSLabelStyle_WPF.csstyle"
                If System.IO.File.Exists(p) = True Then
                    _LabelStyle = Load(Of CSLabelStyle)(p)
                Else
                    Dim OldStyle As JalraTor.Controls.GroundControls.CSLabelStyle = CSGroundControlStyles.LabelStyle
                    Dim P_ex As Exception = Nothing
                    _LabelStyle = mdlConvert.ConvertStyleToWpfStyle(OldStyle, P_ex)
                End If

            End If
            Return _LabelStyle
        End Get
    End Property

    Private _ListViewStyle As CSListViewStyle = Nothing
    ''' <summary>
    ''' Same lazy pattern as `ButtonStyle`, with `CSGroundControlStyles.ListViewStyle` as the
    ''' fallback source.
    ''' </summary>
    Public ReadOnly Property ListViewStyle As CSListViewStyle
        Get
            If _ListViewStyle Is Nothing Then
                Dim p = getStylePath & "\CSListViewStyle_Wpf.csstyle"
                If System.IO.File.Exists(p) = True Then
                    _ListViewStyle = Load(Of CSListViewStyle)(p)
                Else
                    Dim OldStyle As JalraTor.Controls.GroundControls.CSListViewStyle = CSGroundControlStyles.ListViewStyle
                    Dim P_ex As Exception = Nothing
                    _ListViewStyle = mdlConvert.ConvertStyleToWpfStyle(OldStyle, P_ex)
                End If

            End If
            Return _ListViewStyle
        End Get
    End Property
    Private _OverlayIconStyle As CSOverlayIconStyle = Nothing
    ''' <summary>
    ''' Has no conversion fallback. When the file is missing, `Load` returns a new instance built by
    ''' the parameterless constructor, or Nothing if that construction fails.
    ''' </summary>
    Public ReadOnly Property OverlayIconStyle As CSOverlayIconStyle
        Get
            If _OverlayIconStyle Is Nothing Then
                Dim p = getStylePath & "\CSOverlayIconStyle.csstyle"
                _OverlayIconStyle = Load(Of CSOverlayIconStyle)(p)
            End If
            Return _OverlayIconStyle
        End Get
    End Property
    Private _PanelStyle As CSGridStyle = Nothing
    ''' <summary>
    ''' Serves the grid, stack panel and panel controls. A legacy `CSPanelStyle` is converted into a
    ''' `CSGridStyle` when the file is missing.
    ''' </summary>
    Public ReadOnly Property PanelStyle As CSGridStyle
        Get
            If _PanelStyle Is Nothing Then
                Dim p = getStylePath & "\CSGridStyle_WPF.csstyle"
                If System.IO.File.Exists(p) = True Then
                    _PanelStyle = Load(Of CSGridStyle)(p)

                Else
                    Dim OldStyle As JalraTor.Controls.GroundControls.CSPanelStyle = CSGroundControlStyles.PanelStyle
                    Dim P_ex As Exception = Nothing
                    _PanelStyle = mdlConvert.ConvertStyleToWpfStyle(OldStyle, P_ex)
                End If
            End If
            Return _PanelStyle
        End Get
    End Property
    Private _TabControlStyle As CSTabControlStyle = Nothing
    ''' <summary>
    ''' Same lazy pattern as `ButtonStyle`, with `CSGroundControlStyles.TabControlStyle` as the
    ''' fallback source.
    ''' </summary>
    Public ReadOnly Property TabControlStyle As CSTabControlStyle
        Get
            If _TabControlStyle Is Nothing Then
                Dim p = getStylePath & "\CSTabControlStyle_WPF.csstyle"
                If System.IO.File.Exists(p) = True Then
                    _TabControlStyle = Load(Of CSTabControlStyle)(p)

                Else
                    Dim OldStyle As JalraTor.Controls.GroundControls.CSTabControlStyle = CSGroundControlStyles.TabControlStyle
                    Dim P_ex As Exception = Nothing
                    _TabControlStyle = mdlConvert.ConvertStyleToWpfStyle(OldStyle, P_ex)
                End If

            End If
            Return _TabControlStyle
        End Get
    End Property

    ''' <summary>
    ''' Overwrites the cached styles with conversions of the given legacy styles, so later reads
    ''' skip the file lookup. The overlay icon style is not touched and keeps its lazy load. One
    ''' exception variable is shared by all conversions and never checked.
    ''' </summary>
    Public Sub SetOldStyle(byStyle As JalraTor.Controls.GroundControls.CSButtonStyle, chxStyle As JalraTor.Controls.GroundControls.CSCheckboxStyle, cbStyle As JalraTor.Controls.GroundControls.CSComboBoxStyle, lblStyle As JalraTor.Controls.GroundControls.CSLabelStyle, lvStyle As JalraTor.Controls.GroundControls.CSListViewStyle, pnlStyle As JalraTor.Controls.GroundControls.CSPanelStyle, tbStyle As JalraTor.Controls.GroundControls.CSTabControlStyle, BaseStyle As JalraTor.Style.StyleSheetOptions)
        Dim per As Exception = Nothing
        _ButtonStyle = mdlConvert.ConvertStyleToWpfStyle(byStyle, per)
        _CheckboxStyle = mdlConvert.ConvertStyleToWpfStyle(chxStyle, per)
        _ComboBoxStyle = mdlConvert.ConvertStyleToWpfStyle(cbStyle, per)
        _LabelStyle = mdlConvert.ConvertStyleToWpfStyle(lblStyle, per)
        _ListViewStyle = mdlConvert.ConvertStyleToWpfStyle(lvStyle, per)
        _PanelStyle = mdlConvert.ConvertStyleToWpfStyle(pnlStyle, per)
        _TabControlStyle = mdlConvert.ConvertStyleToWpfStyle(tbStyle, per)
        _BaseStyle = BaseStyle
    End Sub
    ''' <summary>
    ''' Finds the first `GlobalResource` already merged into the dictionary, or creates and merges
    ''' one, then lets it apply the workflow's style. Any exception is swallowed after breaking into
    ''' an attached debugger.
    ''' </summary>
    Public Sub LoadStyleByProgramWorkflow(byRef Resources As ResourceDictionary, WrkFlw As CSStructure.clsWorkflowProgram)
        If Resources Is Nothing Then
            If Debugger.IsAttached Then Debugger.Break()
            Exit Sub
        End If
        Try
            Dim _GRes As GlobalResource = Nothing
            If Resources.MergedDictionaries IsNot Nothing AndAlso Resources.MergedDictionaries.Any() = True AndAlso Resources.MergedDictionaries.OfType(Of GlobalResource).Any = True Then
                _GRes = Resources.MergedDictionaries.OfType(Of GlobalResource).FirstOrDefault

            Else
                _GRes = New GlobalResource
                Resources.MergedDictionaries.Add(_GRes)
            End If
            If _GRes IsNot Nothing Then
                _GRes.LoadStyleByProgramWorkflow(WrkFlw)
            End If

        Catch ex As Exception
            If Debugger.IsAttached Then Debugger.Break()
        End Try
    End Sub
    ''' <summary>
    ''' Reading each style property here triggers its lazy load. If any of them returns Nothing, the
    ''' resulting exception is caught and the remaining styles are skipped.
    ''' </summary>
    Public Sub LoadStyle(byRef Resources As ResourceDictionary)
        If Resources Is Nothing Then
            If Debugger.IsAttached Then Debugger.Break()
            Exit Sub
        End If
        Try
            Dim _GRes As GlobalResource = Nothing
            If Resources.MergedDictionaries IsNot Nothing AndAlso Resources.MergedDictionaries.Any() = True AndAlso Resources.MergedDictionaries.OfType(Of GlobalResource).Any = True Then
                _GRes = Resources.MergedDictionaries.OfType(Of GlobalResource).FirstOrDefault

            Else
                _GRes = New GlobalResource
                Resources.MergedDictionaries.Add(_GRes)
            End If
            If _GRes IsNot Nothing Then
                ' Passes the ContextMenu type and every cached style to the `GlobalResource`; this
                ' first touch of each property performs its lazy load.
                _GRes.LoadStyle(GetType(System.Windows.Controls.ContextMenu), ButtonStyle, CheckboxStyle, ComboBoxStyle, LabelStyle, ListViewStyle, OverlayIconStyle, PanelStyle, TabControlStyle, BaseStyle)
            End If
            ButtonStyle.LoadStyle(Resources)
            CheckboxStyle.LoadStyle(Resources)
            ComboBoxStyle.LoadStyle(Resources)
            LabelStyle.LoadStyle(Resources)
            ListViewStyle.LoadStyle(Resources)
            OverlayIconStyle.LoadStyle(Resources)
            PanelStyle.LoadStyle(Resources)
            TabControlStyle.LoadStyle(Resources)

        Catch ex As Exception
            If Debugger.IsAttached Then Debugger.Break()
        End Try
    End Sub

    ''' <summary>
    ''' Scales only the button, checkbox, label and list view styles; the combo box, panel, tab
    ''' control and overlay icon styles keep their size. A failing conversion or call stops the
    ''' remaining steps.
    ''' </summary>
    Public Sub Scal(Settings As JalraTor.Shared.SharedStructure.CSStructure.clsWorkflowUserBehavior)
        Try
            ButtonStyle.Scale(Convert.ToSingle(Settings.Scale_Button))
            CheckboxStyle.Scale(Convert.ToSingle(Settings.Scale_Checkbox))
            LabelStyle.Scale(Convert.ToSingle(Settings.Scale_Label))
            ListViewStyle.Scale(Convert.ToSingle(Settings.Scale_ListView))
        Catch ex As Exception
            If Debugger.IsAttached Then Debugger.Break()
        End Try

    End Sub

    ''' <summary>
    ''' Deserializes the whole file with `BinaryFormatter` and casts the result to T. If the file is
    ''' missing or anything fails, it returns a new T from T's parameterless constructor, and
    ''' Nothing if T has none or construction throws.
    ''' </summary>
    Public Function Load(Of T)(StylePath As String) As T
        Try
            If System.IO.File.Exists(StylePath) = True Then
                Try
                    Dim StyleFile As New System.IO.FileInfo(StylePath)
                    ' Clears the read-only attribute by toggling it off; a failure here is ignored
                    ' and reading still proceeds.
                    If (StyleFile.Attributes And IO.FileAttributes.ReadOnly) <> 0 Then StyleFile.Attributes = StyleFile.Attributes Xor IO.FileAttributes.ReadOnly
                Catch ex As Exception

                End Try
                Dim serializedData = System.IO.File.ReadAllBytes(StylePath)
                Dim binaryFormatter As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter()

                Dim memoryStream As New System.IO.MemoryStream(serializedData)
                Dim Ret As T = CType(binaryFormatter.Deserialize(memoryStream), T)
                memoryStream.Close()
                memoryStream.Dispose()
                Return Ret

            Else
                Return GetType(T).GetConstructor(New System.Type() {}).Invoke(New Object() {})
            End If
        Catch ex As Exception
            Try
                Return GetType(T).GetConstructor(New System.Type() {}).Invoke(New Object() {})
            Catch exe As Exception

            End Try
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Writes only when `retEx` is Nothing on entry; otherwise it returns False without touching
    ''' the file. An existing file is deleted first. The parent directory is created only when the
    ''' file did not exist. Any exception is returned through `retEx`, and the result is False.
    ''' </summary>
    Public Function Save(Of T)(StylePath As String, Style As T, Optional ByRef retEx As Exception = Nothing) As Boolean
        If retEx Is Nothing Then
            Try
                Dim f = New IO.FileInfo(StylePath)
                If f.Exists = True Then
                    f.Delete()
                ElseIf f.Directory.Exists = False Then
                    f.Directory.Create()
                End If
                Dim binFormatter As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter()

                Using _FileStream As System.IO.Stream = System.IO.File.Create(StylePath)
                    binFormatter.Serialize(_FileStream, Style)

                    'don't forget to close the stream
                    _FileStream.Close()
                End Using
            Catch ex As Exception
                retEx = ex
            End Try
        End If

        Return retEx Is Nothing
    End Function

    ''' <summary>
    ''' Returns the same Font object when the factor is not positive or is exactly 1, or when the
    ''' font is Nothing. Otherwise it builds a new font, for example 10pt at 1.2 becomes 12pt with
    ''' the same name and style.
    ''' </summary>
    Public Function ScaleFont(ScaleValue As Single, Font As System.Drawing.Font) As System.Drawing.Font
        If ScaleValue > 0 AndAlso ScaleValue <> 1.0F AndAlso Not Font Is Nothing Then
            Return New System.Drawing.Font(Font.Name, Font.Size * ScaleValue, Font.Style)
        End If
        Return Font
    End Function
    ''' <summary>
    ''' Multiplies by 4/3 to convert points to WPF device-independent units, for example 9 becomes
    ''' 12. A size of zero or less yields the value for 8pt, about 10.667.
    ''' </summary>
    Public Function GetFontSizeByFontSize(FontSize As Single) As Double
        If FontSize > 0 Then
            Return FontSize * (1.0 + (1.0 / 3.0))
        End If
        Return 10.0 + (2.0 / 3.0)
    End Function
    Public Function GetFontFamilyByFontFamily(FontFam As System.Drawing.FontFamily) As System.Windows.Media.FontFamily
        Return New System.Windows.Media.FontFamily(FontFam.Name)
    End Function
    ''' <summary>
    ''' Only the Italic bit is examined, so Bold Or Italic gives Italic; boldness is mapped
    ''' separately to `FontWeight` in `GetSetters`.
    ''' </summary>
    Public Function GetFontStyleByFontStyle(FontStyle As System.Drawing.FontStyle) As System.Windows.FontStyle
        Select Case FontStyle And System.Drawing.FontStyle.Italic
            Case System.Drawing.FontStyle.Italic
                Return System.Windows.FontStyles.Italic
            Case Else
                Return System.Windows.FontStyles.Normal
        End Select
    End Function
    ''' <summary>
    ''' Copies the alpha, red, green and blue channels one to one.
    ''' </summary>
    Public Function GetColorByColor(Col As Drawing.Color) As Windows.Media.Color
        Return System.Windows.Media.Color.FromArgb(Col.A, Col.R, Col.G, Col.B)
    End Function
    ''' <summary>
    ''' Converts each color and forwards to the WPF-color overload; Nothing or an empty array yields
    ''' Nothing.
    ''' </summary>
    Public Function GetBrushByColor(ParamArray Col As Drawing.Color()) As System.Windows.Media.Brush
        If Col Is Nothing Then Return Nothing
        If Col.Count < 1 Then Return Nothing
        Return GetBrushByColor(Col.Select(Function(obj) GetColorByColor(obj)).ToArray)
    End Function
    ''' <summary>
    ''' Two or more colors give a vertical gradient from top to bottom with evenly spaced stops. For
    ''' example, three colors give offsets 0, 0.5 and 1. One color gives a solid brush, and zero
    ''' colors give Nothing.
    ''' </summary>
    Public Function GetBrushByColor(ParamArray Col As Windows.Media.Color()) As System.Windows.Media.Brush
        If Col Is Nothing Then Return Nothing
        If Col.Count > 1 Then
            Dim stepSize As Double = 1 / (Col.Count() - 1)
            Dim lGra = New System.Windows.Media.LinearGradientBrush With {
                    .StartPoint = New System.Windows.Point(0.5, 0.0),
                    .EndPoint = New System.Windows.Point(0.5, 1.0)
                }
            For iCol = 0 To Col.Count() - 1
                lGra.GradientStops.Add(New System.Windows.Media.GradientStop With {.Color = Col(iCol), .Offset = iCol * stepSize})
            Next

            Return lGra
        ElseIf Col.Count = 1 Then
            Return New Windows.Media.SolidColorBrush(Col(0))
        End If
        Return Nothing
    End Function
    Public Function GetBrushByColor(Col As Windows.Media.Color) As System.Windows.Media.Brush
        Return New Windows.Media.SolidColorBrush(Col)
    End Function
    Public Function GetBrushByColor(Col As Drawing.Color) As System.Windows.Media.Brush
        Return GetBrushByColor(GetColorByColor(Col))
    End Function
    ''' <summary>
    ''' Font setters are added only when the style has a font. The background and foreground setters
    ''' are always added, so a style without a font still yields two setters, and a Nothing style
    ''' yields an empty list.
    ''' </summary>
    Public Function GetSetters(Style As JalraTor.Style.TextStyle) As IEnumerable(Of Windows.Setter)
        Dim _ret As New List(Of Windows.Setter)
        If Style Is Nothing Then Return _ret
        If Not Style.Font Is Nothing Then
            _ret.Add(New Windows.Setter With {.Property = Windows.Controls.Control.FontFamilyProperty, .Value = GetFontFamilyByFontFamily(Style.Font.FontFamily)})
            _ret.Add(New Windows.Setter With {.Property = Windows.Controls.Control.FontSizeProperty, .Value = GetFontSizeByFontSize(Style.Font.Size)})
            _ret.Add(New Windows.Setter With {.Property = Windows.Controls.Control.FontWeightProperty, .Value = If(Style.Font.Bold = True, Windows.FontWeights.Bold, Windows.FontWeights.Normal)})
            _ret.Add(New Windows.Setter With {.Property = Windows.Controls.Control.FontStyleProperty, .Value = GetFontStyleByFontStyle(Style.Font.Style)})
        End If
        _ret.Add(New Windows.Setter With {.Property = Windows.Controls.Control.BackgroundProperty, .Value = GetBrushByColor(Style.BackColor)})
        _ret.Add(New Windows.Setter With {.Property = Windows.Controls.Control.ForegroundProperty, .Value = GetBrushByColor(Style.ForeColor)})
        Return _ret
    End Function

    ''' <summary>
    ''' Any value outside the nine named alignments, such as zero, falls through to Stretch.
    ''' </summary>
    Public Function GetVerticalContentAlignmentByTextAlign(TAlign As System.Drawing.ContentAlignment) As System.Windows.VerticalAlignment
        Select Case TAlign
            Case Drawing.ContentAlignment.BottomCenter, Drawing.ContentAlignment.BottomLeft, Drawing.ContentAlignment.BottomRight
                Return VerticalAlignment.Bottom
            Case Drawing.ContentAlignment.MiddleCenter, Drawing.ContentAlignment.MiddleLeft, Drawing.ContentAlignment.MiddleRight
                Return VerticalAlignment.Center
            Case Drawing.ContentAlignment.TopCenter, Drawing.ContentAlignment.TopLeft, Drawing.ContentAlignment.TopRight
                Return VerticalAlignment.Top
            Case Else
                Return VerticalAlignment.Stretch
        End Select
    End Function
    ''' <summary>
    ''' Any value outside the nine named alignments falls through to Stretch.
    ''' </summary>
    Public Function GetHorizontalContentAlignmentByTextAlign(TAlign As System.Drawing.ContentAlignment) As System.Windows.HorizontalAlignment

        Select Case TAlign
            Case Drawing.ContentAlignment.MiddleCenter, Drawing.ContentAlignment.TopCenter, Drawing.ContentAlignment.BottomCenter
                Return HorizontalAlignment.Center
            Case Drawing.ContentAlignment.MiddleLeft, Drawing.ContentAlignment.TopLeft, Drawing.ContentAlignment.BottomLeft
                Return HorizontalAlignment.Left
            Case Drawing.ContentAlignment.MiddleRight, Drawing.ContentAlignment.TopRight, Drawing.ContentAlignment.BottomRight
                Return HorizontalAlignment.Right
            Case Else
                Return HorizontalAlignment.Stretch
        End Select
    End Function
    ''' <summary>
    ''' Replaces the style's Font with a scaled copy through `ScaleFont`. A factor of 1 or a
    ''' non-positive factor leaves the same font in place.
    ''' </summary>
    Public Sub Scale(ScaleValue As Single, ByRef _Style As JalraTor.Style.TextStyle)
        If _Style Is Nothing Then Exit Sub
        _Style.Font = ScaleFont(ScaleValue, _Style.Font)

    End Sub
End Module

End Namespace
