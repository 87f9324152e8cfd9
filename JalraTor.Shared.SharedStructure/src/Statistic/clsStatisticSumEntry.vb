' Groups statistic entries under a year and a month and keeps their total. Setting Entrys stores
' the query, turns it into EntryList and sums the values that are present into Value. The Zip
' subclass adds a postal code and a state key to the same total and to its text form.
Namespace Statistic

    Public Class clsStatisticSumEntry
        Public Sub New()
            Me.Value = 0
        End Sub
        Public Property Year As Integer
        Public Property Month As Integer

        Public Property EntryList As List(Of clsStatisticEntry)
        Public Property Entrys As IQueryable(Of clsStatisticEntry)
            Get
                Return _Entrys
            End Get
            Set(value As IQueryable(Of clsStatisticEntry))
                _Entrys = value
                ' For an empty query, EntryList and Value keep their earlier contents, so a new
                ' instance still has a Value of 0.
                If _Entrys.Any Then
                    Me.EntryList = _Entrys.ToList

                    ' Entries whose Value is Nothing are skipped. For example, the values 5,
                    ' Nothing and 2.5 give a total of 7.5.
                    Dim list = _Entrys.Where(Function(f) f.Value.HasValue).Select(Function(s) s.Value.Value)
                    If list.Any Then
                        Me.Value = list.Sum
                    Else
                        Me.Value = 0
                    End If
                End If
            End Set
        End Property
        Private _Entrys As IQueryable(Of clsStatisticEntry)

        Public Property Value As Decimal

        Public Overrides Function ToString() As String
            Return String.Format("{0}-{1}: {2}", Me.Year, Me.Month, Me.Value)
        End Function

    End Class
    Public Class clsStatisticSumEntryZip
        Inherits clsStatisticSumEntry

        Public Sub New()
            MyBase.New
        End Sub

        Public Property Zip As String
        Public Property FeduralStateKey As String

        Public Overrides Function ToString() As String
            ' The argument indexes differ from the order of the text. Zip and FeduralStateKey
            ' appear in parentheses after the year and month, and the total comes last.
            Return String.Format("{0}-{1}({3}-{4}): {2}", Me.Year, Me.Month, Me.Value, Me.Zip, Me.FeduralStateKey)
        End Function
    End Class

End Namespace
