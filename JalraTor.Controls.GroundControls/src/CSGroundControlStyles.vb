''' <summary>
''' The style of each ground control, loaded once from its file "<class name>.csstyle" in StylePath
''' (a missing or unreadable file gives the class defaults). Assigning a style hands it to every
''' control styled after that; assigning Nothing loads it again on the next read.
''' </summary>
Public Module CSGroundControlStyles

    ''' <summary>
    ''' Stays Nothing until StylePath is first read; an empty or whitespace value counts as unset
    ''' and is replaced on the next read.
    ''' </summary>
    Private _StylePath As String = Nothing

    ''' <summary>
    ''' The folder of the style files; by default the one of the program's style sheet.
    ''' </summary>
    Public Property StylePath As String
        Get
            ' The folder is fetched from the style sheet options only while the cached value is
            ' empty or whitespace, and it is then kept. Later changes there are not seen until
            ' StylePath is cleared again. A new StylePath affects only styles whose field is still
            ' Nothing; styles already loaded keep coming from memory.
            If String.IsNullOrWhiteSpace(_StylePath) Then _StylePath = JalraTor.Style.StyleSheetOptions.getStypePath()
            Return _StylePath
        End Get
        Set(value As String)
            ' Stored as given; Nothing, empty or whitespace makes the next read fall back to the
            ' style sheet folder.
            _StylePath = value
        End Set
    End Property

    ''' <summary>
    ''' The file a style class is saved to and loaded from.
    ''' </summary>
    Public Function GetStyleFile(StyleType As Type) As String
        ' The file name comes from the class name, not from the property name. MenuStyle reads
        ' CSMenueStyle.csstyle, CheckBoxStyle reads CSCheckboxStyle.csstyle and TreeviewStyle
        ' reads CSTreeViewStyle.csstyle. With StylePath "Styles", CSButtonStyle gives
        ' "Styles\CSButtonStyle.csstyle".
        Return StylePath & "\" & StyleType.Name & ".csstyle"
    End Function

    ''' <summary>
    ''' Shared lazy-load step behind every style property. The field is passed ByRef, so the loaded
    ''' object is written back into the module's own field. Later reads return that same instance
    ''' until the field is set to Nothing again.
    ''' </summary>
    Private Function LoadOnce(Of T As {Class, New})(ByRef Style As T, Load As Func(Of String, T)) As T
        ' The type argument picks the file, so T must be the class whose Load is passed. If Load
        ' returns Nothing, a default New T is stored instead, so the field is never left Nothing
        ' after a read.
        If Style Is Nothing Then Style = If(Load(GetStyleFile(GetType(T))), New T)
        Return Style
    End Function

    ''' <summary>
    ''' Nothing means not loaded yet; the getter fills it on first read.
    ''' </summary>
    Private _ButtonStyle As CSButtonStyle = Nothing
    Public Property ButtonStyle As CSButtonStyle
        Get
            ' Returns the cached object itself. Changes made to it, for example by a Scale method
            ' that alters a style in place, reach every control that reads ButtonStyle afterwards.
            Return LoadOnce(_ButtonStyle, AddressOf CSButtonStyle.Load)
        End Get
        Set(value As CSButtonStyle)
            ' Assigning Nothing forces a reload from the file on the next read. Assigning an
            ' object makes it the shared style without writing it to disk.
            _ButtonStyle = value
        End Set
    End Property

    Private _CheckBoxStyle As CSCheckboxStyle = Nothing
    Public Property CheckBoxStyle As CSCheckboxStyle
        Get
            Return LoadOnce(_CheckBoxStyle, AddressOf CSCheckboxStyle.Load)
        End Get
        Set(value As CSCheckboxStyle)
            _CheckBoxStyle = value
        End Set
    End Property

    Private _ComboBoxStyle As CSComboBoxStyle = Nothing
    Public Property ComboBoxStyle As CSComboBoxStyle
        Get
            Return LoadOnce(_ComboBoxStyle, AddressOf CSComboBoxStyle.Load)
        End Get
        Set(value As CSComboBoxStyle)
            _ComboBoxStyle = value
        End Set
    End Property

    Private _DateBoxStyle As CSDateBoxStyle = Nothing
    Public Property DateBoxStyle As CSDateBoxStyle
        Get
            Return LoadOnce(_DateBoxStyle, AddressOf CSDateBoxStyle.Load)
        End Get
        Set(value As CSDateBoxStyle)
            _DateBoxStyle = value
        End Set
    End Property

    Private _HtmlControlStyle As CSHtmlControlStyle = Nothing
    Public Property HtmlControlStyle As CSHtmlControlStyle
        Get
            Return LoadOnce(_HtmlControlStyle, AddressOf CSHtmlControlStyle.Load)
        End Get
        Set(value As CSHtmlControlStyle)
            _HtmlControlStyle = value
        End Set
    End Property

    Private _HtmlEditorControlStyle As CSHtmlEditorControlStyle = Nothing
    Public Property HtmlEditorControlStyle As CSHtmlEditorControlStyle
        Get
            Return LoadOnce(_HtmlEditorControlStyle, AddressOf CSHtmlEditorControlStyle.Load)
        End Get
        Set(value As CSHtmlEditorControlStyle)
            _HtmlEditorControlStyle = value
        End Set
    End Property

    Private _LabelStyle As CSLabelStyle = Nothing
    Public Property LabelStyle As CSLabelStyle
        Get
            ' CSLabelStyle.Load already returns a new default style for a missing or unreadable
            ' file, so the first read here stores a real object.
            Return LoadOnce(_LabelStyle, AddressOf CSLabelStyle.Load)
        End Get
        Set(value As CSLabelStyle)
            _LabelStyle = value
        End Set
    End Property

    Private _ListViewStyle As CSListViewStyle = Nothing
    Public Property ListViewStyle As CSListViewStyle
        Get
            ' CSListViewStyle.Load also deserializes the images the style holds. The first read of
            ' ListViewStyle pays that cost once, and later reads reuse the field.
            Return LoadOnce(_ListViewStyle, AddressOf CSListViewStyle.Load)
        End Get
        Set(value As CSListViewStyle)
            _ListViewStyle = value
        End Set
    End Property

    Private _MenuStyle As CSMenueStyle = Nothing
    Public Property MenuStyle As CSMenueStyle
        Get
            Return LoadOnce(_MenuStyle, AddressOf CSMenueStyle.Load)
        End Get
        Set(value As CSMenueStyle)
            _MenuStyle = value
        End Set
    End Property

    Private _PanelStyle As CSPanelStyle = Nothing
    Public Property PanelStyle As CSPanelStyle
        Get
            Return LoadOnce(_PanelStyle, AddressOf CSPanelStyle.Load)
        End Get
        Set(value As CSPanelStyle)
            _PanelStyle = value
        End Set
    End Property

    Private _PictureBoxStyle As CSPictureBoxStyle = Nothing
    Public Property PictureBoxStyle As CSPictureBoxStyle
        Get
            Return LoadOnce(_PictureBoxStyle, AddressOf CSPictureBoxStyle.Load)
        End Get
        Set(value As CSPictureBoxStyle)
            _PictureBoxStyle = value
        End Set
    End Property

    Private _RadioButtonStyle As CSRadioButtonStyle = Nothing
    Public Property RadioButtonStyle As CSRadioButtonStyle
        Get
            Return LoadOnce(_RadioButtonStyle, AddressOf CSRadioButtonStyle.Load)
        End Get
        Set(value As CSRadioButtonStyle)
            _RadioButtonStyle = value
        End Set
    End Property

    Private _RichTextBoxStyle As CSRichTextBoxStyle = Nothing
    Public Property RichTextBoxStyle As CSRichTextBoxStyle
        Get
            Return LoadOnce(_RichTextBoxStyle, AddressOf CSRichTextBoxStyle.Load)
        End Get
        Set(value As CSRichTextBoxStyle)
            _RichTextBoxStyle = value
        End Set
    End Property

    Private _SplitterStyle As CSSplitterStyle = Nothing
    Public Property SplitterStyle As CSSplitterStyle
        Get
            Return LoadOnce(_SplitterStyle, AddressOf CSSplitterStyle.Load)
        End Get
        Set(value As CSSplitterStyle)
            _SplitterStyle = value
        End Set
    End Property

    Private _TabControlStyle As CSTabControlStyle = Nothing
    Public Property TabControlStyle As CSTabControlStyle
        Get
            Return LoadOnce(_TabControlStyle, AddressOf CSTabControlStyle.Load)
        End Get
        Set(value As CSTabControlStyle)
            _TabControlStyle = value
        End Set
    End Property

    Private _TabPageStyle As CSTabPageStyle = Nothing
    Public Property TabPageStyle As CSTabPageStyle
        Get
            Return LoadOnce(_TabPageStyle, AddressOf CSTabPageStyle.Load)
        End Get
        Set(value As CSTabPageStyle)
            _TabPageStyle = value
        End Set
    End Property

    Private _TextBoxPlaceHolderStyle As CSTextBoxPlaceHolderStyle = Nothing
    Public Property TextBoxPlaceHolderStyle As CSTextBoxPlaceHolderStyle
        Get
            Return LoadOnce(_TextBoxPlaceHolderStyle, AddressOf CSTextBoxPlaceHolderStyle.Load)
        End Get
        Set(value As CSTextBoxPlaceHolderStyle)
            _TextBoxPlaceHolderStyle = value
        End Set
    End Property

    Private _TextBoxStyle As CSTextBoxStyle = Nothing
    Public Property TextBoxStyle As CSTextBoxStyle
        Get
            Return LoadOnce(_TextBoxStyle, AddressOf CSTextBoxStyle.Load)
        End Get
        Set(value As CSTextBoxStyle)
            _TextBoxStyle = value
        End Set
    End Property

    Private _TimeBoxStyle As CSTimeBoxStyle = Nothing
    Public Property TimeBoxStyle As CSTimeBoxStyle
        Get
            Return LoadOnce(_TimeBoxStyle, AddressOf CSTimeBoxStyle.Load)
        End Get
        Set(value As CSTimeBoxStyle)
            _TimeBoxStyle = value
        End Set
    End Property

    Private _TimeSelectionStyle As CSTimeSelectionStyle = Nothing
    Public Property TimeSelectionStyle As CSTimeSelectionStyle
        Get
            Return LoadOnce(_TimeSelectionStyle, AddressOf CSTimeSelectionStyle.Load)
        End Get
        Set(value As CSTimeSelectionStyle)
            _TimeSelectionStyle = value
        End Set
    End Property

    Private _ToolTipStyle As CSToolTipStyle = Nothing
    Public Property ToolTipStyle As CSToolTipStyle
        Get
            Return LoadOnce(_ToolTipStyle, AddressOf CSToolTipStyle.Load)
        End Get
        Set(value As CSToolTipStyle)
            _ToolTipStyle = value
        End Set
    End Property

    Private _TreeviewStyle As CSTreeViewStyle = Nothing
    Public Property TreeviewStyle As CSTreeViewStyle
        Get
            Return LoadOnce(_TreeviewStyle, AddressOf CSTreeViewStyle.Load)
        End Get
        Set(value As CSTreeViewStyle)
            _TreeviewStyle = value
        End Set
    End Property

End Module
