Namespace Dashboard

#Region "OrderInfo"

    ''' <summary>
    ''' Dashboard entry for one order. It uses the same ordering and identity rules as the delivery
    ''' entry, and adds picking progress derived from the position counts.
    ''' </summary>
    Public Class clsDashboardItemOrderInfo
        Implements CSStructure.iDashboardEntry
        Implements System.ICloneable

#Region "Properties (iDashboardEntry)"

        Public Property Main_IdKey As Long
        Public Property Main_MatchCode As String
        Public Property Main_DisplayKey As csStructure.enumMainDisplayKey = csStructure.enumMainDisplayKey.Customer

#End Region

#Region "Properties"

        Public Property Document_IdKey As Int64

        '868446
        Public Property Document_Number As String

        Public Property Document_Source As csStructure.enumDocumentSource

        Public Property Document_Type As csStructure.enumDocumentType

        Public Property Document_OrderType As csStructure.enumOrderType
        Public Property Document_OrderTypeInfo As String

        Public Property Document_Date As Date?

        'Nettosume
        Public Property Document_SumNet As Decimal
        'Bruttosumme
        Public Property Document_Sum As Decimal

        ''' <summary>
        ''' Zieladresse des Auftrags
        ''' </summary>
        ''' <remarks>Kommt als Ziel bei EDI-Entnahmedatei.</remarks>
        Public Property Address As New List(Of clsDashboardItemOrderInfo_Address)

        ''' <summary>
        ''' Datum, an dem der Auftrag verschickt worden ist. 
        ''' </summary>
        ''' <remarks>Kommt als VERSANDTAG bei #EDI#Entnahmedatei - wird von der Logistik bejaht, sobald der Auftrag versendet worden ist.</remarks>
        Public Property Document_ShippingTransferInfo As Date?

        ''' <summary>
        ''' Anforderungsdatum.
        ''' </summary>
        ''' <remarks>Ist wie Abholungsdatum, kommt als VERSANDTAG bei #EDI#Avisdatei, Feldinhalt ist leer, sobald sick die Logistik auf das Datum festgelegt hat. </remarks>
        Public Property Document_ShippingDayRequestedAt As Date?

        ''' <summary>
        ''' Ursprüngliches Lieferdatum.
        ''' </summary>
        ''' <remarks>Entnahmedatei#, Feldinhalt LIEFERDATUM. Falls der Auftrag geteilt oder sonstwie angepasst worden ist, werden Lieferdaten nachgezogen - bitte überprüfe das restliche Mapping (zumindest zu Zeitpunkt, als folgender Kommentar geschrieben wurde)</remarks>
        Public Property Document_ExpectedDeliveryDate As Date?

        ''' <summary>
        ''' Abholungsdatum.
        ''' </summary>
        ''' <remarks>Kommt aus #EDI# Entahmedatei, wurde gebraucht, wenn die Logistik die Kunden anruft, um eine Abholung abzufangen. Feld wird aktuell noch gefüllt von den Sync-Routinen, aber nicht in App genutzt. </remarks>
        Public Property ExpectedDeliveryDates As New List(Of clsDashboardItemOrderInfoDeliveryDate)

        ''' <summary>
        ''' Gibt an, wieviel Prozent der Kommissionierungsaufgaben bereits abgeschlossen ist. 0.5 = 50%.
        ''' </summary>
        ''' <remarks>Sowohl ANgebote, als auch Bestellungen kommen mit einem Prozentwert daher. Wenn sie noch keinen Prozentwert besitzen, gibt es noch keine Rückmeldungen zu Positionen der Bestellung. </remarks>
        ReadOnly Property ProcessState As Double?
            Get
                Dim tmpProcessState As Double? = Nothing
                ' Stays Nothing while there are no positions, or while no position is in process
                ' or done. This keeps "no feedback yet" apart from 0%. With CountAll at 0 it also
                ' avoids dividing by zero.
                If CountAll > 0 And (CountDone > 0 Or CountInProcess > 0) Then
                    ' Only done positions count as progress. For example, 3 done and 1 in process
                    ' out of 8 gives 0.375, and in-process positions alone give 0. The counts are
                    ' not checked against each other, so CountDone above CountAll yields a value
                    ' above 1.
                    tmpProcessState = CDbl(CountDone) / CDbl(CountAll)
                End If
                Return tmpProcessState
            End Get
        End Property

        ''' <summary>
        ''' Status akutelle Gesamtzahl Positionen des Auftrages.
        ''' </summary>
        Public Property CountAll As Int32

        ''' <summary>
        ''' Anzahl Positionen im Status 2.
        ''' </summary>
        Public Property CountInProcess As Int32

        ''' <summary>
        ''' Anzahl Positionen im Status 3.
        ''' </summary>
        Public Property CountDone As Int32

#End Region

#Region "Methods (iDashboardEntry)"

        ''' <summary>
        ''' Returns False for Nothing or a different entry type.
        ''' </summary>
        Public Function IsLower(ByVal Item As CSStructure.iDashboardEntry) As Boolean Implements CSStructure.iDashboardEntry.IsLower
            Dim tmp As Boolean = False

            If Not Item Is Nothing Then
                If TypeOf Item Is clsDashboardItemOrderInfo Then
                    With CType(Item, clsDashboardItemOrderInfo)
                        tmp = CSStructureExtension.IsLower(Document_Date, .Document_Date)
                    End With
                Else

                End If
            End If

            Return tmp
        End Function

        ''' <summary>
        ''' Returns False for Nothing or a different entry type.
        ''' </summary>
        Public Function IsUpper(ByVal Item As CSStructure.iDashboardEntry) As Boolean Implements CSStructure.iDashboardEntry.IsUpper
            Dim tmp As Boolean = False

            If Not Item Is Nothing Then
                If TypeOf Item Is clsDashboardItemOrderInfo Then
                    With CType(Item, clsDashboardItemOrderInfo)
                        tmp = CSStructureExtension.IsUpper(Document_Date, .Document_Date)
                    End With
                Else

                End If
            End If

            Return tmp
        End Function

        ''' <summary>
        ''' Equality is by Document_IdKey alone; the counts and dates are ignored.
        ''' </summary>
        Public Function IsEqual(ByVal Item As CSStructure.iDashboardEntry) As Boolean Implements CSStructure.iDashboardEntry.IsEqual
            Dim tmp As Boolean = False

            If Not Item Is Nothing Then
                If TypeOf Item Is clsDashboardItemOrderInfo Then
                    With CType(Item, clsDashboardItemOrderInfo)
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
        ''' ProcessState is not copied because it is recomputed from the three counts copied below.
        ''' Every other stored property must be listed here.
        ''' </summary>
        Public Overridable Function Clone() As Object Implements System.ICloneable.Clone
            Dim tmpDashboardItem As New clsDashboardItemOrderInfo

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
            tmpDashboardItem.CountAll = CountAll
            tmpDashboardItem.CountDone = CountDone
            tmpDashboardItem.CountInProcess = CountInProcess
            ' The lists go through CloneListOrNull. A plain assignment would make the original and
            ' the copy share one list.
            tmpDashboardItem.ExpectedDeliveryDates = ExpectedDeliveryDates.CloneListOrNull
            tmpDashboardItem.Document_ExpectedDeliveryDate = Document_ExpectedDeliveryDate
            tmpDashboardItem.Document_ShippingDayRequestedAt = Document_ShippingDayRequestedAt
            tmpDashboardItem.Document_Number = Document_Number
            tmpDashboardItem.Document_ShippingTransferInfo = Document_ShippingTransferInfo
            tmpDashboardItem.Main_MatchCode = Main_MatchCode

            tmpDashboardItem.Address = Address.CloneListOrNull

            Return tmpDashboardItem
        End Function

#End Region

    End Class

#End Region

End Namespace
