Partial Public Class CSStructure

	''' <summary>
	''' Classes which concerns the calculation of a document
	''' </summary>
	Public Class clsCalculation
		Implements ICloneable

		''' <summary>
		'''  total number of positions
		''' </summary>
		Public sumCountPosition As Long = 0

		''' <summary>
		'''  sum of all article-units
		''' </summary>
		Public sumCountArticle As Decimal = 0

		''' <summary>
		'''  Total sum of document
		''' </summary>
		Public sumDocument As Decimal = 0

		''' <summary>
		'''  total sum of positions
		''' </summary>
		Public sumNet As Decimal = 0

		Public sumBase As Decimal = 0
		Public sumTotal As Decimal = 0

		''' <summary>
		'''  Total of advance payments
		''' </summary>
		Public sumGiven As Decimal = 0

		''' <summary>
		'''  Total of Refunds
		''' </summary>
		Public sumBack As Decimal = 0

		''' <summary>
		'''  Total of Allowance
		''' </summary>
		Public sumAllowance As Decimal = 0

		''' <summary>
		'''  Total of Allowance (2)
		''' </summary>
		Public sumAllowance2 As Decimal = 0

		''' <summary>
		'''  Total of Addition
		''' </summary>
		Public sumAddition As Decimal = 0

		Public sumReduction As Decimal = 0
		Public sumQualifyingForCashDiscount As Decimal = 0
		Public sumAdditionSum As Decimal = 0
		Public sumAdditionLicence As Decimal = 0

		''' <summary>
		'''  Total of weight in this document
		''' </summary>
		Public WeightArticle As Decimal = 0

		' Summengewicht
		Public sumWeight As Decimal = 0
		Public sumVolume As Decimal = 0

		''' <summary>
		'''  Total agency provision 
		''' </summary>
		Public sumAgencyProvision As Decimal = 0
		Public sumAgentProvision As Decimal = 0

		''' <summary>
		'''  Total agent 2 provision
		''' </summary>
		Public sumAgent2Provision As Decimal = 0
		Public sumAgent3Provision As Decimal = 0
		Public sumGrossProfit As Decimal = 0

		''' <summary>
		'''  Tax amount of document
		''' </summary>
		Public sumSalesTax As Decimal = 0
		Public sumIncomingPayments As Decimal = 0
		Public countIncomingPayments As Long = 0
		Public statusIncomingPayments As Boolean = False

		''' <summary>
		''' cash discount date 1
		''' </summary>
		Public clsCSDate_CashDiscountDate1 As New clsCSDate

		''' <summary>
		''' sum of cashdiscount 1
		''' </summary>
		Public CashDiscountSum1 As Decimal = 0

		''' <summary>
		''' cash discount date 2
		''' </summary>
		Public clsCSDate_CashDiscountDate2 As New clsCSDate

		''' <summary>
		''' sum of cashdiscount 2
		''' </summary>
		Public CashDiscountSum2 As Decimal = 0

		''' <summary>
		''' cash discount complete
		''' </summary>
		Public clsCSDate_CashDiscountDateComplete As New clsCSDate
		Public CashDiscountSumComplete As Decimal = 0

		''' <summary>
		''' Input without Article
		''' </summary>
		Public InputWithoutArticle As Boolean = False


		'Für Fibukontierung
		'--- Rabatt 
		Public AllowancePercent As Decimal = 0
		''' <summary>
		''' Each percentage in this block has a matching enumCalculationInput field after it, which
		''' defaults to None. Clone copies both halves of every pair.
		''' </summary>
		Public AllowanceInput As enumCalculationInput = enumCalculationInput.None

		Public Allowance2Percent As Decimal = 0
		Public Allowance2Input As enumCalculationInput = enumCalculationInput.None

		'--- Provision
		Public AgencyProvisionPercent As Decimal = 0
		Public AgencyProvisionInput As enumCalculationInput = enumCalculationInput.None

		Public AgentProvisionPercent As Decimal = 0
		Public AgentProvisionInput As enumCalculationInput = enumCalculationInput.None

		Public Agent2ProvisionPercent As Decimal = 0
		Public Agent2ProvisionInput As enumCalculationInput = enumCalculationInput.None

		Public Agent3ProvisionPercent As Decimal = 0
		Public Agent3ProvisionInput As enumCalculationInput = enumCalculationInput.None


		'Für statistische Auswertung
		' Für Bestellung
		Public Sum_Order As Decimal = 0

		' Für Lieferung
		Public Sum_Delivery As Decimal = 0

		' Für Rechnung
		Public Sum_Bill As Decimal = 0

		' Für Gutschrift
		Public Sum_Credit As Decimal = 0

		''' <summary>
		''' Every field is initialised where it is declared. A new instance therefore starts with
		''' all sums at zero, all flags False, every Input value at None and three fresh date
		''' objects.
		''' </summary>
		Public Sub New()
		End Sub

		''' <summary>
		'''  Makes a deep copy of an instance
		''' </summary>
		Public Function Clone() As Object Implements ICloneable.Clone
			' This is a field-by-field copy. A field added to the class needs its own line here,
			' or the copy silently keeps the declaration default.
			Dim newObject As New clsCalculation
			newObject.sumCountPosition = sumCountPosition
			newObject.sumCountArticle = sumCountArticle
			newObject.sumDocument = sumDocument
			newObject.sumNet = sumNet
			newObject.sumBase = sumBase
			newObject.sumTotal = sumTotal
			newObject.sumGiven = sumGiven
			newObject.sumBack = sumBack
			newObject.sumAllowance = sumAllowance
			newObject.sumAllowance2 = sumAllowance2
			newObject.sumAddition = sumAddition
			newObject.sumReduction = sumReduction
			newObject.sumQualifyingForCashDiscount = sumQualifyingForCashDiscount
			newObject.sumAdditionSum = sumAdditionSum
			newObject.sumAdditionLicence = sumAdditionLicence
			newObject.WeightArticle = WeightArticle
			newObject.sumWeight = sumWeight
			newObject.sumVolume = sumVolume
			newObject.sumAgencyProvision = sumAgencyProvision
			newObject.sumAgentProvision = sumAgentProvision
			newObject.sumAgent2Provision = sumAgent2Provision
			newObject.sumAgent3Provision = sumAgent3Provision
			newObject.sumGrossProfit = sumGrossProfit
			newObject.sumSalesTax = sumSalesTax
			newObject.sumIncomingPayments = sumIncomingPayments
			newObject.countIncomingPayments = countIncomingPayments
			newObject.statusIncomingPayments = statusIncomingPayments
			' The three cash discount dates are objects, so they go through their own Clone
			' instead of sharing the original's references. All other members are Decimal, Long,
			' Boolean or enum values and copy by plain assignment.
			newObject.clsCSDate_CashDiscountDate1 = CType(clsCSDate_CashDiscountDate1.Clone, clsCSDate)
			newObject.CashDiscountSum1 = CashDiscountSum1
			newObject.clsCSDate_CashDiscountDate2 = CType(clsCSDate_CashDiscountDate2.Clone, clsCSDate)
			newObject.CashDiscountSum2 = CashDiscountSum2
			newObject.clsCSDate_CashDiscountDateComplete = CType(clsCSDate_CashDiscountDateComplete.Clone, clsCSDate)
			newObject.CashDiscountSumComplete = CashDiscountSumComplete
			newObject.InputWithoutArticle = InputWithoutArticle
			newObject.AllowancePercent = AllowancePercent
			newObject.AllowanceInput = AllowanceInput

			newObject.Allowance2Percent = Allowance2Percent
			newObject.Allowance2Input = Allowance2Input
			newObject.AgencyProvisionPercent = AgencyProvisionPercent
			newObject.AgencyProvisionInput = AgencyProvisionInput

			newObject.AgentProvisionPercent = AgentProvisionPercent
			newObject.AgentProvisionInput = AgentProvisionInput
			newObject.Agent2ProvisionPercent = Agent2ProvisionPercent
			newObject.Agent2ProvisionInput = Agent2ProvisionInput

			newObject.Agent3ProvisionPercent = Agent3ProvisionPercent
			newObject.Agent3ProvisionInput = Agent3ProvisionInput
			newObject.Sum_Order = Sum_Order
			newObject.Sum_Delivery = Sum_Delivery
			newObject.Sum_Bill = Sum_Bill
			newObject.Sum_Credit = Sum_Credit
			Return newObject
		End Function

	End Class

End Class
