' Dims controls by blurring and disabling them, and restores them by clearing the blur and
' re-enabling them. Each routine first hops to the given dispatcher when called from another
' thread, then reruns itself there. The container versions loop over FadeBlurControls and call
' FadeToBlur or FadeToClear on each item. A control is changed only if it has an effect or is
' flagged IsEffectDefaultNull, and after each change DoEvents lets the dispatcher render it before
' the next item.
Option Strict On
Option Explicit On

Imports System.Windows.Media.Effects
Imports System.Windows.Threading

Namespace GlobalClasses
    Public Module mdlFadeBlur

        Public Sub FadeContainerToBlur(ByVal Container As iFadeBlurContainer,
                                        ByVal Dispatcher As System.Windows.Threading.Dispatcher)

            ' A Nothing dispatcher skips marshalling, and the work then runs on the calling
            ' thread.
            If Not Dispatcher Is Nothing AndAlso Not Dispatcher.CheckAccess() Then
                Dispatcher.Invoke(Sub() FadeContainerToBlur(Container, Dispatcher))
            Else

                If Not Container Is Nothing AndAlso Not Container.FadeBlurControls Is Nothing AndAlso Container.FadeBlurControls.Count > 0 Then

                    For Each fItem In Container.FadeBlurControls

                        FadeToBlur(fItem, Dispatcher)

                    Next

                End If

            End If


        End Sub

        Public Sub FadeToBlur(ByVal Ctrl As iFadeBlur,
                                ByVal Dispatcher As System.Windows.Threading.Dispatcher)

            If Not Dispatcher Is Nothing AndAlso Not Dispatcher.CheckAccess() Then
                Dispatcher.Invoke(Sub() FadeToBlur(Ctrl, Dispatcher))
            Else

                ' Controls that have no effect and are not flagged IsEffectDefaultNull are skipped
                ' entirely, so they stay enabled and unblurred.
                If Not Ctrl Is Nothing AndAlso
                    (Not Ctrl.CtrlEffect Is Nothing Or Ctrl.IsEffectDefaultNull = True) Then

                    'Blur Effect
                    If Ctrl.IsEffectDefaultNull = True Then

                        ' A control with no default effect gets a new blur here, and FadeToClear
                        ' later sets its effect back to Nothing, so it returns to having no
                        ' effect.
                        Ctrl.CtrlEffect = New BlurEffect() With {.Radius = 5.0, .RenderingBias = System.Windows.Media.Effects.RenderingBias.Performance}

                    ElseIf Not Ctrl.CtrlEffect Is Nothing Then

                        ' An existing effect is kept and only its radius changes: 5 here and 0 in
                        ' FadeToClear.
                        Ctrl.CtrlEffect.Radius = 5.0

                    End If

                    'Disabled ffür Blur and Background ColorChange
                    Ctrl.IsEnabled = False
                    ' Waits for pending rendering so the blur and disabled look appear before the
                    ' next control in a container loop is processed.
                    DoEvents()


                End If

            End If

        End Sub

        Public Sub FadeContainerToClear(ByVal Container As iFadeBlurContainer,
                                        ByVal Dispatcher As System.Windows.Threading.Dispatcher)

            If Not Dispatcher Is Nothing AndAlso Not Dispatcher.CheckAccess() Then
                Dispatcher.Invoke(Sub() FadeContainerToClear(Container, Dispatcher))
            Else

                If Not Container Is Nothing AndAlso Not Container.FadeBlurControls Is Nothing AndAlso Container.FadeBlurControls.Count > 0 Then

                    For Each fItem In Container.FadeBlurControls

                        FadeToClear(fItem, Dispatcher)

                    Next

                End If

            End If


        End Sub

        Public Sub FadeToClear(ByVal Ctrl As iFadeBlur,
                                ByVal Dispatcher As System.Windows.Threading.Dispatcher)

            If Not Dispatcher Is Nothing AndAlso Not Dispatcher.CheckAccess() Then
                Dispatcher.Invoke(Sub() FadeToClear(Ctrl, Dispatcher))
            Else

                If Not Ctrl Is Nothing AndAlso
                    (Not Ctrl.CtrlEffect Is Nothing Or Ctrl.IsEffectDefaultNull = True) Then

                    'Blur Effect
                    If Ctrl.IsEffectDefaultNull = True Then

                        Ctrl.CtrlEffect = Nothing

                    ElseIf Not Ctrl.CtrlEffect Is Nothing Then

                        Ctrl.CtrlEffect.Radius = 0.0

                    End If

                    'Disabled ffür Blur and Background ColorChange
                    Ctrl.IsEnabled = True
                    DoEvents()

                End If

            End If

        End Sub

    End Module
End Namespace
