''' <summary>
''' Button whose look comes from CSGroundControlStyles.ButtonStyle by its art, its active flags and
''' its record count, and whose caption and tooltip come from the language.
''' </summary>
Public Class CSButton
    Inherits Button

    ''' <summary>
    ''' None is -1, so Options is 0, Functions 1 and SubOptions 2.
    ''' </summary>
    Public Enum ButtonArt_Enum
        ''' <summary>
        ''' None matches none of the three cases in SetCsStyle, so a None button keeps whatever font
        ''' and colours it already has.
        ''' </summary>
        None = -1
        Options
        Functions
        SubOptions
    End Enum

    ''' <summary>
    ''' Declared WithEvents so MeToolTip_Popup can cancel each popup. It is created with the button
    ''' and released in Dispose; after that, SetLanguage returns early.
    ''' </summary>
    Private WithEvents MeToolTip As New ToolTip
    Private _ButtonArt As ButtonArt_Enum = ButtonArt_Enum.None
    Private _ButtonOptionActiveClick As Boolean = False
    Private _SubOptionShowActive As Boolean = False
    Private _ExistingRecordsShow As Boolean = True
    Private _ExistingRecords As Long = 0
    Private _Language As JalraTor.Language.TextType = Nothing
    Private _LanguageAlternative As Boolean = False

    Public Sub New()
        MyBase.New()
        ' Applies the default art, None. The tooltip colours from ToolTipStyle are therefore set
        ' before any property is assigned.
        SetCsStyle()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        _Language = Nothing
        If MeToolTip IsNot Nothing Then MeToolTip.Dispose()
        ' Once this field is cleared, any later SetLanguage call exits at its first check.
        MeToolTip = Nothing
        MyBase.Dispose(disposing)
    End Sub

#Region " Properties "

    <ComponentModel.Category("JalraTor")>
    Public Property ButtonArt As ButtonArt_Enum
        Get
            Return _ButtonArt
        End Get
        Set(value As ButtonArt_Enum)
            _ButtonArt = value
            ' Each style-affecting setter reruns SetCsStyle at once, so the look follows the
            ' properties immediately and the order of assignment does not matter.
            SetCsStyle()
        End Set
    End Property

    ''' <summary>
    ''' True ==> Button bleibt aktiv
    ''' </summary>
    <ComponentModel.Category("JalraTor")>
    Public Property ButtonOptionActiveClick As Boolean
        Get
            Return _ButtonOptionActiveClick
        End Get
        Set(value As Boolean)
            _ButtonOptionActiveClick = value
            SetCsStyle()
        End Set
    End Property

    ''' <summary>
    ''' Read only while ButtonArt is SubOptions.
    ''' </summary>
    <ComponentModel.Category("JalraTor")>
    Public Property SubOptionShowActive As Boolean
        Get
            Return _SubOptionShowActive
        End Get
        Set(value As Boolean)
            _SubOptionShowActive = value
            SetCsStyle()
        End Set
    End Property

    ''' <summary>
    ''' True ==> Kennzeichnung von in Datenbank vorhandene Datensätze
    ''' </summary>
    <ComponentModel.Category("JalraTor")>
    Public Property ExistingRecordsShow As Boolean
        Get
            Return _ExistingRecordsShow
        End Get
        Set(value As Boolean)
            _ExistingRecordsShow = value
            SetCsStyle()
        End Set
    End Property

    ''' <summary>
    ''' Anzahl der in der Datenbank vorhandenen Datensätze
    ''' </summary>
    <ComponentModel.Category("JalraTor")>
    Public Property ExistingRecords As Long
        Get
            Return _ExistingRecords
        End Get
        Set(value As Long)
            _ExistingRecords = value
            SetCsStyle()
        End Set
    End Property

    <ComponentModel.Category("JalraTor")>
    Public Property Language As JalraTor.Language.TextType
        Get
            Return _Language
        End Get
        Set(value As JalraTor.Language.TextType)
            _Language = value
            ' Language and LanguageAlternative both go through SetLanguage. A Nothing language
            ' leaves the previous caption and tooltip in place.
            SetLanguage()
        End Set
    End Property

    ''' <summary>
    ''' True ==> the caption is the language's alternative text
    ''' </summary>
    <ComponentModel.Category("JalraTor")>
    Public Property LanguageAlternative As Boolean
        Get
            Return _LanguageAlternative
        End Get
        Set(value As Boolean)
            _LanguageAlternative = value
            SetLanguage()
        End Set
    End Property

#End Region

    ''' <summary>
    ''' The active flag goes before the record count; a count above zero marks existing records
    ''' while ExistingRecordsShow is on.
    ''' </summary>
    Public Sub SetCsStyle()
        Dim oStyle As JalraTor.Style.ButtonStyle = Nothing
        ' Both conditions must hold. With ExistingRecordsShow True and ExistingRecords 3,
        ' bExisting is True; with a count of 0 or less, or with the flag off, it is False.
        Dim bExisting As Boolean = _ExistingRecordsShow AndAlso _ExistingRecords > 0
        Select Case _ButtonArt
            Case ButtonArt_Enum.Functions
                oStyle = CSGroundControlStyles.ButtonStyle.Button_Function
            Case ButtonArt_Enum.Options
                ' The active flag wins over existing records. Active with 5 records gives
                ' Button_OptionActive, inactive with 5 gives Button_OptionExistingRecords, and
                ' inactive with 0 gives Button_OptionNormal.
                oStyle = If(_ButtonOptionActiveClick, CSGroundControlStyles.ButtonStyle.Button_OptionActive,
                         If(bExisting, CSGroundControlStyles.ButtonStyle.Button_OptionExistingRecords, CSGroundControlStyles.ButtonStyle.Button_OptionNormal))
            Case ButtonArt_Enum.SubOptions
                ' SubOptions follows the same order of checks, but it keys on SubOptionShowActive
                ' rather than ButtonOptionActiveClick.
                oStyle = If(_SubOptionShowActive, CSGroundControlStyles.ButtonStyle.Button_OptionSubActive,
                         If(bExisting, CSGroundControlStyles.ButtonStyle.Button_OptionSubExistingRecords, CSGroundControlStyles.ButtonStyle.Button_OptionSubNormal))
        End Select
        ' oStyle stays Nothing for None or any unlisted value, and also when the chosen style is
        ' Nothing, so the control keeps its current look.
        If oStyle IsNot Nothing Then
            Font = oStyle.Font
            BackColor = oStyle.BackColor
            ForeColor = oStyle.ForeColor
            TextAlign = oStyle.TextAlign
            FlatStyle = oStyle.FlatStyle
        End If
        ' The tooltip colours and balloon mode are reapplied on every call, whatever the art.
        MeToolTip.BackColor = CSGroundControlStyles.ToolTipStyle.ToolTipBackColor
        MeToolTip.ForeColor = CSGroundControlStyles.ToolTipStyle.ToolTipForeColor
        MeToolTip.IsBalloon = CSGroundControlStyles.ToolTipStyle.ToolTipIsBalloon
    End Sub

    Public Sub SetLanguage()
        If _Language Is Nothing OrElse MeToolTip Is Nothing Then Exit Sub
        ' Chooses the Alternative or the Normal variant. If that variant is Nothing the method
        ' exits, and the other variant is not tried as a fallback.
        Dim oText As JalraTor.Language.Text = If(_LanguageAlternative, _Language.Alternative, _Language.Normal)
        If oText Is Nothing Then Exit Sub
        ' The caption set here replaces any Text assigned earlier, and the tooltip text comes from
        ' the same variant.
        Text = oText.Text
        MeToolTip.SetToolTip(Me, oText.TooltipText)
    End Sub

    Private Sub MeToolTip_Popup(sender As Object, e As PopupEventArgs) Handles MeToolTip.Popup
        ' The popup is cancelled only when a CSStyle exists and its ToolTipShow is off; with no
        ' CSStyle, the popup is not cancelled.
        e.Cancel = JalraTor.Style.StyleSheetOptions.CSStyle IsNot Nothing AndAlso Not JalraTor.Style.StyleSheetOptions.CSStyle.ToolTipShow
    End Sub
End Class
