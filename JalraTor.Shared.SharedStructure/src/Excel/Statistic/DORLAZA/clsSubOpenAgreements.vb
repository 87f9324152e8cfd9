' Holds one agreement's insert date, segment and partner, which clsOpenAgreements lists in
' insert-date order.
Namespace Excel.Statistic.DORLAZA

    Public Class clsSubOpenAgreements

        Public Sub New()
            MyBase.new()
        End Sub

        Public Property InsertDate As Date?
        Public Property SegmentName As String
        Public Property PartnerName As String
    End Class

End Namespace
