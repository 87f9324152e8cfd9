' Holds the filter criteria for two exports; only the document end-calculation filter checks its
' own values, through IsOkay.
Namespace Excel.Statistic.DORLAZA

    Public Class clsFilter_OPOS

        Public Sub New()
            MyBase.New()
        End Sub

        Public Property StartDate As Date?
        Public Property EndDate As Date?
        Public Property TargetDate As Date?
        Public Property lstInfoType As List(Of enumInfoType)
        Public Property WithZEDone As Boolean?
    End Class
    
    Public Class clsFilter_DocumentEndCalclationExport

        Public Property StartDate As Date?
        Public Property EndDate As Date?
        Public Property DocumentNote_IdKey As Long?
        ''' <summary>
        ''' Requires both dates, a start not after the end by calendar day (times are ignored, so
        ''' equal days pass), and a positive document note key; every check runs, and any failure
        ''' makes the result False.
        ''' </summary>
        Public Function IsOkay() As Boolean
            Dim Tmp As Boolean = True

            If StartDate.HasValue AndAlso EndDate.HasValue Then
                If StartDate.Value.Date > EndDate.Value.Date Then Tmp = False
            Else
                Tmp = False
            End If

            If Not DocumentNote_IdKey.HasValue OrElse Not DocumentNote_IdKey.Value > 0 Then
                Tmp = False
            End If

            Return Tmp
        End Function
    End Class


End Namespace
