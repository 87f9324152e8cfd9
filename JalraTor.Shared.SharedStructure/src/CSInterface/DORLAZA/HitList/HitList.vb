' Holds ranking tables as lists of name and value entries, one list per period and scope, all
' created empty so a new instance can be filled or serialized straight away. Both classes are
' marked Serializable, and the entry type keeps a parameterless constructor alongside the
' two-argument one.
Namespace CSInterface.DORLAZA.HitList

    <Serializable>
    Public Class clsHallOfFame

        Public Property LstEverBestMonthlyIndi As List(Of clsHallOfFameEntry) = New List(Of clsHallOfFameEntry)
        Public Property LstEverBestYearlyIndi As List(Of clsHallOfFameEntry) = New List(Of clsHallOfFameEntry)
        Public Property LstBestMonthlyDorlazaOverAll As List(Of clsHallOfFameEntry) = New List(Of clsHallOfFameEntry)
        Public Property LstEverBestYearlyDorlazaOverAll As List(Of clsHallOfFameEntry) = New List(Of clsHallOfFameEntry)
        Public Property LstBestDailyDorlazaOverall As List(Of clsHallOfFameEntry) = New List(Of clsHallOfFameEntry)
        Public Property LstBestWeeklyDorlazaOverAll As List(Of clsHallOfFameEntry) = New List(Of clsHallOfFameEntry)

    End Class

    <Serializable>
    Public Class clsHallOfFameEntry

        Public Sub New()

        End Sub

        Public Sub New(ByVal DisplayName As String,
                       ByVal Value As Decimal?)
            Me.DisplayName = DisplayName
            Me.Value = Value
        End Sub

        Public Property DisplayName As String
        ''' <summary>
        ''' Nullable, so an entry can carry a name with no figure.
        ''' </summary>
        Public Property Value As Decimal?
    End Class

End Namespace
