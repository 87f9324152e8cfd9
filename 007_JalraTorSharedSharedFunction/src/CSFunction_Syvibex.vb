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
            ' Only the target is trimmed and lowercased, so prefixes must already be lowercase.
            ' Prefix "ab" allows " AB12", and an empty prefix allows every group.
            Return UserMaterialGroups.Where(Function(obj) TargetMaterialGroup.Trim.ToLower.StartsWith(obj)).Any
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
        ' Empty entries are dropped but the others are not trimmed, so "ab; cd" yields " cd",
        ' which never matches.
        If Not String.IsNullOrWhiteSpace(UserMaterialGroups) Then liste = UserMaterialGroups.Split(New String() {";"}, StringSplitOptions.RemoveEmptyEntries).ToList

        Return IsMaterialGroupOkayForUserMaterialGroup(TargetMaterialGroup, liste)
    End Function
End Class
