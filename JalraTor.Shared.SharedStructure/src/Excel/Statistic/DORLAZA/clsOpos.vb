' Holds one open-item document (a bill, credit or other type) together with its payments, dunning
' stage dates and fee values, and derives dates, dunning status and open amounts from them.
' Date-dependent results come from methods that take a TargetDate, and each dunning stage or fee
' counts only when the IsDateExistAndLowerTargetDate extension check passes for that stage's date.
' GetOpenSum combines GetToPayValue, which adds fees and subtracts the booked-up value, with
' GetPayedValue, which sums each payment's GetSumAtTargetDate. DunningDate does not call
' GetDunningStateByTargetDate; it reads the stored DunningState, so a caller has to fill that
' property first.
Imports System.Collections.Generic
Imports System.Linq
Imports JalraTor.Shared.SharedStructure.CSStructure
Imports JalraTor.Shared.SharedStructure.CSStructureExtension

Namespace Excel.Statistic.DORLAZA

	Public Class clsOpos

		''' <summary>
		''' The payment list is created here, so the LINQ members below can run on it without a
		''' prior assignment; Document_Type None makes GetDunningStateByTargetDate return
		''' OtherDocument until a type is set.
		''' </summary>
		Public Sub New()
			ListPayment = New List(Of clsOposPayments)

			StartDate = Nothing
			EndDate = Nothing

			VatPercent = Nothing

			Document_Type = CSStructure.enumDocumentType.None
			IsPaymentDone = False
		End Sub

		''' <summary>
		''' Gives the first day of the document's month with the time dropped, or Nothing when there
		''' is no document date.
		''' </summary>
		Public ReadOnly Property GroupDate As Date?
			Get
				Dim Result As Date? = Nothing

				If Document_Date IsNot Nothing Then

					Dim ModifiedDate As Date = Document_Date.Value
					' Subtracting Day minus one days steps back to day 1, for example 17 March
					' plus -16 days gives 1 March.
					ModifiedDate = ModifiedDate.AddDays(-Document_Date.Value.Day + 1)
					Result = ModifiedDate.Date

				End If


				Return Result
			End Get
		End Property


		Public Property ListPayment As List(Of clsOposPayments)

		Public Property Agent1_IdKey As Long?
		Public Property Agent2_IdKey As Long?
		Public Property Agent1_Name As String
		Public Property Agent2_Name As String

		Public Property Upseller1_IdKey As Long?
		Public Property Upseller2_IdKey As Long?
		Public Property Upseller1_Name As String
		Public Property Upseller2_Name As String

		Public Property StartDate As Date?
		Public Property EndDate As Date?

		Public Property VatPercent As Decimal?
		Public Property CustomerNumber As String
		Public Property PhoneNumber As String

		Public Property Main_IdKey As Long
		Public Property Main_MatchCode As String

		Public Property Document_IdKey As Long
		Public Property Document_Type As CSStructure.enumDocumentType

		Public Property DocumentNote_IdKey As Long?

		Public Property Document_Date As Date?
		Public Property Document_Nr As String

		Public Property DiscountCount As Long
		Public Property IsPaymentDone As Boolean
		''' <summary>
		''' Document date plus DiscountCount days; a DiscountCount of zero or less yields Nothing,
		''' so such documents never count as overdue.
		''' </summary>
		Public ReadOnly Property PaymentDueDate As Date?
			Get
				Dim Result As Date? = Nothing

				If Document_Date IsNot Nothing AndAlso DiscountCount > 0 Then Result = Document_Date.Value.AddDays(DiscountCount)

				Return Result
			End Get
		End Property
		Public ReadOnly Property PaydayOverdue As Integer?
			Get
				Dim Result As Integer? = Nothing

				' The due date is compared with Now including the time, but the day count uses
				' dates only, so a due date earlier the same day gives 0. With the Day interval
				' the week arguments do not change the result. Example: due on the 10th and today
				' the 13th gives 3.
				If PaymentDueDate IsNot Nothing AndAlso PaymentDueDate.Value < Now Then Result = DateDiff(DateInterval.Day, PaymentDueDate.Value.Date, Now.Date, FirstDayOfWeek.Monday, FirstWeekOfYear.FirstFourDays)

				Return Result
			End Get
		End Property
		''' <summary>
		''' True only when IsPaymentDone is set and the latest incoming date passes the target-date
		''' check. With no payments, LastOrDefault gives Nothing as the date handed to the check.
		''' </summary>
		Public Function GetIsIncompingDone(ByVal TargetDate As Date) As Boolean
			Dim Result As Boolean = False

			' Sorting ascending and taking the last element selects the most recent incoming date.
			Dim LastPayment As Date? = (From ObjPayment In ListPayment Order By ObjPayment.Incoming_Date Select ObjPayment.Incoming_Date).LastOrDefault

			If IsPaymentDone AndAlso TargetDate.IsDateExistAndLowerTargetDate(LastPayment) Then
				Result = True
			End If

			Return Result
		End Function

		''' <summary>
		''' Only bills and credits are graded. The ElseIf order sets the priority when several stage
		''' dates pass: clarification, then installment payer, booked-up, section, advocate,
		''' cashing, dunning 3, 2, 1, statement of account, and finally plain Outstanding.
		''' </summary>
		Public Function GetDunningStateByTargetDate(ByVal TargetDate As Date) As enumDocumentBillStatus
			Dim Result As enumDocumentBillStatus = enumDocumentBillStatus.OtherDocument

			If Document_Type = enumDocumentType.Bill Or Document_Type = enumDocumentType.Credit Then

				' A paid document still counts as open when its booked-up date passes the check,
				' so it falls through to the stage ladder and usually lands on
				' OutstandingDunningStatusAdjust.
				If GetIsIncompingDone(TargetDate) AndAlso Not TargetDate.IsDateExistAndLowerTargetDate(DunningDate_BookedUp) Then
					Result = enumDocumentBillStatus.Ok

				Else

					If TargetDate.IsDateExistAndLowerTargetDate(DunningDate_ClarificationNeeded) Then
						Result = enumDocumentBillStatus.OutstandingDunningClarificationCase
					ElseIf TargetDate.IsDateExistAndLowerTargetDate(DunningDate_InstallmentPayer) Then
						Result = enumDocumentBillStatus.OutstandingDunningInstallmentPayer
					ElseIf TargetDate.IsDateExistAndLowerTargetDate(DunningDate_BookedUp) Then
						Result = enumDocumentBillStatus.OutstandingDunningStatusAdjust
					ElseIf TargetDate.IsDateExistAndLowerTargetDate(DunningDate_Section) Then
						Result = enumDocumentBillStatus.OutstandingDunningStatusSection
					ElseIf TargetDate.IsDateExistAndLowerTargetDate(DunningDate_Advocat) Then
						Result = enumDocumentBillStatus.OutstandingDunningStatusAdvocat
					ElseIf TargetDate.IsDateExistAndLowerTargetDate(DunningDate_Cashing) Then
						Result = enumDocumentBillStatus.OutstandingDunningCashing
					ElseIf TargetDate.IsDateExistAndLowerTargetDate(DunningDate_Dunning3) Then
						Result = enumDocumentBillStatus.OutstandingDunningStatus3
					ElseIf TargetDate.IsDateExistAndLowerTargetDate(DunningDate_Dunning2) Then
						Result = enumDocumentBillStatus.OutstandingDunningStatus2
					ElseIf TargetDate.IsDateExistAndLowerTargetDate(DunningDate_Dunning1) Then
						Result = enumDocumentBillStatus.OutstandingDunningStatus1
					ElseIf TargetDate.IsDateExistAndLowerTargetDate(DunningDate_StatementOfAccount) Then
						Result = enumDocumentBillStatus.OutstandingStatementOfAccount
					Else
						Result = enumDocumentBillStatus.Outstanding
					End If


				End If

			Else
				Result = enumDocumentBillStatus.OtherDocument
			End If

			Return Result
		End Function

		Public Property DunningState As CSStructure.enumDocumentBillStatus
		Public Property DunningStateTitle As String

		Public Property SumTotal As Decimal
		Public Property PaymentType As CSStructure.enumPaymentCharacter
		Public Property PaymentTypeTitle As String
		Public Property SumPayment As Decimal
		Public Property SumPaymentFromCleaning As Decimal
		''' <summary>
		''' Payments minus the part recorded as coming from cleaning.
		''' </summary>
		Public ReadOnly Property SumPaymentWithoutCleaning As Decimal
			Get
				Return SumPayment - SumPaymentFromCleaning
			End Get
		End Property
		''' <summary>
		''' Sum of the payments' Storno_Sum. An empty list assigns Nothing, which is 0 for a
		''' Decimal.
		''' </summary>
		Public ReadOnly Property RL_Sum As Decimal
			Get
				Dim Result As Decimal

				If ListPayment IsNot Nothing AndAlso ListPayment.Any Then
					Result = Aggregate i In ListPayment Into Sum(i.Storno_Sum)
				Else
					Result = Nothing
				End If

				Return Result
			End Get
		End Property
		''' <summary>
		''' Same pattern as RL_Sum, summing Storno_Cost instead.
		''' </summary>
		Public ReadOnly Property Rl_Cost As Decimal
			Get
				Dim Result As Decimal

				If ListPayment IsNot Nothing AndAlso ListPayment.Any Then
					Result = Aggregate i In ListPayment Into Sum(i.Storno_Cost)
				Else
					Result = Nothing
				End If

				Return Result
			End Get
		End Property
		''' <summary>
		''' Open amount that does not depend on a target date: total minus payments, minus the
		''' booked-up value when both its date and a nonzero value are set. Example: 100 - 30 - 20 =
		''' 50.
		''' </summary>
		Public ReadOnly Property OPSum As Decimal
			Get
				Dim Result As Decimal = SumTotal
				Result -= SumPayment

				If DunningDate_BookedUp IsNot Nothing AndAlso DunningValue_BookedUp IsNot Nothing AndAlso DunningValue_BookedUp.Value <> 0 Then
					Result -= DunningValue_BookedUp.Value
				End If

				Return Result
			End Get
		End Property
		''' <summary>
		''' OPSum with the sign flipped for credits, so credit balances show as negative.
		''' </summary>
		Public ReadOnly Property OPSumIncNeg As Decimal
			Get
				Dim Result As Decimal = OPSum

				If Document_Type = enumDocumentType.Credit Then Result = Result * -1

				Return Result
			End Get
		End Property
		''' <summary>
		''' Unlike OPSum, the booked-up value is subtracted only when its date passes the
		''' target-date check, and any fee due by then is added.
		''' </summary>
		Public Function GetToPayValue(ByVal TargetDate As Date) As Decimal
			Dim Result As Decimal = SumTotal
			Result += GetToPayValueAdditional(TargetDate)

			If TargetDate.IsDateExistAndLowerTargetDate(DunningDate_BookedUp) AndAlso DunningValue_BookedUp IsNot Nothing Then
				Result -= DunningValue_BookedUp.Value
			End If

			Return Result
		End Function
		''' <summary>
		''' Adds the statement-of-account fee and the three dunning fees whose dates pass the check.
		''' Example: statement 5 and dunning 1 at 10 passed, dunning 2 not yet, gives 15.
		''' </summary>
		Public Function GetToPayValueAdditional(ByVal TargetDate As Date) As Decimal
			Dim Result As Decimal = Nothing

			If TargetDate.IsDateExistAndLowerTargetDate(DunningDate_StatementOfAccount) AndAlso DunningValue_StatementOfAccount IsNot Nothing Then Result += DunningValue_StatementOfAccount
			If TargetDate.IsDateExistAndLowerTargetDate(DunningDate_Dunning1) AndAlso DunningValue_Dunning1 IsNot Nothing Then Result += DunningValue_Dunning1
			If TargetDate.IsDateExistAndLowerTargetDate(DunningDate_Dunning2) AndAlso DunningValue_Dunning2 IsNot Nothing Then Result += DunningValue_Dunning2
			If TargetDate.IsDateExistAndLowerTargetDate(DunningDate_Dunning3) AndAlso DunningValue_Dunning3 IsNot Nothing Then Result += DunningValue_Dunning3

			Return Result
		End Function
		''' <summary>
		''' Fees with the sign flipped for credits, matching OPSumIncNeg.
		''' </summary>
		Public Function GetToPayValueAdditionalIncNeg(ByVal TargetDate As Date) As Decimal
			Dim Result As Decimal = GetToPayValueAdditional(TargetDate)

			If Document_Type = enumDocumentType.Credit Then Result = Result * -1

			Return Result
		End Function
		''' <summary>
		''' Passing Nothing as the exclusion list means payments of every type are summed.
		''' </summary>
		Public Function GetPayedValue(ByVal TargetDate As Date) As Decimal
			Return GetPayedValue(TargetDate, Nothing)
		End Function
		''' <summary>
		''' Sums each payment's amount as of TargetDate, leaving out payments whose PaymentType
		''' appears in WithOutPaymentType. A null or empty exclusion list keeps all payments, and an
		''' empty payment list gives 0.
		''' </summary>
		Public Function GetPayedValue(ByVal TargetDate As Date, ByVal WithOutPaymentType As IEnumerable(Of enumPaymentCharacter)) As Decimal
			Dim Result As Decimal = Nothing

			If ListPayment IsNot Nothing AndAlso ListPayment.Any Then
				If WithOutPaymentType IsNot Nothing AndAlso WithOutPaymentType.Any Then
					Result = (From ObjPayment As clsOposPayments In ListPayment
					          Where Not WithOutPaymentType.Contains(ObjPayment.PaymentType)
					          Select ObjPayment.GetSumAtTargetDate(TargetDate)).Sum

				Else
					Result = (From ObjPayment As clsOposPayments In ListPayment Select ObjPayment.GetSumAtTargetDate(TargetDate)).Sum
				End If

			End If

			Return Result
		End Function

		''' <summary>
		''' Amount due minus amount paid, both as of TargetDate, negated for credits. Example: total
		''' 100 plus fees 15 minus payments 40 gives 75, or -75 for a credit. No payment types are
		''' excluded here.
		''' </summary>
		Public Function GetOpenSum(ByVal TargetDate As Date) As Decimal
			Dim Result As Decimal = Nothing

			Result += GetToPayValue(TargetDate)

			Result -= GetPayedValue(TargetDate)

			If Document_Type = enumDocumentType.Credit Then Result = Result * -1

			Return Result
		End Function


		''' <summary>
		''' Maps the stored DunningState to the date of that stage. None, Ok and Outstanding fall
		''' back to the document date, and OtherDocument leaves the result as Nothing.
		''' </summary>
		Public ReadOnly Property DunningDate As Date?
			Get
				Dim Result As Date? = Nothing

				Select Case DunningState
					Case enumDocumentBillStatus.None, enumDocumentBillStatus.Ok, enumDocumentBillStatus.Outstanding : Result = Document_Date
					Case enumDocumentBillStatus.OutstandingStatementOfAccount : Result = DunningDate_StatementOfAccount
					Case enumDocumentBillStatus.OutstandingDunningStatus1 : Result = DunningDate_Dunning1
					Case enumDocumentBillStatus.OutstandingDunningStatus2 : Result = DunningDate_Dunning2
					Case enumDocumentBillStatus.OutstandingDunningStatus3 : Result = DunningDate_Dunning3
					Case enumDocumentBillStatus.OutstandingDunningStatusAdvocat : Result = DunningDate_Advocat
					Case enumDocumentBillStatus.OutstandingDunningStatusSection : Result = DunningDate_Section
					Case enumDocumentBillStatus.OutstandingDunningStatusAdjust : Result = DunningDate_BookedUp
					Case enumDocumentBillStatus.OutstandingDunningCashing : Result = DunningDate_Cashing
					Case enumDocumentBillStatus.OutstandingDunningClarificationCase : Result = DunningDate_ClarificationNeeded
					Case enumDocumentBillStatus.OtherDocument
					Case enumDocumentBillStatus.OutstandingDunningInstallmentPayer : Result = DunningDate_InstallmentPayer
				End Select

				Return Result
			End Get
		End Property

		''' <summary>
		''' Fee amounts per stage, used by GetToPayValueAdditional only when the matching
		''' DunningDate_ property passes the check.
		''' </summary>
		Public Property DunningValue_Dunning1 As Decimal?
		Public Property DunningValue_Dunning2 As Decimal?
		Public Property DunningValue_Dunning3 As Decimal?
		Public Property DunningValue_StatementOfAccount As Decimal?
		Public Property DunningDate_ClarificationNeeded As Date?
		Public Property DunningDate_Dunning1 As Date?
		Public Property DunningDate_Dunning2 As Date?
		Public Property DunningDate_Dunning3 As Date?
		Public Property DunningDate_Cashing As Date?
		Public Property DunningDate_Advocat As Date?
		Public Property DunningDate_StatementOfAccount As Date?
		Public Property DunningDate_InstallmentPayer As Date?
		Public Property DunningDate_Section As Date?
		''' <summary>
		''' The booked-up date and value work together: OPSum needs both set with a nonzero value,
		''' and GetToPayValue needs the date to pass the target-date check.
		''' </summary>
		Public Property DunningDate_BookedUp As Date?
		Public Property DunningValue_BookedUp As Decimal?
		Public Property DunningValue_BookedUp_Net As Decimal?
		Public Property PaymentStatus As Boolean
		Public Property KdSperre As String
		Public Property __KdSperre As Boolean?
		Public Property KdSperrGrund As String

		Public Property Segment_IdKey As Long?
		Public Property Segment As String
		Public Property SegmentPartner_IdKey As Long?
		Public Property SegmentPartner As String

		Public Property Object_IdKey As String
		Public Property Object_Nr As String
	End Class

End Namespace
