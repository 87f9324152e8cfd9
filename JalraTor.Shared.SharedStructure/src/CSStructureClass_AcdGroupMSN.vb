' Declares a value type that links a group key to one MSN string, together with its own record
' key.
Partial Public Class CSStructure
    Public Structure structAcdGroupMSN
        Dim IdKey As Long
        Dim AcdGroupIdKey As Long
        Dim MSN As String
    End Structure
End Class
