' Percent calculation direction. None is 0, which is also the default for an unset variable.
Namespace CSMath
    Public Enum enumPercentCalculate
        None
        ValueWithPercentToValue
        ValueFromValueToPercent
    End Enum

End Namespace
