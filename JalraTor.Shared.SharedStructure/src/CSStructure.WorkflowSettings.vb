' Holds workflow, article-default, cost-allocation, image, bonus, reminder, scale and briefcase
' settings as plain data classes nested in CSStructure, each with public fields and an ICloneable
' Clone. Every Clone creates a fresh instance and then overwrites its fields one by one. Value
' fields, enums and strings are assigned directly, nested setting objects are copied through their
' own Clone and cast back, and arrays are rebuilt through CloneList. When a field is added to any
' class here, its Clone must be extended too, or copies silently fall back to the field's initial
' value.
Imports System.Xml.Serialization



Partial Public Class CSStructure


#Region "Workflow Settings"


    ''' <summary>
    ''' Groups four report selections. Each one is created by its field initializer, so a new
    ''' instance never starts with Nothing in them. Clone calls Clone on every one, so a field set
    ''' to Nothing afterwards makes Clone throw a NullReferenceException.
    ''' </summary>
    Public Class clsWorkflowComputerCashReport
        Implements ICloneable

        ''' <summary>
        ''' Receipt
        ''' </summary>
        ''' <remarks></remarks>
        Public clsReportSelection_Receipt As New clsReportSelection

        ''' <summary>
        ''' Document
        ''' </summary>
        ''' <remarks></remarks>
        Public clsReportSelection_Document As New clsReportSelection

        ''' <summary>
        ''' Every other Report
        ''' </summary>
        ''' <remarks></remarks>
        Public clsReportSelection_Report As New clsReportSelection

        ''' <summary>
        ''' Coupons, Voucher, Bonus
        ''' </summary>
        ''' <remarks></remarks>
        Public clsReportSelection_Coupon As New clsReportSelection


        ''' <summary>
        ''' The new instance first gets four default selections from its initializers, which are
        ''' then replaced by clones of this instance's selections. The copy therefore shares no
        ''' selection object with the source.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim NewObject As clsWorkflowComputerCashReport

            NewObject = New clsWorkflowComputerCashReport

            NewObject.clsReportSelection_Receipt = CType(clsReportSelection_Receipt.Clone, clsReportSelection)

            NewObject.clsReportSelection_Document = CType(clsReportSelection_Document.Clone, clsReportSelection)

            NewObject.clsReportSelection_Report = CType(clsReportSelection_Report.Clone, clsReportSelection)

            NewObject.clsReportSelection_Coupon = CType(clsReportSelection_Coupon.Clone, clsReportSelection)

            Return NewObject
        End Function
    End Class


    ''' <summary>
    ''' Wraps a single display option that starts at None.
    ''' </summary>
    Public Class clsWorkflowUserDefaultDisplay
        Implements ICloneable

        Public StandardOption As enumAdditionalInfoDisplay = enumAdditionalInfoDisplay.None

#Region "Clone"

        ''' <summary>
        ''' The only field is an enum, so a plain assignment already gives a fully independent copy.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim NewClass As clsWorkflowUserDefaultDisplay

            NewClass = New clsWorkflowUserDefaultDisplay

            NewClass.StandardOption = Me.StandardOption

            Return NewClass
        End Function

#End Region


    End Class


    ''' <summary>
    ''' Combines five nested setting objects, created by their initializers, with allowance flags, a
    ''' text value, a password string and three pairs of duplicate-check flags. In each pair the
    ''' second flag is the case-sensitive variant of the first.
    ''' </summary>
    Public Class clsDefaultInputArticle
        Implements ICloneable

        Public clsSalesTax As New clsSalesTax

        Public clsQuantityUnit As New clsQuantityUnit

        Public clsMainType As New clsMainType

        Public clsProductType As New clsProductType

        Public clsStock As New clsStock

        '' Allowed For
        Public AllowedForCashDiscount As Boolean = False

        Public AllowedForReduction As Boolean = False

        Public AllowedForAddition As Boolean = False

        '' Code automatic
        Public MatchCodeAutomatic As String = ""

#Region "Password"

        Public Password As String = ""


        Public DoubleControl_ArticleNumber As Boolean = False

        Public DoubleControl_ArticleNumber_CaseSensitive As Boolean = False

        Public DoubleControl_DistributorArticleNumber As Boolean = False

        Public DoubleControl_DistributorArticleNumber_CaseSensitive As Boolean = False

        Public DoubleControl_ArticleCode As Boolean = False

        Public DoubleControl_ArticleCode_CaseSensitive As Boolean = False

#End Region


        ''' <summary>
        ''' Nested objects are deep-copied through their own Clone. Booleans and strings are
        ''' assigned directly, which is enough because .NET strings are immutable. Each of the five
        ''' nested fields must be non-Nothing here, or the Clone call on it throws.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim NewClass As clsDefaultInputArticle

            NewClass = New clsDefaultInputArticle

            NewClass.clsSalesTax = CType(clsSalesTax.Clone, clsSalesTax)

            NewClass.clsQuantityUnit = CType(clsQuantityUnit.Clone, clsQuantityUnit)

            NewClass.clsMainType = CType(clsMainType.Clone, clsMainType)

            NewClass.clsProductType = CType(clsProductType.Clone, clsProductType)

            NewClass.clsStock = CType(clsStock.Clone, clsStock)

            NewClass.AllowedForCashDiscount = AllowedForCashDiscount

            NewClass.AllowedForReduction = AllowedForReduction

            NewClass.AllowedForAddition = AllowedForAddition

            NewClass.MatchCodeAutomatic = MatchCodeAutomatic

#Region "Password"

            NewClass.Password = Password

            NewClass.DoubleControl_ArticleNumber = DoubleControl_ArticleNumber

            NewClass.DoubleControl_ArticleNumber_CaseSensitive = DoubleControl_ArticleNumber_CaseSensitive

            NewClass.DoubleControl_DistributorArticleNumber = DoubleControl_DistributorArticleNumber

            NewClass.DoubleControl_DistributorArticleNumber_CaseSensitive = DoubleControl_DistributorArticleNumber_CaseSensitive

            NewClass.DoubleControl_ArticleCode = DoubleControl_ArticleCode

            NewClass.DoubleControl_ArticleCode_CaseSensitive = DoubleControl_ArticleCode_CaseSensitive

#End Region


            Return NewClass
        End Function

    End Class


    ''' <summary>
    ''' Settings are in the user workflow
    ''' </summary>
    ''' <remarks></remarks>
    Public Class clsWorkflowProgramPhone
        Implements ICloneable

        ''' <summary>
        ''' Telephony settings start as None, with empty prefix strings, a queue limit of 0 and
        ''' transfer disabled.
        ''' </summary>
        Public TelephonyType As enumTelephonyType = enumTelephonyType.None

        Public CtiInternPraefix As String = ""

        Public CtiExternPraefix As String = ""

        Public CtiCountryPraefix As String = ""

        Public CtiCountryPraefixReplace As String = ""

        Public AcdMaxWaitingQue As Int64 = 0

        Public AcdCalltransferExplicit As Boolean = False

        Public VoIP_ServerAddressExtern As String = ""

        ''' <summary>
        ''' Every VoIP port field starts at -1 while its matching address starts as an empty string.
        ''' Clone copies both unchanged, so a copy keeps exactly the same unset state.
        ''' </summary>
        Public VoIP_ServerPortExtern As Integer = -1

        Public VoIP_ServerAddressIntern As String = ""

        Public VoIP_ServerPortIntern As Integer = -1

        '' STUN
        Public VoIP_ServerAddressSTUN As String = ""

        Public VoIP_ServerPortSTUN As Integer = -1


        Public VoIP_ServerAddressConfig As String = ""


        Public VoIP_ServerPortConfig As Integer = -1


        ''' <summary>
        ''' The audio port range is held as two separate integers. Neither this class nor its Clone
        ''' checks that the start is at or below the end.
        ''' </summary>
        Public VoIP_ServerPortAudioExternStart As Integer = -1

        Public VoIP_ServerPortAudioExternEnd As Integer = -1

        ''' <summary>
        ''' The three sound-file settings are objects, unlike the other fields, so Clone copies each
        ''' through its own Clone rather than by assignment.
        ''' </summary>
        Public clsAcdSoundFile_VoIP_ErrorInformation_NotReachable As New clsAcdSoundFile

        Public clsAcdSoundFile_VoIP_ErrorInformation_NotAvailable As New clsAcdSoundFile

        Public clsAcdSoundFile_VoIP_ErrorInformation_NotComplete As New clsAcdSoundFile


        ''' <summary>
        ''' Copies all value fields in the same order as their declarations, then clones the three
        ''' sound-file objects. After that, changing a sound file on the copy does not affect the
        ''' source.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim NewUserWorkflow As New clsWorkflowProgramPhone

            '' Phone CTI
            NewUserWorkflow.TelephonyType = TelephonyType

            NewUserWorkflow.CtiInternPraefix = CtiInternPraefix

            NewUserWorkflow.CtiExternPraefix = CtiExternPraefix

            NewUserWorkflow.CtiCountryPraefix = CtiCountryPraefix

            NewUserWorkflow.CtiCountryPraefixReplace = CtiCountryPraefixReplace

            '' Phone Acd

            NewUserWorkflow.AcdMaxWaitingQue = AcdMaxWaitingQue

            NewUserWorkflow.AcdCalltransferExplicit = AcdCalltransferExplicit

            '' Voice over IP

            NewUserWorkflow.VoIP_ServerAddressExtern = VoIP_ServerAddressExtern

            NewUserWorkflow.VoIP_ServerPortExtern = VoIP_ServerPortExtern


            NewUserWorkflow.VoIP_ServerAddressIntern = VoIP_ServerAddressIntern

            NewUserWorkflow.VoIP_ServerPortIntern = VoIP_ServerPortIntern

            '' STUN
            NewUserWorkflow.VoIP_ServerAddressSTUN = VoIP_ServerAddressSTUN

            NewUserWorkflow.VoIP_ServerPortSTUN = VoIP_ServerPortSTUN

            '' Config-Port
            NewUserWorkflow.VoIP_ServerAddressConfig = VoIP_ServerAddressConfig

            NewUserWorkflow.VoIP_ServerPortConfig = VoIP_ServerPortConfig

            '' Audio
            NewUserWorkflow.VoIP_ServerPortAudioExternStart = VoIP_ServerPortAudioExternStart

            NewUserWorkflow.VoIP_ServerPortAudioExternEnd = VoIP_ServerPortAudioExternEnd

            NewUserWorkflow.clsAcdSoundFile_VoIP_ErrorInformation_NotReachable = CType(clsAcdSoundFile_VoIP_ErrorInformation_NotReachable.Clone, clsAcdSoundFile)

            NewUserWorkflow.clsAcdSoundFile_VoIP_ErrorInformation_NotAvailable = CType(clsAcdSoundFile_VoIP_ErrorInformation_NotAvailable.Clone, clsAcdSoundFile)

            NewUserWorkflow.clsAcdSoundFile_VoIP_ErrorInformation_NotComplete = CType(clsAcdSoundFile_VoIP_ErrorInformation_NotComplete.Clone, clsAcdSoundFile)


            Return NewUserWorkflow
        End Function

    End Class


    ''' <summary>
    ''' Holds exactly five shop slots as separate fields, not as an array. Code that needs more
    ''' slots has to add a field and extend Clone.
    ''' </summary>
    Public Class clsWorkflowProgramShop
        Implements ICloneable

        Public clsWorkflowShop1 As New clsWorkflowShop

        Public clsWorkflowShop2 As New clsWorkflowShop

        Public clsWorkflowShop3 As New clsWorkflowShop

        Public clsWorkflowShop4 As New clsWorkflowShop

        Public clsWorkflowShop5 As New clsWorkflowShop

        ''' <summary>
        ''' Eg. in KB 
        ''' </summary>
        ''' <remarks></remarks>
        Public MaxImageShopNormalSize As Int64 = 240


        ''' <summary>
        ''' Each of the five shop objects is cloned on its own. The size limit is an Int64 and is
        ''' copied by value.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone

            Dim NewUserWorkflow As New clsWorkflowProgramShop

            NewUserWorkflow.clsWorkflowShop1 = CType(clsWorkflowShop1.Clone, clsWorkflowShop)

            NewUserWorkflow.clsWorkflowShop2 = CType(clsWorkflowShop2.Clone, clsWorkflowShop)

            NewUserWorkflow.clsWorkflowShop3 = CType(clsWorkflowShop3.Clone, clsWorkflowShop)

            NewUserWorkflow.clsWorkflowShop4 = CType(clsWorkflowShop4.Clone, clsWorkflowShop)

            NewUserWorkflow.clsWorkflowShop5 = CType(clsWorkflowShop5.Clone, clsWorkflowShop)


            NewUserWorkflow.MaxImageShopNormalSize = MaxImageShopNormalSize


            Return NewUserWorkflow
        End Function

    End Class


    ''' <summary>
    ''' Holds two Int64 values. The key starts at -1 and the maximum file size starts at 0.
    ''' </summary>
    Public Class clsWorkflowProgramServerIntern
        Implements ICloneable


        Public IdKey As Int64 = -1

        Public MainBriefCaseMaxFileSize As Int64 = 0


        ''' <summary>
        ''' Both fields are value types, so assigning them gives a fully independent copy.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone

            Dim NewUserWorkflow As clsWorkflowProgramServerIntern

            NewUserWorkflow = New clsWorkflowProgramServerIntern


            NewUserWorkflow.IdKey = IdKey

            NewUserWorkflow.MainBriefCaseMaxFileSize = MainBriefCaseMaxFileSize


            Return NewUserWorkflow
        End Function

    End Class


    ''' <summary>
    ''' Holds two input-selection enums, then one triple per document kind: Booking, Retoure,
    ''' Offering, Order, Delivery, Bill and Credit. Each triple is a text-transfer enum that
    ''' defaults to the article long text, a from-document flag and an in-language flag. A
    ''' document-number display mode comes last.
    ''' </summary>
    Public Class clsWorkflowUserBilling
        Implements ICloneable

        Public InputSelection_Customer As enumDocumentType = enumDocumentType.None

        Public InputSelection_Distributor As enumDocumentType = enumDocumentType.None

#Region "Transfer Text from Articles"

        Public ArticleTextTransfer_Booking As enumAdditionalInfoDisplay = enumAdditionalInfoDisplay.AdditionalInfo_ArticleLongtext

        Public ArticleTextTransfer_FromDocument_Booking As Boolean = False

        Public ArticleTextTransfer_BookingInLanguage As Boolean = False


        Public ArticleTextTransfer_Retoure As enumAdditionalInfoDisplay = enumAdditionalInfoDisplay.AdditionalInfo_ArticleLongtext

        Public ArticleTextTransfer_FromDocument_Retoure As Boolean = False

        Public ArticleTextTransfer_RetoureInLanguage As Boolean = False


        Public ArticleTextTransfer_Offering As enumAdditionalInfoDisplay = enumAdditionalInfoDisplay.AdditionalInfo_ArticleLongtext

        Public ArticleTextTransfer_FromDocument_Offering As Boolean = False

        Public ArticleTextTransfer_OfferingInLanguage As Boolean = False


        Public ArticleTextTransfer_Order As enumAdditionalInfoDisplay = enumAdditionalInfoDisplay.AdditionalInfo_ArticleLongtext

        Public ArticleTextTransfer_FromDocument_Order As Boolean = False

        Public ArticleTextTransfer_OrderInLanguage As Boolean = False


        Public ArticleTextTransfer_Delivery As enumAdditionalInfoDisplay = enumAdditionalInfoDisplay.AdditionalInfo_ArticleLongtext

        Public ArticleTextTransfer_FromDocument_Delivery As Boolean = False

        Public ArticleTextTransfer_DeliveryInLanguage As Boolean = False


        Public ArticleTextTransfer_Bill As enumAdditionalInfoDisplay = enumAdditionalInfoDisplay.AdditionalInfo_ArticleLongtext

        Public ArticleTextTransfer_FromDocument_Bill As Boolean = False

        Public ArticleTextTransfer_BillInLanguage As Boolean = False


        Public ArticleTextTransfer_Credit As enumAdditionalInfoDisplay = enumAdditionalInfoDisplay.AdditionalInfo_ArticleLongtext

        Public ArticleTextTransfer_FromDocument_Credit As Boolean = False

        Public ArticleTextTransfer_CreditInLanguage As Boolean = False

        ''' <summary>
        ''' Show document number in the header or number and character or character and number
        ''' </summary>
        ''' <remarks></remarks>
        Public ExpandDocumentHistory_ShowDocumentNumber As enumDocumentNumberShow = enumDocumentNumberShow.DocumentNumber


#End Region


        ''' <summary>
        ''' Copies all 24 fields: two input selections, seven triples of three fields each, and the
        ''' history display mode. All of them are enums or Booleans, so assignment alone gives an
        ''' independent copy.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim NewObject As clsWorkflowUserBilling

            NewObject = New clsWorkflowUserBilling


            NewObject.InputSelection_Customer = InputSelection_Customer

            NewObject.InputSelection_Distributor = InputSelection_Distributor

#Region "Transfer Text from Articles"

            NewObject.ArticleTextTransfer_Booking = ArticleTextTransfer_Booking

            NewObject.ArticleTextTransfer_FromDocument_Booking = ArticleTextTransfer_FromDocument_Booking

            NewObject.ArticleTextTransfer_BookingInLanguage = ArticleTextTransfer_BookingInLanguage


            '' Retoure
            NewObject.ArticleTextTransfer_Retoure = ArticleTextTransfer_Retoure

            NewObject.ArticleTextTransfer_FromDocument_Retoure = ArticleTextTransfer_FromDocument_Retoure

            NewObject.ArticleTextTransfer_RetoureInLanguage = ArticleTextTransfer_RetoureInLanguage

            '' Offering
            NewObject.ArticleTextTransfer_Offering = ArticleTextTransfer_Offering

            NewObject.ArticleTextTransfer_FromDocument_Offering = ArticleTextTransfer_FromDocument_Offering

            NewObject.ArticleTextTransfer_OfferingInLanguage = ArticleTextTransfer_OfferingInLanguage

            '' Order
            NewObject.ArticleTextTransfer_Order = ArticleTextTransfer_Order

            NewObject.ArticleTextTransfer_FromDocument_Order = ArticleTextTransfer_FromDocument_Order

            NewObject.ArticleTextTransfer_OrderInLanguage = ArticleTextTransfer_OrderInLanguage

            '' Delivery
            NewObject.ArticleTextTransfer_Delivery = ArticleTextTransfer_Delivery

            NewObject.ArticleTextTransfer_FromDocument_Delivery = ArticleTextTransfer_FromDocument_Delivery

            NewObject.ArticleTextTransfer_DeliveryInLanguage = ArticleTextTransfer_DeliveryInLanguage

            '' Bill
            NewObject.ArticleTextTransfer_Bill = ArticleTextTransfer_Bill

            NewObject.ArticleTextTransfer_FromDocument_Bill = ArticleTextTransfer_FromDocument_Bill

            NewObject.ArticleTextTransfer_BillInLanguage = ArticleTextTransfer_BillInLanguage

            '' Credit
            NewObject.ArticleTextTransfer_Credit = ArticleTextTransfer_Credit

            NewObject.ArticleTextTransfer_FromDocument_Credit = ArticleTextTransfer_FromDocument_Credit

            NewObject.ArticleTextTransfer_CreditInLanguage = ArticleTextTransfer_CreditInLanguage

#End Region

            ''  Document History
            NewObject.ExpandDocumentHistory_ShowDocumentNumber = ExpandDocumentHistory_ShowDocumentNumber

            Return NewObject
        End Function

    End Class


    ''' <summary>
    ''' Follows the same per-document-kind triple pattern as the billing settings, but only for
    ''' Offering, Order, Delivery, Bill and Credit. It has an input character and a single input
    ''' selection instead of separate customer and distributor selections.
    ''' </summary>
    Public Class clsWorkflowUserCommercialAgency
        Implements ICloneable

        Public InputCharacter As enumDocumentInputCharacter = enumDocumentInputCharacter.None

        Public InputSelection As enumDocumentType = enumDocumentType.None


#Region "Transfer Text from Articles"

        Public ArticleTextTransfer_Offering As enumAdditionalInfoDisplay = enumAdditionalInfoDisplay.AdditionalInfo_ArticleLongtext

        Public ArticleTextTransfer_FromDocument_Offering As Boolean = False

        Public ArticleTextTransfer_OfferingInLanguage As Boolean = False


        Public ArticleTextTransfer_Order As enumAdditionalInfoDisplay = enumAdditionalInfoDisplay.AdditionalInfo_ArticleLongtext

        Public ArticleTextTransfer_FromDocument_Order As Boolean = False

        Public ArticleTextTransfer_OrderInLanguage As Boolean = False


        Public ArticleTextTransfer_Delivery As enumAdditionalInfoDisplay = enumAdditionalInfoDisplay.AdditionalInfo_ArticleLongtext

        Public ArticleTextTransfer_FromDocument_Delivery As Boolean = False

        Public ArticleTextTransfer_DeliveryInLanguage As Boolean = False


        Public ArticleTextTransfer_Bill As enumAdditionalInfoDisplay = enumAdditionalInfoDisplay.AdditionalInfo_ArticleLongtext

        Public ArticleTextTransfer_FromDocument_Bill As Boolean = False

        Public ArticleTextTransfer_BillInLanguage As Boolean = False


        Public ArticleTextTransfer_Credit As enumAdditionalInfoDisplay = enumAdditionalInfoDisplay.AdditionalInfo_ArticleLongtext

        Public ArticleTextTransfer_FromDocument_Credit As Boolean = False

        Public ArticleTextTransfer_CreditInLanguage As Boolean = False

        ''' <summary>
        ''' Show document number in the header or number and character or character and number
        ''' </summary>
        ''' <remarks></remarks>
        Public ExpandDocumentHistory_ShowDocumentNumber As enumDocumentNumberShow = enumDocumentNumberShow.DocumentNumber

#End Region


        ''' <summary>
        ''' Copies the 18 fields, all enums or Booleans, by plain assignment.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim NewObject As clsWorkflowUserCommercialAgency

            NewObject = New clsWorkflowUserCommercialAgency


            NewObject.InputCharacter = InputCharacter

            NewObject.InputSelection = InputSelection


#Region "Transfer Text from Articles"

            '' Offering
            NewObject.ArticleTextTransfer_Offering = ArticleTextTransfer_Offering

            NewObject.ArticleTextTransfer_FromDocument_Offering = ArticleTextTransfer_FromDocument_Offering

            NewObject.ArticleTextTransfer_OfferingInLanguage = ArticleTextTransfer_OfferingInLanguage

            '' Order
            NewObject.ArticleTextTransfer_Order = ArticleTextTransfer_Order

            NewObject.ArticleTextTransfer_FromDocument_Order = ArticleTextTransfer_FromDocument_Order

            NewObject.ArticleTextTransfer_OrderInLanguage = ArticleTextTransfer_OrderInLanguage

            '' Delivery
            NewObject.ArticleTextTransfer_Delivery = ArticleTextTransfer_Delivery

            NewObject.ArticleTextTransfer_FromDocument_Delivery = ArticleTextTransfer_FromDocument_Delivery

            NewObject.ArticleTextTransfer_DeliveryInLanguage = ArticleTextTransfer_DeliveryInLanguage

            '' Bill
            NewObject.ArticleTextTransfer_Bill = ArticleTextTransfer_Bill

            NewObject.ArticleTextTransfer_FromDocument_Bill = ArticleTextTransfer_FromDocument_Bill

            NewObject.ArticleTextTransfer_BillInLanguage = ArticleTextTransfer_BillInLanguage

            '' Credit
            NewObject.ArticleTextTransfer_Credit = ArticleTextTransfer_Credit

            NewObject.ArticleTextTransfer_FromDocument_Credit = ArticleTextTransfer_FromDocument_Credit

            NewObject.ArticleTextTransfer_CreditInLanguage = ArticleTextTransfer_CreditInLanguage

#End Region

            ''  Document History
            NewObject.ExpandDocumentHistory_ShowDocumentNumber = ExpandDocumentHistory_ShowDocumentNumber


            Return NewObject
        End Function

    End Class


#End Region


#Region "Special"

#Region "Cost Allocation"

    ''' <summary>
    ''' A cost allocation holds a key, a fixed array of allocation lines, a sales-tax object and a
    ''' position tax value.
    ''' </summary>
    Public Class clsCostAllocation
        Implements ICloneable

        Public IdKey As Int64 = -1

        ''' <summary>
        ''' VB array bounds are inclusive, so the upper bound of 10 creates 11 slots, indices 0 to
        ''' 10. The constructor fills all of them.
        ''' </summary>
        Public clsCostAllocationData() As clsCostAllocationData = New clsCostAllocationData(10) {}

        Public clsSalesTax As New clsSalesTax

        Public PositionTax As Int64 = 0

#Region "Initialise"

        ''' <summary>
        ''' Fills every array slot with an empty allocation line, so the Count property and other
        ''' code can read Text on each element without a Nothing check. The loop runs over Length -
        ''' 1, so it follows the array size if the bound changes.
        ''' </summary>
        Public Sub New()
            Dim Value As Short

            For Value = 0 To clsCostAllocationData.Length - 1
                clsCostAllocationData(Value) = New clsCostAllocationData
            Next Value
        End Sub

#End Region


        ''' <summary>
        ''' New runs the constructor, which creates 11 empty lines. These are then replaced by the
        ''' CloneList result, or by Nothing when the source array is Nothing, so the copy mirrors
        ''' the source array's presence and length.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone

            Dim NewObject As New clsCostAllocation

            NewObject.IdKey = IdKey

            NewObject.clsCostAllocationData = If(Me.clsCostAllocationData IsNot Nothing, CloneList(Me.clsCostAllocationData).ToArray, Nothing)

            NewObject.clsSalesTax = CType(clsSalesTax.Clone, clsSalesTax)

            NewObject.PositionTax = PositionTax

            Return NewObject

        End Function


        ''' <summary>
        ''' Counts only the lines whose Text is not empty, not the array length. For example, with
        ''' 11 slots and text entered in slots 0, 1 and 4, it returns 3. A Nothing array returns 0,
        ''' but an element that is Nothing inside the array would throw on reading Text.
        ''' </summary>
        Public ReadOnly Property Count As Int64
            Get
                Dim Result As Int64 = 0

                If clsCostAllocationData IsNot Nothing Then
                    For Each k As clsCostAllocationData In clsCostAllocationData
                        ' VB string comparison treats a Nothing Text as equal to an empty string,
                        ' so such a line is skipped and not counted.
                        If k.Text <> "" Then
                            '' Add
                            Result += 1
                        End If
                    Next
                End If

                Return Result
            End Get
        End Property

    End Class


    ''' <summary>
    ''' One allocation line. Its fields are a text, the plus or minus direction, the percent-or-sum
    ''' input mode, the value, two combination flags and three sum fields.
    ''' </summary>
    Public Class clsCostAllocationData
        Implements ICloneable

        Public Text As String = ""

        Public PlusMinus As enumPlusMinus = enumPlusMinus.None

        Public PercentSum As enumInputCharacter = enumInputCharacter.None

        ''' <summary>
        ''' Value in percent or cash 
        ''' </summary>
        ''' <remarks></remarks>
        Public Value As Decimal = 0

        ''' <summary>
        ''' Cost Allocation Value via combination of Cost Allocation Group 1
        ''' </summary>
        ''' <remarks></remarks>
        Public Combination1 As Boolean = False

        ''' <summary>
        ''' Cost Allocation Value via combination of Cost Allocation Group 2
        ''' </summary>
        ''' <remarks></remarks>
        Public Combination2 As Boolean = False

        ''' <summary>
        ''' Auto sum in private currency
        ''' </summary>
        ''' <remarks></remarks>
        Public Sum As Decimal = 0

        ''' <summary>
        ''' Auto sum in private currency
        ''' </summary>
        ''' <remarks></remarks>
        Public SubSum As Decimal = 0

        ''' <summary>
        ''' Auto sum in private currency
        ''' </summary>
        ''' <remarks></remarks>
        Public SubTotalSum As Decimal = 0


#Region "Clone"

        ''' <summary>
        ''' All nine fields are strings, enums, Booleans or Decimals, so assigning them yields a
        ''' copy that is independent of the source.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone

            Dim NewObject As New clsCostAllocationData


            NewObject.Text = Text

            NewObject.PlusMinus = PlusMinus

            NewObject.PercentSum = PercentSum

            NewObject.Value = Value

            NewObject.Combination1 = Combination1

            NewObject.Combination2 = Combination2

            NewObject.Sum = Sum

            NewObject.SubSum = SubSum

            NewObject.SubTotalSum = SubTotalSum


            Return NewObject
        End Function

#End Region


    End Class

#End Region


    ''' <summary>
    ''' Holds an original image and an icon as byte arrays. Neither has an initializer, so both are
    ''' Nothing until set.
    ''' </summary>
    Public Class clsCsImage
        Implements ICloneable


        Public ImageOiginal As Byte()

        Public ImageIcon As Byte()

        Public ImageCharacter As enumImageCharacter = enumImageCharacter.None


        ''' <summary>
        ''' Assigns the byte arrays by reference, so the clone and the source point to the same
        ''' arrays. Writing bytes into one array is visible through the other, while assigning a new
        ''' array to one instance is not.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone

            Dim NewClass As clsCsImage

            NewClass = New clsCsImage

            NewClass.ImageOiginal = ImageOiginal

            NewClass.ImageIcon = ImageIcon

            NewClass.ImageCharacter = ImageCharacter

            Return NewClass
        End Function


    End Class


#Region "Bonus"

    ''' <summary>
    ''' Generation settings for bonus entries: how many to create, starting at 1, a code length
    ''' starting at 20, and a template object.
    ''' </summary>
    Public Class clsGenerateBonus
        Implements ICloneable


        Public Count As Int64 = 1

        Public CodeLength As Int64 = 20


        Public clsBonus As New clsBonus


        ''' <summary>
        ''' The count and the code length are copied by value. The template object is cloned so the
        ''' copy can be edited independently.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim NewClass As clsGenerateBonus

            NewClass = New clsGenerateBonus

            NewClass.Count = Count

            NewClass.CodeLength = CodeLength

            NewClass.clsBonus = CType(clsBonus.Clone, clsBonus)

            Return NewClass
        End Function

    End Class


#End Region


#Region "Events"

    ''' <summary>
    ''' A reminder entry with a due date, a responsible person, a title and a text, an event type,
    ''' done and read dates, a priority and a recall offset. It also carries fields that point back
    ''' to the record it came from, whose key starts at -1.
    ''' </summary>
    Public Class clsReminder
        Implements ICloneable


        ''' <summary>
        ''' Link zum Index Event
        ''' Datum
        ''' </summary>
        ''' <remarks></remarks>
        Public clsCSDate_DateTime As New clsCSDate

        ''' <summary>
        ''' Verantwortlicher
        ''' </summary>
        ''' <remarks></remarks>
        Public clsMain_Admin As New clsMain

        ''' <summary>
        ''' Titel / Kurzbeschreibung
        ''' </summary>
        ''' <remarks></remarks>
        Public Title As String = ""

        ''' <summary>
        ''' Beschreibung
        ''' </summary>
        ''' <remarks></remarks>
        Public Text As String = ""

        ''' <summary>
        ''' Event Art
        ''' </summary>
        ''' <remarks></remarks>
        Public clsEventType As New clsEventType

        ''' <summary>
        ''' erledigt
        ''' Datum 
        ''' </summary>
        ''' <remarks></remarks>
        Public clsCSDate_Done As New clsCSDate

        ''' <summary>
        ''' Priorität
        ''' </summary>
        ''' <remarks></remarks>
        Public Priority As enumPriority = enumPriority.None

        ''' <summary>
        ''' Datum Gelesen von Benutzer
        ''' </summary>
        ''' <remarks></remarks>
        Public clsCSDate_ReadDate As New clsCSDate

        ''' <summary>
        ''' ERINNERUNGEN
        ''' Erinnerung spätestens des Days - das wievielte Datum er vor dem Termin nochmal erinnert werden soll
        ''' </summary>
        ''' <remarks></remarks>
        Public RecallSetback As Int64 = 0

        ''' <summary>
        ''' ------------------------------
        ''' --- Ursprung für Termin
        ''' Id-Key into Eg. Tracker
        ''' </summary>
        ''' <remarks></remarks>
        Public RootIdKey As Int64 = -1

        ''' <summary>
        ''' Root Date
        ''' </summary>
        ''' <remarks></remarks>
        Public clsCSDate_RootDate As New clsCSDate

        Public RootIdentifier As enumSubIdentifier = enumSubIdentifier.None

        ''' <summary>
        ''' z.B. "PUR1234-ABCD-0001"
        ''' </summary>
        ''' <remarks></remarks>
        Public RootCharacter As String = ""

        Public RootTitle As String = ""


        ''' <summary>
        ''' Deep-copies every object field (the four dates, the responsible person and the event
        ''' type) through their own Clone. Scalars and strings are assigned directly. All six object
        ''' fields are created by initializers and must still be non-Nothing when Clone runs.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim NewClass As clsReminder


            NewClass = New clsReminder

            NewClass.clsCSDate_DateTime = CType(clsCSDate_DateTime.Clone, clsCSDate)

            NewClass.clsMain_Admin = CType(clsMain_Admin.Clone, clsMain)

            NewClass.Title = Title

            NewClass.Text = Text

            NewClass.clsEventType = CType(clsEventType.Clone, clsEventType)

            NewClass.clsCSDate_Done = CType(clsCSDate_Done.Clone, clsCSDate)

            NewClass.Priority = Priority

            NewClass.clsCSDate_ReadDate = CType(clsCSDate_ReadDate.Clone, clsCSDate)

            NewClass.RecallSetback = RecallSetback

            NewClass.RootIdKey = RootIdKey

            NewClass.clsCSDate_RootDate = CType(clsCSDate_RootDate.Clone, clsCSDate)

            NewClass.RootIdentifier = RootIdentifier

            NewClass.RootCharacter = RootCharacter

            NewClass.RootTitle = RootTitle


            Return NewClass
        End Function

    End Class


#End Region


    ''' <summary>
    ''' Holds Decimal values for a scale entry, net and gross amounts, a flag for whether the gross
    ''' amount was entered, three provision amounts, and an Ok flag.
    ''' </summary>
    Public Class clsScale
        Implements ICloneable


        ''' <summary>
        ''' Scale
        ''' </summary>
        ''' <remarks></remarks>
        Public Scale As Decimal = 0

        ''' <summary>
        ''' Value
        ''' </summary>
        ''' <remarks></remarks>
        Public Value As Decimal = 0

        Public Net As Decimal = 0

        Public Gross As Decimal = 0

        ''' <summary>
        ''' Wether the Gross is given or calculated
        ''' </summary>
        ''' <remarks></remarks>
        Public GrossInput As Boolean = False


        Public AgencyProvision As Decimal = 0

        Public Agent1Provision As Decimal = 0

        Public Agent2Provision As Decimal = 0

        ''' <summary>
        ''' Scaling factor found
        ''' </summary>
        ''' <remarks></remarks>
        Public Ok As Boolean = False


        ''' <summary>
        ''' All nine fields are value types, so this assignment-only copy is fully independent of
        ''' the source.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim NewClass As clsScale


            NewClass = New clsScale

            NewClass.Scale = Scale

            NewClass.Value = Value

            NewClass.Net = Net

            NewClass.Gross = Gross

            NewClass.GrossInput = GrossInput

            NewClass.AgencyProvision = AgencyProvision

            NewClass.Agent1Provision = Agent1Provision

            NewClass.Agent2Provision = Agent2Provision

            NewClass.Ok = Ok


            Return NewClass
        End Function

    End Class


    ''' <summary>
    ''' Briefcase ' Aktentasche
    ''' </summary>
    ''' <remarks></remarks>
    <Serializable()>
    Public Class clsBriefcase
        Implements ICloneable


        ''' <summary>
        ''' None of the three arrays has an initializer, so each is Nothing until code assigns it.
        ''' Readers must check for Nothing before use.
        ''' </summary>
        Public clsBriefCase() As clsBriefcaseFile

        '' Wird zur Laufzeit erhöht
        Public clsBriefCaseNew() As clsBriefcaseFile

        Public BriefCaseKilled() As Int64

        ''' <summary>
        ''' Each array goes through the same guard: Nothing stays Nothing, and otherwise a new array
        ''' is built from CloneList. The copy therefore never gets an empty array where the source
        ''' had none.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim NewBriefcase As New clsBriefcase

            NewBriefcase.clsBriefCase = If(Me.clsBriefCase IsNot Nothing, CloneList(Me.clsBriefCase).ToArray, Nothing)

            NewBriefcase.clsBriefCaseNew = If(Me.clsBriefCaseNew IsNot Nothing, CloneList(Me.clsBriefCaseNew).ToArray, Nothing)

            NewBriefcase.BriefCaseKilled = If(Me.BriefCaseKilled IsNot Nothing, CloneList(Me.BriefCaseKilled).ToArray, Nothing)

            Return NewBriefcase
        End Function

    End Class


    ''' <summary>
    ''' Holds a model text, a return date object and a flag for handling the model as a reminder.
    ''' </summary>
    Public Class clsModelInput
        Implements ICloneable

        Public Model As String = ""

        Public clsCSDate_ReturnDate As New clsCSDate


        ''' <summary>
        ''' Reminder
        ''' </summary>
        ''' <remarks></remarks>
        Public ModelAsReminder As Boolean = False


        ''' <summary>
        ''' The return date is cloned, while the string and the flag are assigned directly. The date
        ''' field must be non-Nothing when Clone runs.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim NewClass As clsModelInput

            NewClass = New clsModelInput

            NewClass.Model = Model

            NewClass.clsCSDate_ReturnDate = CType(clsCSDate_ReturnDate.Clone, clsCSDate)

            NewClass.ModelAsReminder = ModelAsReminder

            Return NewClass
        End Function

    End Class


    Partial Public Class clsMainStatistic
        Implements ICloneable




    End Class

#End Region


End Class
