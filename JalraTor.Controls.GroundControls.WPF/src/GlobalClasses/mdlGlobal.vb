' DoEvents queues an empty delegate at Background priority and waits for it, so the dispatcher
' first handles pending higher-priority work such as rendering. Without an Application it does
' nothing.
Option Strict On
Option Explicit On

Imports System.Threading

Namespace GlobalClasses
    Public Module mdlGlobal

        Public Sub DoEvents()
            If Not System.Windows.Application.Current Is Nothing Then
                System.Windows.Application.Current.Dispatcher.Invoke(System.Windows.Threading.DispatcherPriority.Background, New ThreadStart(Sub()
                                                                                                                                               End Sub))
            End If
        End Sub

    End Module
End Namespace
