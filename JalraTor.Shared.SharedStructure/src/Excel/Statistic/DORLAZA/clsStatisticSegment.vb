' Data shapes for Excel segment statistics. A shared base class holds a segment's main type,
' optional partner type, main entry, flags, object number, Evrevo, dates and address. One branch
' adds dated ranges, each with two agent slots and a count of new agreements. The other branch is
' generic over the customer row type. It adds customers and exposes them, together with Evrevo,
' through iStatisticSegmentWithCustomer. Two closed classes fix that row type to the plain or the
' extended customer.
Imports CSStructure

Namespace Excel.Statistic.DORLAZA

    ''' <summary>
    ''' MustInherit, so it is only ever filled through one of the derived segment shapes below.
    ''' </summary>
    Public MustInherit Class clsStatisticSegmentBasic

        Property MainType_IdKey As Long
        Property MainType_Name As String

        ''' <summary>
        ''' Nullable, unlike MainType_IdKey, so a segment can have no partner type.
        ''' </summary>
        Property MainTypePartner_IdKey As Long?
        Property MainTypePartner_Name As String

        Property Main_IdKey As Long
        Property Main_Name As String

        Property IsEnd As Boolean
        Property IsFav As Boolean

        Property Object_Number As String
        ''' <summary>
        ''' Overridable so that clsStatisticSegmentOfT can bind it to
        ''' iStatisticSegmentWithCustomer.Evrevo. The value itself stays stored here.
        ''' </summary>
        Overridable Property Evrevo As String

        Property MarketingStop As Date?
        Property TargetEndDate As Date?


        Property City As String
        Property Street As String
        Property Zip As String
        Property FederalState As String
        Property Counties As String

    End Class


    ''' <summary>
    ''' A segment described by time ranges instead of by customers.
    ''' </summary>
    Public Class clsStatisticSegmentRangeCollection
        Inherits clsStatisticSegmentBasic

        ''' <summary>
        ''' Starts at 0 until the loader sets it.
        ''' </summary>
        Property Counter_ActivAgreements As Integer = 0
        Property Ranges As IEnumerable(Of clsStatisticSegmentRange)

    End Class

    ''' <summary>
    ''' One agent slot in a range; AgentType falls back to None when not set.
    ''' </summary>
    Public Class clsStatisticSegmentRangeAgent
        Property IdKey As Long
        Property MatchCode As String

        Property AgentType As clsMainAgentAdditionalInfo.enumAgentType = clsMainAgentAdditionalInfo.enumAgentType.None

    End Class

    ''' <summary>
    ''' Either date may be Nothing, which leaves that side of the range unset.
    ''' </summary>
    Public Class clsStatisticSegmentRange
        Property StartDate As Date?
        Property EndDate As Date?
        Property Agent1 As clsStatisticSegmentRangeAgent
        Property Agent2 As clsStatisticSegmentRangeAgent

        Property Counter_NewAgreements As Integer = 0

    End Class

    ''' <summary>
    ''' Same as clsStatisticSegment but with the customer row that adds EndDate and
    ''' IsCustomerLocked.
    ''' </summary>
    Public Class clsStatisticSegmentExtended
        Inherits clsStatisticSegmentOfT(Of clsStatisticSegmentCustomerExtended)

    End Class

    ''' <summary>
    ''' T is bound to iStatisticSegmentCustomer, so callers typed against the interface can read
    ''' customers without knowing the concrete row class.
    ''' </summary>
    Public Class clsStatisticSegmentOfT(Of T As iStatisticSegmentCustomer)
        Inherits clsStatisticSegmentBasic
        Implements iStatisticSegmentWithCustomer

        Property Customers As IEnumerable(Of T)

        ''' <summary>
        ''' Forwards to the base storage, so Evrevo read through the class and through the interface
        ''' is the same value.
        ''' </summary>
        Public Overrides Property Evrevo As String Implements iStatisticSegmentWithCustomer.Evrevo
            Get
                Return MyBase.Evrevo
            End Get
            Set(value As String)
                MyBase.Evrevo = value
            End Set
        End Property

        Private Property iStatisticSegmentWithCustomer_Customers As IEnumerable(Of iStatisticSegmentCustomer) Implements iStatisticSegmentWithCustomer.Customers

            Get
                ' OfType upcasts each element; any Nothing entries in Customers are dropped from
                ' what the interface returns.
                Return Customers.OfType(Of iStatisticSegmentCustomer)()
            End Get
            Set(value As IEnumerable(Of iStatisticSegmentCustomer))
                ' A direct cast of the sequence object, so the value assigned through the
                ' interface must really be an IEnumerable(Of T), such as a List(Of T); otherwise
                ' the cast throws.
                Customers = CType(value, IEnumerable(Of T))
            End Set
        End Property

    End Class

    Public Class clsStatisticSegment
        Inherits clsStatisticSegmentOfT(Of clsStatisticSegmentCustomer)

    End Class


    ''' <summary>
    ''' Customer row; only the two dates and MBAInfo are visible through the interface.
    ''' </summary>
    Public Class clsStatisticSegmentCustomer
        Implements iStatisticSegmentCustomer

        Property CancelDate As Date? Implements iStatisticSegmentCustomer.CancelDate
        Property StartDate As Date? Implements iStatisticSegmentCustomer.StartDate

        Property MBAInfo As String Implements iStatisticSegmentCustomer.MBAInfo

        Property Company1 As String
        Property Counties As String
        Property Position_Name As String

        Property Branche_IdKey As Long?
        Property Branche_Name As String
        Property Agent1_Name As String
        Property Agent2_Name As String
        Property Upseller1_Name As String
        Property Upseller2_Name As String
        Property Agent3_Name As String

        Property CustomerNumber As String

    End Class

    Public Class clsStatisticSegmentCustomerExtended
        Inherits clsStatisticSegmentCustomer

        Property EndDate As Date?

        Property IsCustomerLocked As String

    End Class

End Namespace
