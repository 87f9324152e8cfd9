Imports System.ComponentModel
Imports JalraTor.Forms.Form
Imports JalraTor.Style

Public Class CSComboBox
    Inherits ComboBox

#Region "AutoScaleValue"

    ''' <summary>
    ''' Cached scale factor for this control, starting at (1,1) so that the first read of
    ''' AutoScaleValue asks CSForm for the real value.
    ''' </summary>
    Private _AutoScaleValue As New SizeF(1.0F, 1.0F)
    Private ReadOnly Property AutoScaleValue As SizeF
        Get
            ' Recomputes whenever the cache is empty or still exactly (1,1). A control whose real
            ' scale is 1.0 therefore calls CSForm.GetScaleValue on every read, while a control at,
            ' for example, (1.25,1.25) computes it once and keeps it.
            If _AutoScaleValue.IsEmpty Or (Not (_AutoScaleValue.IsEmpty) AndAlso _AutoScaleValue.Height = 1.0F AndAlso _AutoScaleValue.Width = 1.0F) Then
                _AutoScaleValue = CSForm.GetScaleValue(Me)
            End If

            Return _AutoScaleValue
        End Get
    End Property

#End Region

#Region "ParentChanged"

    ''' <summary>
    ''' Set once a container's Layout event has been hooked, so that later parent changes do not
    ''' hook it again.
    ''' </summary>
    Private HasParentChange As Boolean = False
    ''' <summary>
    ''' Runs when this control is re-parented, and again for each top-level ancestor hooked by
    ''' SetParentChangedAddHandler. In that second case sender is the ancestor, not this combo box.
    ''' </summary>
    Private Sub _ParentChanged(sender As Object, e As EventArgs) Handles Me.ParentChanged
        If HasParentChange Then Return
        If Not TypeOf sender Is Control Then Return
        If sender.Parent Is Nothing Then Return
        ' When CSForm finds a container for the sender, scaling waits for that container's Layout
        ' event. Otherwise the search is retried later, once the chain of parents grows.
        Dim ContainerControl As ContainerControl = CSForm.GetContainerControlByBaseControl(CType(sender, Control))
        If ContainerControl IsNot Nothing Then
            AddHandler ContainerControl.Layout, AddressOf AddHandler_ContainerControl_Layout
            HasParentChange = True
        Else
            SetParentChangedAddHandler(Me.Parent)
        End If
    End Sub

    ''' <summary>
    ''' Climbs recursively to the topmost ancestor and subscribes _ParentChanged to its
    ''' ParentChanged event. When that ancestor is later placed inside a form or container, the
    ''' container lookup runs again.
    ''' </summary>
    Private Sub SetParentChangedAddHandler(target As Control)
        If target.Parent IsNot Nothing Then
            SetParentChangedAddHandler(target.Parent)
        Else
            AddHandler target.ParentChanged, AddressOf _ParentChanged
        End If
    End Sub

#End Region

#Region "Events"

    ''' <summary>
    ''' Raised with the translated help text when the control gets focus or leaves read-only mode,
    ''' and with an empty string when it becomes read-only.
    ''' </summary>
    Public Event SetHelpText(Text As String)
    Private Event CSReadOnlyChanged()
    ''' <summary>
    ''' Carries the stored height, which is the public ComboBoxHeight minus 6.
    ''' </summary>
    Private Event ComboBoxHeightChanged(NewHeight As Integer)
#End Region

    ''' <summary>
    ''' Declared WithEvents so that MeToolTip_Popup can veto showing the tooltip.
    ''' </summary>
    Dim WithEvents MeToolTip As New ToolTip

    ''' <summary>
    ''' List item pairing a shown text with an arbitrary value. ToString returns DisplayText, which
    ''' the ComboBox displays when no DisplayMember is set.
    ''' </summary>
    Public Class clsComboBoxItem
        Public Property Value As Object
        Public Property DisplayText As String

        Public Sub New()
        End Sub

        Public Sub New(DisplayText As String, Value As Object)
            Me.DisplayText = DisplayText
            Me.Value = Value
        End Sub

        Public Overrides Function ToString() As String
            Return Me.DisplayText
        End Function

    End Class

    ''' <summary>
    ''' Item captured when read-only mode is switched on. Me_SelectedValueChanged puts it back, so
    ''' the selection cannot change while read-only.
    ''' </summary>
    Dim _MemItem As Object
    ''' <summary>
    ''' Help text raised through SetHelpText, set by SetLanguage.
    ''' </summary>
    Dim _TranslationNormal As String = ""
    ''' <summary>
    ''' Tooltip text, reapplied on LostFocus.
    ''' </summary>
    Dim _TranslationToolTipNormal As String = ""
    Private _CSReadOnly As Boolean = False
    Private _ComboBoxArt As ComboBoxArt_Enum = ComboBoxArt_Enum.NORMAL
    ''' <summary>
    ''' Stored edit-field height without the 6-pixel offset that ComboBoxHeight adds, so the default
    ''' reads back as 17.
    ''' </summary>
    Private _ComboBoxHeight As Integer = 11

    Declare Auto Function SendMessage Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer

    ''' <summary>
    ''' Passed as wParam to CB_SETITEMHEIGHT. A value of -1 targets the selection field rather than
    ''' the list items, and -1 is also the error result compared against.
    ''' </summary>
    Const CB_ERR As Int32 = -1
    Const CB_SETITEMHEIGHT As Int32 = &H153

    Sub New()
        Call SetCsStyle()
    End Sub

    ''' <summary>
    ''' Clears the items on the owning UI thread through Invoke when disposal comes from another
    ''' thread. The tooltip and the remembered item are released before the base class disposes the
    ''' handle.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Me.InvokeRequired Then
            Me.Invoke(Sub()
                          Me.Items.Clear()
                      End Sub)
        Else
            Me.Items.Clear()
        End If

        If Not MeToolTip Is Nothing Then MeToolTip.Dispose()
        MeToolTip = Nothing
        _MemItem = Nothing
        MyBase.Dispose(disposing)
    End Sub

    <Category("JalraTor")>
    Public Property CSReadOnly As Boolean
        Get
            Return _CSReadOnly
        End Get
        Set(value As Boolean)
            ' The selection is captured only when switching on, before CSReadOnlyChanged recolours
            ' the control.
            _CSReadOnly = value
            If value Then _MemItem = SelectedItem
            RaiseEvent CSReadOnlyChanged()
        End Set
    End Property

    Enum ComboBoxArt_Enum
        NORMAL = 0
    End Enum

    <Category("JalraTor")>
    Public Property ComboBoxArt As ComboBoxArt_Enum
        Get
            Return _ComboBoxArt
        End Get
        Set(value As ComboBoxArt_Enum)
            _ComboBoxArt = value
        End Set
    End Property

    <Category("JalraTor")>
    Public Property ComboBoxHeight As Integer
        Get
            ' Getter and setter shift by 6 in opposite directions. Setting 25 stores 19, sends 19
            ' (times the vertical scale) to the edit field, raises ComboBoxHeightChanged(19), and
            ' reads back as 25.
            Return _ComboBoxHeight + 6
        End Get
        Set(value As Integer)
            _ComboBoxHeight = value - 6
            SetComboBoxEditHeight(Me, _ComboBoxHeight)
            RaiseEvent ComboBoxHeightChanged(_ComboBoxHeight)
        End Set
    End Property

    ''' <summary>
    ''' Called from the constructor, where CSReadOnly is still False, so new controls start with the
    ''' enabled style. Only the NORMAL art value applies a font and colours. The tooltip colours are
    ''' applied in every case.
    ''' </summary>
    Public Sub SetCsStyle()
        Select Case _ComboBoxArt
            Case ComboBoxArt_Enum.NORMAL
                If CSReadOnly = True Then
                    ' The style font is scaled by AutoScaleValue, so the size follows the form's
                    ' scale factor.
                    Font = CSForm.GetScaleFont(CSGroundControlStyles.ComboBoxStyle.Combo_Disabled.Font, AutoScaleValue)
                    BackColor = CSGroundControlStyles.ComboBoxStyle.Combo_Disabled.BackColor
                    ForeColor = CSGroundControlStyles.ComboBoxStyle.Combo_Disabled.ForeColor
                    FlatStyle = CSGroundControlStyles.ComboBoxStyle.Combo_Disabled.FlatStyle
                Else
                    Font = CSForm.GetScaleFont(CSGroundControlStyles.ComboBoxStyle.Combo_Enabled.Font, AutoScaleValue)
                    BackColor = CSGroundControlStyles.ComboBoxStyle.Combo_Enabled.BackColor
                    ForeColor = CSGroundControlStyles.ComboBoxStyle.Combo_Enabled.ForeColor
                    FlatStyle = CSGroundControlStyles.ComboBoxStyle.Combo_Enabled.FlatStyle
                End If
        End Select

        MeToolTip.BackColor = CSGroundControlStyles.ToolTipStyle.ToolTipBackColor
        MeToolTip.ForeColor = CSGroundControlStyles.ToolTipStyle.ToolTipForeColor
        MeToolTip.IsBalloon = CSGroundControlStyles.ToolTipStyle.ToolTipIsBalloon

    End Sub

    ''' <summary>
    ''' Stores both texts for later focus and read-only changes, and sets the tooltip immediately.
    ''' </summary>
    Public Sub SetLanguage(strTranslationNormal As String, strTranslationToolTipNormal As String)
        _TranslationNormal = strTranslationNormal
        _TranslationToolTipNormal = strTranslationToolTipNormal
        MeToolTip.SetToolTip(Me, _TranslationToolTipNormal)
    End Sub

    Public Sub RefreshComboBoxHeight()
        SetComboBoxEditHeight(Me, _ComboBoxHeight)
    End Sub

    ''' <summary>
    ''' Resizing can reset the native edit height, so the stored height is sent again after every
    ''' size change.
    ''' </summary>
    Private Sub Me_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged
        SetComboBoxEditHeight(Me, _ComboBoxHeight)
    End Sub

    Private Sub Me_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        ' In read-only mode a click that opens the list closes it again at once.
        If _CSReadOnly = True Then Me.DroppedDown = False
    End Sub

    ''' <summary>
    ''' Focus colours apply only when editable. A read-only control keeps the disabled colours and
    ''' raises no help text.
    ''' </summary>
    Private Sub Me_GotFocus(sender As Object, e As EventArgs) Handles Me.GotFocus
        If Not CSReadOnly Then
            RaiseEvent SetHelpText(_TranslationNormal)
            BackColor = CSGroundControlStyles.ComboBoxStyle.Combo_Focused.BackColor
            ForeColor = CSGroundControlStyles.ComboBoxStyle.Combo_Focused.ForeColor
        Else
            BackColor = CSGroundControlStyles.ComboBoxStyle.Combo_Disabled.BackColor
            ForeColor = CSGroundControlStyles.ComboBoxStyle.Combo_Disabled.ForeColor
        End If
    End Sub

    ''' <summary>
    ''' When editable, Enter and Down (with the list closed) send TAB to move focus forward, and Up
    ''' sends Shift+TAB to move back. While the list is open, Up and Down keep their normal item
    ''' navigation.
    ''' </summary>
    Private Sub Me_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If CSReadOnly = False Then
            Select Case e.KeyCode
                Case Keys.Enter
                    System.Windows.Forms.SendKeys.SendWait("{TAB}")
                    e.SuppressKeyPress = True

                Case Keys.Up
                    If Me.DroppedDown = False Then
                        System.Windows.Forms.SendKeys.SendWait("+{TAB}")
                        e.SuppressKeyPress = True
                    End If

                Case Keys.Down
                    If Me.DroppedDown = False Then
                        System.Windows.Forms.SendKeys.SendWait("{TAB}")
                        e.SuppressKeyPress = True
                    End If
            End Select
        Else
            ' Read-only suppresses every key press except Left and Right, so typing and arrow
            ' selection cannot change the value.
            If Not (e.KeyCode = Keys.Left Or e.KeyCode = Keys.Right) Then e.SuppressKeyPress = True
        End If
    End Sub

    ''' <summary>
    ''' Restores the enabled colours after focus styling, then resets and hides the tooltip so that
    ''' it does not stay on screen.
    ''' </summary>
    Private Sub Me_LostFocus(sender As Object, e As EventArgs) Handles Me.LostFocus
        If Not CSReadOnly Then
            BackColor = CSGroundControlStyles.ComboBoxStyle.Combo_Enabled.BackColor
            ForeColor = CSGroundControlStyles.ComboBoxStyle.Combo_Enabled.ForeColor
        End If
        If Not MeToolTip Is Nothing Then
            MeToolTip.SetToolTip(Me, _TranslationToolTipNormal)
            MeToolTip.Hide(Me)
        End If
    End Sub

    ''' <summary>
    ''' Handles the private event raised by the CSReadOnly setter. Help text is cleared in read-only
    ''' mode and restored from _TranslationNormal when editable again.
    ''' </summary>
    Private Sub Me_ReadOnlyChanged() Handles Me.CSReadOnlyChanged
        If CSReadOnly Then
            RaiseEvent SetHelpText("")
            BackColor = CSGroundControlStyles.ComboBoxStyle.Combo_Disabled.BackColor
            ForeColor = CSGroundControlStyles.ComboBoxStyle.Combo_Disabled.ForeColor
        Else
            RaiseEvent SetHelpText(_TranslationNormal)
            BackColor = CSGroundControlStyles.ComboBoxStyle.Combo_Enabled.BackColor
            ForeColor = CSGroundControlStyles.ComboBoxStyle.Combo_Enabled.ForeColor
        End If
    End Sub

    Private Sub Me_SelectedValueChanged(sender As Object, e As EventArgs) Handles Me.SelectedValueChanged
        ' Any selection change while read-only is reverted to the item captured by the CSReadOnly
        ' setter.
        If CSReadOnly Then SelectedItem = _MemItem
    End Sub

    Private Sub MeToolTip_Popup(sender As Object, e As PopupEventArgs) Handles MeToolTip.Popup
        ' The global style option decides whether any tooltip of this control may appear.
        e.Cancel = Not JalraTor.Style.StyleSheetOptions.CSStyle.ToolTipShow
    End Sub

    Private Function SetComboBoxEditHeight(ComboBox As System.Windows.Forms.ComboBox, Height As Integer) As Boolean
        ' Sends CB_SETITEMHEIGHT for the selection field with the height scaled vertically. For
        ' example, 19 at scale 1.25 gives 23.75, which CInt rounds to 24. Reading Handle creates
        ' the window if needed. Returns False only when Windows answers CB_ERR.
        Return Not SendMessage(ComboBox.Handle, CB_SETITEMHEIGHT, CB_ERR, CInt(Height * AutoScaleValue.Height)) = CB_ERR
    End Function

#Region "AddHandler_ContainerControl_Layout"

    ''' <summary>
    ''' DoChangeLayout blocks re-entry while the font change triggers another layout.
    ''' HasChangedLayout limits the rescale to the first Layout event.
    ''' </summary>
    Dim DoChangeLayout As Boolean = False
    Dim HasChangedLayout As Boolean = False
    Private Sub AddHandler_ContainerControl_Layout()
        If DoChangeLayout = True Then Return
        If HasChangedLayout = True Then Return
        DoChangeLayout = True

        Dim NewScale As SizeF = CSForm.GetScaleValue(Me)

        ' Rescales only when the new scale is non-empty and both axes differ from 1, so
        ' (1.25,1.25) rescales but (1.25,1) does not. The font is scaled with the cached
        ' AutoScaleValue rather than NewScale.
        If NewScale.IsEmpty = False AndAlso NewScale.Width <> 1 AndAlso Not NewScale.Height = 1 Then
            Font = CSForm.GetScaleFont(Font, AutoScaleValue)
        End If

        DoChangeLayout = False
        HasChangedLayout = True
    End Sub

#End Region

End Class

''' <summary>
'''   Klasse: CSComboBoxStyle
'''   Aufgabe: Speichert die Eigenschaften der ComboBoxen
''' </summary>
''' <remarks></remarks>
<Serializable()>
Public Class CSComboBoxStyle

    ' Enabled
    ' Disabled
    Public Sub New()
        ' Default style used for editable controls and for any load failure.
        Me.Combo_Enabled = New JalraTor.Style.ComboStyle With {
            .Font = New Font("Verdana", CSng("8")),
            .BackColor = Color.FromArgb(255, 246, 219),
            .ForeColor = Color.Black,
            .FlatStyle = FlatStyle.Flat}

        ' Read-only appearance, also used by GotFocus and the read-only toggle.
        Me.Combo_Disabled = New JalraTor.Style.ComboStyle With {
            .Font = New Font("Verdana", CSng("8")),
            .BackColor = Color.White,
            .ForeColor = Color.Black,
            .FlatStyle = FlatStyle.Flat}

        ' Background applied only while an editable control has focus.
        Me.Combo_Focused = New JalraTor.Style.ComboStyle With {
            .Font = New Font("Verdana", CSng("8")),
            .BackColor = Color.FromArgb(255, 255, 192),
            .ForeColor = Color.Black,
            .FlatStyle = FlatStyle.Flat}
    End Sub

    ''' <summary>
    '''   Methode: Load
    '''   Aufgabe: Hier werden die Eigenschaften vom Textfeld aus einer Datei geladen
    ''' </summary>
    ''' <param name="StylePath">Hier wird der Pfad und Name der Datei angegeben, welcher geladen werden soll</param>
    ''' <returns>returns the savest combobox style</returns>
    ''' <remarks></remarks>
    Public Shared Function Load(ByVal StylePath As String) As CSComboBoxStyle
        ' Any exception, including a failure to deserialize, yields a default style instead of
        ' propagating.
        Try
            If System.IO.File.Exists(StylePath) Then
                Dim myComboBoxStyle As CSComboBoxStyle

                Try
                    Dim objFileInfo As System.IO.FileInfo = New System.IO.FileInfo(StylePath)

                    ' Xor clears the ReadOnly attribute only when it is set. Failures here are
                    ' swallowed, so the read below still runs.
                    If (objFileInfo.Attributes And IO.FileAttributes.ReadOnly) <> 0 Then
                        objFileInfo.Attributes = objFileInfo.Attributes Xor IO.FileAttributes.ReadOnly
                    End If
                Catch ex As Exception

                End Try

                Dim Stylebinary As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter()
                ' The formatter gets a binder built with the style, colour, font and enum types
                ' that a saved CSComboBoxStyle contains.
                Stylebinary.Binder = New StyleFileBinder(GetType(CSComboBoxStyle), GetType(JalraTor.Style.ComboStyle), GetType(Color), GetType(Font), GetType(FontStyle), GetType(GraphicsUnit), GetType(FlatStyle))
                Using Style_s As System.IO.Stream = System.IO.File.Open(StylePath, System.IO.FileMode.Open, System.IO.FileAccess.Read, System.IO.FileShare.Read)
                    myComboBoxStyle = CType(Stylebinary.Deserialize(Style_s), CSComboBoxStyle)
                    Style_s.Close()
                End Using

                Return myComboBoxStyle
            Else
                Return New CSComboBoxStyle
            End If
        Catch ex As Exception
            Return New CSComboBoxStyle
        End Try

    End Function

    ''' <summary>
    '''   Methode: Save 
    '''   Aufgabe: Hier kann das Textfeld gespeichert werden
    ''' </summary>
    ''' <param name="StylePath">Hier wird der Pfad und Name der Datei angegeben</param>
    ''' <param name="Style">Diese Variable muss die dazu geörigen Eigenschaften enthalten</param>
    ''' <remarks></remarks>
    Public Shared Sub Save(ByVal StylePath As String, ByVal Style As CSComboBoxStyle)
        ' The existing file is deleted first and then recreated. Unlike Load, errors from
        ' deleting, creating or serializing reach the caller.
        If System.IO.File.Exists(StylePath) Then
            System.IO.File.Delete(StylePath)
        End If

        Dim Stylebinary As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter()
        Using Style_s As System.IO.Stream = System.IO.File.Create(StylePath)
            Stylebinary.Serialize(Style_s, Style)
            Style_s.Close()
        End Using
    End Sub

    <ComponentModel.Category("Combo"),
    ComponentModel.Description("Hiermit wählen Sie den Style der Beschriftungsfelder für Kategorie: Beschriftung-Normal aus.")>
    Public Property Combo_Enabled As JalraTor.Style.ComboStyle

    <ComponentModel.Category("Combo"),
    ComponentModel.Description("Hiermit wählen Sie den Style der Beschriftungsfelder für Kategorie: Beschriftung-Normal aus.")>
    Public Property Combo_Disabled As JalraTor.Style.ComboStyle

    <ComponentModel.Category("Combo"),
    ComponentModel.Description("Hiermit wählen Sie den Style der Beschriftungsfelder für Kategorie: Beschriftung-Normal aus.")>
    Public Property Combo_Focused As JalraTor.Style.ComboStyle
End Class
