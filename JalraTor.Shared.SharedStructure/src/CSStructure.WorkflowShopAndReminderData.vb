' Holds two records nested in the partial CSStructure class: a shop's settings and a reminder that
' can act as a checklist step. clsWorkflowShop copies itself field by field, cloning nested
' objects through their own Clone, and reports the table and key column it maps to.
' clsReminderData keeps most of its state inside its clsReminder, and its Name, DoneDate and
' UserIdKey properties read and write that object directly. DoneDate and UserIdKey route writes
' through SetProperty, which raises PropertyChanged. Its shared SQL helpers build aliased column
' lists from a table-alias prefix, and the block version adds the lists of related classes under
' prefixes derived from it.
#Region "Imports"

Imports JalraTor.[Shared].SharedStructure

Imports CSMail.CSStructure

Imports System.Xml.Serialization
Imports System.Text
Imports System.Runtime.CompilerServices
Imports Newtonsoft.Json

#End Region 'Imports

Partial Public Class CSStructure

#Region "WorkflowShop"
	Public Class clsWorkflowShop
		Implements ICloneable

#Region "Structure"

		''' <summary>
		''' Starts at -1, and Clone carries the value over unchanged, so a clone keeps the
		''' original's key.
		''' </summary>
		Public IdKey As Long = -1
		Public MaxArticleIconSize As Long = 0
		Public Active As Boolean = False
		Public Name As String = ""
		Public Number As String = ""
		Public ShopType As enumShopType = enumShopType.B2C

		Public ShopCustomerMustLogin As Boolean = False
		Public ShopCustomerMustSetFree As Boolean = False
		Public clsBaseImage_ArticleNewImage As New clsBaseImage
		Public ArticleNewShowPeriod As Int16 = 14
		Public ArticleNewShowPicSize As Int16 = 64

		Public ShopDocumentType As enumShopDocumentType = enumShopDocumentType.Order
		Public ShowArticlePrice As Boolean = True

		Public clsSMTPMailAdjustment_ALT As New clsSMTPMailAdjustment
		Public clsSMTPMailAdjustment As New clsSMTPMailAdjustment

		Public FTPServer As String = ""
		Public FTPAccount As String = ""
		Public FTPPassword As String = ""

		Public clsShopDesign As New clsShopDesign

		Public Schema As enumShopSchema = enumShopSchema.None

		''' <summary>
		''' Unlike the neighbouring fields, these twelve texts are auto-properties with
		''' initializers, so each starts as its own instance and Clone clones each one separately.
		''' </summary>
		Public Property clsHtmlText_ImprintInfo As clsHtmlText = New clsHtmlText
		Public Property clsHtmlText_StandardBusinessConditionsInfo_Standard As clsHtmlText = New clsHtmlText
		Public Property clsHtmlText_RightOfWithdrawalInfo As clsHtmlText = New clsHtmlText
		Public Property clsHtmlText_PrivacyInfo As clsHtmlText = New clsHtmlText
		Public Property clsHtmlText_SupportInfo As clsHtmlText = New clsHtmlText
		Public Property clsHtmlText_ContactInfo As clsHtmlText = New clsHtmlText
		Public Property clsHtmlText_DispatchInfo As clsHtmlText = New clsHtmlText
		Public Property clsHtmlText_OtherMenuEntry As clsHtmlText = New clsHtmlText
		Public Property clsHtmlText_IncomingOrders As clsHtmlText = New clsHtmlText
		Public Property clsHtmlText_CreditCardEntry As clsHtmlText = New clsHtmlText
		Public Property clsHtmlText_PasswordForgottenEntry As clsHtmlText = New clsHtmlText
		Public Property clsHtmlText_NoArticleFound As clsHtmlText = New clsHtmlText

		Public clsImprintInfo As New clsImprintInfo
		Public clsStandardBusinessConditionsInfo_Standard As New clsStandardBusinessConditionsInfo
		Public clsRightOfWithdrawalInfo As New clsRightOfWithdrawalInfo
		Public clsPrivacyInfo As New clsPrivacyInfo
		Public clsSupportInfo As New clsSupportInfo
		Public clsContactInfo As New clsContactInfo
		Public clsDispatchInfo As New clsDispatchInfo

		Public clsText_OtherMenuEntry As New clsText
		Public clsText_IncomingOrders As New clsText
		Public clsText_CreditCardEntry As New clsText
		Public clsText_PasswordForgottenEntry As New clsText
		Public clsText_NoArticleFound As New clsText

		Public InfoInventoryAvailable As Boolean = False
		Public clsMailTemplate_InfoInventoryAvailable As New clsMailTemplate

		Public clsBaseImage_DummyArticleImage As New clsBaseImage

		Public clsCommunicationType_Phone As New clsCommunicationType
		Public clsCommunicationType_Fax As New clsCommunicationType
		Public clsCommunicationType_EMail As New clsCommunicationType
		Public clsCommunicationType_Mobile As New clsCommunicationType

		Public clsDocumentNote As New clsDocumentNote
		Public clsPaymentPractice As New clsPaymentPractice
		Public clsDeliveryCondition As New clsDeliveryCondition

		Public SelectionPaymentPractice As String = ""

		Public ShopUrl As String = ""

		Public clsWorkflowShopPaypal As New clsWorkflowShopPaypal
		Public clsWorkflowShopGoogle As New clsWorkflowShopGoogle
		Public clsWorkflowShopThrustedShop As New clsWorkflowShopThrustedShop
		Public clsWorkflowShopFacebook As New clsWorkflowShopFacebook
		Public clsWorkflowShopDirectBankTransfer As New clsWorkflowShopDirectBankTransfer

		Public Keywords As String = ""
		Public Description As String = ""
		Public MinSum As Decimal = 0

		Public enumShopStockShow As enumShopStockShow = CSStructure.enumShopStockShow.Lot

		Public TrafficLight_Red_Lot As Int16 = 0
		Public TrafficLight_Red_Info As String = ""
		Public TrafficLight_Yellow_Lot As Int16 = 0
		Public TrafficLight_Yellow_Info As String = ""
		Public TrafficLight_Green_Lot As Int16 = 0
		Public TrafficLight_Green_Info As String = ""

		''' <summary>
		''' Has no initializer, so it is Nothing until assigned; Clone copies the array reference,
		''' so a clone and its source share the same byte array and an element change shows through
		''' both.
		''' </summary>
		Public FilterDelete_Img As Byte()
		Public FilterDelete_Txt As String = ""

		Public enumVariantShow As enumVariantShow = CSStructure.enumVariantShow.ArticleVariant

		Public AdditionalFilter As Boolean = False
		Public AdditionalFilterName As String = ""
		Public AdditionalFilterDescription As String = ""

		Public InactiveFrom As New clsCSDate
		Public InactiveTill As New clsCSDate
		Public InactiveInfo As String = ""

		Public Favourite As Boolean = False
		Public FavouriteText As String = ""
		Public FavouriteCount As Integer = 0

		Public PromotionalText As String = ""

		''' <summary>
		''' Left as Nothing by default, which is why Clone tests it before cloning.
		''' </summary>
		Public clsSaveInfo As clsSaveInfo

#End Region 'Structure

#Region "CloneClass"
		''' <summary>
		''' Starts from a fresh instance, so every initializer runs first, and then overwrites each
		''' field. Strings, numbers, enums and Booleans are copied directly, while nested objects
		''' are replaced by the result of their own Clone, so the copy can be edited without
		''' touching the source. Only clsSaveInfo is checked for Nothing; every other nested member
		''' must be non-null here or the call on it throws a NullReferenceException.
		''' </summary>
		Public Function Clone() As Object Implements ICloneable.Clone
			Dim newClass As New clsWorkflowShop
			With Me
				newClass.IdKey = .IdKey
				newClass.MaxArticleIconSize = .MaxArticleIconSize
				newClass.Active = .Active
				newClass.Name = .Name
				newClass.Number = .Number
				newClass.ShopType = .ShopType

				newClass.ShopCustomerMustLogin = .ShopCustomerMustLogin
				newClass.ShopCustomerMustSetFree = .ShopCustomerMustSetFree
				newClass.clsBaseImage_ArticleNewImage = .clsBaseImage_ArticleNewImage.Clone
				newClass.ArticleNewShowPeriod = .ArticleNewShowPeriod
				newClass.ArticleNewShowPicSize = .ArticleNewShowPicSize
				newClass.ShowArticlePrice = .ShowArticlePrice

				newClass.ShopDocumentType = .ShopDocumentType

				newClass.clsSMTPMailAdjustment_ALT = .clsSMTPMailAdjustment_ALT.Clone
				newClass.clsSMTPMailAdjustment = .clsSMTPMailAdjustment.Clone

				newClass.FTPServer = .FTPServer
				newClass.FTPAccount = .FTPAccount
				newClass.FTPPassword = .FTPPassword

				newClass.clsShopDesign = .clsShopDesign.Clone

				newClass.Schema = .Schema

				newClass.clsHtmlText_ImprintInfo = .clsHtmlText_ImprintInfo.Clone
				newClass.clsHtmlText_StandardBusinessConditionsInfo_Standard = .clsHtmlText_StandardBusinessConditionsInfo_Standard.Clone
				newClass.clsHtmlText_RightOfWithdrawalInfo = .clsHtmlText_RightOfWithdrawalInfo.Clone
				newClass.clsHtmlText_PrivacyInfo = .clsHtmlText_PrivacyInfo.Clone
				newClass.clsHtmlText_SupportInfo = .clsHtmlText_SupportInfo.Clone
				newClass.clsHtmlText_ContactInfo = .clsHtmlText_ContactInfo.Clone
				newClass.clsHtmlText_DispatchInfo = .clsHtmlText_DispatchInfo.Clone
				newClass.clsHtmlText_OtherMenuEntry = .clsHtmlText_OtherMenuEntry.Clone
				newClass.clsHtmlText_IncomingOrders = .clsHtmlText_IncomingOrders.Clone
				newClass.clsHtmlText_CreditCardEntry = .clsHtmlText_CreditCardEntry.Clone
				newClass.clsHtmlText_PasswordForgottenEntry = .clsHtmlText_PasswordForgottenEntry.Clone
				newClass.clsHtmlText_NoArticleFound = .clsHtmlText_NoArticleFound.Clone

				newClass.clsImprintInfo = .clsImprintInfo.Clone
				newClass.clsStandardBusinessConditionsInfo_Standard = .clsStandardBusinessConditionsInfo_Standard.Clone
				newClass.clsRightOfWithdrawalInfo = .clsRightOfWithdrawalInfo.Clone
				newClass.clsPrivacyInfo = .clsPrivacyInfo.Clone
				newClass.clsSupportInfo = .clsSupportInfo.Clone
				newClass.clsContactInfo = .clsContactInfo.Clone
				newClass.clsDispatchInfo = .clsDispatchInfo.Clone

				newClass.clsText_OtherMenuEntry = .clsText_OtherMenuEntry.Clone
				newClass.clsText_IncomingOrders = .clsText_IncomingOrders.Clone
				newClass.clsText_CreditCardEntry = .clsText_CreditCardEntry.Clone
				newClass.clsText_PasswordForgottenEntry = .clsText_PasswordForgottenEntry.Clone
				newClass.clsText_NoArticleFound = .clsText_NoArticleFound.Clone

				newClass.InfoInventoryAvailable = .InfoInventoryAvailable
				newClass.clsMailTemplate_InfoInventoryAvailable = .clsMailTemplate_InfoInventoryAvailable.Clone

				newClass.clsBaseImage_DummyArticleImage = .clsBaseImage_DummyArticleImage.Clone

				newClass.clsCommunicationType_Phone = .clsCommunicationType_Phone.Clone
				newClass.clsCommunicationType_Fax = .clsCommunicationType_Fax.Clone
				newClass.clsCommunicationType_EMail = .clsCommunicationType_EMail.Clone
				newClass.clsCommunicationType_Mobile = .clsCommunicationType_Mobile.Clone

				newClass.clsDocumentNote = .clsDocumentNote.Clone
				newClass.clsPaymentPractice = .clsPaymentPractice.Clone
				newClass.clsDeliveryCondition = .clsDeliveryCondition.Clone

				newClass.SelectionPaymentPractice = .SelectionPaymentPractice

				newClass.ShopUrl = .ShopUrl

				newClass.clsWorkflowShopPaypal = .clsWorkflowShopPaypal.Clone
				newClass.clsWorkflowShopGoogle = .clsWorkflowShopGoogle.Clone
				newClass.clsWorkflowShopThrustedShop = .clsWorkflowShopThrustedShop.Clone
				newClass.clsWorkflowShopFacebook = .clsWorkflowShopFacebook.Clone
				newClass.clsWorkflowShopDirectBankTransfer = .clsWorkflowShopDirectBankTransfer.Clone

				newClass.Keywords = .Keywords
				newClass.Description = .Description
				newClass.MinSum = .MinSum

				newClass.enumShopStockShow = .enumShopStockShow

				newClass.TrafficLight_Red_Lot = .TrafficLight_Red_Lot
				newClass.TrafficLight_Red_Info = .TrafficLight_Red_Info
				newClass.TrafficLight_Yellow_Lot = .TrafficLight_Yellow_Lot
				newClass.TrafficLight_Yellow_Info = .TrafficLight_Yellow_Info
				newClass.TrafficLight_Green_Lot = .TrafficLight_Green_Lot
				newClass.TrafficLight_Green_Info = .TrafficLight_Green_Info

				newClass.FilterDelete_Img = .FilterDelete_Img
				newClass.FilterDelete_Txt = .FilterDelete_Txt

				newClass.enumVariantShow = .enumVariantShow

				newClass.AdditionalFilter = .AdditionalFilter
				newClass.AdditionalFilterName = .AdditionalFilterName
				newClass.AdditionalFilterDescription = .AdditionalFilterDescription

				' The inactivity dates are cloned rather than shared, so moving the copy's window
				' leaves the source's dates as they were.
				newClass.InactiveFrom = .InactiveFrom.Clone
				newClass.InactiveTill = .InactiveTill.Clone
				newClass.InactiveInfo = .InactiveInfo

				newClass.Favourite = .Favourite
				newClass.FavouriteText = .FavouriteText
				newClass.FavouriteCount = .FavouriteCount

				newClass.PromotionalText = .PromotionalText

				' A missing save info stays missing in the copy instead of failing on the Clone
				' call.
				newClass.clsSaveInfo = If(.clsSaveInfo Is Nothing, Nothing, .clsSaveInfo.Clone)
			End With

			Return newClass

		End Function
#End Region 'CloneClass

#Region "TableInfo"
		''' <summary>
		''' Fixed name of the database table this record maps to, returned as Object.
		''' </summary>
		Public ReadOnly Property dbTableName As Object
			Get
				Return ("B_KonstantenProgramm_Shop")
			End Get
		End Property

		''' <summary>
		''' Fixed primary-key column of that table, paired with dbTableName and also returned as
		''' Object.
		''' </summary>
		Public ReadOnly Property dbPrimaryFieldName As Object
			Get
				Return "KonProgShop_IdKey"
			End Get
		End Property

#End Region 'TableInfo

	End Class
#End Region 'WorkflowShop

#Region "clsReminderData"
	<Serializable()>
	Partial Public Class clsReminderData
		Implements ICloneable
		Implements JalraTor.[Shared].SharedStructure.KanBan.iChecklistStep
		Implements iTableSettings
		Implements ComponentModel.INotifyPropertyChanged

		''' <summary>
		''' Raised by OnNotifyPropertyChangedChanged, whether it is called directly or through
		''' SetProperty.
		''' </summary>
		Public Event PropertyChanged As ComponentModel.PropertyChangedEventHandler Implements ComponentModel.INotifyPropertyChanged.PropertyChanged

		''' <summary>
		''' Compares the old and new values with the type's default equality comparer and returns
		''' False without side effects when they match. Otherwise it stores the value, then runs
		''' onChanged, then raises PropertyChanged, and returns True. CallerMemberName fills in the
		''' calling property's name, so a call from the DoneDate setter reports "DoneDate". When the
		''' caller passes a property as backingStore, Visual Basic copies its value in and writes
		''' the result back after the call returns.
		''' </summary>
		Protected Function SetProperty(Of T)(ByRef backingStore As T, ByVal value As T, <CallerMemberName()> Optional ByVal propertyName As String = "", Optional ByVal onChanged As Action = Nothing) As Boolean
			If EqualityComparer(Of T).Default.Equals(backingStore, value) Then Return False
			backingStore = value
			onChanged?.Invoke()
			OnNotifyPropertyChangedChanged(propertyName)
			Return True
		End Function


		''' <summary>
		''' The name defaults to the calling member, so a property can raise its own change without
		''' spelling its name.
		''' </summary>
		Protected Sub OnNotifyPropertyChangedChanged(<CallerMemberName()> Optional ByVal propertyName As String = "")
			RaiseEvent PropertyChanged(Me, New ComponentModel.PropertyChangedEventArgs(propertyName))
		End Sub

		''' <summary>
		''' Starts at -1 and is copied as is by Clone.
		''' </summary>
		Public Property IdKey As Long = -1
		Public clsMain As New clsMain
		Public clsReminder As New clsReminder

		''' <summary>
		''' Starts at -1 like IdKey and is copied directly by Clone.
		''' </summary>
		Public Property Checklist_IdKey As Long = -1

		''' <summary>
		''' Stores no value of its own and passes straight through to the reminder's Title. Because
		''' it skips SetProperty, renaming raises no PropertyChanged.
		''' </summary>
		Public Property Name As String Implements KanBan.iChecklistStep.Name
			Get
				Return Me.clsReminder.Title
			End Get
			Set(value As String)
				Me.clsReminder.Title = value
			End Set
		End Property

		''' <summary>
		''' Returns 0 for every reminder and discards any assigned value, so all reminders report
		''' the same position as checklist steps.
		''' </summary>
		Public Property Index As Integer Implements KanBan.iChecklistStep.Index
			Get
				Return 0
			End Get
			Set(value As Integer)
			End Set
		End Property

		''' <summary>
		''' Reads and writes the date held in clsReminder.clsCSDate_Done. Because the setter uses
		''' SetProperty, assigning the same date twice raises PropertyChanged only the first time.
		''' </summary>
		Public Property DoneDate As DateTime? Implements KanBan.iChecklistStep.DoneDate
			Get
				Return Me.clsReminder.clsCSDate_Done.DateTimeValue
			End Get
			Set(value As DateTime?)
				Me.SetProperty(Me.clsReminder.clsCSDate_Done.DateTimeValue, value)
			End Set
		End Property

		Public Property UserIdKey As Long?
			Get
				' Treats -1 as no user. An admin IdKey of 42 returns 42, while -1 returns Nothing.
				' If clsMain_Admin itself is Nothing, the null-conditional makes the comparison
				' Nothing, which If treats as False, so the getter also returns Nothing instead of
				' throwing.
				Return If(Me.clsReminder.clsMain_Admin?.IdKey <> -1, Me.clsReminder.clsMain_Admin?.IdKey, Nothing)
			End Get
			Set(value As Long?)
				' Maps Nothing back to the -1 marker, so setting Nothing and reading again yields
				' Nothing. Unlike the getter, this setter dereferences clsMain_Admin directly, so
				' that object must exist before a value is assigned.
				Dim newValue As Long = -1
				If value.HasValue Then
					newValue = value.Value
				End If
				Me.SetProperty(Me.clsReminder.clsMain_Admin.IdKey, newValue)
			End Set
		End Property

		''' <summary>
		''' No initializer, so it is Nothing until a caller sets it.
		''' </summary>
		Public clsSaveInfo As clsSaveInfo

#Region "CloneClass"
		''' <summary>
		''' Copies the key, deep-copies clsMain and clsReminder, and guards a missing save info.
		''' Name, DoneDate and UserIdKey live inside clsReminder, so they come along through its
		''' clone. The new object starts with no PropertyChanged subscribers.
		''' </summary>
		Public Function Clone() As Object Implements ICloneable.Clone
			Dim newClass As New clsReminderData
			With Me
				newClass.IdKey = .IdKey

				newClass.clsMain = .clsMain.Clone
				' The cast is needed because Clone is typed as Object while the field is typed as
				' clsReminder.
				newClass.clsReminder = CType(.clsReminder.Clone, clsReminder)

				newClass.Checklist_IdKey = .Checklist_IdKey
				newClass.clsSaveInfo = If(.clsSaveInfo Is Nothing, Nothing, .clsSaveInfo.Clone)
			End With

			Return newClass

		End Function
#End Region 'CloneClass

#Region "getSqlFieldsString"
		''' <summary>
		''' Emits each reminder column as prefix.column with a bracketed alias that repeats the
		''' prefix. With prefix "w", the first entry is "w.SubWv_IdKey AS [w.SubWv_IdKey], ", which
		''' keeps columns from several joined tables distinct in one result set. The query must
		''' define a table alias equal to prefix. Every entry, including the last, ends in ", ", so
		''' the caller has to append further columns or trim the tail.
		''' </summary>
		Public Shared Function getSqlFieldsString(prefix As String) As String

			Dim SQL As New Text.StringBuilder

			SQL.Append(prefix & ".SubWv_IdKey AS [" & prefix & ".SubWv_IdKey], ")
			SQL.Append(prefix & ".SubWv_HptIdKey AS [" & prefix & ".SubWv_HptIdKey], ")
			SQL.Append(prefix & ".SubWv_EIdKey AS [" & prefix & ".SubWv_EIdKey], ")
			SQL.Append(prefix & ".SubWv_BelIdKey AS [" & prefix & ".SubWv_BelIdKey], ")
			SQL.Append(prefix & ".SubWv_BelSubPosIdKey AS [" & prefix & ".SubWv_BelSubPosIdKey], ")
			SQL.Append(prefix & ".SubWv_TckIdKey AS [" & prefix & ".SubWv_TckIdKey], ")
			SQL.Append(prefix & ".SubWv_Wv AS [" & prefix & ".SubWv_Wv], ")
			SQL.Append(prefix & ".SubWv_AdminHptIdKey AS [" & prefix & ".SubWv_AdminHptIdKey], ")
			SQL.Append(prefix & ".SubWv_EArtIdKey AS [" & prefix & ".SubWv_EArtIdKey], ")
			SQL.Append(prefix & ".SubWv_Titel AS [" & prefix & ".SubWv_Titel], ")
			SQL.Append(prefix & ".SubWv_Text AS [" & prefix & ".SubWv_Text], ")
			SQL.Append(prefix & ".SubWv_ErledigtAm AS [" & prefix & ".SubWv_ErledigtAm], ")
			SQL.Append(prefix & ".SubWv_Prioritaet AS [" & prefix & ".SubWv_Prioritaet], ")
			SQL.Append(prefix & ".SubWv_GelesenAm AS [" & prefix & ".SubWv_GelesenAm], ")
			SQL.Append(prefix & ".SubWv_ErinnernVerzoegerung AS [" & prefix & ".SubWv_ErinnernVerzoegerung], ")
			SQL.Append(prefix & ".SubWv_CLstIdKey AS [" & prefix & ".SubWv_CLstIdKey], ")

			Return SQL.ToString
		End Function
#End Region 'getSqlFieldsString

#Region "getSqlBlockFieldsString"
		''' <summary>
		''' Concatenates the reminder's own columns with the column lists of related records, each
		''' under an alias built from prefix. With prefix "w", the main record uses "wHpt", the
		''' optional admin uses "wHptAdmin" and the optional event type uses "wEArt". The
		''' surrounding query must join tables under exactly those aliases. The optional parts
		''' contribute an empty string when their flag is False.
		''' </summary>
		Public Shared Function getSqlBlockFieldsString(prefix As String, getMainAdmin As Boolean, getReminderEventType As Boolean, getSaveInfo As Boolean) As String

			Dim SQL As New Text.StringBuilder

			SQL.Append(getSqlFieldsString(prefix))
			' The main record's columns are always included, whatever flags the caller passes.
			SQL.Append(clsMain.getSqlBlockFieldsString(prefix & "Hpt", enumAddressIdentifier.None, False, False, False, False, False, False, False))
			SQL.Append(If(getMainAdmin, clsMain.getSqlBlockFieldsString(prefix & "HptAdmin", enumAddressIdentifier.None, False, False, False, False, False, False, False), ""))
			SQL.Append(If(getReminderEventType, clsEventType.getSqlBlockFieldsString(prefix & "EArt", False), ""))

			' The save-info columns use the same prefix as the reminder columns, so they are read
			' from the same table alias.
			SQL.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))

			Return SQL.ToString
		End Function
#End Region 'getSqlBlockFieldsString

	End Class
#End Region 'clsReminderData

End Class
