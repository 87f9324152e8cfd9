' Provides a base dialog window whose markup supplies a headline, a content grid and a footer
' split into left, center and right button panels. The IsMessageBox dependency property switches
' the footer, background and headline styles through its change callback. Assigning Buttons
' rebuilds the footer panels from clsDialogButton descriptions on the UI thread. The generic
' subclass creates a content control of type T inside the content grid during construction, and
' its constructors can prefill close or okay/cancel buttons.
Imports System.Windows
Imports System.Windows.Controls
Imports JalraTor.Controls.GroundControls.WPF.Window.Dialog

Namespace Window


    Partial Public MustInherit Class CSWindow_SingleContent
        Inherits CSWindow

        ''' <summary>
        ''' Indiziert ob in diesem Fenster eine MessageBox ist
        ''' </summary>
        ''' <remarks>Daraufhin wird das Fenster etwas anders optisch angepasst, da die MessageBox inhaltlich nichts "Produktives" oder "statisches" enthält.</remarks>
        Public Property IsMessageBox As Boolean
            Get
                Return GetValue(IsMessageBoxProperty)
            End Get
            Set(value As Boolean)
                Me._SetValue(IsMessageBoxProperty, value, "IsMessageBox", Nothing)
            End Set
        End Property
        ''' <summary>
        ''' No default value is given, so False applies. The callback fires only on an actual
        ''' change, so a new window does not run ChangeDisplayTypes until IsMessageBox is set to
        ''' True.
        ''' </summary>
        Public Shared Property IsMessageBoxProperty As DependencyProperty = DependencyProperty.Register("IsMessageBox", GetType(Boolean), GetType(CSWindow_SingleContent), New PropertyMetadata(AddressOf IsMessageBox_Changed))
        Private Shared Sub IsMessageBox_Changed(ByVal d As DependencyObject, ByVal e As DependencyPropertyChangedEventArgs)
            If TypeOf d Is CSWindow_SingleContent Then
                Dim obj As CSWindow_SingleContent = TryCast(d, CSWindow_SingleContent)
                obj.ChangeDisplayTypes()
            End If
        End Sub
        ''' <summary>
        ''' Relies on grdFooter, grdBackground and lblHeadLine existing, which holds once
        ''' InitializeComponent has run in the constructor.
        ''' </summary>
        Protected Overridable Sub ChangeDisplayTypes()
            If IsMessageBox = True Then
                Me.grdFooter.GridArt = enumGridArt.Functions_Highlighted
                Me.grdBackground.GridArt = enumGridArt.MessageBoxBackground
                Me.lblHeadLine.LabelArt = enumLabelArt.MessageBoxHeadline
            Else
                Me.grdFooter.GridArt = enumGridArt.Functions
                Me.grdBackground.GridArt = enumGridArt.Background
                Me.lblHeadLine.LabelArt = enumLabelArt.Headline
            End If
        End Sub


        Public Sub New()
            InitializeComponent()
            ' Because this is overridable and called here, a subclass override runs before that
            ' subclass's own constructor body. It can rely on markup elements but not on state
            ' that derived constructors set.
            CSInitializeComponent()
        End Sub

        Public Overridable Sub CSInitializeComponent()
            If Not (Me.lblHeadLine Is Nothing) Then
                Me.HeaderLabel = Me.lblHeadLine
            End If
        End Sub

        ''' <summary>
        ''' Every assignment clears and refills the footer, even when the same collection is
        ''' assigned again. Later changes to the collection do not appear until Buttons is set
        ''' again.
        ''' </summary>
        Private _Buttons As IEnumerable(Of clsDialogButton)
        Public Property Buttons As IEnumerable(Of clsDialogButton)
            Get
                Return Me._Buttons
            End Get
            Set(value As IEnumerable(Of clsDialogButton))
                Me._Buttons = value
                ReloadButtons()
            End Set
        End Property
        Private Sub ReloadButtons()
            If (Not Dispatcher.CheckAccess) Then
                ' Invoke is synchronous, so the setter returns only after the footer has been
                ' rebuilt; the re-entered call then takes the Else branch.
                Dispatcher.Invoke(Sub() ReloadButtons())
            Else
                Me.spnlFooterLeft.Children.Clear()
                Me.spnlFooterCenter.Children.Clear()
                Me.spnlFooterRight.Children.Clear()
                ' Each button goes into the panel that matches its Position, ordered by
                ' PositionIndex; for example, Right buttons with indices 1 and 0 are added as 0,
                ' then 1. A Position other than Left, Center or Right is not added to any panel.
                If Not Me.Buttons Is Nothing AndAlso Me.Buttons.Count > 0 Then
                    For Each buttonelement As JalraTor.Controls.GroundControls.WPF.Window.Dialog.clsDialogButton In Me.Buttons.Where(Function(obj) obj.Position = JalraTor.Controls.GroundControls.WPF.Window.Dialog.enumDialogButtonPosition.Left).OrderBy(Function(obj) obj.PositionIndex)
                        Me.spnlFooterLeft.Children.Add(buttonelement.GetNewButton)
                    Next
                    For Each buttonelement As JalraTor.Controls.GroundControls.WPF.Window.Dialog.clsDialogButton In Me.Buttons.Where(Function(obj) obj.Position = JalraTor.Controls.GroundControls.WPF.Window.Dialog.enumDialogButtonPosition.Center).OrderBy(Function(obj) obj.PositionIndex)
                        Me.spnlFooterCenter.Children.Add(buttonelement.GetNewButton)
                    Next
                    For Each buttonelement As JalraTor.Controls.GroundControls.WPF.Window.Dialog.clsDialogButton In Me.Buttons.Where(Function(obj) obj.Position = JalraTor.Controls.GroundControls.WPF.Window.Dialog.enumDialogButtonPosition.Right).OrderBy(Function(obj) obj.PositionIndex)
                        Me.spnlFooterRight.Children.Add(buttonelement.GetNewButton)
                    Next
                End If
            End If
        End Sub
    End Class

    ''' <summary>
    ''' T needs a public parameterless constructor, because the content is created by reflection and
    ''' GetConstructor returns Nothing otherwise.
    ''' </summary>
    Public Class CSWindow_SingleContentWithControl(Of T As FrameworkElement)
        Inherits CSWindow_SingleContent

        Friend WithEvents _ContentItem As T
        Public ReadOnly Property ContentItem As T
            Get
                Return Me._ContentItem
            End Get
        End Property

        Public Sub New()
            MyBase.New()
        End Sub
        Public Sub New(WithClose As Boolean, Optional withOkayCancel As Boolean = False)
            MyBase.New()

            ' When WithClose is False, no buttons are set and withOkayCancel is ignored. Otherwise
            ' the right panel gets either an okay button at index 0 and a cancel button at index
            ' 1, or a single close button.
            If WithClose = True Then
                If withOkayCancel = True Then
                    Buttons = New List(Of clsDialogButton)(
                       New clsDialogButton() {
                       New clsDialogButton() With {.Ac = Sub()
                                                         ' WPF allows DialogResult only on a window opened
                                                         ' with ShowDialog, so these buttons assume modal
                                                         ' use, and True or False becomes the ShowDialog
                                                         ' result.
                                                         DialogResult = True
                                                         Close()
                                                     End Sub,
                                                     .Position = enumDialogButtonPosition.Right,
                                                     .PositionIndex = 0,
                                                     .Text = "...Okay",
                                                     .Visibility = Visibility.Visible},
                       New clsDialogButton() With {.Ac = Sub()
                                                         DialogResult = False
                                                         Close()
                                                     End Sub,
                                                     .Position = enumDialogButtonPosition.Right,
                                                     .PositionIndex = 1,
                                                     .Text = "...Abbrechen",
                                                     .Visibility = Visibility.Visible}
                       })
                Else
                    Buttons = New List(Of clsDialogButton)(
                       New clsDialogButton() {
                       New clsDialogButton() With {.Ac = Sub()
                                                         Close()
                                                     End Sub,
                                                     .Position = enumDialogButtonPosition.Right,
                                                     .PositionIndex = 0,
                                                     .Text = "...schliessen",
                                                     .Visibility = Visibility.Visible}
                       })
                End If
            End If
        End Sub
        Public Sub New(Buttons As IEnumerable(Of clsDialogButton))
            MyBase.New()
            ' Assigning the property rather than the field triggers the footer rebuild; passing
            ' Nothing leaves all three panels empty.
            Me.Buttons = Buttons

        End Sub

        Public Overrides Sub CSInitializeComponent()
            MyBase.CSInitializeComponent()
            ' This runs from the base constructor, before any constructor body of this class, so
            ' the field is normally still Nothing here. The check keeps a second call from adding
            ' another instance.
            If Me._ContentItem Is Nothing Then
                Me._ContentItem = CType(GetType(T).GetConstructor(New Type() {}).Invoke(New Object() {}), T)

                ' The new control gets a 5-pixel margin and the name ctrlContent before it is
                ' added to grdContent.
                Me._ContentItem.Margin = New Thickness(5)
                Me._ContentItem.Name = "ctrlContent"
                Me.grdContent.Children.Add(Me._ContentItem)

            End If
        End Sub
    End Class

End Namespace
