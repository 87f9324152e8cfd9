' Pairs an extra-information kind with an untyped value for a meeting. It can be cloned through
' ICloneable or through a typed helper.
Namespace Calendar

Public Class clsMeetingAddInfo
    Implements ICloneable

    Public Type As enumMeetingAddInfoType = enumMeetingAddInfoType.None
    Public Value As Object = Nothing

    Public Sub New()
    End Sub

    Public Sub New(Type As enumMeetingAddInfoType, Value As Object)
        Me.Value = Value
        Me.Type = Type
    End Sub

    ''' <summary>
    ''' Typed wrapper for Friend callers that avoids casting the Object result of Clone.
    ''' </summary>
    Friend Function _Clone() As clsMeetingAddInfo
        Return DirectCast(Clone(), clsMeetingAddInfo)
    End Function

    Public Function Clone() As Object Implements ICloneable.Clone
        ' Value is copied by reference, so a reference-type value is shared by the original and
        ' the copy.
        Return New clsMeetingAddInfo With {
            .Type = Type,
            .Value = Value
        }
    End Function
End Class
End Namespace
