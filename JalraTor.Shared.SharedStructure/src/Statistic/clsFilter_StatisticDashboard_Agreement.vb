' Carries an optional start date and an optional end date, and either one may be left as Nothing.
Namespace Statistic

    Public Class clsFilter_StatisticDashboard_Agreement
        Public Sub New()

        End Sub
        Public Property StartDate As System.Nullable(Of Date)
        Public Property EndDate As System.Nullable(Of Date)
    End Class

End Namespace
