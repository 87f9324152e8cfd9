' Describes one incoming payment with discount and an optional reversal, and GetSumAtTargetDate
' works out how much of it counts on a given date.
Imports CSStructure

Namespace Excel.Statistic.DORLAZA

    Public Class clsOposPayments

        Public Property Incoming_Date As Date
        Public Property Incoming_Sum As Decimal
        Public Property Skonto_Sum As Decimal

        Public Property IsStorno As Boolean
        Public Property Storno_Date As Date?
        Public Property Storno_Sum As Decimal
        Public Property Storno_Cost As Decimal

        Public Property PaymentType As enumPaymentCharacter = enumPaymentCharacter.None

        Public Function GetSumAtTargetDate(ByVal TargetDate As Date) As Decimal
            Dim _back As Decimal = 0

            ' Inclusive on the target day, comparing only the date part of Incoming_Date: 100 paid
            ' plus 3 Skonto gives 103.
            If Not Incoming_Date.Date > TargetDate Then _back += Incoming_Sum + Skonto_Sum
            ' Checked separately from the incoming amount, so a counted reversal on an uncounted
            ' payment yields a negative result.
            If IsStorno AndAlso CSStructureExtension.IsDateExistAndLowerTargetDate(TargetDate, Storno_Date) Then
                _back -= Storno_Sum
                _back -= Storno_Cost
            End If

            Return _back
        End Function

    End Class

End Namespace
