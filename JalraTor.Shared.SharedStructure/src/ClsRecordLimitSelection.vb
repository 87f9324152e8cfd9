' Settings that limit how many records a selection returns and in what sort order, with a Clone
' that copies them.
Partial Public Class CSStructure
    Public Class clsRecordLimitSelection
        Implements System.ICloneable

        Public LimitSelection As Boolean = False

        Public Presort As String = ""
        Public enumSort As CSStructure.enumSort = CSStructure.enumSort.Ascending
        Public CountRecords As Integer = 10

        ''' <summary>
        ''' Copies all four fields into a new instance. They are a Boolean, a String, an enum and an
        ''' Integer, so changing the clone never changes the original. The result is typed Object,
        ''' so callers must cast it back to clsRecordLimitSelection.
        ''' </summary>
        Public Overloads Function Clone() As Object Implements ICloneable.Clone
            Dim result As New clsRecordLimitSelection With {
                .LimitSelection = LimitSelection,
                .Presort = Presort,
                .enumSort = enumSort,
                .CountRecords = CountRecords
            }

            Return result
        End Function
    End Class
End Class
