' Declares two value types, for a message and its per-recipient read and handled status, each
' carrying a clsSaveInfo. Both are marked Obsolete with the error flag set to True, so any code
' that references either one fails to compile.
Partial Public Class CSStructure

    <Obsolete("", True)>
    Public Structure structMessage
        Dim IdKey As Long
        Dim UserIdKey As Long
        Dim SentPointInTime As clsCSDate
        Dim MessageText As String
        Dim clsSaveInfo As clsSaveInfo
    End Structure

    <Obsolete("", True)>
    Public Structure structMessageRecipient
        Dim IdKey As Long
        Dim UserIdKey As Long
        Dim MessageIdKey As Long
        Dim ReadPointInTime As clsCSDate
        Dim MessageHandled As Boolean
        Dim clsSaveInfo As clsSaveInfo
    End Structure
End Class
