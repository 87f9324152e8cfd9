' Provides a base WPF window that reports property changes, carries a blur effect used for fading,
' can bind a header label to its Title, and shows a shared status panel while work is loading.
' BeginLoading and EndLoading are the paired entry points: they set IsLoading, pass the window and
' its dispatcher to the fade helpers, then add or remove the lazily built LoadingPanel inside
' LoadingTarget. The shared StartLoading, EndLoading and GetLoadingPanel overloads climb from any
' element to its root through GetMaxParent and act only when that root is a CSWindow. Work on UI
' objects is marshalled to the window's dispatcher when it is called from another thread.
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Runtime.CompilerServices
Imports System.Windows
Imports System.Windows.Controls
Imports CSApplication = JalraTor.Controls.GroundControls.WPF.Application.CSApplication
Imports Microsoft.WindowsAPICodePack.Shell.PropertySystem
Imports System.Windows.Input
Imports System.Windows.Media.Effects
Imports JalraTor.Controls.GroundControls.WPF.GlobalClasses
Imports JalraTor.Controls.GroundControls.WPF.Controll

Namespace Window
''' <summary>
''' CSWindow base window
''' </summary>


Public Class CSWindow
    Inherits System.Windows.Window
    Implements iFadeBlur, iFadeBlurContainer, INotifyPropertyChanged

    ''' <summary>
    ''' Raised by OnNotifyPropertyChangedChanged, which both setter helpers call only after a new
    ''' value has actually been stored.
    ''' </summary>
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Writes a dependency property of this window only when the default equality comparer of T
    ''' finds the current value different, then runs onChanged and raises PropertyChanged under the
    ''' caller's member name. It returns False for a null descriptor or an equal value, and no
    ''' notification fires in either case. The descriptor is taken ByRef but is not reassigned here.
    ''' </summary>
    Protected Function _SetValue(Of T)(ByRef backingStore As DependencyProperty,
                         value As T,
                         <CallerMemberName> Optional propertyName As String = "",
                         Optional onChanged As Action = Nothing) As Boolean
        If backingStore IsNot Nothing Then
            If EqualityComparer(Of T).Default.Equals(Me.GetValue(backingStore), value) Then
                Return False
            End If

            Me.SetValue(backingStore, value)

            ' onChanged runs before the event, so listeners already see any side effects it
            ' applies.
            onChanged?.Invoke()
            Me.OnNotifyPropertyChangedChanged(propertyName)

            Return True
        Else
            Return False
        End If
    End Function


    ''' <summary>
    ''' Same compare-store-notify sequence as _SetValue, but for a plain backing field that is
    ''' written through ByRef. For example, setting 5 over 5 returns False and raises nothing.
    ''' </summary>
    Protected Function SetProperty(Of T)(ByRef backingStore As T,
                         value As T,
                         <CallerMemberName> Optional propertyName As String = "",
                         Optional onChanged As Action = Nothing) As Boolean
        If EqualityComparer(Of T).Default.Equals(backingStore, value) Then
            Return False
        End If

        backingStore = value

        onChanged?.Invoke()
        Me.OnNotifyPropertyChangedChanged(propertyName)

        Return True
    End Function

    Protected Sub OnNotifyPropertyChangedChanged(<CallerMemberName> Optional propertyName As String = "")
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub


#Region "Fade and Blur"
    <System.ComponentModel.Category("Sample Vendor")>
    Public Property IsEffectDefaultNull As Boolean = False Implements iFadeBlur.IsEffectDefaultNull

    ''' <summary>
    ''' Child fade targets exposed through iFadeBlurContainer. The field stays Nothing until
    ''' SetFadeBlurControls replaces it, for example from StartLoading.
    ''' </summary>
    Protected _FadeBlurControls As IEnumerable(Of iFadeBlur) = Nothing
    Public Overridable ReadOnly Property FadeBlurControls As IEnumerable(Of iFadeBlur) Implements iFadeBlurContainer.FadeBlurControls
        Get
            Return _FadeBlurControls
        End Get
    End Property
    Public Sub SetFadeBlurControls(ByVal value As IEnumerable(Of iFadeBlur))
        _FadeBlurControls = value
    End Sub

    ''' <summary>
    ''' Starts with radius 0, so the window looks unblurred until a fade helper changes the radius.
    ''' </summary>
    Private _CtrlEffect As BlurEffect = New BlurEffect() With {
        .RenderingBias = RenderingBias.Performance,
        .Radius = 0D
    }
    Public Overridable Property CtrlEffect As BlurEffect Implements iFadeBlur.CtrlEffect
        Get
            Return _CtrlEffect
        End Get
        Set(value As BlurEffect)
            ' The setter also assigns the new effect to Window.Effect, so the rendered effect
            ' follows CtrlEffect. Assigning Nothing, as StartLoading does, removes the window's
            ' blur entirely.
            If Not Object.Equals(value, _CtrlEffect) Then
                _CtrlEffect = value
                Me.Effect = _CtrlEffect
            End If
        End Set
    End Property

    ''' <summary>
    ''' Maps iFadeBlur.IsEnabled onto the window's own IsEnabled, so code that works through the
    ''' interface enables or disables the real window.
    ''' </summary>
    Private Property _IsEnabled As Boolean Implements iFadeBlur.IsEnabled
        Get
            Return IsEnabled
        End Get
        Set(value As Boolean)
            IsEnabled = value
        End Set
    End Property


    Public Sub New()
        ' The parameterless constructor always loads the style.
        MyClass.New(True)
    End Sub
    ''' <summary>
    ''' With WithLoadStyle False, the window's Resources are left as they are. In both cases Effect
    ''' is set to the initial zero-radius blur, so CtrlEffect and Effect start out as the same
    ''' object.
    ''' </summary>
    Public Sub New(WithLoadStyle As Boolean)


        If WithLoadStyle Then
            Me.LoadStyle()
        End If

        'setup blur
        Me.Effect = Me._CtrlEffect
    End Sub
#End Region


#Region "Title"
    ''' <summary>
    ''' Defaults to True, so a header label is bound to Title as soon as it is assigned.
    ''' </summary>
    Private _WithHeaderLabelBindingTitle As Boolean = True
    Public Property WithHeaderLabelBindingTitle As Boolean
        Get
            Return _WithHeaderLabelBindingTitle
        End Get
        Set(value As Boolean)
            If Not Object.Equals(value, _WithHeaderLabelBindingTitle) Then
                _WithHeaderLabelBindingTitle = value
                SetHeaderLabelBinding()
            End If
        End Set
    End Property


    ''' <summary>
    ''' Declared WithEvents, so the MouseDown and MouseDoubleClick handlers below follow whichever
    ''' label is currently assigned. Replacing the label detaches them from the previous one.
    ''' </summary>
    Private WithEvents _HeaderLabel As CSLabel = Nothing
    Public Property HeaderLabel As CSLabel
        Get
            Return _HeaderLabel
        End Get
        Set(value As CSLabel)
            If Not Object.Equals(value, _HeaderLabel) Then
                _HeaderLabel = value
                SetHeaderLabelBinding()
            End If
        End Set
    End Property


    ''' <summary>
    ''' Calls itself again on the dispatcher thread when it is entered from another thread. With
    ''' binding enabled and a label present, it binds the label's Content to this window's Title,
    ''' with the window as explicit source. Otherwise it clears the Content binding only when that
    ''' binding's source is this window, so a binding set up elsewhere survives.
    ''' </summary>
    Private Sub SetHeaderLabelBinding()
        If Not Me.Dispatcher.CheckAccess Then
            Me.Dispatcher.Invoke(Sub() SetHeaderLabelBinding())
        Else

            If WithHeaderLabelBindingTitle AndAlso _HeaderLabel IsNot Nothing Then
                ' An existing DataContext is kept. The "Title" path still resolves against this
                ' window, which is set as the binding source.
                If _HeaderLabel.DataContext Is Nothing Then _HeaderLabel.DataContext = Me
                _HeaderLabel.SetBinding(ContentControl.ContentProperty, New System.Windows.Data.Binding("Title") With {.Source = Me})
            ElseIf _HeaderLabel IsNot Nothing AndAlso System.Windows.Data.BindingOperations.GetBinding(_HeaderLabel, ContentControl.ContentProperty)?.Source Is Me Then
                System.Windows.Data.BindingOperations.ClearBinding(_HeaderLabel, ContentControl.ContentProperty)
            End If
        End If
    End Sub
#End Region

#Region "load and unload of styles"


    ''' <summary>
    ''' Loads the Style.
    ''' </summary>
    Public Sub LoadStyle()

        ' When the running application is a CSApplication, this window's Resources are left
        ' untouched. Otherwise the shared style is loaded into them, including when no application
        ' object exists.
        If System.Windows.Application.Current Is Nothing OrElse Not TypeOf (System.Windows.Application.Current) Is CSApplication Then
            Global.JalraTor.Controls.GroundControls.WPF.Style.mdlCSStyle.LoadStyle(Me.Resources)
        End If

    End Sub

#End Region

#Region "Loading"


    ''' <summary>
    ''' The container that BeginLoading adds the panel to and EndLoading removes it from. Every
    ''' shared StartLoading or EndLoading call overwrites it.
    ''' </summary>
    Private _LoadingTarget As FrameworkElement = Nothing
    Public Overridable Property LoadingTarget As FrameworkElement
        Get
            Return _LoadingTarget
        End Get
        Set(value As FrameworkElement)
            _LoadingTarget = value
        End Set
    End Property

    ''' <summary>
    ''' Gets the LoadingPanel.
    ''' </summary>
    Private _LoadingPanel As Global.JalraTor.Controls.GroundControls.WPF.CSStatusDisplay
    ''' <summary>
    ''' Built once on first access and reused afterwards. When it is read from another thread,
    ''' construction is dispatched, so the panel belongs to the window's UI thread. The panel is 350
    ''' by 115, centred, with its cancel button switched off.
    ''' </summary>
    Protected Overridable ReadOnly Property LoadingPanel As Global.JalraTor.Controls.GroundControls.WPF.CSStatusDisplay
        Get
            If _LoadingPanel Is Nothing Then


                If Not Me.Dispatcher.CheckAccess Then
                    Me.Dispatcher.Invoke(Sub()
                                             _LoadingPanel = New Global.JalraTor.Controls.GroundControls.WPF.CSStatusDisplay() With
                                              {
                                                  .CancelButtonTrue = False,
                                                  .VerticalAlignment = VerticalAlignment.Center,
                                                  .HorizontalAlignment = HorizontalAlignment.Center,
                                                  .Height = 115,
                                                  .Width = 350
                                              }
                                         End Sub)
                Else
                    _LoadingPanel = New Global.JalraTor.Controls.GroundControls.WPF.CSStatusDisplay() With
                                              {
                                                  .CancelButtonTrue = False,
                                                  .VerticalAlignment = VerticalAlignment.Center,
                                                  .HorizontalAlignment = HorizontalAlignment.Center,
                                                  .Height = 115,
                                                  .Width = 350
                                              }
                End If
            End If
            Return _LoadingPanel
        End Get
    End Property


    Protected Property IsLoading As Boolean


    Public Sub BeginLoading()
        Me.IsLoading = True

        ' The fades run before LoadingTarget is checked, so the blur is applied even when no panel
        ' can be shown.
        FadeToBlur(Me, Me.Dispatcher)
        FadeContainerToBlur(Me, Me.Dispatcher)

        'First Add an Control to a Panel
        If Not Me.LoadingTarget Is Nothing AndAlso Not Me.LoadingPanel Is Nothing Then

            ' CSGrid is tested before the general Panel case so the panel can span the whole grid.
            ' For example, 3 row and 2 column definitions give RowSpan 3 and ColumnSpan 2. With no
            ' definitions, the spans keep their defaults.
            If TypeOf Me.LoadingTarget Is CSGrid Then
                Dim TargetControl As CSGrid = LoadingTarget


                If Not Me.Dispatcher.CheckAccess Then
                    Me.Dispatcher.Invoke(Sub()
                                             ' The Contains check keeps repeated BeginLoading
                                             ' calls from adding the same panel twice.
                                             If Not TargetControl.Children.Contains(Me.LoadingPanel) Then
                                                 If TargetControl.RowDefinitions.Count > 0 Then
                                                     CSGrid.SetRowSpan(Me.LoadingPanel, TargetControl.RowDefinitions.Count)
                                                 End If
                                                 If TargetControl.ColumnDefinitions.Count > 0 Then
                                                     CSGrid.SetColumnSpan(Me.LoadingPanel, TargetControl.ColumnDefinitions.Count)
                                                 End If
                                                 TargetControl.Children.Add(Me.LoadingPanel)
                                                 Me.LoadingPanel.BringIntoView()

                                             End If
                                         End Sub)
                Else
                    If Not TargetControl.Children.Contains(Me.LoadingPanel) Then
                        If TargetControl.RowDefinitions.Count > 0 Then
                            CSGrid.SetRowSpan(Me.LoadingPanel, TargetControl.RowDefinitions.Count)
                        End If
                        If TargetControl.ColumnDefinitions.Count > 0 Then
                            CSGrid.SetColumnSpan(Me.LoadingPanel, TargetControl.ColumnDefinitions.Count)
                        End If
                        TargetControl.Children.Add(Me.LoadingPanel)

                    End If
                End If


            ElseIf TypeOf Me.LoadingTarget Is Panel Then
                Dim TargetControl As Panel = Me.LoadingTarget

                If Not Me.Dispatcher.CheckAccess Then
                    Me.Dispatcher.Invoke(Sub()
                                             If Not TargetControl.Children.Contains(Me.LoadingPanel) Then
                                                 TargetControl.Children.Add(Me.LoadingPanel)
                                                 Me.LoadingPanel.BringIntoView()
                                             End If
                                         End Sub)
                Else


                    If Not TargetControl.Children.Contains(Me.LoadingPanel) Then
                        TargetControl.Children.Add(Me.LoadingPanel)
                    End If
                End If


            Else
                ' For any other target type no panel is added, and execution stops here only when
                ' a debugger is attached.
                If Debugger.IsAttached Then Debugger.Break()

            End If
        End If


    End Sub
    ''' <summary>
    ''' Reverses BeginLoading: it clears IsLoading, fades back to clear, and removes the panel if it
    ''' is a child of LoadingTarget. Only the Panel type test decides the removal branch. Calling it
    ''' when the panel was never added does nothing beyond the fades.
    ''' </summary>
    Public Sub EndLoading()
        Me.IsLoading = False

        FadeToClear(Me, Me.Dispatcher)
        FadeContainerToClear(Me, Me.Dispatcher)

        If Not Me.LoadingTarget Is Nothing AndAlso Not Me.LoadingPanel Is Nothing Then
            If TypeOf Me.LoadingTarget Is Panel Then
                Dim TargetControl As Panel = Me.LoadingTarget

                If Not Me.Dispatcher.CheckAccess Then
                    Me.Dispatcher.Invoke(Sub()
                                             If TargetControl.Children.Contains(Me.LoadingPanel) Then
                                                 TargetControl.Children.Remove(Me.LoadingPanel)
                                             End If
                                         End Sub)
                Else
                    If TargetControl.Children.Contains(Me.LoadingPanel) Then
                        TargetControl.Children.Remove(Me.LoadingPanel)
                    End If
                End If

            Else
                If Debugger.IsAttached Then Debugger.Break()

            End If
        End If


    End Sub


#End Region

#Region "User Interaction Handlers"

    ''' <summary>
    ''' Lets the user drag the window by its header label. The label must report IsHeaderOkay and be
    ''' enabled, the left button must be pressed and the right released. The left-button check
    ''' matters because Window.DragMove throws when the primary button is not down.
    ''' </summary>
    Private Sub HeaderLabel_MouseDown(sender As Object, e As System.Windows.Input.MouseButtonEventArgs) Handles _HeaderLabel.MouseDown
        If TypeOf sender Is CSLabel Then
            Dim caLbl = CType(sender, CSLabel)
            If caLbl.IsHeaderOkay AndAlso caLbl.IsEnabled AndAlso
                e.LeftButton = System.Windows.Input.MouseButtonState.Pressed And
                e.RightButton = System.Windows.Input.MouseButtonState.Released Then
                Me.DragMove()
            End If
        End If
    End Sub


    Private Sub HeaderLabel_MouseDoubleClick(sender As Object, e As MouseButtonEventArgs) Handles _HeaderLabel.MouseDoubleClick
        If TypeOf sender Is CSLabel Then
            Dim caLbl = CType(sender, CSLabel)

            If caLbl.IsHeaderOkay AndAlso caLbl.IsEnabled AndAlso e.LeftButton = MouseButtonState.Pressed Then

                ' Toggles between Maximized and Normal. A minimized window counts as not
                ' maximized, so it becomes Maximized.
                If Not Me.WindowState = WindowState.Maximized Then
                    Me.WindowState = WindowState.Maximized
                Else
                    Me.WindowState = WindowState.Normal
                End If
            End If
        End If
    End Sub

#End Region

#Region "static things"

    ''' <summary>
    ''' Finds the root of Element and proceeds only if that root is a CSWindow. It removes the
    ''' window's blur by setting CtrlEffect to Nothing, points LoadingTarget at TargetControl,
    ''' optionally replaces the fade list, then calls BeginLoading. Passing Nothing for
    ''' FadeBlurControls keeps the list set earlier. A null element or a non-CSWindow root does
    ''' nothing.
    ''' </summary>
    Public Shared Sub StartLoading(Element As FrameworkElement, TargetControl As Panel, Optional FadeBlurControls As IEnumerable(Of iFadeBlur) = Nothing)
        If Not Element Is Nothing Then
            Dim w = GetMaxParent(Element)
            If Not w Is Nothing AndAlso TypeOf w Is CSWindow Then
                Dim caWindow = CType(w, CSWindow)
                caWindow.CtrlEffect = Nothing
                caWindow.LoadingTarget = TargetControl
                If Not FadeBlurControls Is Nothing Then caWindow.SetFadeBlurControls(FadeBlurControls)
                caWindow.BeginLoading()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same steps for a CSGrid target, so BeginLoading spans the panel over the grid's rows and
    ''' columns.
    ''' </summary>
    Public Shared Sub StartLoading(Element As FrameworkElement, TargetControl As CSGrid, Optional FadeBlurControls As IEnumerable(Of iFadeBlur) = Nothing)
        If Not Element Is Nothing Then
            Dim w = GetMaxParent(Element)
            If Not w Is Nothing AndAlso TypeOf w Is CSWindow Then
                Dim caWindow = CType(w, CSWindow)
                caWindow.CtrlEffect = Nothing
                caWindow.LoadingTarget = TargetControl
                If Not FadeBlurControls Is Nothing Then caWindow.SetFadeBlurControls(FadeBlurControls)
                caWindow.BeginLoading()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Retargets the root CSWindow and calls its EndLoading. CtrlEffect is not restored here, so an
    ''' effect cleared by StartLoading stays Nothing.
    ''' </summary>
    Public Shared Sub EndLoading(Element As FrameworkElement, TargetControl As Panel)
        If Not Element Is Nothing Then
            Dim w = GetMaxParent(Element)
            If Not w Is Nothing AndAlso TypeOf w Is CSWindow Then
                Dim caWindow = CType(w, CSWindow)
                caWindow.LoadingTarget = TargetControl
                caWindow.EndLoading()
            End If
        End If
    End Sub
    Public Shared Sub EndLoading(Element As FrameworkElement, TargetControl As CSGrid)
        If Not Element Is Nothing Then
            Dim w = GetMaxParent(Element)
            If Not w Is Nothing AndAlso TypeOf w Is CSWindow Then
                Dim caWindow = CType(w, CSWindow)
                caWindow.LoadingTarget = TargetControl
                caWindow.EndLoading()
            End If
        End If
    End Sub


#Disable Warning BC42105 ' Funktion gibt nicht für alle Codepfade einen Wert zurück
#Disable Warning BC42106 ' Funktion gibt nicht für alle Codepfade einen Wert zurück
    ''' <summary>
    '''  Gets the Maxparent of a Item
    ''' </summary>
    ''' <param name="Item"></param>
    ''' <returns></returns>
    Public Shared Function GetMaxParent(ByVal Item As FrameworkElement)
        ' Climbs logical Parent links recursively while each parent is a FrameworkElement. It
        ' returns the first element that has no Parent, or else the first parent that is not a
        ' FrameworkElement, unchanged. For example, Button in Grid in CSWindow goes Button, then
        ' Grid, then the window, whose Parent is Nothing, so the window is returned. The function
        ' has no declared return type, so callers receive Object and test it with TypeOf.
        If Not Item Is Nothing Then
            If Not Item.Parent Is Nothing Then
                If TypeOf Item.Parent Is FrameworkElement Then
                    Return GetMaxParent(CType(Item.Parent, FrameworkElement))
                Else
                    Return Item.Parent
                End If
            Else
                Return Item
            End If
        End If
    End Function
#Enable Warning BC42106 ' Funktion gibt nicht für alle Codepfade einen Wert zurück
#Enable Warning BC42105 ' Funktion gibt nicht für alle Codepfade einen Wert zurück
    ''' <summary>
    ''' Returns the root window's LoadingPanel, creating it on this first access if needed, or
    ''' Nothing when Element is null or its root is not a CSWindow.
    ''' </summary>
    Public Shared Function GetLoadingPanel(ByVal Element As FrameworkElement) As Global.JalraTor.Controls.GroundControls.WPF.CSStatusDisplay
        Dim ReturnValue As Global.JalraTor.Controls.GroundControls.WPF.CSStatusDisplay = Nothing
        If Not Element Is Nothing Then
            Dim w = GetMaxParent(Element)
            If Not w Is Nothing AndAlso TypeOf w Is CSWindow Then
                Dim caWindow = CType(w, CSWindow)
                ReturnValue = caWindow.LoadingPanel
            End If
        End If
        Return ReturnValue
    End Function

#End Region

    ''' <summary>
    ''' When F1 is released and not yet handled, resizes the window to half the primary screen and
    ''' centres it, in device-independent units. For example, 1920 by 1080 gives 960 by 540 at Left
    ''' 480 and Top 270. Marking the event handled stops handlers further along the route from
    ''' acting on it.
    ''' </summary>
    Private Sub CSWindow_KeyUp(sender As Object, e As KeyEventArgs) Handles Me.KeyUp
        If Not e.Handled Then
            Select Case e.Key
                Case Key.F1

                    'Testmodus

                    ' Get the width and height of the primary monitor
                    Dim monitorWidth As Double = System.Windows.SystemParameters.PrimaryScreenWidth
                    Dim monitorHeight As Double = System.Windows.SystemParameters.PrimaryScreenHeight
                    Me.Width = monitorWidth / 2
                    Me.Height = monitorHeight / 2
                    Me.Left = monitorWidth / 4
                    Me.Top = monitorHeight / 4

                    e.Handled = True
            End Select
        End If
    End Sub

End Class
End Namespace
