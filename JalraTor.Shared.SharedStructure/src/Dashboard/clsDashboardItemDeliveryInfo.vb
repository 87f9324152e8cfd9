' Dashboard entry for one delivery document, holding its keys, numbers, dates, sums and a list of
' addresses. It implements iDashboardEntry so dashboard entries can be ordered and matched.
' Ordering uses Document_Date through the CSStructureExtension helpers, while equality uses
' Document_IdKey alone. Each comparison returns False when the other entry is Nothing or is not
' this same class. Clone builds a new instance property by property and passes the address list
' through CloneListOrNull.
Namespace Dashboard
#Region "DeliveryInfo"

    Public Class clsDashboardItemDeliveryInfo
        Implements CSStructure.iDashboardEntry
        Implements System.ICloneable

#Region "Properties (iDashboardEntry)"

        Public Property Main_IdKey() As Long
        Public Property Main_MatchCode() As String
        ''' <summary>
        ''' Defaults to Customer, so a new instance reports Customer until a caller sets another
        ''' display key.
        ''' </summary>
        Public Property Main_DisplayKey() As csStructure.enumMainDisplayKey = csStructure.enumMainDisplayKey.Customer

#End Region

#Region "Properties"

        Public Property Document_IdKey As Int64

        '868446
        Public Property Document_Number As String

        Public Property Document_ProcessNumber As String

        Public Property Document_DeliveryInfo As String

        Public Property Document_Source As csStructure.enumDocumentSource

        Public Property Document_Type As csStructure.enumDocumentType

        Public Property Document_OrderType As csStructure.enumOrderType
        Public Property Document_OrderTypeInfo As String

        Public Property Document_Date As Date?

        'Nettosume
        Public Property Document_SumNet As Decimal
        'Bruttosumme
        Public Property Document_Sum As Decimal

        Public Property Document_ExpectedDeliveryDate As Date?

        Public Property Document_ShippingTransferInfo As Date?

        ''' <summary>
        ''' Starts as an empty list, so a freshly built instance can be iterated without a null
        ''' check. Clone overwrites it with the result of CloneListOrNull.
        ''' </summary>
        Public Property Addresses As New List(Of clsDashboardItemOrderInfo_Address)

#End Region

#Region "Methods (iDashboardEntry)"

        ''' <summary>
        ''' Compares this entry's Document_Date, passed first, against the other entry's
        ''' Document_Date. How a missing date is treated is left to CSStructureExtension.IsLower.
        ''' Any entry of another iDashboardEntry type gives False, so mixed lists are never ordered
        ''' against each other here.
        ''' </summary>
        Public Function IsLower(ByVal Item As CSStructure.iDashboardEntry) As Boolean Implements CSStructure.iDashboardEntry.IsLower
            Dim tmp As Boolean = False

            If Not Item Is Nothing Then
                If TypeOf Item Is clsDashboardItemDeliveryInfo Then
                    With CType(Item, clsDashboardItemDeliveryInfo)
                        tmp = CSStructureExtension.IsLower(Document_Date, .Document_Date)
                    End With
                Else

                End If
            End If

            Return tmp
        End Function

        ''' <summary>
        ''' Mirror of IsLower using CSStructureExtension.IsUpper, with the same argument order and
        ''' the same False result for Nothing or foreign entry types.
        ''' </summary>
        Public Function IsUpper(ByVal Item As CSStructure.iDashboardEntry) As Boolean Implements CSStructure.iDashboardEntry.IsUpper
            Dim tmp As Boolean = False

            If Not Item Is Nothing Then
                If TypeOf Item Is clsDashboardItemDeliveryInfo Then
                    With CType(Item, clsDashboardItemDeliveryInfo)
                        tmp = CSStructureExtension.IsUpper(Document_Date, .Document_Date)
                    End With
                Else

                End If
            End If

            Return tmp
        End Function

        ''' <summary>
        ''' Identity rests on Document_IdKey only. For example, two entries with key 5 but different
        ''' dates or sums count as equal, while entries with keys 5 and 6 never do.
        ''' </summary>
        Public Function IsEqual(ByVal Item As CSStructure.iDashboardEntry) As Boolean Implements CSStructure.iDashboardEntry.IsEqual
            Dim tmp As Boolean = False

            If Not Item Is Nothing Then
                If TypeOf Item Is clsDashboardItemDeliveryInfo Then
                    With CType(Item, clsDashboardItemDeliveryInfo)
                        tmp = .Document_IdKey = Document_IdKey
                    End With
                Else

                End If
            End If

            Return tmp
        End Function

#End Region

#Region "Methods (Cloneable)"

        ''' <summary>
        ''' Every property is copied by hand, so a property added to the class is lost in clones
        ''' unless it is also added here. The address list is passed through CloneListOrNull instead
        ''' of being assigned directly.
        ''' </summary>
        Public Overridable Function Clone() As Object Implements System.ICloneable.Clone
            Dim tmpDashboardItem As New clsDashboardItemDeliveryInfo

            tmpDashboardItem.Main_DisplayKey = Main_DisplayKey
            tmpDashboardItem.Main_IdKey = Main_IdKey
            tmpDashboardItem.Document_Date = Document_Date
            tmpDashboardItem.Document_IdKey = Document_IdKey
            tmpDashboardItem.Document_Source = Document_Source
            tmpDashboardItem.Document_Sum = Document_Sum
            tmpDashboardItem.Document_SumNet = Document_SumNet
            tmpDashboardItem.Document_Type = Document_Type
            tmpDashboardItem.Document_OrderType = Document_OrderType
            tmpDashboardItem.Document_OrderTypeInfo = Document_OrderTypeInfo
            tmpDashboardItem.Document_ExpectedDeliveryDate = Document_ExpectedDeliveryDate
            tmpDashboardItem.Document_ShippingTransferInfo = Document_ShippingTransferInfo
            tmpDashboardItem.Document_Number = Document_Number
            tmpDashboardItem.Document_ProcessNumber = Document_ProcessNumber
            tmpDashboardItem.Document_DeliveryInfo = Document_DeliveryInfo
            tmpDashboardItem.Main_MatchCode = Main_MatchCode

            tmpDashboardItem.Addresses = Addresses.CloneListOrNull

            Return tmpDashboardItem
        End Function

#End Region

    End Class

#End Region
End Namespace
