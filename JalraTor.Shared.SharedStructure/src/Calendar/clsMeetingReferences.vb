Namespace Calendar

''' <summary>
''' A record a meeting refers to (customer, agent, distributor or user).
''' </summary>
Public Class clsMeetingReferences
    Implements ICloneable
    Implements iReferences

    Public Property Target_IdKey As Long Implements iReferences.Target_IdKey
    Public Property Target_Name As String = Nothing Implements iReferences.Target_Name
    ''' <summary>
    ''' Type starts as None, so a reference made with the empty constructor names no kind of record
    ''' until Type is set.
    ''' </summary>
    Public Property Type As enumMeetingReferences = enumMeetingReferences.None Implements iReferences.Type

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Target_Name may be left out, and then it stays Nothing.
    ''' </summary>
    Public Sub New(Type As enumMeetingReferences, Target_IdKey As Long, Optional Target_Name As String = Nothing)
        Me.Type = Type
        Me.Target_IdKey = Target_IdKey
        Me.Target_Name = Target_Name
    End Sub

    ''' <summary>
    ''' Returns Clone's result already typed, so callers inside the assembly need no cast.
    ''' </summary>
    Friend Function _Clone() As clsMeetingReferences
        Return DirectCast(Clone(), clsMeetingReferences)
    End Function

    ''' <summary>
    ''' Builds a new instance with the same three values, so setting a property on the copy leaves
    ''' the original unchanged.
    ''' </summary>
    Public Function Clone() As Object Implements ICloneable.Clone
        Return New clsMeetingReferences With {
            .Type = Type,
            .Target_IdKey = Target_IdKey,
            .Target_Name = Target_Name
        }
    End Function
End Class
End Namespace
