Imports JalraTor.Controls.GroundControls.WPF.GlobalClasses

''' <summary>
''' clsCommandAction, the ICommand that the e-invoice viewer's view model and CSCalendar bind their buttons to.
''' </summary>
Public Class CommandActionTests

    <Fact>
    Public Sub Execute_RunsTheAction_AndCanExecuteFollowsIt()
        Dim count As Integer = 0
        Dim cmd As System.Windows.Input.ICommand = New clsCommandAction(Sub() count += 1)
        Assert.True(cmd.CanExecute(Nothing))
        cmd.Execute("ignored")
        cmd.Execute(Nothing)
        Assert.Equal(2, count)

        Dim empty As System.Windows.Input.ICommand = New clsCommandAction(Nothing)
        Assert.False(empty.CanExecute(Nothing))
        empty.Execute(Nothing)
    End Sub

    <Fact>
    Public Sub GenericExecute_ConvertsTheParameter()
        ' CSCalendar's XAML passes "True"/"False" as text and a cell's Date as Object.
        Dim moves As New List(Of Boolean)
        Dim move As System.Windows.Input.ICommand = New clsCommandAction(Of Boolean)(Sub(b) moves.Add(b))
        move.Execute("False")
        move.Execute("True")
        Assert.Equal({False, True}, moves)

        Dim picked As Date
        Dim pick As System.Windows.Input.ICommand = New clsCommandAction(Of Date)(Sub(d) picked = d)
        pick.Execute(CObj(New Date(2024, 2, 29)))
        Assert.Equal(New Date(2024, 2, 29), picked)

        Assert.Throws(Of InvalidCastException)(Sub() pick.Execute("no date"))
        Assert.False(New clsCommandAction(Of Date)(Nothing).CanExecute(Nothing))
    End Sub

End Class
