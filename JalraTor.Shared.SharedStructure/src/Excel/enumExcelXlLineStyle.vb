' Line-style codes with explicit values, some of them negative. The number carries the meaning,
' not the declaration order, so these values must stay fixed.
Namespace Excel
    Public Enum enumExcelXlLineStyle

        xlContinuous = 1
        '<summary>
        ' xlDash - - - - Gestrichelt
        '</summary>
        xlDash = -4115

        xlDashDot = 4

        xlDashDotDot = 5

        xlDashDotDo = -4118

        xlDouble = -4119

        xlLineStyleNone = -4142

        xlSlantDashDot = 13


    End Enum
End Namespace
