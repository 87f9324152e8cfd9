' Three WPF containers (a Panel, a StackPanel and a Grid subclass) choose a named style key from
' their GridArt kind and FunctionActiv flag and pass it, with themselves, to mdlCSStyle.GetStyle.
' Each also exposes a BlurEffect through iFadeBlur, which is assigned to the control's Effect so
' other code can drive the blur. The BackGroundActiv dependency property of all three types routes
' its change callback through CSSharedPanel, which calls back into the matching SetCsStyle. A
' style is applied only when GridArt changes, FunctionActiv is set or BackGroundActiv changes; no
' constructor calls SetCsStyle.
Imports System.ComponentModel
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Markup
Imports JalraTor.Controls.GroundControls.WPF.GlobalClasses
Imports JalraTor.Controls.GroundControls.WPF.Style

#Region "1. CS-Panel"
''' <summary>
''' Holds the one change callback that all three BackGroundActiv registrations share; the private
''' constructor keeps it from being instantiated.
''' </summary>
Public Class CSSharedPanel
    Private Sub New()
    End Sub

    ''' <summary>
    ''' Dispatches on the runtime type because the callback is shared by three unrelated classes;
    ''' any other sender is ignored. SetCsStyle does not read BackGroundActiv, so a toggle
    ''' re-applies the key already implied by GridArt and FunctionActiv.
    ''' </summary>
    Public Shared Sub BackGroundActivChangedHandler(ByVal sender As DependencyObject, ByVal e As DependencyPropertyChangedEventArgs)
        If TypeOf sender Is CSPanel Then
            Dim ChangedPanel As CSPanel = CType(sender, CSPanel)
            ChangedPanel.SetCsStyle()
        ElseIf TypeOf sender Is CSStackPanel Then
            Dim ChangedStackPanel As CSStackPanel = CType(sender, CSStackPanel)
            ChangedStackPanel.SetCsStyle()
        ElseIf TypeOf sender Is CSGrid Then
            Dim ChangedGrid As CSGrid = CType(sender, CSGrid)
            ChangedGrid.SetCsStyle()
        End If
    End Sub
End Class
Public Class CSPanel
    Inherits Panel
    Implements iFadeBlur

    ''' <summary>
    ''' Field initializers run before this body, so _CtrlEffect is already the radius-0 blur when it
    ''' is attached as Effect.
    ''' </summary>
    Public Sub New()
        Me.Effect = _CtrlEffect
    End Sub

    ''' <summary>
    ''' Here this is a plain flag; unlike CSGrid, setting it does not touch CtrlEffect.
    ''' </summary>
    <Category("JalraTor")>
    Public Property IsEffectDefaultNull As Boolean = False Implements iFadeBlur.IsEffectDefaultNull
    ''' <summary>
    ''' A radius of 0 gives no visible blur, so the effect is present from the start without
    ''' changing how the panel looks.
    ''' </summary>
    Private _CtrlEffect As System.Windows.Media.Effects.BlurEffect =
        New System.Windows.Media.Effects.BlurEffect() With
            {
                .RenderingBias = System.Windows.Media.Effects.RenderingBias.Performance,
                .Radius = 0
            }

    ''' <summary>
    ''' Because the same instance is assigned to Effect, changing Radius on the returned object
    ''' shows at once. Assigning a new instance replaces Effect, and Nothing removes it. Setting the
    ''' instance already held does nothing.
    ''' </summary>
    Public Property CtrlEffect As System.Windows.Media.Effects.BlurEffect Implements iFadeBlur.CtrlEffect
        Get
            Return _CtrlEffect
        End Get
        Set(value As System.Windows.Media.Effects.BlurEffect)

            If Not Equals(value, _CtrlEffect) Then
                _CtrlEffect = value
                Me.Effect = _CtrlEffect
            End If
        End Set
    End Property

    ''' <summary>
    ''' Explicit private implementation, so callers using iFadeBlur enable or disable the control
    ''' itself through UIElement.IsEnabled.
    ''' </summary>
    Private Property iFadeBlur_IsEnabled As Boolean Implements iFadeBlur.IsEnabled
        Get
            Return Me.IsEnabled
        End Get

        Set(value As Boolean)
            Me.IsEnabled = value
        End Set
    End Property

    Private _FunctionActiv As Boolean = False
    ''' <summary>
    ''' Schaltet vom Non-Active in den Active Zustand und umgekehrt
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    <Category("JalraTor")>
    Public Property FunctionActiv As Boolean
        Set(value As Boolean)
            ' Unlike GridArt, there is no equality guard, so every assignment re-applies the
            ' style. The flag only changes the key for Functions and Functions_Highlighted.
            _FunctionActiv = value
            SetCsStyle()
        End Set
        Get
            Return _FunctionActiv
        End Get
    End Property

    ''' <summary>
    ''' Registered per owner type with default False; the shared callback runs when WPF sees the
    ''' effective value change.
    ''' </summary>
    Public Shared ReadOnly BackGroundActivProperty As DependencyProperty =
                               DependencyProperty.Register("BackGroundActiv",
                                                           GetType(Boolean),
                                                           GetType(CSPanel),
                                                           New PropertyMetadata(False,
                                                                                New PropertyChangedCallback(AddressOf CSSharedPanel.BackGroundActivChangedHandler)))


    ''' <summary>
    ''' Schaltet vom Default in den BackGround Zustand und umgekehrt
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    <Category("JalraTor")>
    <ConstructorArgument("BackGroundActiv")>
    Public Property BackGroundActiv As Boolean
        Set(value As Boolean)
            ' Bindings and XAML can set the value through SetValue without passing through this
            ' wrapper, so the restyle happens in the registered callback rather than here.
            SetValue(BackGroundActivProperty, value)
        End Set
        Get
            Return CBool(GetValue(BackGroundActivProperty))
        End Get
    End Property

    ''' <summary>
    ''' None falls to Case Else in SetCsStyle, which keeps the key "Panel_Normal".
    ''' </summary>
    Private _GridArt As enumGridArt = enumGridArt.None
    <Category("JalraTor")>
    Public Property GridArt As enumGridArt
        Set(value As enumGridArt)
            ' The guard keeps a repeated assignment of the same kind from re-applying the style.
            If Not Equals(value, _GridArt) Then
                _GridArt = value
                SetCsStyle()
            End If
        End Set
        Get
            Return _GridArt
        End Get
    End Property
    ''' <summary>
    ''' Example: GridArt = Functions_Highlighted with FunctionActiv True gives
    ''' "Panel_FunctionHighlightedActive", and with False gives "Panel_FunctionHighlightedNormal".
    ''' Background and BackgroundWithoutFrame (and their highlighted forms) map to the same keys, so
    ''' they do not differ in style here.
    ''' </summary>
    Public Sub SetCsStyle()
        Dim strStyleKey As String = "Panel_Normal"

        Select Case _GridArt
            Case enumGridArt.Options
                strStyleKey = "Panel_OptionNormal"
            Case enumGridArt.Functions
                If _FunctionActiv Then
                    strStyleKey = "Panel_FunctionActive"
                Else
                    strStyleKey = "Panel_FunctionNormal"
                End If

            Case enumGridArt.Functions_Highlighted
                If _FunctionActiv Then
                    strStyleKey = "Panel_FunctionHighlightedActive"
                Else
                    strStyleKey = "Panel_FunctionHighlightedNormal"
                End If

            Case enumGridArt.Background
                strStyleKey = "Panel_BackGroundNormal"
            Case enumGridArt.Background_Highlighted
                strStyleKey = "Panel_BackGroundHighlighted"
            Case enumGridArt.BackgroundWithoutFrame
                strStyleKey = "Panel_BackGroundNormal"
            Case enumGridArt.BackgroundWithoutFrame_Highlighted
                strStyleKey = "Panel_BackGroundHighlighted"
            Case enumGridArt.GlobalBackground
                strStyleKey = "Panel_BackGroundGlobal"
            Case enumGridArt.LoginBackground
                strStyleKey = "Panel_BackGroundLogin"
            Case enumGridArt.ErrorBackground
                strStyleKey = "Panel_BackGroundError"
            Case enumGridArt.ErrorFunctions
                strStyleKey = "Panel_FunctionError"
            Case enumGridArt.MessageBoxBackground
                strStyleKey = "Panel_BackGroundMessageBox"
            Case enumGridArt.MessageBoxFunctions

                strStyleKey = "Panel_FunctionMessageBox"
            ' None and any value not listed keep the initial "Panel_Normal".
            Case Else

        End Select

        ' The key and this instance go to GetStyle, which is typed as CSPanel; how the key is
        ' resolved and applied is left to that method.
        mdlCSStyle.GetStyle(Of JalraTor.Controls.GroundControls.WPF.CSPanel)(strStyleKey, Me)
    End Sub
End Class
#End Region ' 1.CS-Panel

#Region "2. CS-StackPanel"
''' <summary>
''' Same style and blur contract as CSPanel, but with StackPanel layout.
''' </summary>
Public Class CSStackPanel
    Inherits StackPanel
    Implements iFadeBlur

    ''' <summary>
    ''' Setting this re-applies the style on every assignment and matters only for the two Functions
    ''' kinds.
    ''' </summary>
    Private _FunctionActiv As Boolean = False
    ''' <summary>
    ''' Schaltet vom Non-Active in den Active Zustand und umgekehrt
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    <Category("JalraTor")>
    Public Property FunctionActiv As Boolean
        Set(value As Boolean)
            _FunctionActiv = value
            SetCsStyle()
        End Set
        Get
            Return _FunctionActiv
        End Get
    End Property

    ''' <summary>
    ''' Owner type is CSStackPanel, so this registration is separate from the ones on the other two
    ''' classes, even though they share a name and callback.
    ''' </summary>
    Public Shared ReadOnly BackGroundActivProperty As DependencyProperty =
                               DependencyProperty.Register("BackGroundActiv",
                                                           GetType(Boolean),
                                                           GetType(CSStackPanel),
                                                           New PropertyMetadata(False,
                                                                                New PropertyChangedCallback(AddressOf CSSharedPanel.BackGroundActivChangedHandler)))


    ''' <summary>
    ''' Schaltet vom Default in den BackGround Zustand und umgekehrt
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    <Category("JalraTor")>
    <ConstructorArgument("BackGroundActiv")>
    Public Property BackGroundActiv As Boolean
        Set(value As Boolean)
            ' As in CSPanel, any restyle comes from the callback, not from this wrapper.
            SetValue(BackGroundActivProperty, value)
        End Set
        Get
            Return CBool(GetValue(BackGroundActivProperty))
        End Get
    End Property

    ''' <summary>
    ''' The default None produces "Panel_Normal" until GridArt is changed.
    ''' </summary>
    Private _GridArt As enumGridArt = enumGridArt.None
    <Category("JalraTor")>
    Public Property GridArt As enumGridArt
        Set(value As enumGridArt)
            If Not Equals(value, _GridArt) Then
                _GridArt = value
                SetCsStyle()
            End If
        End Set
        Get
            Return _GridArt
        End Get
    End Property

    ''' <summary>
    ''' Plain flag here; only CSGrid acts on it.
    ''' </summary>
    <Category("JalraTor")>
    Public Property IsEffectDefaultNull As Boolean = False Implements iFadeBlur.IsEffectDefaultNull

    Private _CtrlEffect As System.Windows.Media.Effects.BlurEffect =
        New System.Windows.Media.Effects.BlurEffect() With
            {
                .RenderingBias = System.Windows.Media.Effects.RenderingBias.Performance,
                .Radius = 0
            }

    ''' <summary>
    ''' Effect holds the same instance, so changes to its Radius show directly; assigning Nothing
    ''' removes the blur.
    ''' </summary>
    Public Property CtrlEffect As System.Windows.Media.Effects.BlurEffect Implements iFadeBlur.CtrlEffect
        Get
            Return _CtrlEffect
        End Get
        Set(value As System.Windows.Media.Effects.BlurEffect)

            If Not Equals(value, _CtrlEffect) Then
                _CtrlEffect = value
                Me.Effect = _CtrlEffect
            End If
        End Set
    End Property

    ''' <summary>
    ''' Forwards iFadeBlur.IsEnabled to the control's own IsEnabled.
    ''' </summary>
    Private Property iFadeBlur_IsEnabled As Boolean Implements iFadeBlur.IsEnabled
        Get
            Return Me.IsEnabled
        End Get

        Set(value As Boolean)
            Me.IsEnabled = value
        End Set
    End Property

    ''' <summary>
    ''' Field initializers have already created the zero-radius blur, so it can be attached here
    ''' even though the constructor is declared after the fields.
    ''' </summary>
    Public Sub New()
        Me.Effect = _CtrlEffect
    End Sub

    ''' <summary>
    ''' With no modifier, a Sub in a VB class is Public, so the shared callback can call it.
    ''' </summary>
    Sub SetCsStyle()
        Dim strStyleKey As String = "Panel_Normal"
        Select Case _GridArt
            Case enumGridArt.Options
                strStyleKey = "Panel_OptionNormal"
            Case enumGridArt.Functions
                If _FunctionActiv Then
                    strStyleKey = "Panel_FunctionActive"
                Else
                    strStyleKey = "Panel_FunctionNormal"
                End If

            Case enumGridArt.Functions_Highlighted
                If _FunctionActiv Then
                    strStyleKey = "Panel_FunctionHighlightedActive"
                Else
                    strStyleKey = "Panel_FunctionHighlightedNormal"
                End If

            Case enumGridArt.Background
                strStyleKey = "Panel_BackGroundNormal"
            Case enumGridArt.Background_Highlighted
                strStyleKey = "Panel_BackGroundHighlighted"
            Case enumGridArt.BackgroundWithoutFrame
                strStyleKey = "Panel_BackGroundNormal"
            Case enumGridArt.BackgroundWithoutFrame_Highlighted
                strStyleKey = "Panel_BackGroundHighlighted"
            Case enumGridArt.GlobalBackground
                strStyleKey = "Panel_BackGroundGlobal"
            Case enumGridArt.LoginBackground
                strStyleKey = "Panel_BackGroundLogin"
            Case enumGridArt.ErrorBackground
                strStyleKey = "Panel_BackGroundError"
            Case enumGridArt.ErrorFunctions
                strStyleKey = "Panel_FunctionError"
            Case enumGridArt.MessageBoxBackground
                strStyleKey = "Panel_BackGroundMessageBox"
            Case enumGridArt.MessageBoxFunctions
                strStyleKey = "Panel_FunctionMessageBox"
            ' Unlisted kinds, including None, stay on "Panel_Normal".
            Case Else

        End Select

        ' GetStyle is typed as CSStackPanel here.
        mdlCSStyle.GetStyle(Of JalraTor.Controls.GroundControls.WPF.CSStackPanel)(strStyleKey, Me)
    End Sub

End Class

#End Region '2. CS-StackPanel
#Region "3. CSGrid"
''' <summary>
''' Differs from the other two panels in that the blur field starts as Nothing and
''' IsEffectDefaultNull actively removes an unused blur.
''' </summary>
Public Class CSGrid
    Inherits Grid
    Implements iFadeBlur

    Private _IsEffectDefaultNull As Boolean = False

    <Category("JalraTor")>
    Public Property IsEffectDefaultNull As Boolean Implements iFadeBlur.IsEffectDefaultNull
        Set(value As Boolean)
            ' Switching on drops the effect only if it is still a zero-radius blur, so an active
            ' blur stays. For example, Radius 0 removes the effect, while Radius 5 keeps it.
            ' Switching off does not recreate the effect.
            If Not Equals(_IsEffectDefaultNull, value) Then
                _IsEffectDefaultNull = value

                If value Then
                    If CtrlEffect IsNot Nothing AndAlso CtrlEffect.Radius = 0 Then
                        ' Goes through the CtrlEffect property rather than the field, so Me.Effect
                        ' is cleared as well.
                        CtrlEffect = Nothing
                    End If
                End If
            End If
        End Set
        Get
            Return _IsEffectDefaultNull
        End Get
    End Property

    ''' <summary>
    ''' Stays Nothing until the constructor decides whether a blur is created.
    ''' </summary>
    Private _CtrlEffect As System.Windows.Media.Effects.BlurEffect = Nothing


    Public Property CtrlEffect As System.Windows.Media.Effects.BlurEffect Implements iFadeBlur.CtrlEffect
        Get
            Return _CtrlEffect
        End Get
        Set(value As System.Windows.Media.Effects.BlurEffect)

            ' Reference check; re-assigning the current instance or Nothing when already Nothing
            ' does nothing.
            If Not Equals(value, _CtrlEffect) Then
                _CtrlEffect = value
                Me.Effect = _CtrlEffect
            End If
        End Set
    End Property


    ''' <summary>
    ''' Forwards iFadeBlur.IsEnabled to the Grid's own IsEnabled.
    ''' </summary>
    Private Property iFadeBlur_IsEnabled As Boolean Implements iFadeBlur.IsEnabled
        Get
            Return Me.IsEnabled
        End Get

        Set(value As Boolean)
            Me.IsEnabled = value
        End Set
    End Property

    Public Sub New()

        ' During construction the backing field still holds its initializer False, because XAML or
        ' object initializers set properties only afterwards. The Else branch therefore runs, and
        ' a later IsEffectDefaultNull = True removes the blur through the setter.
        If IsEffectDefaultNull Then
            _CtrlEffect = Nothing
        Else
            ' As in CSPanel and CSStackPanel, Effect is assigned here so that raising the radius
            ' on the current instance shows on the control.
            _CtrlEffect = New System.Windows.Media.Effects.BlurEffect() With
             {
                 .RenderingBias = System.Windows.Media.Effects.RenderingBias.Performance,
                 .Radius = 0
             }
            Me.Effect = _CtrlEffect
        End If
    End Sub

    Private _FunctionActiv As Boolean = False
    ''' <summary>
    ''' Schaltet vom Non-Active in den Active Zustand und umgekehrt
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    <Category("JalraTor")>
    Public Property FunctionActiv As Boolean
        Set(value As Boolean)
            ' Re-applies the style on every assignment; the key differs only for Functions and
            ' Functions_Highlighted.
            _FunctionActiv = value
            SetCsStyle()
        End Set
        Get
            Return _FunctionActiv
        End Get
    End Property
    ''' <summary>
    ''' Owner type CSGrid, default False, with the same shared callback as the other panels.
    ''' </summary>
    Public Shared ReadOnly BackGroundActivProperty As DependencyProperty =
                               DependencyProperty.Register("BackGroundActiv",
                                                           GetType(Boolean),
                                                           GetType(CSGrid),
                                                           New PropertyMetadata(False,
                                                                                New PropertyChangedCallback(AddressOf CSSharedPanel.BackGroundActivChangedHandler)))


    ''' <summary>
    ''' Schaltet vom Default in den BackGround Zustand und umgekehrt
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    <Category("JalraTor")>
    <ConstructorArgument("BackGroundActiv")>
    Public Property BackGroundActiv As Boolean
        Set(value As Boolean)
            ' Restyling is triggered by the callback, because bindings can set the value without
            ' going through this wrapper.
            SetValue(BackGroundActivProperty, value)
        End Set
        Get
            Return CBool(GetValue(BackGroundActivProperty))
        End Get
    End Property

    Private _GridArt As enumGridArt = enumGridArt.None
    <Category("JalraTor")>
    Public Property GridArt As enumGridArt
        Set(value As enumGridArt)
            ' An equality guard means that re-assigning the current kind does not restyle.
            If Not Equals(value, _GridArt) Then
                _GridArt = value
                SetCsStyle()
            End If
        End Set
        Get
            Return _GridArt
        End Get
    End Property

    ''' <summary>
    ''' Uses the same key table as CSPanel; for example, ErrorFunctions gives "Panel_FunctionError"
    ''' whatever FunctionActiv is.
    ''' </summary>
    Public Sub SetCsStyle()
        Dim strStyleKey As String = "Panel_Normal"
        Select Case _GridArt
            Case enumGridArt.Options
                strStyleKey = "Panel_OptionNormal"
            Case enumGridArt.Functions
                If _FunctionActiv Then
                    strStyleKey = "Panel_FunctionActive"
                Else
                    strStyleKey = "Panel_FunctionNormal"
                End If

            Case enumGridArt.Functions_Highlighted
                If _FunctionActiv Then
                    strStyleKey = "Panel_FunctionHighlightedActive"
                Else
                    strStyleKey = "Panel_FunctionHighlightedNormal"
                End If

            Case enumGridArt.Background
                strStyleKey = "Panel_BackGroundNormal"
            Case enumGridArt.Background_Highlighted
                strStyleKey = "Panel_BackGroundHighlighted"
            Case enumGridArt.BackgroundWithoutFrame
                strStyleKey = "Panel_BackGroundNormal"
            Case enumGridArt.BackgroundWithoutFrame_Highlighted
                strStyleKey = "Panel_BackGroundHighlighted"
            Case enumGridArt.GlobalBackground
                strStyleKey = "Panel_BackGroundGlobal"
            Case enumGridArt.LoginBackground
                strStyleKey = "Panel_BackGroundLogin"
            Case enumGridArt.ErrorBackground
                strStyleKey = "Panel_BackGroundError"
            Case enumGridArt.ErrorFunctions
                strStyleKey = "Panel_FunctionError"
            Case enumGridArt.MessageBoxBackground
                strStyleKey = "Panel_BackGroundMessageBox"
            Case enumGridArt.MessageBoxFunctions

                strStyleKey = "Panel_FunctionMessageBox"
            ' None and unlisted kinds leave "Panel_Normal".
            Case Else

        End Select

        ' GetStyle is typed as CSGrid here.
        mdlCSStyle.GetStyle(Of CSGrid)(strStyleKey, Me)
    End Sub
End Class
#End Region '3. CSGrid
