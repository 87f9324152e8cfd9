' Remaps an agent id key to a replacement key for one license code and two specific source keys
' only; every other input comes back unchanged.
Namespace CustomerIndividual
Public Class CsFunction_DORLAZA
    ''' <summary>
    ''' Ändert die CurrentAgentIdKey ab
    ''' </summary>
    ''' <param name="CurrentIdkey"></param>
    ''' <param name="License"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function ChangeCurrentAgentIdKeys(ByVal CurrentIdkey As Long, ByVal License As String) As Long
        ' The default result, so that keys without a mapping pass through as given.
        ChangeCurrentAgentIdKeys = CurrentIdkey
        ' Upper-casing makes the license match ignore case, and a Nothing license throws here.
        If License.ToUpper = "0091029A" Then
            If CurrentIdkey = 94571 Then
                ChangeCurrentAgentIdKeys = 208071
            ElseIf CurrentIdkey = 54854 Then
                ChangeCurrentAgentIdKeys = 150733
            End If
        End If

        Return ChangeCurrentAgentIdKeys
    End Function
End Class
End Namespace
