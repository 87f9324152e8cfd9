' Describes a calendar group type by key, name, default duration, colours and source. Clone copies
' the value fields and clones each colour separately.
Namespace Calendar
Public Class clsGroupType
    Implements ICloneable

    ''' <summary>
    ''' -1 is the starting key of an instance that has not been given one.
    ''' </summary>
    Public Property IdKey As Long = -1
    Public Property GroupName As String = ""
    Public Property DefaultDuration As Integer = 30
    Public Property Backcolor As clsColor = Nothing
    Public Property Fontcolor As clsColor = Nothing
    Public Property Source As enumGroupTypeSource = enumGroupTypeSource.None

    Public Overridable Function Clone() As Object Implements ICloneable.Clone
        Dim tmp As New clsGroupType
        With tmp
            .IdKey = IdKey
            .GroupName = GroupName
            .DefaultDuration = DefaultDuration
            .Source = Source

            ' The null-conditional call keeps an unset colour as Nothing in the copy instead of
            ' failing.
            .Backcolor = Backcolor?.Clone
            .Fontcolor = Fontcolor?.Clone
        End With
        Return tmp
    End Function

End Class
End Namespace
