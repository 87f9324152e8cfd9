' Wraps a delegate as an ICommand in two forms: a generic one whose action receives the command
' parameter and a plain one that ignores it. Each instance reports itself executable exactly when
' a delegate was supplied, and Execute does nothing otherwise.
Imports System.Windows.Input

Namespace GlobalClasses
Public Class clsCommandAction(Of T)
    Implements ICommand
    Private _Ac As Action(Of T)
    Public Event CanExecuteChanged(sender As Object, e As EventArgs) Implements ICommand.CanExecuteChanged

    Public Sub New(Ac As Action(Of T))
        _Ac = Ac

    End Sub

    Public Sub Execute(parameter As Object) Implements ICommand.Execute
        If _Ac IsNot Nothing Then
            ' The Object parameter is converted to T implicitly, so a command parameter that
            ' cannot convert to T makes this call throw.
            _Ac.Invoke(parameter)
        End If
    End Sub
    Public Function CanExecute(parameter As Object) As Boolean Implements ICommand.CanExecute
        ' _Ac is set only in the constructor, so this answer never changes, and neither class
        ' raises CanExecuteChanged.
        CanExecute = _Ac IsNot Nothing
    End Function
End Class
Public Class clsCommandAction
    Implements ICommand
    Private _Ac As Action
    Public Event CanExecuteChanged(sender As Object, e As EventArgs) Implements ICommand.CanExecuteChanged

    Public Sub New(Ac As Action)
        _Ac = Ac

    End Sub

    Public Sub Execute(parameter As Object) Implements ICommand.Execute
        If _Ac IsNot Nothing Then
            _Ac.Invoke()
        End If
    End Sub
    Public Function CanExecute(parameter As Object) As Boolean Implements ICommand.CanExecute
        Return _Ac IsNot Nothing
    End Function
End Class
End Namespace
