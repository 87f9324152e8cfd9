' Describes one statistic value together with its value type and entry type, an optional key,
' address fields, a display name and date, and the key and match code of a related main record.
Namespace Statistic

    Public Class clsStatisticEntry
        ''' <summary>
        ''' Zip and FeduralStateKey start as empty strings, while Street, City, DisplayName and
        ''' Main_MatchCode start as Nothing.
        ''' </summary>
        Public Sub New()
            Me.ValueType = enumValueType.None
            Me.Value = Nothing

            Me.EntryType = enumEntryType.None
            Me.IdKey = Nothing
            Me.Zip = String.Empty
            Me.FeduralStateKey = String.Empty
        End Sub
        Public Property ValueType As enumValueType
        Public Property Value As System.Nullable(Of Decimal)

        Public Property EntryType As enumEntryType

        'IDKEY
        Public Property IdKey As System.Nullable(Of Long)

        'ZipCode
        Public Property Zip As String
        Public Property FeduralStateKey As String

        Public Property Street As String
        Public Property City As String

        Public Property DisplayName As String
        Public Property DisplayDate As Date

        Public Property Main_MatchCode As String
        Public Property Main_IdKey As Long

    End Class
End Namespace
