' Defines data classes nested in CSStructure for record selections, sub contact persons, an
' article stock search filter, server tasks and tickets. Most of them implement ICloneable: value
' fields are copied and nested objects are cloned, so editing a copy leaves the original
' unchanged. clsTicketDashboard orders entries by CreateDate through iDashboardEntry, while
' IsEqual matches on IdKey alone. clsTicket also builds SQL select lists and LEFT JOIN text from
' one alias prefix, and the two must be built from the same prefix so every selected column refers
' to an alias that the joins create.
Imports JalraTor.[Shared].SharedStructure.KanBan

Partial Public Class CSStructure
#Region "Main"
	''' <summary>
	''' Some classes from clsMain OriginalCopy
	''' </summary>

	Partial Public Class clsRecordSelection
		Implements System.ICloneable

		''' <summary>
		''' Rec_clsState, Rec_clsCity and Rec_clsSalutation are cloned without a null check, so each
		''' must be set before Clone is called; the other fields are copied by assignment.
		''' </summary>
		Public Function Clone() As Object Implements System.ICloneable.Clone
			Dim NewCopy As New clsRecordSelection
			NewCopy.Rec_IdKey = Rec_IdKey
			NewCopy.Rec_MatchCode = Rec_MatchCode
			NewCopy.Rec_MatchCodeOld = Rec_MatchCodeOld
			NewCopy.Icon = Icon
			NewCopy.Rec_strCompany2 = Rec_strCompany2
			NewCopy.Rec_strCompany3 = Rec_strCompany3
			NewCopy.Rec_clsState = CType(Rec_clsState.Clone, clsState)
			NewCopy.Rec_clsCity = CType(Rec_clsCity.Clone, clsCity)
			NewCopy.Rec_blnAdrStandard = Rec_blnAdrStandard
			NewCopy.Rec_clsSalutation = CType(Rec_clsSalutation.Clone, clsSalutation)
			NewCopy.Rec_intHauptIdKey = Rec_intHauptIdKey
			NewCopy.Selected = Selected

			Return NewCopy
		End Function
	End Class

#End Region


#Region "SubContactPerson"
	Public Class clsSubContactPerson
		Implements System.ICloneable

		''' <summary>
		''' Each key starts at -1 until a real key is assigned.
		''' </summary>
		Public IdKey As Long = -1
		Public Event_IdKey As Long = -1
		Public Document_IdKey As Long = -1
		Public Addressr_IdKey As Long = -1

		''' <summary>
		''' All four fields are Long values, so plain assignment already gives the copy its own
		''' values.
		''' </summary>
		Public Function Clone() As Object Implements System.ICloneable.Clone
			Dim NewObject As New clsSubContactPerson()

			NewObject.IdKey = IdKey
			NewObject.Event_IdKey = Event_IdKey
			NewObject.Document_IdKey = Document_IdKey
			NewObject.Addressr_IdKey = Addressr_IdKey

			Return NewObject
		End Function
	End Class
#End Region

#Region "Kommunikation"
#Region "Search Filter ArticleStock"
	''' <summary>
	''' Each range criterion is a Boolean switch followed by From and To bounds; this class only
	''' stores them and does not check that From is not above To.
	''' </summary>
	Public Class clsSearchFilterArticleStock
		Implements System.ICloneable
		Public PrintChoiceTransfer As Boolean = False
		Public MasterRecordsOnly As Boolean = False
		Public DayExactStock As Boolean = False
		Public clsCSDate_DayExactStockDate As New clsCSDate
		Public OpeningStock As Boolean = False
		Public OpeningStockFrom As Long = 0
		Public OpeningStockTo As Long = 0
		Public DeliveryTime As Boolean = False
		Public DeliveryTimeFrom As Long = 0
		Public DeliveryTimeTo As Long = 0
		Public ReorderLevel As Boolean = False
		Public ReorderLevelFrom As Long = 0
		Public ReorderLevelTo As Long = 0
		Public MaximalInventory As Boolean = False
		''' <summary>
		''' These bounds are Decimal, unlike the Long bounds of the other ranges.
		''' </summary>
		Public MaximalInventoryFrom As Decimal = 0
		Public MaximalInventoryTo As Decimal = 0
		Public PreferentialOrderSize As Boolean = False
		Public PreferentialOrderSizeFrom As Long = 0
		Public PreferentialOrderSizeTo As Long = 0
		Public StockGroundHall As String = ""
		Public StockGroundCorridor As String = ""
		Public ShelfSpace As String = ""
		Public clsSQLSelectDefinition_Stock As New clsSQLSelectDefinition
		''' <summary>
		''' Nothing in this class sets Changed; Clone only carries it over to the copy.
		''' </summary>
		Public Changed As Boolean = False


		Public Function Clone() As Object Implements System.ICloneable.Clone
			Dim NewObject As New clsSearchFilterArticleStock

			NewObject.PrintChoiceTransfer = PrintChoiceTransfer
			NewObject.MasterRecordsOnly = MasterRecordsOnly
			NewObject.DayExactStock = DayExactStock
			' Cloning the date keeps the copy's date separate from the original; the field must
			' not be Nothing here.
			NewObject.clsCSDate_DayExactStockDate = CType(clsCSDate_DayExactStockDate.Clone, clsCSDate)
			NewObject.OpeningStock = OpeningStock
			NewObject.OpeningStockFrom = OpeningStockFrom
			NewObject.OpeningStockTo = OpeningStockTo
			NewObject.DeliveryTime = DeliveryTime
			NewObject.DeliveryTimeFrom = DeliveryTimeFrom
			NewObject.DeliveryTimeTo = DeliveryTimeTo
			NewObject.ReorderLevel = ReorderLevel
			NewObject.ReorderLevelFrom = ReorderLevelFrom
			NewObject.ReorderLevelTo = ReorderLevelTo
			NewObject.MaximalInventory = MaximalInventory
			NewObject.MaximalInventoryFrom = MaximalInventoryFrom
			NewObject.MaximalInventoryTo = MaximalInventoryTo
			NewObject.PreferentialOrderSize = PreferentialOrderSize
			NewObject.PreferentialOrderSizeFrom = PreferentialOrderSizeFrom
			NewObject.PreferentialOrderSizeTo = PreferentialOrderSizeTo
			NewObject.StockGroundHall = StockGroundHall
			NewObject.StockGroundCorridor = StockGroundCorridor
			NewObject.ShelfSpace = ShelfSpace
			' The select definition is cloned for the same reason and also must not be Nothing.
			NewObject.clsSQLSelectDefinition_Stock = CType(clsSQLSelectDefinition_Stock.Clone, clsSQLSelectDefinition)
			NewObject.Changed = Changed


			Return NewObject
		End Function
	End Class
#End Region
#End Region

#Region "Server"

	''' <summary>
	''' Holds properties and two constructors only, with no Clone.
	''' </summary>
	Public Class clsServerTask
		Public Property IdKey As Long = -1
		Public Property Task As enumServerTask = enumServerTask.None
		''' <summary>
		''' Nullable, so Nothing means that no date is set.
		''' </summary>
		Public Property DoDate As Date? = Nothing
		Public Property ErrorMessage As String = Nothing
		Public Property License As String = Nothing
		''' <summary>
		''' An array is a reference type, so the constructor stores the caller's array itself and
		''' later changes to it are seen here.
		''' </summary>
		Public Property LicenseFile As Byte() = Nothing

		''' <summary>
		''' Leaves the property defaults in place: IdKey -1, Task None, and everything else Nothing.
		''' </summary>
		Public Sub New()

		End Sub

		''' <summary>
		''' Overwrites every default with the given arguments, including Nothing values.
		''' </summary>
		Public Sub New(ByVal IdKey As Long, ByVal Task As enumServerTask, ByVal DoDate As Date?, ByVal ErrorMessage As String, ByVal License As String, ByVal LicenseFile As Byte())
			Me.IdKey = IdKey
			Me.Task = Task
			Me.DoDate = DoDate
			Me.ErrorMessage = ErrorMessage
			Me.License = License
			Me.LicenseFile = LicenseFile
		End Sub
	End Class

#End Region

#Region "Ticket"

	Public Class clsTicketDashboard
		Implements System.ICloneable
		Implements iDashboardEntry

		Public Property IdKey As Long = -1
		Public Property Title As String = ""
		Public Property TicketTypeIdKey As Integer
		Public Property TicketType_Name As String = ""
		Public Property TicketType_Priority As Integer
		Public Property TicketType_ReactionTime As Integer
		Public Property TicketType_AutoClose As Integer
		Public Property TicketStatus As enumTicketState = enumTicketState.None
		Public Property MainIdKey As Long = -1
		Public Property Main_DisplayKey As enumMainDisplayKey = enumMainDisplayKey.Customer
		Public Property MainMatchCode As String = ""
		Public Property Editor_Idkey As Long = -1
		Public Property Editor_Name As String = ""
		Public Property Editor_ImageAsByteArray As Byte() = Nothing
		Public Property CreateDate As New clsCSDate
		Public Property LastText As String = ""
		Public Property LastText_Extern As Boolean = True
		Public Property LastTextDate As New clsCSDate
		''' <summary>
		''' Has no initializer, so it starts as Nothing, unlike CreateDate and LastTextDate; Clone
		''' checks for this case.
		''' </summary>
		Public Property LastText_SendDate As clsCSDate
		Public Property LastText_ErrorText As String = Nothing

		''' <summary>
		''' Compares 14 properties; Main_DisplayKey, Editor_Name, the editor image, LastTextDate,
		''' LastText_SendDate and LastText_ErrorText are left out. All checks run even after a
		''' mismatch, and the result is False if any one differs. A Nothing argument or an object of
		''' another type also gives False.
		''' </summary>
		Public Overrides Function Equals(ByVal obj As Object) As Boolean
			Dim ReturnValue As Boolean = True

			If TypeOf obj Is clsTicketDashboard Then
				Dim D As clsTicketDashboard = CType(obj, clsTicketDashboard)

				' D.CreateDate is called directly, so the compared object must have a CreateDate.
				If D.CreateDate.Equals(CreateDate) = False Then ReturnValue = False
				If D.Editor_Idkey <> Editor_Idkey Then ReturnValue = False
				If D.IdKey <> IdKey Then ReturnValue = False
				' With VB's string operators, Nothing and "" count as equal in these text
				' comparisons.
				If D.LastText <> LastText Then ReturnValue = False
				If D.LastText_Extern <> LastText_Extern Then ReturnValue = False
				If D.MainIdKey <> MainIdKey Then ReturnValue = False
				If D.MainMatchCode <> MainMatchCode Then ReturnValue = False
				If D.TicketStatus <> TicketStatus Then ReturnValue = False
				If D.TicketTypeIdKey <> TicketTypeIdKey Then ReturnValue = False
				If D.TicketType_AutoClose <> TicketType_AutoClose Then ReturnValue = False
				If D.TicketType_Name <> TicketType_Name Then ReturnValue = False
				If D.TicketType_Priority <> TicketType_Priority Then ReturnValue = False
				If D.TicketType_ReactionTime <> TicketType_ReactionTime Then ReturnValue = False
				If D.Title <> Title Then ReturnValue = False
			Else
				ReturnValue = False
			End If

			Return ReturnValue
		End Function

		''' <summary>
		''' String.Clone returns the same instance, so the Title and LastText lines work like plain
		''' assignment; strings cannot be changed, so sharing them is harmless.
		''' </summary>
		Public Function Clone() As Object Implements System.ICloneable.Clone
			Dim NewEntry As New clsTicketDashboard

			NewEntry.IdKey = IdKey
			NewEntry.Title = CType(Title.Clone, String)
			NewEntry.TicketTypeIdKey = TicketTypeIdKey
			NewEntry.TicketType_Name = TicketType_Name
			NewEntry.TicketType_Priority = TicketType_Priority
			NewEntry.TicketType_ReactionTime = TicketType_ReactionTime
			NewEntry.TicketType_AutoClose = TicketType_AutoClose
			NewEntry.TicketStatus = TicketStatus
			NewEntry.MainIdKey = MainIdKey
			NewEntry.Main_DisplayKey = Main_DisplayKey
			NewEntry.MainMatchCode = MainMatchCode
			NewEntry.Editor_Idkey = Editor_Idkey
			NewEntry.Editor_Name = Editor_Name
			' Array.Clone gives the copy its own byte array, and Nothing stays Nothing.
			NewEntry.Editor_ImageAsByteArray = If(Editor_ImageAsByteArray IsNot Nothing, CType(Editor_ImageAsByteArray.Clone, Byte()), Nothing)
			' CreateDate and LastTextDate are cloned without a check, so both must be set.
			NewEntry.CreateDate = CType(CreateDate.Clone, clsCSDate)
			NewEntry.LastText = CType(LastText.Clone, String)
			NewEntry.LastTextDate = CType(LastTextDate.Clone, clsCSDate)
			NewEntry.LastText_Extern = Me.LastText_Extern
			NewEntry.LastText_SendDate = If(LastText_SendDate IsNot Nothing, CType(LastText_SendDate.Clone, clsCSDate), Nothing)
			NewEntry.LastText_ErrorText = Me.LastText_ErrorText
			Return NewEntry
		End Function

		''' <summary>
		''' Returns True only when both entries have a CreateDate and this DateTimeValue.IsLower
		''' reports True for the other one; a Nothing item, another entry type or a missing date
		''' gives False.
		''' </summary>
		Public Function IsLower(ByVal Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsLower
			If Item IsNot Nothing AndAlso TypeOf Item Is clsTicketDashboard Then
				Dim CompareItem As clsTicketDashboard = CType(Item, clsTicketDashboard)

				If CreateDate IsNot Nothing AndAlso CompareItem.CreateDate IsNot Nothing Then
					Return CreateDate.DateTimeValue.IsLower(CompareItem.CreateDate.DateTimeValue)
				Else
					Return False
				End If
			Else
				Return False
			End If
		End Function

		''' <summary>
		''' Works like IsLower; because both return False on missing data, such an entry is neither
		''' lower nor upper than another.
		''' </summary>
		Public Function IsUpper(ByVal Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsUpper
			If Item IsNot Nothing AndAlso TypeOf Item Is clsTicketDashboard Then
				Dim CompareItem As clsTicketDashboard = CType(Item, clsTicketDashboard)

				If CreateDate IsNot Nothing AndAlso CompareItem.CreateDate IsNot Nothing Then
					Return CreateDate.DateTimeValue.IsUpper(CompareItem.CreateDate.DateTimeValue)
				Else
					Return False
				End If
			Else
				Return False
			End If
		End Function

		''' <summary>
		''' Identity depends on IdKey alone, unlike Equals: two entries with IdKey 5 but different
		''' titles match here, and so do two unsaved entries that both still hold -1.
		''' </summary>
		Public Function IsEqual(ByVal Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsEqual
			If Item IsNot Nothing AndAlso TypeOf Item Is clsTicketDashboard Then
				Dim Item_ As clsTicketDashboard = CType(Item, clsTicketDashboard)
				Return Me.IdKey = Item_.IdKey
			Else
				Return False
			End If
		End Function
	End Class

	''' <summary>
	''' Clone calls Clone on each of the four nested objects without a null check, so none of them
	''' may be Nothing.
	''' </summary>
	Public Class clsTicketHeader
		Implements System.ICloneable

		Public clsTicketType As New clsTicketType
		Public clsCSDate_Opened As New clsCSDate
		Public clsMainAddress_ReportedBy As New clsMainAddress
		Public clsMain_Admin As New clsMain
		''' <summary>
		''' The field has the same name as its enum type, which VB allows; the initializer refers to
		''' the type.
		''' </summary>
		Public enumTicketState As enumTicketState = enumTicketState.None
		Public Title As String = ""

		Public Function Clone() As Object Implements System.ICloneable.Clone
			Dim NewCopy As New clsTicketHeader

			NewCopy.clsTicketType = CType(clsTicketType.Clone, clsTicketType)
			NewCopy.clsCSDate_Opened = CType(clsCSDate_Opened.Clone, clsCSDate)
			NewCopy.clsMainAddress_ReportedBy = CType(clsMainAddress_ReportedBy.Clone, clsMainAddress)
			NewCopy.clsMain_Admin = CType(clsMain_Admin.Clone, clsMain)
			NewCopy.enumTicketState = enumTicketState
			NewCopy.Title = Title


			Return NewCopy
		End Function
	End Class

	Public Class clsTicket
		Implements System.ICloneable
		Implements iKanbanMainInfo

		Public Property IdKey As Long = -1 Implements iKanbanMainInfo.IdKey
		Public clsMain As New clsMain
		Public clsTicketHeader As New clsTicketHeader
		Public clsReminderData As New clsReminderData
		Public clsTicketSubText As New clsTicketSubText
		''' <summary>
		''' Has no initializer, so it stays Nothing until it is assigned; Clone copies it only when
		''' it is set.
		''' </summary>
		Public clsSaveInfo As clsSaveInfo

		''' <summary>
		''' Private, so it can be reached only through an iKanbanMainInfo reference; it reads and
		''' writes clsTicketHeader.Title, so replacing clsTicketHeader changes what it returns.
		''' </summary>
		Private Property MatchCode As String Implements iKanbanMainInfo.MatchCode
			Get
				Return clsTicketHeader.Title
			End Get
			Set(ByVal value As String)
				clsTicketHeader.Title = value
			End Set
		End Property

		''' <summary>
		''' Nested objects other than clsSaveInfo are cloned without checks and must be set.
		''' </summary>
		Public Function Clone() As Object Implements System.ICloneable.Clone
			Dim NewCopy As New clsTicket

			NewCopy.IdKey = IdKey
			NewCopy.clsMain = CType(clsMain.Clone, clsMain)
			NewCopy.clsTicketHeader = CType(clsTicketHeader.Clone, clsTicketHeader)
			NewCopy.clsReminderData = CType(clsReminderData.Clone, clsReminderData)
			NewCopy.clsTicketSubText = CType(clsTicketSubText.Clone, clsTicketSubText)
			NewCopy.clsSaveInfo = If(clsSaveInfo IsNot Nothing, CType(clsSaveInfo.Clone, clsSaveInfo), Nothing)

			Return NewCopy
		End Function

		''' <summary>
		''' Each column is aliased with its prefixed name in brackets; with prefix "T" the first
		''' entry is "T.Tck_IdKey AS [T.Tck_IdKey], ". Every entry, the last one included, ends with
		''' ", ", so the caller has to deal with the trailing comma.
		''' </summary>
		Public Shared Function getSqlFieldsString(ByVal prefix As String) As String
			Dim ReturnValue As New System.Text.StringBuilder

			ReturnValue.Append(prefix & ".Tck_IdKey AS [" & prefix & ".Tck_IdKey], ")
			ReturnValue.Append(prefix & ".Tck_TckArtIdKey AS [" & prefix & ".Tck_TckArtIdKey], ")
			ReturnValue.Append(prefix & ".Tck_HptIdKey AS [" & prefix & ".Tck_HptIdKey], ")
			ReturnValue.Append(prefix & ".Tck_Eroeffnet AS [" & prefix & ".Tck_Eroeffnet], ")
			ReturnValue.Append(prefix & ".Tck_EroeffnetAdrIdKey AS [" & prefix & ".Tck_EroeffnetAdrIdKey], ")
			ReturnValue.Append(prefix & ".Tck_AdminHptIdKey AS [" & prefix & ".Tck_AdminHptIdKey], ")
			ReturnValue.Append(prefix & ".Tck_Status AS [" & prefix & ".Tck_Status], ")
			ReturnValue.Append(prefix & ".Tck_Titel AS [" & prefix & ".Tck_Titel], ")

			Return ReturnValue.ToString
		End Function

		''' <summary>
		''' Appends the ticket columns, then the blocks of the linked tables, using aliases made
		''' from the prefix plus "Hpt", "EroeffnetAdr", "AdminHptIdKey", "TckArt" and "SubWv"; with
		''' prefix "T" this gives "THpt" and so on. These suffixes must match the ones in
		''' getSqlBlockJoinString.
		''' </summary>
		Public Shared Function getSqlBlockFieldsString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String
			Dim ReturnValue As New System.Text.StringBuilder

			ReturnValue.Append(getSqlFieldsString(prefix))
			ReturnValue.Append(clsMain.getSqlBlockFieldsString(prefix & "Hpt", enumAddressIdentifier.None, False, False, False, False, False, False, False))
			ReturnValue.Append(clsAddress.getSqlBlockFieldsString(prefix & "EroeffnetAdr", enumAddressIdentifier.None, False, False))
			ReturnValue.Append(clsMain.getSqlBlockFieldsString(prefix & "AdminHptIdKey", enumAddressIdentifier.None, False, False, False, False, False, False, False))
			ReturnValue.Append(clsTicketType.getSqlBlockFieldsString(prefix & "TckArt", True, False))
			ReturnValue.Append(clsReminderData.getSqlBlockFieldsString(prefix & "SubWv", True, True, False))
			' The save info columns use the plain ticket prefix, not a suffixed alias.
			ReturnValue.Append(If(getSaveInfo = True, clsSaveInfo.getSqlFieldsString(prefix), ""))

			Return ReturnValue.ToString
		End Function

		''' <summary>
		''' With prefix "T" and source field "X.Ref" the first join reads "LEFT JOIN C_Ticket AS T
		''' ON X.Ref = T.Tck_IdKey AND T.LoeschDat IS NULL ". LEFT JOIN keeps source rows that have
		''' no ticket, with their ticket columns null, and a ticket row with LoeschDat set is not
		''' joined.
		''' </summary>
		Public Shared Function getSqlBlockCompleteJoinString(ByVal prefix As String, ByVal tmpSourceIdField As String, ByVal getSaveInfo As Boolean) As String
			Dim ReturnValue As New System.Text.StringBuilder

			ReturnValue.Append("LEFT JOIN C_Ticket AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".Tck_IdKey AND " & prefix & ".LoeschDat IS NULL ")
			ReturnValue.Append(getSqlBlockJoinString(prefix, getSaveInfo))

			Return ReturnValue.ToString
		End Function

		''' <summary>
		''' Every nested join refers to prefix.Tck_ columns, so the ticket alias must already be in
		''' the query, either added by the caller or by getSqlBlockCompleteJoinString.
		''' </summary>
		Public Shared Function getSqlBlockJoinString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String
			Dim ReturnValue As New System.Text.StringBuilder

			ReturnValue.Append(clsMain.getSqlBlockCompleteJoinString(prefix & "Hpt", prefix & ".Tck_HptIdKey", enumAddressIdentifier.None, False, False, False, False, False, False, False))
			ReturnValue.Append(clsAddress.getSqlBlockCompleteJoinString(prefix & "EroeffnetAdr", "", prefix & ".Tck_EroeffnetAdrIdKey", enumAddressIdentifier.None, False, False, True))
			ReturnValue.Append(clsMain.getSqlBlockCompleteJoinString(prefix & "AdminHptIdKey", prefix & ".Tck_AdminHptIdKey", enumAddressIdentifier.None, False, False, False, False, False, False, False))
			ReturnValue.Append(clsTicketType.getSqlBlockCompleteJoinString(prefix & "TckArt", prefix & ".Tck_TckArtIdKey", True, False))
			' Reminders are linked through the ticket's own Tck_IdKey with the source Ticket.
			ReturnValue.Append(clsReminderData.getSqlBlockCompleteJoinString(enumReminderSource.Ticket, prefix & "SubWv", prefix & ".Tck_IdKey", True, True, False))
			' With save info, A_Haupt is joined twice, as prefix plus "Neu" on NeuHptUserIdKey and
			' prefix plus "Ae" on AeHptUserIdKey, each skipping rows with LoeschDat set. Each
			' piece ends with a space so that concatenated joins stay apart.
			ReturnValue.Append(If(getSaveInfo = True, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))

			Return ReturnValue.ToString
		End Function

		''' <summary>
		''' Returns the same table that getSqlBlockCompleteJoinString joins, typed as Object.
		''' </summary>
		ReadOnly Property dbTableName() As Object
			Get
				Return "C_Ticket"
			End Get
		End Property

		''' <summary>
		''' This is the key column that both the field list and the ticket join use.
		''' </summary>
		ReadOnly Property dbPrimaryFieldName() As Object
			Get
				Return "Tck_IdKey"
			End Get
		End Property

	End Class

	Partial Public Class clsTicketSubText
		Implements System.ICloneable

		''' <summary>
		''' Key fields start at -1 until they are set.
		''' </summary>
		Public IdKey As Long = -1
		Public TicketId As Long = -1
		Public clsCSDate_Created As New clsCSDate
		Public Text As String = ""
		Public isExternText As Boolean = False
		''' <summary>
		''' Starts as a new date, unlike LastText_SendDate in clsTicketDashboard, which starts as
		''' Nothing.
		''' </summary>
		Public clsCSDate_Send As New clsCSDate
		Public ErrorText As String = ""
		Public enumTicketState As enumTicketState = enumTicketState.None
		Public clsBriefcase As New clsBriefcase
		''' <summary>
		''' Kept apart from clsBriefcase; nothing in this class keeps the count and the briefcase in
		''' step.
		''' </summary>
		Public CountBriefCase As Long = 0
		''' <summary>
		''' Has no initializer, so it is Nothing until assigned.
		''' </summary>
		Public clsSaveInfo As clsSaveInfo

	End Class

#End Region

End Class
