' Holds one agreement row for the DORLAZA Excel export on a closed object. It flattens segment,
' partner, object, customer, agreement and agent fields into plain properties and carries the bill
' documents attached to the agreement. Three read-only properties recompute their bill values from
' Bills on every read, so adding or removing documents changes them at once. The billing and
' agreement-mode values implement iAgreementBilling, so the row can be passed to code that takes
' that interface.
Imports JalraTor.Shared.SharedStructure.Statistic
Imports CSStructure

Namespace Excel.Statistic.DORLAZA

    Public Class clsExportDorlaza_AgreementOnClosedObject
        Implements JalraTor.Shared.SharedStructure.Statistic.iAgreementBilling


#Region "Properties"

        Property Segment_IdKey As Long?

        Property Segment_Name As String

        Property Partner_IdKey As Long?

        Property Partner_Name As String

        Property Agreement_SegmentSupervisor_IdKey As Long?

        Property Agreement_SegmentSupervisor_MatchCode As String

#Region "Object"

        Property Object_IdKey As Long

        Property Object_MatchCode As String

        Property Object_EndDate As Date?

        Property Object_Nr As String

        Property Object_OtherInfo3 As String

#End Region

#Region "Customer"

        Property Customer_IdKey As Long

        Property Customer_MatchCode As String

        Property Customer_Number As String

#End Region

#Region "Agreement"

        Property Agreement_IdKey As Long

        Property Agreement_StartDate As Date?

        Property Agreement_EndDate As Date?

        Property Agreement_QuitDate As Date?

        Property Agreement_IsRepeated As Boolean

        Property Agreement_IsUpselling As Boolean

        Property Agent1_IdKey As Long?

        Property Agent1_MatchCode As String

        Property Agent2_IdKey As Long?

        Property Agent2_MatchCode As String

        Property Upseller1_IdKey As Long?

        Property Upseller1_MatchCode As String

        Property Upseller2_IdKey As Long?

        Property Upseller2_MatchCode As String

#End Region

#Region "Bill"

        ''' <summary>
        ''' Bills starts as an empty list but can be set to Nothing. The three derived properties
        ''' below check for Nothing or an empty list first and then return an empty string or 0.
        ''' </summary>
        Property Bills As New List(Of clsExportDorlaza_Document)

        ReadOnly Property Bill_Numbers As String
            Get
                Dim result As String = String.Empty

                If Me.Bills IsNot Nothing AndAlso Me.Bills.Any = True Then
                    ' Duplicate numbers are removed before joining, so documents numbered 101, 101
                    ' and 102 give "101, 102".
                    result = String.Join(", ", Me.Bills.Select(Function(obj) obj.Number).Distinct)
                End If

                Return result
            End Get

        End Property

        ReadOnly Property Bill_TotelSum As Decimal
            Get
                Dim result As Decimal = 0

                If Me.Bills IsNot Nothing AndAlso Me.Bills.Any = True Then
                    ' Credit documents are subtracted and every other document type is added, so a
                    ' bill netting 100 and a credit netting 30 give 70.
                    result = Me.Bills.Sum(Function(obj) obj.Netto_TotalSum * If(obj.DocumentType = enumDocumentType.Credit, -1, 1))
                End If

                Return result
            End Get

        End Property

        ReadOnly Property Bill_IncomingSum As Decimal
            Get
                Dim result As Decimal = 0

                If Me.Bills IsNot Nothing AndAlso Me.Bills.Any = True Then
                    ' Uses the same sign rule as the total above, so a credit's incoming amount
                    ' lowers the result.
                    result = Me.Bills.Sum(Function(obj) obj.Incoming_Sum * If(obj.DocumentType = enumDocumentType.Credit, -1, 1))
                End If

                Return result
            End Get
        End Property

#End Region

#Region "Agreement A240Contract"

        ''' <summary>
        ''' The billing values are what iAgreementBilling hands to the billing calculation.
        ''' </summary>
        Property BillingMode As enumBillingMode Implements iAgreementBilling.BillingMode

        ''' <summary>
        ''' Only the enum values belong to the interface. This class does not keep the title texts
        ''' in step with them.
        ''' </summary>
        Property Agreement_BillingMode_Title As String

        Property AgreementMode As enumAgreementMode Implements iAgreementBilling.AgreementMode


        Property Agreement_AgreementMode_Title As String

        Property RunTime As Integer Implements iAgreementBilling.RunTime

        Property BillingCounts As Integer Implements iAgreementBilling.BillingCounts

        Property FullSales As Decimal Implements iAgreementBilling.FullSales

        Property MonthSales As Decimal Implements iAgreementBilling.MonthSales

        Property YearSales As Decimal Implements iAgreementBilling.YearSales

        Property PositionFullSales As Decimal Implements iAgreementBilling.PositionFullSales

#End Region

#End Region

    End Class

End Namespace
