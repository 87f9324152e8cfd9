' Horizontal and vertical alignment codes with explicit values. Justify, Distributed and Center
' share the same numbers in both enums (-4130, -4117 and -4108), so a cast between the enums maps
' these three onto each other.
Namespace Excel
    Public Enum enumXlHAlign
        xlHAlignRight = -4152
        xlHAlignLeft = -4131
        xlHAlignJustify = -4130
        xlHAlignDistributed = -4117
        xlHAlignCenter = -4108
        xlHAlignGeneral = 1
        xlHAlignFill = 5
        xlHAlignCenterAcrossSelection = 7
    End Enum

    Public Enum enumXlVAlign
        xlVAlignTop = -4160
        xlVAlignJustify = -4130
        xlVAlignDistributed = -4117
        xlVAlignCenter = -4108
        xlVAlignBottom = -4107
    End Enum
End Namespace
