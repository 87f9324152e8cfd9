Imports System.Reflection
Imports JalraTor.Language
Imports JalraTor.Style

''' <summary>
''' The style classes and their files, CSGroundControlStyles, and the styled
''' controls with their captions.
''' </summary>
Public Class StyleTests

    ''' <summary>
    ''' Mark must differ from every style's default colour, because the tests expect a default to
    ''' read back as something else. MarkWidth plays the same role for styles that hold only images.
    ''' </summary>
    Private Shared ReadOnly Mark As Color = Color.FromArgb(255, 1, 2, 3)
    Private Const MarkWidth As Integer = 7

    ''' <summary>
    ''' ClickTabControl passes the messages from TestEnv.Click straight into the protected WndProc,
    ''' so the control handles a click as if the window system sent it.
    ''' </summary>
    Private Class ClickTabControl
        Inherits CSTabControl
        Public Sub LeftClick(At As Point)
            For Each oMessage In TestEnv.Click(Me, At)
                WndProc(oMessage)
            Next
        End Sub
    End Class

    ' The types of the part; the WPF text block cannot load under Mono.
    Private Shared Function PartTypes() As IEnumerable(Of Type)
        ' GetTypes throws ReflectionTypeLoadException when any type fails to load. The Catch keeps
        ' the types that did load and drops the null entries for the rest.
        Try
            Return GetType(CSGroundControlStyles).Assembly.GetTypes()
        Catch ex As ReflectionTypeLoadException
            Return ex.Types.Where(Function(t) t IsNot Nothing)
        End Try
    End Function

    ''' <summary>
    ''' The 25 style classes: every class of the part with Shared Load(path) and Save(path, style).
    ''' </summary>
    Public Shared ReadOnly Iterator Property StyleClasses As IEnumerable(Of Object())
        Get
            ' Types are sorted by name so the theory cases come in a fixed order. A type qualifies
            ' only when both static methods exist with exactly these parameter types and Load
            ' returns the type itself.
            For Each oType In PartTypes().OrderBy(Function(t) t.Name)
                Dim oLoad = oType.GetMethod("Load", BindingFlags.Public Or BindingFlags.Static, Nothing, {GetType(String)}, Nothing)
                Dim oSave = oType.GetMethod("Save", BindingFlags.Public Or BindingFlags.Static, Nothing, {GetType(String), oType}, Nothing)
                If oLoad IsNot Nothing AndAlso oSave IsNot Nothing AndAlso oLoad.ReturnType Is oType Then Yield New Object() {oType.Name}
            Next
        End Get
    End Property

    ''' <summary>
    ''' Sets the first colour reachable in the style (own Color property or BackColor of a
    ''' sub-style) to Mark and returns how to read it back.
    ''' </summary>
    Private Shared Function MarkColor(Style As Object) As Func(Of Object, Integer)
        ' Only readable, writable, non-indexed properties are candidates, tried in the order
        ' reflection returns them.
        Dim oProps = Style.GetType().GetProperties().Where(Function(p) p.CanRead AndAlso p.CanWrite AndAlso p.GetIndexParameters().Length = 0).ToList()
        For Each oProp In oProps
            ' A direct Color property is used first. The returned reader reads the same property
            ' from any instance, so it can compare the marked original, a loaded copy and a
            ' default.
            If oProp.PropertyType Is GetType(Color) Then
                oProp.SetValue(Style, Mark)
                Return Function(s) DirectCast(oProp.GetValue(s), Color).ToArgb()
            End If
            Dim oBack = oProp.PropertyType.GetProperty("BackColor")
            ' Value-type properties are skipped because GetValue returns a boxed copy, and setting
            ' BackColor on that copy would leave the style unchanged.
            If oBack IsNot Nothing AndAlso oBack.PropertyType Is GetType(Color) AndAlso oBack.CanWrite AndAlso Not oProp.PropertyType.IsValueType Then
                Dim oSub = oProp.GetValue(Style)
                ' A null sub-style cannot be marked, so the search moves on to the next property.
                If oSub Is Nothing Then Continue For
                oBack.SetValue(oSub, Mark)
                Return Function(s) DirectCast(oBack.GetValue(oProp.GetValue(s)), Color).ToArgb()
            End If
        Next
        ' Styles of images only: an image of the marked width.
        For Each oProp In oProps
            If oProp.PropertyType Is GetType(Image) Then
                oProp.SetValue(Style, TestEnv.Pic(MarkWidth))
                Return Function(s) DirectCast(oProp.GetValue(s), Image).Width
            End If
            If oProp.PropertyType Is GetType(ImageStyle) Then
                oProp.SetValue(Style, TestEnv.NewImageStyle(MarkWidth, 1, 1))
                Return Function(s) DirectCast(oProp.GetValue(s), ImageStyle).Enabled.Width
            End If
        Next
        ' Nothing means the style has nothing to mark, and the save-and-load theory then fails at
        ' Assert.NotNull.
        Return Nothing
    End Function

    <Theory>
    <MemberData(NameOf(StyleClasses))>
    Public Sub StyleClass_SavesAndLoadsItsFile(TypeName As String)
        TestEnv.Init()
        Dim oType = PartTypes().Single(Function(t) t.Name = TypeName)
        ' Each file is named after its type, so the theory cases write separate files in the
        ' shared temp folder.
        Dim sFile = Path.Combine(TestEnv.Folder, TypeName & ".csstyle")
        Dim oStyle = Activator.CreateInstance(oType)
        ' MarkColor changes oStyle in place before Save, so the written file holds the mark.
        Dim fRead = MarkColor(oStyle)
        Assert.NotNull(fRead)
        oType.GetMethod("Save", BindingFlags.Public Or BindingFlags.Static, Nothing, {GetType(String), oType}, Nothing).Invoke(Nothing, {sFile, oStyle})
        Dim oLoaded = oType.GetMethod("Load", BindingFlags.Public Or BindingFlags.Static, Nothing, {GetType(String)}, Nothing).Invoke(Nothing, {sFile})
        Assert.IsType(oType, oLoaded)
        Dim iMarked As Integer = fRead(oStyle)
        ' The reader compares ARGB values or widths, so the loaded object matches only if the mark
        ' survived the file.
        Assert.Equal(iMarked, fRead(oLoaded))
        ' A missing file gives the defaults.
        Dim oDefault = oType.GetMethod("Load", BindingFlags.Public Or BindingFlags.Static, Nothing, {GetType(String)}, Nothing).Invoke(Nothing, {sFile & ".fehlt"})
        Assert.IsType(oType, oDefault)
        ' The object returned for a missing file must not carry the mark, which shows it was built
        ' with its own defaults.
        Assert.NotEqual(iMarked, fRead(oDefault))
    End Sub

    <Fact>
    Public Sub StyleClass_LoadOfAnotherStylesFileGivesTheDefaults()
        TestEnv.Init()
        Dim sFile = Path.Combine(TestEnv.Folder, "Fremd.csstyle")
        ' A button style's file is read as a label style. Load returns a CSLabelStyle whose
        ' caption colour equals a fresh instance's, instead of throwing.
        CSButtonStyle.Save(sFile, New CSButtonStyle())
        Dim oLabel = CSLabelStyle.Load(sFile)
        Assert.IsType(Of CSLabelStyle)(oLabel)
        Assert.Equal(New CSLabelStyle().Label_CaptionNormal.BackColor, oLabel.Label_CaptionNormal.BackColor)
    End Sub

    <Theory>
    <MemberData(NameOf(StyleClasses))>
    Public Sub StyleClass_UnreadableFileGivesTheDefaultsAndCanBeReplaced(TypeName As String)
        TestEnv.Init()
        Dim oType = PartTypes().Single(Function(t) t.Name = TypeName)
        Dim oLoad = oType.GetMethod("Load", BindingFlags.Public Or BindingFlags.Static, Nothing, {GetType(String)}, Nothing)
        Dim sGood = Path.Combine(TestEnv.Folder, TypeName & ".gut.csstyle")
        Dim sFile = Path.Combine(TestEnv.Folder, TypeName & ".kaputt.csstyle")
        Dim oStyle = Activator.CreateInstance(oType)
        Dim fRead = MarkColor(oStyle)
        oType.GetMethod("Save", BindingFlags.Public Or BindingFlags.Static, Nothing, {GetType(String), oType}, Nothing).Invoke(Nothing, {sGood, oStyle})
        ' Plain text is not a style file, and Load must still return an object whose marked value
        ' differs from the saved one.
        File.WriteAllText(sFile, "kein Stil")
        Assert.NotEqual(fRead(oStyle), fRead(oLoad.Invoke(Nothing, {sFile})))
        ' So does a file of a foreign type, without rebuilding its object.
        Using oStream = File.Create(sFile)
            ' The file now holds a Hashtable with a Foreign object under "Stil", written by
            ' BinaryFormatter. Foreign.Rebuilt then shows whether Load built that object.
            Call New Runtime.Serialization.Formatters.Binary.BinaryFormatter().Serialize(oStream, New Hashtable From {{"Stil", New Foreign()}})
        End Using
        ' Rebuilt is static and shared, so it is reset just before the load it measures.
        Foreign.Rebuilt = 0
        Assert.NotEqual(fRead(oStyle), fRead(oLoad.Invoke(Nothing, {sFile})))
        ' Zero means OnDeserialization never ran, so Load refused the file before building the
        ' Foreign object.
        Assert.Equal(0, Foreign.Rebuilt)
        ' The file is not held open: a good copy replaces it and is loaded.
        File.Copy(sGood, sFile, True)
        ' The same path that gave defaults twice now yields the marked value from the copied good
        ' file.
        Assert.Equal(fRead(oStyle), fRead(oLoad.Invoke(Nothing, {sFile})))
    End Sub

    ''' <summary>
    ''' A serializable object of a type no style file holds; counts the loads that rebuilt one.
    ''' </summary>
    <Serializable>
    Private Class Foreign
        Implements Runtime.Serialization.IDeserializationCallback
        ''' <summary>
        ''' Rebuilt counts calls of OnDeserialization, which the formatter makes once it has rebuilt
        ''' a graph holding a Foreign.
        ''' </summary>
        Public Shared Rebuilt As Integer
        Public Sub OnDeserialization(Sender As Object) Implements Runtime.Serialization.IDeserializationCallback.OnDeserialization
            Rebuilt += 1
        End Sub
    End Class

    <Fact>
    Public Sub StyleClass_DefaultFontsKeepTheirSizeUnderAnEnglishCulture()
        TestEnv.Init()
        ' The culture is switched after Init set German. The Finally calls Init again, which only
        ' restores the German culture because _Ready is already set.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-US")
        Try
            ' Each default font must keep 6.75 points under en-US, so its size does not depend on
            ' the current culture.
            Assert.Equal(6.75F, New CSRadioButtonStyle().RadioButton_Normal_Enabled.Font.Size)
            Assert.Equal(6.75F, New CSRichTextBoxControlStyle().Button_Function.Font.Size)
            Assert.Equal(6.75F, New CSHtmlEditorControlStyle().Label_CaptionNormal.Font.Size)
        Finally
            TestEnv.Init()
        End Try
    End Sub

    <Fact>
    Public Sub GroundControlStyles_HandsEachControlTheStyleOfItsFile()
        Using oForm = TestEnv.NewForm()
            Dim oLabelStyle As New CSLabelStyle()
            oLabelStyle.Label_CaptionNormal.BackColor = Mark
            ' GetStyleFile gives the path a style is saved to under StylePath. Setting the shared
            ' properties to Nothing below makes the next read take the marked files.
            CSLabelStyle.Save(CSGroundControlStyles.GetStyleFile(GetType(CSLabelStyle)), oLabelStyle)
            Dim oSplitterStyle As New CSSplitterStyle With {.SplitterBackColor = Mark}
            CSSplitterStyle.Save(CSGroundControlStyles.GetStyleFile(GetType(CSSplitterStyle)), oSplitterStyle)
            CSGroundControlStyles.LabelStyle = Nothing
            CSGroundControlStyles.SplitterStyle = Nothing
            Try
                ' Slashes are turned into backslashes on both sides, so the comparison holds
                ' whichever separator the platform uses.
                Assert.Equal(Path.Combine(CSGroundControlStyles.StylePath, "CSLabelStyle.csstyle").Replace("/", "\"), CSGroundControlStyles.GetStyleFile(GetType(CSLabelStyle)).Replace("/", "\"))
                Dim oLabel As New CSLabel With {.LabelArt = CSLabel.LabelArt_Enum.Caption}
                Dim oSplitter As New CSSplitter()
                oForm.Controls.AddRange(New Control() {oLabel, oSplitter})
                ' The controls added to the form show the marked colours, so they took the styles
                ' just read from the files.
                Assert.Equal(Mark.ToArgb(), oLabel.BackColor.ToArgb())
                Assert.Equal(Mark.ToArgb(), oSplitter.BackColor.ToArgb())
                ' Two reads return the same instance, so the style loaded from file is kept rather
                ' than rebuilt on each access.
                Assert.Same(CSGroundControlStyles.LabelStyle, CSGroundControlStyles.LabelStyle)
            Finally
                ' The files and the shared styles are removed so that later tests get the defaults
                ' again.
                File.Delete(CSGroundControlStyles.GetStyleFile(GetType(CSLabelStyle)))
                File.Delete(CSGroundControlStyles.GetStyleFile(GetType(CSSplitterStyle)))
                CSGroundControlStyles.LabelStyle = Nothing
                CSGroundControlStyles.SplitterStyle = Nothing
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Controls_AreStyledAndTakeTheirCaptions()
        Using oForm = TestEnv.NewForm()
            Dim oTextStyle = CSGroundControlStyles.RichTextBoxStyle.TextBox_Enabled
            Dim oCombo As New CSComboBox()
            Dim oCheck As New CSCheckBox With {.CheckBoxArt = CSCheckBox.CheckBoxArt_Enum.Global}
            Dim oRadio As New CSRadioButton With {.RadioButtonArt = CSRadioButton.RadioButtonArt_Enum.NORMAL}
            Dim oRich As New CSRichTextBox()
            Dim oTree As New CSTreeView()
            Dim oLabel As New CSLabel With {.LabelArt = CSLabel.LabelArt_Enum.Caption}
            Dim oPanel As New CSPanel With {.PanelArt = CSPanel.PanelArt_Enum.Options}
            Dim oTabs As New CSTabControl()
            Dim oPage As New CSTabPage()
            oTabs.TabPages.Add(oPage)
            oForm.Controls.AddRange(New Control() {oCombo, oCheck, oRadio, oRich, oTree, oLabel, oPanel, oTabs})

            Assert.Equal(CSGroundControlStyles.ComboBoxStyle.Combo_Enabled.BackColor, oCombo.BackColor)
            Assert.Equal(CSGroundControlStyles.CheckBoxStyle.CheckBox_GlobalDisabled.ForeColor, oCheck.ForeColor)
            Assert.Equal(CSGroundControlStyles.RadioButtonStyle.RadioButton_Normal_Enabled.ForeColor, oRadio.ForeColor)
            Assert.Equal(oTextStyle.BackColor, oRich.BackColor)
            Assert.Equal(CSGroundControlStyles.TreeviewStyle.TreeView_Enabled.BackColor, oTree.BackColor)
            Assert.Equal(CSGroundControlStyles.LabelStyle.Label_CaptionNormal.ForeColor, oLabel.ForeColor)
            Assert.Equal(CSGroundControlStyles.PanelStyle.Panel_OptionNormal.BackColor, oPanel.BackColor)
            Assert.Equal(CSGroundControlStyles.TabPageStyle.TabPage_BackGroundBackColor, oPage.BackColor)

            ' One caption from the loaded language is applied in two ways: SetLanguage with text
            ' and tooltip, and a Text object assigned to Language.
            Dim oCaption = CSLanguageInit.CSlanguage.btn_OK.Normal
            oCheck.SetLanguage(oCaption.Text, oCaption.TooltipText)
            oLabel.Language = New JalraTor.Language.Text(oCaption.Text, "Hinweis")
            oRadio.Language = New JalraTor.Language.Text(oCaption.Text, "Hinweis")
            Assert.Equal(oCaption.Text, oCheck.Text)
            Assert.Equal(oCaption.Text, oLabel.Text)
            Assert.Equal(oCaption.Text, oRadio.Text)
            ' The radio button's tooltip is the Text's second argument. It is read from the
            ' control's non-public MeToolTip field through TestEnv.Field.
            Assert.Equal("Hinweis", TestEnv.Field(Of ToolTip)(oRadio, "MeToolTip").GetToolTip(oRadio))

            ' Changing PanelArt and FunctionActiv restyles the panel immediately. CSReadOnly then
            ' switches the combo to the disabled back colour.
            oPanel.PanelArt = CSPanel.PanelArt_Enum.Functions
            oPanel.FunctionActiv = True
            Assert.Equal(CSGroundControlStyles.PanelStyle.Panel_FunctionActive.BackColor, oPanel.BackColor)
            oCombo.CSReadOnly = True
            Assert.Equal(CSGroundControlStyles.ComboBoxStyle.Combo_Disabled.BackColor, oCombo.BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub TabControl_PaintsItsTabsAndSelectsTheClickedOne()
        Using oForm = TestEnv.NewForm()
            Dim oTabs As New ClickTabControl With {.Size = New Size(300, 200)}
            oTabs.TabPages.AddRange({New CSTabPage With {.Text = "Eins"}, New CSTabPage With {.Text = "Zwei"}})
            oForm.Controls.Add(oTabs)
            ' DoEvents lets the shown form create and lay out the tabs, so GetTabRect returns real
            ' bounds.
            Application.DoEvents()
            Dim oTab = oTabs.GetTabRect(1)
            ' The click lands in the middle of tab 1. TestEnv.Click packs the point into lParam as
            ' y * 65536 + x.
            oTabs.LeftClick(New Point(oTab.X + oTab.Width \ 2, oTab.Y + oTab.Height \ 2))
            Assert.Same(oTabs.TabPages(1), oTabs.SelectedTab)

            ' The unselected first tab writes its caption in the style's inactive text colour.
            Dim oldColor = CSGroundControlStyles.TabControlStyle.TabControl_DisabledForeColor
            Try
                ' Red is set on the shared style, and SetCsStyle applies it. The Finally restores
                ' the old colour so other tests keep the usual style.
                CSGroundControlStyles.TabControlStyle.TabControl_DisabledForeColor = Color.Red
                oTabs.SetCsStyle()
                Using oBitmap As New Bitmap(oTabs.Width, oTabs.Height)
                    oTabs.DrawToBitmap(oBitmap, New Rectangle(Point.Empty, oTabs.Size))
                    oTab = oTabs.GetTabRect(0)
                    ' Every pixel in tab 0's rectangle of the drawn bitmap is checked. Red
                    ' anywhere there shows the unselected caption used the inactive colour.
                    Assert.Contains(Color.Red.ToArgb, From x In Enumerable.Range(oTab.X, oTab.Width) From y In Enumerable.Range(oTab.Y, oTab.Height) Select oBitmap.GetPixel(x, y).ToArgb)
                End Using
            Finally
                CSGroundControlStyles.TabControlStyle.TabControl_DisabledForeColor = oldColor
            End Try
        End Using
    End Sub

End Class
