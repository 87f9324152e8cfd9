Public Class CsFunction_Syvibex
    ''' <summary>
    ''' Prüft ob die übergebene MaterialGruppe mit den Benutzerrechten übereinstimmt
    ''' </summary>
    ''' <param name="TargetMaterialGroup"></param>
    ''' <param name="UserMaterialGroups"></param>
    ''' <returns>True = Erlaubt | False = Verboten</returns>
    ''' <remarks>Technik</remarks>
    Public Shared Function IsMaterialGroupOkayForUserMaterialGroup(ByVal TargetMaterialGroup As String, ByVal UserMaterialGroups As List(Of String)) As Boolean
        ' A null or empty list, or a blank target, always denies access.
        If UserMaterialGroups?.Count > 0 AndAlso Not String.IsNullOrWhiteSpace(TargetMaterialGroup) Then
            ' The target is trimmed and lowercased, and each prefix is lowercased as well.
            ' Prefix "ab" allows " AB12", and an empty prefix allows every group.
            Return UserMaterialGroups.Where(Function(obj) TargetMaterialGroup.Trim.ToLower.StartsWith(obj.ToLower)).Any
        End If

        Return False
    End Function
    ''' <summary>
    ''' Prüft ob die übergebene MaterialGruppe mit den Benutzerrechten übereinstimmt
    ''' </summary>
    ''' <param name="TargetMaterialGroup"></param>
    ''' <param name="UserMaterialGroups"></param>
    ''' <returns>True = Erlaubt | False = Verboten</returns>
    ''' <remarks>Technik</remarks>
    Public Shared Function IsMaterialGroupOkayForUserMaterialGroup(ByVal TargetMaterialGroup As String, ByVal UserMaterialGroups As String) As Boolean
        Dim liste As New List(Of String)
        ' Entries are trimmed, so "ab; cd" yields "cd",
        ' and entries that are empty after trimming are dropped.
        If Not String.IsNullOrWhiteSpace(UserMaterialGroups) Then liste = UserMaterialGroups.Split(New String() {";"}, StringSplitOptions.RemoveEmptyEntries).Select(Function(s) s.Trim).Where(Function(s) s.Length > 0).ToList

        Return IsMaterialGroupOkayForUserMaterialGroup(TargetMaterialGroup, liste)
    End Function
End Class
