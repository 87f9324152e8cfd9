' Compares an agreement's own sum and runtime with the values gathered from its positions and
' article, and reports the outcome through State.
Imports JalraTor.Shared.SharedStructure.Validate.Dorlaza

Namespace Validate.Dorlaza
    Public Class clsValidateDorlazaWeekAgreement
        Public Property Agreement_IdKey As Long
        Public Property Main_IdKey As Long
        Public Property StartDate As Date?
        Public Property EndDate As Date?

        Public Property Agreement_Sum As Decimal
        Public Property AgreementPosition_Sum As Decimal?
        Public Property Agreement_RunTime As Long?
        Public Property Article_RunTime As Long?

        ''' <summary>
        ''' The sum is checked before the runtime, so a sum mismatch hides any runtime mismatch. A
        ''' missing position sum, or either missing runtime, counts as unequal. Example: sums of 100
        ''' and 100 with runtimes of 12 and 24 give UnequalRunTime.
        ''' </summary>
        Public ReadOnly Property State As enumValidateDorlazaWeekAgreementState
            Get
                Dim z_Result As enumValidateDorlazaWeekAgreementState = enumValidateDorlazaWeekAgreementState.None

                If Not AgreementPosition_Sum.HasValue OrElse AgreementPosition_Sum.Value <> Agreement_Sum Then
                    z_Result = enumValidateDorlazaWeekAgreementState.UnequalSumValue
                ElseIf Not Article_RunTime.HasValue OrElse
                    Not Agreement_RunTime.HasValue OrElse
                    Article_RunTime.Value <> Agreement_RunTime.Value Then
                    z_Result = enumValidateDorlazaWeekAgreementState.UnequalRunTime
                End If

                Return z_Result
            End Get
        End Property
    End Class
End Namespace
