Imports System.Windows.Media.Effects

Namespace GlobalClasses

    ''' <summary>
    ''' A control that mdlFadeBlur blurs and disables while its window is loading.
    ''' </summary>
    Public Interface iFadeBlur

        ''' <summary>
        ''' True when the control has no effect of its own: FadeToBlur then gives it a new blur and
        ''' FadeToClear takes it away again.
        ''' </summary>
        Property IsEffectDefaultNull As Boolean

        Property CtrlEffect As BlurEffect

        Property IsEnabled As Boolean

    End Interface

    ''' <summary>
    ''' A control whose children mdlFadeBlur blurs and clears together.
    ''' </summary>
    Public Interface iFadeBlurContainer

        ReadOnly Property FadeBlurControls As IEnumerable(Of iFadeBlur)

    End Interface

End Namespace
