Namespace CSMath
    ''' <summary>
    ''' Percentage and rounding rules of sales figures.
    ''' </summary>
    Public Module mdlMath

        ''' <summary>
        ''' ValueWithPercentToValue: Value holds Percent on top (gross), the result is the value
        ''' without it (net): 119 at 19 gives 100.
        ''' ValueFromValueToPercent: the share of PercentOrPart in the base Value, in percent:
        ''' base 200, part 50 gives 25; a base of 0 gives 0.
        ''' None: Percent percent of Value.
        ''' </summary>
        Public Function GetPercentValue(ByVal Value As Decimal, ByVal PercentOrPart As Decimal, ByVal Calculate As enumPercentCalculate) As Decimal
            Select Case Calculate
                Case enumPercentCalculate.ValueWithPercentToValue
                    Return Value / (1D + PercentOrPart / 100D)
                Case enumPercentCalculate.ValueFromValueToPercent
                    If Value = 0D Then Return 0D
                    Return PercentOrPart / Value * 100D
                Case Else
                    Return Value * PercentOrPart / 100D
            End Select
        End Function

        ''' <summary>
        ''' Commercial rounding (halves away from zero) to the given digits.
        ''' </summary>
        Public Function CsRound(ByVal Value As Double, ByVal Digits As Integer, ByVal SalesIdentifier As CSStructure.enumSalesIdentifier) As Double
            Return Math.Round(Value, Digits, MidpointRounding.AwayFromZero)
        End Function

    End Module
End Namespace
