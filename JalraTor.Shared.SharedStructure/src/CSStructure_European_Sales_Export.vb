''' <summary>
''' Holds one export row for sales to another European state: destination state, weight, order cost
''' sum and VAT id, all stored as String. Clone builds a new instance and assigns each of the four
''' properties to it, so the caller gets an Object that must be cast back to clsEuropeanSalesExport.
''' </summary>
Public Class CSStructure_European_Sales_Export

    Public Class clsEuropeanSalesExport
        Implements ICloneable

        Public Property DestinationState() As String
        Public Property Weight() As String
        Public Property OrderCostSum() As String
        Public Property UstIdNr() As String

        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim NewClasse As New CSStructure_European_Sales_Export.clsEuropeanSalesExport

            With NewClasse
                .DestinationState = Me.DestinationState
                .OrderCostSum = Me.OrderCostSum
                .UstIdNr = Me.UstIdNr
                .Weight = Me.Weight
            End With

            Return NewClasse
        End Function
    End Class
End Class
