' Defines a styled TabControl and TabItem that take part in a fade/blur scheme through the
' iFadeBlur interfaces. Each instance owns a BlurEffect with radius 0, installed as its rendering
' Effect at construction, so it starts unblurred. The tab control also exposes its iFadeBlur items
' as children, letting blur logic elsewhere walk from the container into its tabs.
Imports System.ComponentModel
Imports System.Windows.Media.Effects

Imports JalraTor.Controls.GroundControls.WPF.GlobalClasses

Public Class CSTabControl
    Inherits System.Windows.Controls.TabControl
    Implements GlobalClasses.iFadeBlur
    Implements GlobalClasses.iFadeBlurContainer

#Region " Declarations "

    <System.ComponentModel.Category("JalraTor")>
    Property IsEffectDefaultNull As Boolean =
        False _
        Implements iFadeBlur.IsEffectDefaultNull

    ''' <summary>
    ''' Performance bias and zero radius mean no visible blur until the radius is raised.
    ''' </summary>
    Private _CtrlEffect As New BlurEffect With {
        .RenderingBias = RenderingBias.Performance,
        .Radius = 0.0F
    }

    Property CtrlEffect As BlurEffect _
        Implements iFadeBlur.CtrlEffect

        Get
            Return _CtrlEffect
        End Get

        Set(ByVal value As BlurEffect)

            ' Effect is reassigned only on a real change, keeping CtrlEffect and the rendered
            ' Effect on the same object.
            If Not Object.Equals(value, _CtrlEffect) Then
                _CtrlEffect = value
                Effect = _CtrlEffect

            End If

        End Set

    End Property

    ''' <summary>
    ''' A private explicit implementation that maps the interface's IsEnabled onto the control's own
    ''' IsEnabled.
    ''' </summary>
    Private Property iFadeBlur_IsEnabled() As Boolean _
        Implements iFadeBlur.IsEnabled

        Get
            Return IsEnabled
        End Get

        Set(ByVal value As Boolean)
            IsEnabled = value

        End Set

    End Property

    Public ReadOnly Property FadeBlurControls As IEnumerable(Of iFadeBlur) _
        Implements iFadeBlurContainer.FadeBlurControls

        Get

            ' OfType filters lazily, so only items implementing iFadeBlur, such as CSTabItem, are
            ' returned, and the items are read when the result is enumerated. Plain TabItems or
            ' other content are skipped.
            Return Me.Items.OfType(Of iFadeBlur)

        End Get

    End Property

#End Region

#Region " Constructor "

    Public Sub New()

        ' The style is looked up first, and then the owned blur is attached as Effect.
        SetCsStyle()
        Effect = _CtrlEffect

    End Sub

#End Region

#Region " Methods "

    Protected Sub SetCsStyle()
        Dim strKey = "TabControl_Default"

        WPF.Style.mdlCSStyle.GetStyle(Of CSTabControl)(strKey, Me)

    End Sub

#End Region

End Class

''' <summary>
''' A TabItem with the same owned zero-radius blur and effect mapping as CSTabControl, but without a
''' style lookup or child enumeration.
''' </summary>
Public Class CSTabItem
    Inherits System.Windows.Controls.TabItem
    Implements GlobalClasses.iFadeBlur

#Region " Declarations "

    <System.ComponentModel.Category("JalraTor")>
    Property IsEffectDefaultNull As Boolean =
        False _
        Implements iFadeBlur.IsEffectDefaultNull

    Private _CtrlEffect As New BlurEffect With {
        .RenderingBias = RenderingBias.Performance,
        .Radius = 0.0F
    }

    Property CtrlEffect As BlurEffect _
        Implements iFadeBlur.CtrlEffect

        Get
            Return _CtrlEffect
        End Get

        Set(ByVal value As BlurEffect)

            If Not Object.Equals(value, _CtrlEffect) Then
                _CtrlEffect = value
                Effect = _CtrlEffect

            End If

        End Set

    End Property

    Private Property iFadeBlur_IsEnabled() As Boolean _
        Implements iFadeBlur.IsEnabled

        Get
            Return IsEnabled
        End Get

        Set(ByVal value As Boolean)
            IsEnabled = value

        End Set

    End Property

#End Region

#Region " Constructor "

    Public Sub New()

        ' Attaches the owned blur so CtrlEffect and Effect refer to the same instance from the
        ' start.
        Effect = _CtrlEffect

    End Sub

#End Region

End Class
