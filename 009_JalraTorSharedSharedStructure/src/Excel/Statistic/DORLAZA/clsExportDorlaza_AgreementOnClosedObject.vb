Imports JalraTor.Shared.SharedStructure.Statistic
Imports CSStructure

Namespace Excel.Statistic.DORLAZA

    ''' <summary>
    ''' Export row for one agreement on a closed object. The bill values are derived from Bills and
    ''' cannot be set.
    ''' </summary>
    Public Class clsExportDorlaza_AgreementOnClosedObject
        Implements JalraTor.Shared.SharedStructure.Statistic.iAgreementBilling


#Region "Properties"

        Property Segment_IdKey As Long? Implements iAgreementBilling.Segment_IdKey

        Property Segment_Name As String Implements iAgreementBilling.Segment_Name

        Property Partner_IdKey As Long? Implements iAgreementBilling.Partner_IdKey

        Property Partner_Name As String Implements iAgreementBilling.Partner_Name

        Property Agreement_SegmentSupervisor_IdKey As Long? Implements iAgreementBilling.Agreement_SegmentSupervisor_IdKey

        Property Agreement_SegmentSupervisor_MatchCode As String Implements iAgreementBilling.Agreement_SegmentSupervisor_MatchCode

#Region "Object"

        Property Object_IdKey As Long Implements iAgreementBilling.Object_IdKey

        Property Object_MatchCode As String Implements iAgreementBilling.Object_MatchCode

        Property Object_EndDate As Date? Implements iAgreementBilling.Object_EndDate

        Property Object_Nr As String Implements iAgreementBilling.Object_Nr

        Property Object_OtherInfo3 As String Implements iAgreementBilling.Object_OtherInfo3

#End Region

#Region "Customer"

        Property Customer_IdKey As Long Implements iAgreementBilling.Customer_IdKey

        Property Customer_MatchCode As String Implements iAgreementBilling.Customer_MatchCode

        Property Customer_Number As String Implements iAgreementBilling.Customer_Number

#End Region

#Region "Agreement"

        Property Agreement_IdKey As Long Implements iAgreementBilling.Agreement_IdKey

        Property Agreement_StartDate As Date? Implements iAgreementBilling.Agreement_StartDate

        Property Agreement_EndDate As Date? Implements iAgreementBilling.Agreement_EndDate

        Property Agreement_QuitDate As Date? Implements iAgreementBilling.Agreement_QuitDate

        Property Agreement_IsRepeated As Boolean Implements iAgreementBilling.Agreement_IsRepeated

        Property Agreement_IsUpselling As Boolean Implements iAgreementBilling.Agreement_IsUpselling

        Property Agent1_IdKey As Long? Implements iAgreementBilling.Agent1_IdKey

        Property Agent1_MatchCode As String Implements iAgreementBilling.Agent1_MatchCode

        Property Agent2_IdKey As Long? Implements iAgreementBilling.Agent2_IdKey

        Property Agent2_MatchCode As String Implements iAgreementBilling.Agent2_MatchCode

        Property Upseller1_IdKey As Long? Implements iAgreementBilling.Upseller1_IdKey

        Property Upseller1_MatchCode As String Implements iAgreementBilling.Upseller1_MatchCode

        Property Upseller2_IdKey As Long? Implements iAgreementBilling.Upseller2_IdKey

        Property Upseller2_MatchCode As String Implements iAgreementBilling.Upseller2_MatchCode

#End Region

#Region "Bill"

        ''' <summary>
        ''' The three bill values are computed again on every read and never cached. Changes to this
        ''' list show up in them at once.
        ''' </summary>
        Property Bills As New List(Of clsExportDorlaza_Document)

        ReadOnly Property Bill_Numbers As String Implements iAgreementBilling.Bill_Numbers
            Get
                Dim result As String = String.Empty

                ' Bills can be set to Nothing through its setter. With Nothing or no documents,
                ' the result is an empty string rather than an error.
                If Me.Bills IsNot Nothing AndAlso Me.Bills.Any = True Then
                    ' Distinct drops repeated numbers, so a document listed twice shows once.
                    ' Numbers keep the order of their first appearance in Bills.
                    result = String.Join(", ", Me.Bills.Select(Function(obj) obj.Number).Distinct)
                End If

                Return result
            End Get

        End Property

        ReadOnly Property Bill_TotelSum As Decimal Implements iAgreementBilling.Bill_TotelSum
            Get
                Dim result As Decimal = 0

                If Me.Bills IsNot Nothing AndAlso Me.Bills.Any = True Then
                    ' Credit notes count as negative, so a credit cancels the invoice it offsets.
                    ' For example, an invoice with net 100 and a credit note with net 30 give 70.
                    ' Any document type other than Credit is added as positive.
                    result = Me.Bills.Sum(Function(obj) obj.Netto_TotalSum * If(obj.DocumentType = enumDocumentType.Credit, -1, 1))
                End If

                Return result
            End Get

        End Property

        ReadOnly Property Bill_IncomingSum As Decimal Implements iAgreementBilling.Bill_IncomingSum
            Get
                Dim result As Decimal = 0

                If Me.Bills IsNot Nothing AndAlso Me.Bills.Any = True Then
                    ' Uses the same sign rule as Bill_TotelSum, so the received total and the net
                    ' total stay comparable. A credit note with a received amount of 30 lowers the
                    ' total by 30.
                    result = Me.Bills.Sum(Function(obj) obj.Incoming_Sum * If(obj.DocumentType = enumDocumentType.Credit, -1, 1))
                End If

                Return result
            End Get
        End Property

#End Region

#Region "Agreement A240Contract"

        ''' <summary>
        ''' The name differs from the interface member it implements. Callers that use
        ''' iAgreementBilling see Agreement_BillingMode. The same applies to AgreementMode and
        ''' RunTime.
        ''' </summary>
        Property BillingMode As enumBillingMode Implements iAgreementBilling.Agreement_BillingMode

        Property Agreement_BillingMode_Title As String Implements iAgreementBilling.Agreement_BillingMode_Title

        Property AgreementMode As enumAgreementMode Implements iAgreementBilling.Agreement_AgreementMode


        Property Agreement_AgreementMode_Title As String Implements iAgreementBilling.Agreement_AgreementMode_Title

        Property RunTime As Integer Implements iAgreementBilling.Agreement_RunTime

        Property BillingCounts As Integer Implements iAgreementBilling.Agreement_BillingCounts

        Property FullSales As Decimal Implements iAgreementBilling.Agreement_FullSales

        Property MonthSales As Decimal Implements iAgreementBilling.Agreement_MonthSales

        Property YearSales As Decimal Implements iAgreementBilling.Agreement_YearSales

        Property PositionFullSales As Decimal Implements iAgreementBilling.Agreement_PositionFullSales

#End Region

#End Region

    End Class

End Namespace
