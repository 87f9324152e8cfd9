' Holds document-related records as plain public fields with fixed defaults: payment receipts and
' cancellations, before-and-after values of an inward goods movement, reminders, document links,
' shop input, licence data with its module authorities, and briefcase folders that group files.
' Every class here that shows a Clone builds a fresh instance, copies value fields and strings
' directly, and runs each nested object's own Clone instead of sharing the reference. Lists and
' arrays go through CSStructure helpers. These Clone methods call nested members without null
' checks, so they rely on the nested objects created by the field initialisers still being set.
Partial Public Class CSStructure

	''' <summary>
	''' Classed which concerns about cash or payment receipts
	''' </summary>
	Public Class clsPaymentReceipt
		Implements ICloneable
		''' <summary>
		''' Starts at -1, and Clone copies it unchanged, so a clone carries the same key as its
		''' source; code that stores a clone as a separate record has to reset it.
		''' </summary>
		Public IdKey As Long = -1
		''' <summary>
		''' Created with each instance so that Clone can call clsCSDate_Date.Clone directly; if this
		''' field is set to Nothing, Clone throws a NullReferenceException.
		''' </summary>
		Public clsCSDate_Date As New clsCSDate
		Public Sum As Decimal = 0
		Public CashDiscountPercent As Decimal = 0
		Public CashDiscountSum As Decimal = 0
		Public Comment As String = ""
		''' <summary>
		''' Defaults to None until a caller picks a payment type; Clone copies the enum value as is.
		''' </summary>
		Public PaymentCharacter As enumPaymentCharacter = enumPaymentCharacter.None
		Public clsMainBankConnection As New clsMainBankConnection
		' d.h nicht wirklich eingezahlt, sondern z.B. übergeben...
		Public Completed As Boolean = False

		''' <summary>
		'''  Makes a deep copy of an instance
		''' </summary>
		Public Function Clone() As Object Implements ICloneable.Clone
			' Copies all nine members; the date and the bank connection are cloned, so changing
			' them on the copy leaves the receipt it came from untouched.
			Dim newObject As New clsPaymentReceipt
			newObject.IdKey = IdKey
			newObject.clsCSDate_Date = CType(clsCSDate_Date.Clone, clsCSDate)
			newObject.Sum = Sum
			newObject.CashDiscountPercent = CashDiscountPercent
			newObject.CashDiscountSum = CashDiscountSum
			newObject.Comment = Comment
			newObject.PaymentCharacter = PaymentCharacter
			' The bank connection goes through its own Clone, so it must not be Nothing here, just
			' like the date.
			newObject.clsMainBankConnection = CType(Me.clsMainBankConnection.Clone, clsMainBankConnection)
			newObject.Completed = Completed
			Return newObject
		End Function

	End Class

	''' <summary>
	''' Classes which concerns cancellations in payment
	''' </summary>
	Public Class clsPaymentCancelation
		Implements ICloneable
		Public Cancelation As Boolean = False
		Public clsCSDate_Date As New clsCSDate
		Public Amount As Decimal = 0
		Public Cost As Decimal = 0
		Public Comment As String = ""

		''' <summary>
		'''  Makes a deep copy of an instance
		''' </summary>
		Public Function Clone() As Object Implements ICloneable.Clone
			' Copies all five members; only the date is a reference object and is cloned, while
			' Cancelation, Amount, Cost and Comment are copied by value.
			Dim newObject As New clsPaymentCancelation
			newObject.Cancelation = Cancelation
			newObject.clsCSDate_Date = CType(clsCSDate_Date.Clone, clsCSDate)
			newObject.Amount = Amount
			newObject.Cost = Cost
			newObject.Comment = Comment
			Return newObject
		End Function

	End Class

	''' <summary>
	''' Pairs New_ and Old_ values for lot, price, sum, allowance sum and net sum, plus two stock
	''' objects; only the New_ side stores an allowance percentage.
	''' </summary>
	Public Class clsInwardGoodsMovementValue
		Implements ICloneable
		Public New_Lot As Decimal = 0
		Public New_Price As Decimal = 0
		Public New_Sum As Decimal = 0
		Public New_AllowancePercent As Decimal = 0
		Public New_AllowanceSum As Decimal = 0
		Public New_NetSum As Decimal = 0
		Public New_clsStock As New clsStock
		Public Old_Lot As Decimal = 0
		Public Old_Price As Decimal = 0
		Public Old_Sum As Decimal = 0
		Public Old_AllowanceSum As Decimal = 0
		Public Old_NetSum As Decimal = 0
		Public mem_clsStock As New clsStock
		Public Done As Boolean = False

		''' <summary>
		'''  Makes a deep copy of an instance
		''' </summary>
		Public Function Clone() As Object Implements ICloneable.Clone
			' Both stock objects are cloned separately, so the copy's New_clsStock and
			' mem_clsStock are objects of their own and not the source's instances.
			Dim newObject As New clsInwardGoodsMovementValue
			newObject.New_Lot = New_Lot
			newObject.New_Price = New_Price
			newObject.New_Sum = New_Sum
			newObject.New_AllowancePercent = New_AllowancePercent
			newObject.New_AllowanceSum = New_AllowanceSum
			newObject.New_NetSum = New_NetSum
			newObject.New_clsStock = CType(New_clsStock.Clone, clsStock)
			newObject.Old_Lot = Old_Lot
			newObject.Old_Price = Old_Price
			newObject.Old_Sum = Old_Sum
			newObject.Old_AllowanceSum = Old_AllowanceSum
			newObject.Old_NetSum = Old_NetSum
			newObject.mem_clsStock = CType(mem_clsStock.Clone, clsStock)
			' Done is copied as well, so a clone of a movement already marked done stays marked
			' done.
			newObject.Done = Done
			Return newObject
		End Function

	End Class

	Public Class clsDocumentReminder
		Implements ICloneable
		Public IdKey As Long = -1
		Public clsReminderData As New clsReminderData

		''' <summary>
		'''  Makes a deep copy of an instance
		''' </summary>
		Public Function Clone() As Object Implements ICloneable.Clone
			Dim newObject As New clsDocumentReminder
			newObject.IdKey = IdKey
			' The reminder data is cloned through its own Clone, so the copy and the source do not
			' share one clsReminderData instance.
			newObject.clsReminderData = CType(Me.clsReminderData.Clone, clsReminderData)
			Return newObject
		End Function

	End Class

	Public Class clsDocumentLinkInDocument
		Implements ICloneable
		Public Link As Boolean = False
		Public clsCSDate_DocumentDate As New clsCSDate
		Public ProcessNumber As String = ""
		Public DocumentNumber As String = ""
		Public clsCSDate_CustomerDocumentDate As New clsCSDate
		Public CustomerDocumentNumber As String = ""
		Public CustomerMark As String = ""

		''' <summary>
		'''  Makes a deep copy of an instance
		''' </summary>
		Public Function Clone() As Object Implements ICloneable.Clone
			Dim newObject As New clsDocumentLinkInDocument
			newObject.Link = Link
			' The document date and the customer document date are two separate clsCSDate objects,
			' and each is cloned on its own.
			newObject.clsCSDate_DocumentDate = CType(clsCSDate_DocumentDate.Clone, clsCSDate)
			newObject.ProcessNumber = ProcessNumber
			newObject.DocumentNumber = DocumentNumber
			newObject.clsCSDate_CustomerDocumentDate = CType(clsCSDate_CustomerDocumentDate.Clone, clsCSDate)
			newObject.CustomerDocumentNumber = CustomerDocumentNumber
			newObject.CustomerMark = CustomerMark
			Return newObject
		End Function

	End Class

	Public Class clsDocumentShopInput
		Implements ICloneable
		Public ShopInput As Boolean = False
		Public clsMain_ReadBy As New clsMain
		Public clsCSDate_ReadAt As New clsCSDate

		''' <summary>
		'''  Makes a deep copy of an instance
		''' </summary>
		Public Function Clone() As Object Implements ICloneable.Clone
			Dim newObject As New clsDocumentShopInput
			newObject.ShopInput = ShopInput
			' The reader object is cloned and not shared, so changing clsMain_ReadBy on the copy
			' leaves the source unchanged.
			newObject.clsMain_ReadBy = CType(clsMain_ReadBy.Clone, clsMain)
			newObject.clsCSDate_ReadAt = CType(clsCSDate_ReadAt.Clone, clsCSDate)
			Return newObject
		End Function

	End Class

	''' <summary>
	''' Licence-data gets stores in main-program if this areas shall be opened
	''' </summary>
	Public Class clsLicenceData
		Implements ICloneable
		Public IdKey As Long = 0
		Public MatchCode As String = ""
		Public LicenceNumber As String = ""
		Public PassWord As String = ""
		Public strDBart As String = ""

		Public clsLicenceAuthority As New clsLicenceAuthority
		Public clsAddress_Licence As New clsAddress
		Public clsMainAdditionalInfo_Licence As New clsMainAdditionalInfo_Licence
		Public clsMainBankConnection_Standard As New clsMainBankConnection
		Public clsMainBankConnection() As clsMainBankConnection

		''' <summary>
		''' Returns the federal-state identifier of the licence address, but only when that
		''' address's country counts as Germany; in every other case it returns Nothing.
		''' </summary>
		Public ReadOnly Property GermanFederalStateIdentifier As String
			Get
				' Starts as Nothing, so a broken object chain or a country that does not match
				' yields Nothing and not an empty string.
				Dim strReturn As String = Nothing
				' AndAlso short-circuits, so each level of the address chain is checked for
				' Nothing before the next level is dereferenced; no NullReferenceException can
				' come from this chain.
				If clsAddress_Licence IsNot Nothing AndAlso
					clsAddress_Licence.clsCity IsNot Nothing AndAlso
					 clsAddress_Licence.clsCity.clsPostCodeCity IsNot Nothing AndAlso
					 clsAddress_Licence.clsCity.clsPostCodeCity.clsFederalState IsNot Nothing AndAlso
					 clsAddress_Licence.clsCity.clsPostCodeCity.clsFederalState.clsState IsNot Nothing Then
					' Any one of the four tests is enough. For example, a state with IdKey 7 and
					' Identifier "DE" matches through the last test, while IdKey 2, State
					' "Österreich" and Identifier "AT" matches none of them and leaves Nothing.
					If clsAddress_Licence.clsCity.clsPostCodeCity.clsFederalState.clsState.IdKey = 1 OrElse
						clsAddress_Licence.clsCity.clsPostCodeCity.clsFederalState.clsState.State = "Deutschland" OrElse
						clsAddress_Licence.clsCity.clsPostCodeCity.clsFederalState.clsState.Identifier = "DEU" OrElse
						clsAddress_Licence.clsCity.clsPostCodeCity.clsFederalState.clsState.Identifier = "DE" Then
						' Takes the identifier from the federal state, one level below the country
						' that was just matched.
						strReturn = clsAddress_Licence.clsCity.clsPostCodeCity.clsFederalState.Identifier
					End If
				End If

				Return strReturn
			End Get
		End Property

		Public Overrides Function ToString() As String
			' Unlike GermanFederalStateIdentifier, this does not check clsAddress_Licence, so it
			' throws if that field is Nothing.
			Return LicenceNumber & " | " & clsAddress_Licence.Company1
		End Function

		''' <summary>
		'''  Makes a deep copy of an instance
		''' </summary>
		Public Function Clone() As Object Implements ICloneable.Clone
			Dim newObject As New clsLicenceData
			newObject.IdKey = IdKey
			newObject.MatchCode = MatchCode
			newObject.LicenceNumber = LicenceNumber
			newObject.PassWord = PassWord
			newObject.strDBart = strDBart
			' The authority, address, additional info and standard bank connection are each cloned
			' through their own Clone, so all four must be non-Nothing.
			newObject.clsLicenceAuthority = CType(Me.clsLicenceAuthority.Clone, clsLicenceAuthority)
			newObject.clsAddress_Licence = CType(clsAddress_Licence.Clone, clsAddress)
			newObject.clsMainAdditionalInfo_Licence = CType(Me.clsMainAdditionalInfo_Licence.Clone, clsMainAdditionalInfo_Licence)
			newObject.clsMainBankConnection_Standard = CType(clsMainBankConnection_Standard.Clone, clsMainBankConnection)
			' The bank connection array has no initialiser, so it can be Nothing; that case stays
			' Nothing, and otherwise each element is cloned through CSStructure.CloneList into a
			' new array.
			newObject.clsMainBankConnection = If(Me.clsMainBankConnection IsNot Nothing, CSStructure.CloneList(Of clsMainBankConnection)(Me.clsMainBankConnection).ToArray, Nothing)
			Return newObject
		End Function

	End Class

	''' <summary>
	''' Licence-data gets stores in main-program if this areas shall be opened
	''' </summary>
	Public Class clsLicenceAuthority
		Implements ICloneable
		''' <summary>
		''' Licence counts are held as Long and are copied one to one by Clone.
		''' </summary>
		Public CountUser As Long = 0
		Public CountExternUser As Long = 0
		Public CountMobilLicence As Long = 0
		Public CountCashLicense As Long = 0
		Public CountShopLicence As Long = 0
		Public ModulAdmin As Boolean = False
		Public ModuleDataCustomer As Boolean = False
		Public ModuleDataDistributor As Boolean = False
		Public ModuleDataAgent As Boolean = False
		Public ModuleDataAssociation As Boolean = False
		Public ModuleDataUser As Boolean = False
		Public ModuleDataProducer As Boolean = False
		Public ModuleDataArticle As Boolean = False ' neu 16.05.2012
		Public ModuleCommercialAgency As Boolean = False
		Public ModuleBilling As Boolean = False
		Public ModuleCash As Boolean = False
		Public ModuleStock As Boolean = False
		Public ModuleAgreement As Boolean = False
		Public ModuleInventoryImport As Boolean = False ' neu 20.02.2017
		Public ModuleAllowanceMore As Boolean = False ' neu 12.10.2011
		Public ModuleShop1 As Boolean = False
		Public ModuleShop2 As Boolean = False
		Public ModuleShop3 As Boolean = False
		Public ModuleShop4 As Boolean = False
		Public ModuleShop5 As Boolean = False
		Public ModulePhone As Boolean = False
		Public ModuleCTI As Boolean = False
		Public ModuleEDI As Boolean = False
		Public ModuleXBill As Boolean = False
		Public ModuleEbay As Boolean = False
		Public ModuleCustomerPortal_Agreement As Boolean = False
		Public ModuleCustomerPortal_Document As Boolean = False
		Public ModuleCustomerPortal_Ticket As Boolean = False
		Public ModuleCustomerPortal_ContactPersonAccess As Boolean = False
		Public ModuleNewsletter As Boolean = False
		''' <summary>
		''' From here on the members are auto-properties and not fields; Clone copies them the same
		''' way, by simple assignment.
		''' </summary>
		Public Property ModuleDatanorm As Boolean = False
		Public Property ModuleStatisticMap As Boolean = False
		Public Property ArticleStockMovement_OnlyDelivery As Boolean = False
		Public Property CollectiveBillPrint As Boolean = False
		Public Property ModuleSerialNumberManagement As Boolean = False
		Public Property ModuleCalendar As Boolean = False
		Public Property ModuleTimeTracking As Boolean = False
		Public Property ModuleAgent3 As Boolean = False
		Public Property ModuleKanban As Boolean = False

		''' <summary>
		''' Language kit as a string, empty by default, copied by reference like the other strings
		''' here.
		''' </summary>
		Public LanguageKit As String = ""

		''' <summary>
		'''  Makes a deep copy of an instance
		''' </summary>
		Public Function Clone() As Object Implements ICloneable.Clone
			' Copies every count, module flag, property and LanguageKit one by one; a member added
			' to this class must also be added here, or a clone silently falls back to the
			' default.
			Dim newObject As New clsLicenceAuthority
			newObject.CountUser = CountUser
			newObject.CountExternUser = CountExternUser
			newObject.CountMobilLicence = CountMobilLicence
			newObject.CountCashLicense = CountCashLicense
			newObject.CountShopLicence = CountShopLicence
			newObject.ModulAdmin = ModulAdmin
			newObject.ModuleDataCustomer = ModuleDataCustomer
			newObject.ModuleDataDistributor = ModuleDataDistributor
			newObject.ModuleDataAgent = ModuleDataAgent
			newObject.ModuleDataAssociation = ModuleDataAssociation
			newObject.ModuleDataUser = ModuleDataUser
			newObject.ModuleDataProducer = ModuleDataProducer
			newObject.ModuleDataArticle = ModuleDataArticle
			newObject.ModuleCommercialAgency = ModuleCommercialAgency
			newObject.ModuleBilling = ModuleBilling
			newObject.ModuleCash = ModuleCash
			newObject.ModuleStock = ModuleStock
			newObject.ModuleAgreement = ModuleAgreement
			newObject.ModuleInventoryImport = ModuleInventoryImport
			newObject.ModuleAllowanceMore = ModuleAllowanceMore
			newObject.ModuleShop1 = ModuleShop1
			newObject.ModuleShop2 = ModuleShop2
			newObject.ModuleShop3 = ModuleShop3
			newObject.ModuleShop4 = ModuleShop4
			newObject.ModuleShop5 = ModuleShop5
			newObject.ModulePhone = ModulePhone
			newObject.ModuleCTI = ModuleCTI
			newObject.ModuleEDI = ModuleEDI
			newObject.ModuleXBill = ModuleXBill
			newObject.ModuleEbay = ModuleEbay
			newObject.ModuleCustomerPortal_Agreement = ModuleCustomerPortal_Agreement
			newObject.ModuleCustomerPortal_Document = ModuleCustomerPortal_Document
			newObject.ModuleCustomerPortal_Ticket = ModuleCustomerPortal_Ticket
			newObject.ModuleCustomerPortal_ContactPersonAccess = ModuleCustomerPortal_ContactPersonAccess
			newObject.ModuleNewsletter = ModuleNewsletter
			newObject.ModuleDatanorm = ModuleDatanorm
			newObject.ModuleStatisticMap = ModuleStatisticMap
			newObject.ArticleStockMovement_OnlyDelivery = ArticleStockMovement_OnlyDelivery
			newObject.CollectiveBillPrint = CollectiveBillPrint
			newObject.ModuleSerialNumberManagement = ModuleSerialNumberManagement
			newObject.ModuleCalendar = ModuleCalendar
			newObject.ModuleTimeTracking = ModuleTimeTracking
			newObject.ModuleAgent3 = ModuleAgent3
			newObject.LanguageKit = LanguageKit
			newObject.ModuleKanban = ModuleKanban
			Return newObject
		End Function

	End Class

	''' <summary>
	''' Document-presentation
	''' </summary>
	Public Class clsBriefcaseDocumentFolder
		Implements ICloneable
		''' <summary>
		''' Each folder gets its own empty list, so Files.CloneListOrNull in Clone runs on an
		''' existing list unless a caller has replaced it with Nothing.
		''' </summary>
		Public Files As New List(Of clsBriefcaseFile)
		Public DocumentIdKey As Long = -1
		Public DocumentSource As enumDocumentSource = enumDocumentSource.None
		Public DocumentType As enumDocumentType = enumDocumentType.None
		Public DocumentKeyPrefix As String = ""
		Public DocumentKey As Long = 0
		Public clsCSDate_DocumentDate As New clsCSDate

		''' <summary>
		'''  Makes a deep copy of an instance
		''' </summary>
		Public Function Clone() As Object Implements ICloneable.Clone
			Dim newObject As New clsBriefcaseDocumentFolder
			' The file list is copied through the CloneListOrNull extension, so the clone gets its
			' list from that helper and not the source's list object.
			newObject.Files = Files.CloneListOrNull
			newObject.DocumentIdKey = DocumentIdKey
			newObject.DocumentSource = DocumentSource
			newObject.DocumentType = DocumentType
			newObject.DocumentKeyPrefix = DocumentKeyPrefix
			newObject.DocumentKey = DocumentKey
			' The document date is cast with DirectCast, so the object returned by clsCSDate.Clone
			' must really be a clsCSDate, or an InvalidCastException follows.
			newObject.clsCSDate_DocumentDate = DirectCast(Me.clsCSDate_DocumentDate.Clone, clsCSDate)
			Return newObject
		End Function

	End Class

	''' <summary>
	''' Document-presentation
	''' </summary>
	Public Class clsBriefcaseDocumentCollectiveBillFolder
		Implements ICloneable
		Public Files As New List(Of clsBriefcaseFile)
		Public CollectiveBillNumber As String = ""

		''' <summary>
		'''  Makes a deep copy of an instance
		''' </summary>
		Public Function Clone() As Object Implements ICloneable.Clone
			Dim newObject As New clsBriefcaseDocumentCollectiveBillFolder
			' Same list handling as the document folder; the collective bill number is the only
			' other member and is copied as is.
			newObject.Files = Files.CloneListOrNull
			newObject.CollectiveBillNumber = CollectiveBillNumber
			Return newObject
		End Function

	End Class

	''' <summary>
	''' InwardGoodsMovement-presentation
	''' </summary>
	Public Class clsBriefcaseInwardGoodsMovementFolder
		Implements ICloneable
		Public Files As New List(Of clsBriefcaseFile)
		Public InwardGoodsMovementIdKey As Long = -1
		Public clsCSDate_Date As New clsCSDate
		Public clsCSDate_DeliveryDate As New clsCSDate
		Public DeliveryNumber As String = ""
		Public clsCSDate_BillingDate As New clsCSDate
		Public BillingNumber As String = ""

		''' <summary>
		'''  Makes a deep copy of an instance
		''' </summary>
		Public Function Clone() As Object Implements ICloneable.Clone
			Dim newObject As New clsBriefcaseInwardGoodsMovementFolder
			' The file list goes through CloneListOrNull, and the three dates (entry, delivery and
			' billing) are each cloned separately.
			newObject.Files = Files.CloneListOrNull
			newObject.InwardGoodsMovementIdKey = InwardGoodsMovementIdKey
			newObject.clsCSDate_Date = CType(clsCSDate_Date.Clone, clsCSDate)
			newObject.clsCSDate_DeliveryDate = CType(clsCSDate_DeliveryDate.Clone, clsCSDate)
			newObject.DeliveryNumber = DeliveryNumber
			newObject.clsCSDate_BillingDate = CType(clsCSDate_BillingDate.Clone, clsCSDate)
			newObject.BillingNumber = BillingNumber
			Return newObject
		End Function

	End Class

	''' <summary>
	''' Event-presentation
	''' </summary>
	Partial Public Class clsBriefcaseEventFolder
		Implements ICloneable
		''' <summary>
		''' As in the other briefcase folders, each event folder starts with its own empty file list
		''' and key fields at -1.
		''' </summary>
		Public Files As New List(Of clsBriefcaseFile)
		Public EventIdKey As Long = -1
		Public clsCSDate_EventStart As New clsCSDate
		Public Title As String = ""
		Public EventTypeIdKey As Long = -1
		Public EventType As String = ""

	End Class

End Class
