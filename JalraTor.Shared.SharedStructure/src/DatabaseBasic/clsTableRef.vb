' Describes a named link from one table's column to a column of a referenced table, with a
' disabled flag and a delete-rule text.
Namespace DatabaseBasic
    Public Class clsTableRef
        Public Property Name As String
        Public Property TableName As String
        Public Property TableColumnName As String
        Public Property RefTableName As String
        Public Property RefTableColumnName As String
        Public Property IsDisable As Boolean
        Public Property DeleteRefType As String
    End Class
End Namespace
