Imports System.ComponentModel
Imports JalraTor.Forms

''' <summary>
''' Tree view that takes its font, colours and border from the shared ground-control style sheet,
''' with a read-only mode that blocks user check changes and left double clicks. It finds its
''' enclosing container control through the parent chain and, on that container's first layout,
''' rescales its font by the form's scale factor. Focus and selection handlers recolour the selected
''' node so it stays highlighted while focus is elsewhere, and help text for the host is raised
''' through SetHelpText. Dispose sets a flag first, so node teardown does not run the selection
''' handlers.
''' </summary>
Public Class CSTreeView
    Inherits TreeView

#Region "Deklarationen"

    ''' <summary>
    ''' The start value (1,1) is what AutoScaleValue treats as a factor not yet known.
    ''' </summary>
    Private Shadows _AutoScaleValue As New SizeF(1, 1)

    Private HasParentChange As Boolean = False
    Private DoChangeLayout As Boolean = False
    Private HasChangedLayout As Boolean = False

#End Region

#Region "Standardeigenschaften"

    ''' <summary>
    ''' Gets the SchiftFaktor, if the AutoScaleFont is changed
    ''' </summary>
    ''' <value>SizeF</value>
    ''' <returns>SizeF</returns>
    Private Shadows ReadOnly Property AutoScaleValue() As SizeF
        Get
            ' The factor is fetched again on every read until GetScaleValue returns something
            ' other than empty or (1,1). After that, the cached value is reused.
            If _AutoScaleValue.IsEmpty = True Or (_AutoScaleValue.IsEmpty = False AndAlso _AutoScaleValue.Height = 1 AndAlso _AutoScaleValue.Width = 1) Then
                _AutoScaleValue = Form.CSForm.GetScaleValue(Me)
            End If
            Return _AutoScaleValue
        End Get
    End Property

    Private Sub _ParentChanged(sender As Object, e As EventArgs) Handles Me.ParentChanged
        ' Once a container's Layout is hooked, later parent changes are ignored, so the handler is
        ' added only once.
        If HasParentChange = True Then
            Return
        End If
        If TypeOf (sender) Is Control Then
            ' Parent is read late-bound here; a control without a parent has nothing to search
            ' yet.
            If Not sender.Parent Is Nothing Then
                Dim cc As ContainerControl = Form.CSForm.GetContainerControlByBaseControl(CType(sender, Windows.Forms.Control))
                If Not cc Is Nothing Then
                    ' The lambda ignores Layout's arguments; _ContainerControl_Layout itself makes
                    ' sure the rescale runs only once.
                    AddHandler cc.Layout, Sub() _ContainerControl_Layout()
                    HasParentChange = True
                    Return
                Else
                    ' No container was found yet, so the handler moves to the topmost ancestor.
                    ' When that ancestor gets a parent, _ParentChanged runs again with the
                    ' ancestor as sender and retries the search from there.
                    SetParentChangedAddHandler(Me.Parent)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Recurses up the Parent chain and hooks ParentChanged only on the control whose Parent is
    ''' Nothing.
    ''' </summary>
    Private Sub SetParentChangedAddHandler(target As Control)
        If Not target.Parent Is Nothing Then
            SetParentChangedAddHandler(target.Parent)
        Else
            AddHandler target.ParentChanged, AddressOf _ParentChanged
        End If
    End Sub

#End Region

#Region "Delegates"

    Public Delegate Sub SetHelpTextEventHandler(ByVal Text As String)

    Private Delegate Sub TreeViewReadOnlyChangedEventHandler()

#End Region

#Region "Events"

    ''' <summary>
    ''' Carries help text to the host: an empty string while read-only, otherwise the text from
    ''' SetLanguage.
    ''' </summary>
    Public Event SetHelpText As SetHelpTextEventHandler

    ''' <summary>
    ''' Exists only so that the TreeViewReadOnly setter reaches Me_ReadOnlyChanged.
    ''' </summary>
    Private Event TreeViewReadOnlyChanged As TreeViewReadOnlyChangedEventHandler

#End Region

#Region "ToolTip"

    Private WithEvents MeToolTip As New ToolTip

#End Region

#Region "Private Variablen"

    ''' <summary>
    ''' The help text raised on focus and the tooltip text; both are set by SetLanguage.
    ''' </summary>
    Private _TranslationNormal As String
    Private _TranslationToolTipNormal As String

    ''' <summary>
    ''' Set at the start of Dispose and never reset; the selection, click and expand handlers check
    ''' it.
    ''' </summary>
    Private _Disposing As Boolean = False

    Private _TreeViewReadOnly As Boolean = False

    Private _Sorting As Boolean = False

#End Region

#Region "Konstruktor"

    Sub New()
        MyBase.New()
        ' TreeViewReadOnly is still False during construction, so the enabled style is applied.
        SetCsStyle()
    End Sub

#End Region

#Region "Protected Methoden"

    ''' <summary>
    ''' Depth first: children are disposed before their parent. Nodes that do not implement
    ''' IDisposable are only walked.
    ''' </summary>
    Private Sub DisposeNodes(ByVal TCol As TreeNodeCollection)
        If TCol IsNot Nothing AndAlso TCol.Count > 0 Then
            For Each Node As TreeNode In TCol
                DisposeNodes(Node.Nodes)
                If TypeOf Node Is IDisposable Then
                    Dim tmpNode As IDisposable = Node
                    tmpNode.Dispose()
                    tmpNode = Nothing
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Disposes the object
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Must be set before the nodes are touched, so that handlers fired during teardown
            ' exit early and BeforeExpand is cancelled.
            _Disposing = True

            DisposeNodes(MyBase.Nodes)

            MyBase.Nodes.Clear()

            If MeToolTip IsNot Nothing Then
                MeToolTip.Dispose()
                MeToolTip = Nothing
            End If


            ' Any exception during disposal is swallowed, including one from the base call.
            MyBase.Dispose(disposing)
        Catch fehler As Exception
        End Try


    End Sub


#End Region

#Region "Öffentliche Methoden"
    ''' <summary>
    ''' Gets or Sets, that the Treeview is a ReadOnly Treeview
    ''' </summary>
    ''' <value>Boolean</value>
    ''' <returns>Boolean</returns>
    <System.ComponentModel.Category("Northwind")> _
    Public Property TreeViewReadOnly() As Boolean
        Get
            Return _TreeViewReadOnly
        End Get
        Set(ByVal value As Boolean)
            ' Changing the flag does not re-apply fonts or colours; SetCsStyle has to be called
            ' for that. The event only updates the help text.
            _TreeViewReadOnly = value
            RaiseEvent TreeViewReadOnlyChanged()
        End Set
    End Property

    <System.ComponentModel.Category("Northwind")> _
    Public Property Sorting() As Boolean
        Get
            Return _Sorting
        End Get
        Set(ByVal value As Boolean)
            _Sorting = value
            ' Only True triggers a sort; setting False leaves the current order as it is.
            If value = True Then
                Me.Sort()
            End If
        End Set
    End Property

    ''' <summary>
    ''' Setzt den Style der Treeview
    ''' </summary>
    Public Sub SetCsStyle()
        ' The scale factor is read through AutoScaleValue, which may query the form again if the
        ' factor is still unknown.
        If TreeViewReadOnly = True Then
            Me.Font = Form.CSForm.GetScaleFont(CSGroundControlStyles.TreeviewStyle.TreeView_Disabled.Font, AutoScaleValue)
            Me.BackColor = CSGroundControlStyles.TreeviewStyle.TreeView_Disabled.BackColor
            Me.ForeColor = CSGroundControlStyles.TreeviewStyle.TreeView_Disabled.ForeColor
            Me.BorderStyle = CSGroundControlStyles.TreeviewStyle.TreeView_Disabled.BorderStyle
        Else
            Me.Font = Form.CSForm.GetScaleFont(CSGroundControlStyles.TreeviewStyle.TreeView_Enabled.Font, AutoScaleValue)
            Me.BackColor = CSGroundControlStyles.TreeviewStyle.TreeView_Enabled.BackColor
            Me.ForeColor = CSGroundControlStyles.TreeviewStyle.TreeView_Enabled.ForeColor
            Me.BorderStyle = CSGroundControlStyles.TreeviewStyle.TreeView_Enabled.BorderStyle
        End If


        ' Tooltip colours and balloon mode come from the shared style, whatever the read-only
        ' state.
        MeToolTip.BackColor = CSGroundControlStyles.ToolTipStyle.ToolTipBackColor
        MeToolTip.ForeColor = CSGroundControlStyles.ToolTipStyle.ToolTipForeColor
        MeToolTip.IsBalloon = CSGroundControlStyles.ToolTipStyle.ToolTipIsBalloon
    End Sub

    Public Sub SetLanguage(ByVal strTranslationNormal As String, ByVal strTranslationToolTipNormal As String)
        _TranslationNormal = strTranslationNormal
        _TranslationToolTipNormal = strTranslationToolTipNormal

        ' Only the tooltip is applied here; the help text is raised later, on focus or when the
        ' read-only state changes.
        MeToolTip.SetToolTip(Me, _TranslationToolTipNormal)
    End Sub

#End Region


#Region "Private Methoden"

    Private Sub CSTreeView_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles Me.AfterSelect
        If _Disposing Then
            Exit Sub
        End If
        If Not sender.SelectedNode Is Nothing Then
            sender.SelectedNode.BackColor = CSGroundControlStyles.TreeviewStyle.TreeView_Enabled.BackColor
        End If
    End Sub

    Private Sub Me_BeforeCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewCancelEventArgs) Handles Me.BeforeCheck
        If TreeViewReadOnly = True Then
            ' Only user-made checks are cancelled; code that sets Checked directly still works in
            ' read-only mode.
            If e.Action = TreeViewAction.ByMouse Or e.Action = TreeViewAction.ByKeyboard Then e.Cancel = True
        End If
    End Sub

    Private Sub CSTreeView_BeforeExpand(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewCancelEventArgs) Handles Me.BeforeExpand
        ' Expansion is allowed unless the control is being disposed.
        e.Cancel = _Disposing
    End Sub

    Private Sub CSTreeView_BeforeSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewCancelEventArgs) Handles Me.BeforeSelect
        If _Disposing Then
            Exit Sub
        End If

        ' BeforeSelect still sees the old SelectedNode, so this resets the node being left, while
        ' AfterSelect resets the newly selected one.
        If Not sender.SelectedNode Is Nothing Then
            sender.SelectedNode.BackColor = CSGroundControlStyles.TreeviewStyle.TreeView_Enabled.BackColor
        End If
    End Sub

    Private Sub CSTreeView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click
        If _Disposing Then
            Exit Sub
        End If

        If Not sender.SelectedNode Is Nothing Then
            sender.SelectedNode.BackColor = CSGroundControlStyles.TreeviewStyle.TreeView_Enabled.BackColor
        End If
    End Sub

    Private Sub Me_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus
        ' In read-only mode no help text is raised on focus.
        If TreeViewReadOnly = False Then RaiseEvent SetHelpText(_TranslationNormal)

        If Not sender.SelectedNode Is Nothing Then
            sender.SelectedNode.BackColor = CSGroundControlStyles.TreeviewStyle.TreeView_Enabled.BackColor
        End If
    End Sub

    Private Sub Me_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LostFocus
        If Not sender.SelectedNode Is Nothing Then
            ' On focus loss the selected node gets the dedicated selected-item colour, so the
            ' selection stays visible; the focus and selection handlers turn it back to the normal
            ' background.
            sender.SelectedNode.BackColor = CSGroundControlStyles.TreeviewStyle.TreeViewNode_SelectedItem_BackgroundColor
        End If
        ' Dispose sets MeToolTip to Nothing, so this check covers focus loss during or after
        ' disposal.
        If Not MeToolTip Is Nothing Then
            MeToolTip.SetToolTip(Me, _TranslationToolTipNormal) : MeToolTip.Hide(Me)
        End If
    End Sub

    Private Sub Me_ReadOnlyChanged() Handles Me.TreeViewReadOnlyChanged
        If TreeViewReadOnly = True Then
            RaiseEvent SetHelpText("")
        Else
            RaiseEvent SetHelpText(_TranslationNormal)
        End If
    End Sub

    Private Sub MeToolTip_Popup(ByVal sender As Object, ByVal e As System.Windows.Forms.PopupEventArgs) Handles MeToolTip.Popup
        ' Popups are suppressed whenever the global style option turns tooltips off.
        e.Cancel = Not Style.StyleSheetOptions.CSStyle.ToolTipShow
    End Sub

    ''' <summary>
    ''' Verhindert den Doppelklick, wenn die Treeview schreibgeschützt ist
    ''' </summary>
    ''' <param name="m">Message</param>
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        If TreeViewReadOnly = True Then
            If m.Msg = 515 Then 'WM_LBUTTONDBLCLK
                ' The message is consumed without reaching the base WndProc, so the native tree
                ' never processes the double click while read-only.
                m.Result = IntPtr.Zero
                Return
            End If
        End If
        MyBase.WndProc(m)
    End Sub

    Private Sub _ContainerControl_Layout()
        ' DoChangeLayout stops re-entry, since setting Font can raise Layout again.
        ' HasChangedLayout limits the rescale to the first layout.
        If DoChangeLayout = True Then Exit Sub
        If HasChangedLayout = True Then Exit Sub
        DoChangeLayout = True
        Dim tmpValue As SizeF = Form.CSForm.GetScaleValue(Me)

        ' Compares a fresh factor with the cached field. If the field is still (1,1) and the fresh
        ' factor is (1.25,1.25), the font is rescaled; if the field already holds the fresh value,
        ' nothing changes.
        If tmpValue <> _AutoScaleValue Then

            ' The current Font is the base of the rescale, not the style-sheet font.
            Me.Font = Form.CSForm.GetScaleFont(Me.Font, AutoScaleValue)
        End If
        DoChangeLayout = False
        HasChangedLayout = True
    End Sub

#End Region

End Class
