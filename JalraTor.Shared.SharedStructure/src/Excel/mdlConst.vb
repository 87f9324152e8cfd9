' Shared number-format strings for spreadsheet cells.
Namespace Excel
Public Module mdlConst

    Public Const Cnst_CellFormatText As String = "@"
    Public Const Cnst_CellFormat As String = "#,##0.00 €"
    Public Const Cnst_CellFormatNumber As String = "#,##0"
    Public Const Cnst_CellFormatNum As String = "#,##0.00"
    Public Const Cnst_CellFormatDate As String = "dd.MM.yyyy"
    Public Const Cnst_CellFormatDateTime As String = "dd.MM.yyyy HH:mm:ss"

    Public Const Cnst_CellFormatTime As String = "HH:mm:ss"
    Public Const Cnst_CellFormatTimeSpan As String = "d:HH:mm:ss"
    ''' <summary>
    ''' This is the same string as Cnst_CellFormatTime.
    ''' </summary>
    Public Const Cnst_CellFormatTimeSpanWithOutDays As String = "HH:mm:ss"
    ''' <summary>
    ''' In a spreadsheet number format, a bare % multiplies by 100, so 0.25 shows as 25.00 %. The
    ''' escaped \% in the next constant prints the sign literally, so 25 shows as 25.00 %.
    ''' </summary>
    Public Const Cnst_CellFormatPercent As String = "##,##0.00 %"
    Public Const Cnst_CellFormatPercentWithOutMuli As String = "##,##0.00 \%"
End Module

End Namespace
