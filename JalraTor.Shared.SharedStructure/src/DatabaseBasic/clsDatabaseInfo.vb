' Identifies a database by key, display name and physical name, with a status that starts as
' ONLINE.
Namespace DatabaseBasic
    Public Class clsDatabaseInfo
        Public Property IdKey As Long
        Public Property Name As String
        Public Property PhysicalName As String
        Public Property Status As enumDatabaseStatus = enumDatabaseStatus.ONLINE
    End Class
End Namespace
