' Collects one weekly validation run for a license and date, holding the per-article and
' per-agreement results.
Imports JalraTor.Shared.SharedStructure.Validate.Dorlaza

Namespace Validate.Dorlaza
    Public Class clsValidateDORLAZAWeek
        ''' <summary>
        ''' The lists start empty, so callers can add to them without null checks. Ex stays Nothing
        ''' unless an exception is stored.
        ''' </summary>
        Sub New()
            Articles = New List(Of clsValidateDorlazaWeekArticle)
            Agreements = New List(Of clsValidateDorlazaWeekAgreement)
            Ex = Nothing
        End Sub
        Public Property Validate_License As String
        Public Property Validate_Date As DateTime
        Public Property Articles As List(Of clsValidateDorlazaWeekArticle)
        Public Property Agreements As List(Of clsValidateDorlazaWeekAgreement)

        Public Property Ex As Exception
    End Class
End Namespace
