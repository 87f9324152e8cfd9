Namespace Dashboard
    ''' <summary>
    ''' One dated delivery target of an order, carrying a priority and a grouping number.
    ''' </summary>
    Public Class clsDashboardItemOrderInfoDeliveryDate
        Implements ICloneable

        ''' <summary>
        ''' New entries start at -1 rather than 0, and Clone keeps that value.
        ''' </summary>
        Public Property IdKey As Long = -1

        ''' <summary>
        ''' Gibt die Priorität dieses Datums an.
        ''' </summary>
        Public Property Priority As enumDeliveryDatePriority

        ''' <summary>
        ''' Gibt an, welchen Termin der Kunde gelegt hat.
        ''' </summary>
        Public Property TargetDate As Date?

        ''' <summary>
        ''' Gruppierungsnummer für diesen Datensatz - das kann zB. ein Lieferschein sein.
        ''' </summary>
        Public Property GroupNumber As String

        ''' <summary>
        ''' Copies all four properties. Only the immutable string is shared.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpExpectedDeliverEntry As New clsDashboardItemOrderInfoDeliveryDate

            tmpExpectedDeliverEntry.GroupNumber = GroupNumber
            tmpExpectedDeliverEntry.IdKey = IdKey
            tmpExpectedDeliverEntry.Priority = Priority
            tmpExpectedDeliverEntry.TargetDate = TargetDate

            Return tmpExpectedDeliverEntry
        End Function
    End Class
End Namespace
