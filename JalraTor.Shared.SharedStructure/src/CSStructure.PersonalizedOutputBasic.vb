' Holds nested data classes of CSStructure that store event-linking settings, monthly sales-plan
' values, contact rhythms, counters, delete markers and personalized-output keys. Each class
' except clsPersonalizedOutputPosition implements ICloneable. Its Clone creates a fresh instance
' with the parameterless constructor and copies the fields onto it. Nested objects are copied by
' calling their own Clone, and value fields and strings are assigned directly. The Clone results
' are Object, and they are assigned to typed fields through implicit conversion.
Imports JalraTor.Shared.SharedStructure.CSStructure
Imports System.Windows.Forms

Partial Public Class CSStructure

    Partial Public Class clsAutoEventLetter
        Implements ICloneable


        ''' <summary>
        ''' All four report and event-type fields start as Nothing, unlike the settings in
        ''' clsEventLinking, and Clone calls Clone on each that is set and copies Nothing as
        ''' Nothing.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim RetClass As New clsAutoEventLetter

            ' CreateEvent and SaveOriginal are assigned as they are, without Clone, unlike the
            ' four event-type fields below.
            RetClass.CreateEvent = CreateEvent

            RetClass.clsEventType = clsEventType?.Clone
            RetClass.clsEventType_TemplateAddress = clsEventType_TemplateAddress?.Clone
            RetClass.clsEventType_TemplateCP = clsEventType_TemplateCP?.Clone
            RetClass.clsEventType_TemplateEvent = clsEventType_TemplateEvent?.Clone

            RetClass.SaveOriginal = SaveOriginal

            Return RetClass
        End Function
    End Class

    Partial Public Class clsEventLinking
        Implements ICloneable
        ''' <summary>
        ''' Each of these starts as a new instance. Clone calls Clone on them without a Nothing
        ''' check, so each must stay set or Clone throws a NullReferenceException.
        ''' </summary>
        Public clsAutoEventPhone_Inbound As New clsAutoEventPhone
        Public clsAutoEventPhone_Outbound As New clsAutoEventPhone
        Public clsAutoEventFax As New clsAutoEventFax
        Public clsAutoEventEMail As New clsAutoEventEMail
        Public clsAutoEventLetter As New clsAutoEventLetter

        ''' <summary>
        ''' With no initializer this holds the enum's zero value, DialogResult.None, until something
        ''' assigns it.
        ''' </summary>
        Public FocusYesNo As DialogResult
        Public ReminderDelete As Boolean = False

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim RetClass As New clsEventLinking
            RetClass.clsAutoEventPhone_Inbound = clsAutoEventPhone_Inbound.Clone
            RetClass.clsAutoEventPhone_Outbound = clsAutoEventPhone_Outbound.Clone
            RetClass.clsAutoEventFax = clsAutoEventFax.Clone
            RetClass.clsAutoEventEMail = clsAutoEventEMail.Clone
            RetClass.clsAutoEventLetter = clsAutoEventLetter.Clone

            RetClass.FocusYesNo = FocusYesNo
            RetClass.ReminderDelete = ReminderDelete

            Return RetClass
        End Function
    End Class


    Partial Public Class clsSalesPlanValue
        Implements ICloneable


        ''' <summary>
        ''' The twelve values are independent Decimals. valueSum adds them, and Clone copies each
        ''' one.
        ''' </summary>
        Public value01, value02, value03, value04, value05, value06 As Decimal
        Public value07, value08, value09, value10, value11, value12 As Decimal

        ''' <summary>
        ''' Decimal fields already default to zero, so this constructor only makes the zero start
        ''' explicit.
        ''' </summary>
        Sub New()
            value01 = 0D
            value02 = 0D
            value03 = 0D
            value04 = 0D
            value05 = 0D
            value06 = 0D
            value07 = 0D
            value08 = 0D
            value09 = 0D
            value10 = 0D
            value11 = 0D
            value12 = 0D
        End Sub


        ''' <summary>
        ''' The property has no As clause, so its declared type is Object and it returns a boxed
        ''' Decimal. For example, value01 = 100, value12 = 50.5 and the rest 0 give 150.5.
        ''' </summary>
        Public ReadOnly Property valueSum
            Get
                Return value01 + value02 + value03 + value04 + value05 + value06 +
                       value07 + value08 + value09 + value10 + value11 + value12
            End Get
        End Property

        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim SV As New clsSalesPlanValue

            With SV
                .value01 = Me.value01
                .value02 = Me.value02
                .value03 = Me.value03
                .value04 = Me.value04
                .value05 = Me.value05
                .value06 = Me.value06
                .value07 = Me.value07
                .value08 = Me.value08
                .value09 = Me.value09
                .value10 = Me.value10
                .value11 = Me.value11
                .value12 = Me.value12
            End With

            Return SV
        End Function

    End Class

    Partial Public Class clsContactRhythmus
        Implements ICloneable

        ''' <summary>
        ''' Both dates start as new instances because Clone calls Clone on them unguarded.
        ''' </summary>
        Public clsCSDate_StartDate As New clsCSDate
        Public clsCSDate_EndDate As New clsCSDate
        Public Frequency As Long = 0
        Public Info As String = ""


        ''' <summary>
        ''' Passes Me as the first argument. The Frequency test is one-sided, so which item comes
        ''' first changes the result.
        ''' </summary>
        Public Function IsEqualFrequency(Item As clsContactRhythmus) As Boolean
            Return IsEqualFrequency(Me, Item)
        End Function

        ''' <summary>
        ''' Two Nothing items count as equal, and exactly one Nothing gives False. When both are
        ''' set, the start dates must match by clsCSDate.IsEqual, and Item1.Frequency must not
        ''' exceed Item2.Frequency. The end date and Info are never compared. Example: Frequency 30
        ''' against 14 returns False, while 14 against 30 returns True.
        ''' </summary>
        Public Shared Function IsEqualFrequency(Item1 As clsContactRhythmus, Item2 As clsContactRhythmus) As Boolean
            If Item1 IsNot Nothing AndAlso Item2 IsNot Nothing Then
                If clsCSDate.IsEqual(Item1.clsCSDate_StartDate, Item2.clsCSDate_StartDate) = False Then Return False
                If Item1.Frequency > Item2.Frequency Then Return False
            ElseIf Item1 IsNot Nothing AndAlso Item2 Is Nothing Then
                Return False
            ElseIf Item1 Is Nothing AndAlso Item2 IsNot Nothing Then
                Return False
            End If
            Return True
        End Function


        Public Function Clone() As Object Implements ICloneable.Clone
            Dim RetClass As New clsContactRhythmus

            RetClass.clsCSDate_StartDate = clsCSDate_StartDate.Clone
            RetClass.clsCSDate_EndDate = clsCSDate_EndDate.Clone
            RetClass.Frequency = Frequency
            RetClass.Info = Info

            Return RetClass
        End Function
    End Class

    Partial Public Class clsCustomerInConnectWithDistributor
        Implements ICloneable

        ''' <summary>
        ''' Plain totals with no nested objects, so Clone copies them field by field.
        ''' </summary>
        Public CountComplete As Long = 0
        Public SalesPlanComplete As Decimal = 0

        Public CountCustomerWithSalesPlan As Long = 0
        Public CountCustomerWithoutSalesPlan As Long = 0
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim RetClass As New clsCustomerInConnectWithDistributor

            RetClass.CountComplete = CountComplete
            RetClass.SalesPlanComplete = SalesPlanComplete
            RetClass.CountCustomerWithSalesPlan = CountCustomerWithSalesPlan
            RetClass.CountCustomerWithoutSalesPlan = CountCustomerWithoutSalesPlan

            Return RetClass
        End Function
    End Class


    Partial Public Class clsDeleteInfo
        Implements ICloneable

        ''' <summary>
        ''' A new instance starts with enumDelInfo.none and empty strings. DelDate is kept as text,
        ''' not as a date type.
        ''' </summary>
        Public DelInfo As enumDelInfo = enumDelInfo.none
        Public DelDate As String = ""
        Public DelUserMatchcode As String = ""

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim RetClass As New clsDeleteInfo

            RetClass.DelInfo = DelInfo
            RetClass.DelDate = DelDate
            RetClass.DelUserMatchcode = DelUserMatchcode

            Return RetClass
        End Function
    End Class


    Partial Public Class clsPersonalizedOutputBasic
        Implements ICloneable

        ''' <summary>
        ''' Every id key starts at -1. Clone copies the five properties declared here and the eleven
        ''' declared after Clone.
        ''' </summary>
        Public Property Com_IdKey As Long = -1
        ''' <summary>
        ''' MailAddress starts as Nothing, while LicenceNumber and TicketSystemLink start as
        ''' String.Empty. Clone copies each as it stands, so Nothing stays Nothing in the copy.
        ''' </summary>
        Public Property MailAddress As String = Nothing
        Public Property CombineSendType As CSStructure.enumCombineSendType = enumCombineSendType.None
        Public Property LicenceNumber As String = String.Empty
        ''' <summary>
        ''' There is no initializer, so this stays Nothing unless the three-argument constructor or
        ''' a caller sets it.
        ''' </summary>
        Public Property def_Salutation_FormOfAddressStandard As String

        ''' <summary>
        ''' Leaves every property at its declared default. Clone relies on this constructor before
        ''' it overwrites all the values.
        ''' </summary>
        Public Sub New()

        End Sub

        ''' <summary>
        ''' Sets only these three values. Every other id key keeps -1, and the enums keep None.
        ''' </summary>
        Public Sub New(Com_IdKey As Long, LicenceNumber As String, def_Salutation_FormOfAddressStandard As String)
            Me.Com_IdKey = Com_IdKey
            Me.LicenceNumber = LicenceNumber
            Me.def_Salutation_FormOfAddressStandard = def_Salutation_FormOfAddressStandard
        End Sub

        ''' <summary>
        ''' Strings and enums are assigned directly, so the copy shares no mutable state with the
        ''' source.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim RetClass As New clsPersonalizedOutputBasic

            RetClass.AdditionalInfoDisplay = Me.AdditionalInfoDisplay
            RetClass.AddressIdKey = Me.AddressIdKey
            RetClass.AgreementIdKey = Me.AgreementIdKey
            RetClass.Com_IdKey = Me.Com_IdKey
            RetClass.MailAddress = Me.MailAddress
            RetClass.CombineSendType = Me.CombineSendType
            RetClass.ContactPersonIdKey = Me.ContactPersonIdKey
            RetClass.def_Salutation_FormOfAddressStandard = Me.def_Salutation_FormOfAddressStandard
            RetClass.DocumentIdKey = Me.DocumentIdKey
            RetClass.EventIdKey = Me.EventIdKey
            RetClass.LicenceNumber = Me.LicenceNumber
            RetClass.MainIdKey = Me.MainIdKey
            RetClass.TicketIdKey = Me.TicketIdKey
            RetClass.TicketSystemLink = Me.TicketSystemLink
            RetClass.TicketTextIdKey = Me.TicketTextIdKey
            RetClass.UserIdKey = Me.UserIdKey

            Return RetClass
        End Function

        ''' <summary>
        ''' These are declared after Clone, but declaration order does not matter in VB, and Clone
        ''' still copies them all.
        ''' </summary>
        Public Property MainIdKey As Long = -1
        Public Property AdditionalInfoDisplay As enumAdditionalInfoDisplay = enumAdditionalInfoDisplay.None
        Public Property AddressIdKey As Long = -1
        Public Property ContactPersonIdKey As Long = -1
        Public Property UserIdKey As Long = -1
        Public Property EventIdKey As Long = -1
        Public Property TicketSystemLink As String = String.Empty
        Public Property TicketIdKey As Long = -1
        Public Property TicketTextIdKey As Long = -1
        Public Property AgreementIdKey As Long = -1
        Public Property DocumentIdKey As Long = -1

    End Class

    Partial Public Class clsPersonalizedOutputPosition
        ''' <summary>
        ''' This class has no Clone here. Every field, including price, allowance and sums, is held
        ''' as a string that starts empty, so no arithmetic is done on these values here.
        ''' </summary>
        Public Property Agreement_Position_ArticleNumber As String = ""
        Public Property Agreement_Position_DistributorArticleNumber As String = ""
        Public Property Agreement_Position_ArticleDescription1 As String = ""
        Public Property Agreement_Position_ArticleDescription2 As String = ""
        Public Property Agreement_Position_ArticleDescription3 As String = ""
        Public Property Agreement_Position_ArticleDescription4 As String = ""
        Public Property Agreement_Position_ArticleDescription5 As String = ""
        Public Property Agreement_Position_Lot As String = ""
        Public Property Agreement_Position_Price As String = ""
        Public Property Agreement_Position_AllowancePercent As String = ""
        Public Property Agreement_Position_AllowanceSum As String = ""
        Public Property Agreement_Position_Sum As String = ""
        Public Property Agreement_Position_NetSum As String = ""
    End Class


End Class
