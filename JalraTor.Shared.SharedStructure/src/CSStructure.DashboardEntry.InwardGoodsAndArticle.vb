Option Strict On
Option Explicit On
Option Infer Off

Partial Public Class CSStructure

#Region "class structure"

    Partial Public Class clsFailQualityAssuranceEntry
        Implements ICloneable
        Implements iDashboardEntry

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim R As New clsFailQualityAssuranceEntry
            With R
                .Position_Idkey = Position_Idkey
                .Position_Amount = Position_Amount
                .Position_ArtVariIdKey = Position_ArtVariIdKey
                .Position_QM = Position_QM
                .Position_QM_Amount = Position_QM_Amount
                .Position_QM_Note = Position_QM_Note
                .Article_IdKey = Article_IdKey
                .Article_MatchCode = Article_MatchCode
                .Article_Name1 = Article_Name1
                .ArticleVari_MatchCode = ArticleVari_MatchCode
                .Position_IsQM = Position_IsQM
            End With
            Return R

        End Function

        ''' <summary>
        ''' Gibt die Indikation zurück, ob eine Position vor dem angegebenen Dashboard-Eintrag angezeigt werden 
        ''' soll. Kann verwendet werden, um eine Liste linear zu durchlaufen und betreffende Positionen aufzusuchen.
        ''' </summary>
        ''' <param name="Item">Vergleichseintrag</param>
        ''' <returns>true, wenn Position vor dem Vergleichseintrag angezeigt werden soll, ansonsten false</returns>
        Public Function IsLower(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsLower
            ' Nothing or an entry of another type is never lower. A mixed list therefore has no
            ' defined position for foreign entries.
            If Item Is Nothing Then Return False
            If TypeOf Item Is clsFailQualityAssuranceEntry Then
                Dim I As clsFailQualityAssuranceEntry = DirectCast(Item, clsFailQualityAssuranceEntry)
                Return Position_QM.IsLower(I.Position_QM)
            End If
            Return False
        End Function

        ''' <summary>
        ''' Gibt Indikation zurück, ob eine Position nach dem angegebenen Dashboard-Eintrag angezeigt werden 
        ''' soll. Kann verwendet werden, um eine Liste linear zu durchlaufen und betreffende Positionen aufzusuchen.
        ''' </summary>
        ''' <param name="Item">Vergleichseintrag</param>
        ''' <returns>true, wenn Position nach dem Vergleichseintrag angezeigt werden soll, ansonsten false</returns>
        Public Function IsUpper(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsUpper
            ' Nothing or an entry of another type is never upper, which mirrors IsLower.
            If Item Is Nothing Then Return False
            If TypeOf Item Is clsFailQualityAssuranceEntry Then
                Dim I As clsFailQualityAssuranceEntry = DirectCast(Item, clsFailQualityAssuranceEntry)
                Return Position_QM.IsUpper(I.Position_QM)
            End If
            Return False
        End Function

        ''' <summary>
        ''' Gibt Indikation zurück, ob eine Position den selben Dashboard-Eintrag beschreibt
        ''' </summary>
        ''' <param name="Item">Vergleichseintrag</param>
        ''' <returns>true, wenn die Positionen gleich sind, ansonsten false</returns>
        Public Function IsEqual(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsEqual
            ' Nothing or an entry of another type is never equal, even when keys would match.
            If Item Is Nothing Then Return False
            If TypeOf Item Is clsFailQualityAssuranceEntry Then
                Dim I As clsFailQualityAssuranceEntry = DirectCast(Item, clsFailQualityAssuranceEntry)
                Return Position_Idkey = I.Position_Idkey
            End If
            Return False
        End Function

    End Class

    ''' <summary>
    ''' class for incoming goods entries
    ''' </summary>
    Public Class clsInwardGoodsMovementEntryArticle
        Implements ICloneable
        Implements iDashboardEntry

        Public Sub New()
            ' New entries default to Distributor. Clone overwrites this with the source value.
            Me.Main_DisplayKey = enumMainDisplayKey.Distributor
        End Sub

        Public Property InwardGoodsMovement_IdKey As Long
        Public Property InwardGoodsMovement_DeliveryDate As Date?
        Public Property InwardGoodsMovement_DeliveryNumber As String
        Public Property InwardGoodsMovement_BillingDate As Date?
        Public Property InwardGoodsMovement_BillingNumber As String
        Public Property InwardGoodsMovement_Date As Date?

        Public Property Document_IdKey As Long
        Public Property Document_DisplayKey As String
        Public Property Document_Date As Date?
        Public Property Docuemtn_Source As enumDocumentSource
        Public Property Docuemtn_Type As enumDocumentType

        Public Property Main_IdKey As Long
        Public Property Main_MatchCode As String
        Public Property Main_DisplayKey As enumMainDisplayKey

        Public Property InwardGoodsMovementPosition_Idkey As Long
        Public Property InwardGoodsMovementPosition_Amount As Double
        Public Property InwardGoodsMovementPosition_ArtVariIdKey As Long?
        Public Property InwardGoodsMovementPosition_QM As Date?
        Public Property InwardGoodsMovementPosition_QM_Amount As Double
        Public Property InwardGoodsMovementPosition_QM_Note As String
        Public Property Article_IdKey As Long
        Public Property Article_MatchCode As String
        Public Property Article_Name1 As String
        Public Property ArticleVari_MatchCode As String
        Public Property Position_IsQM As Boolean

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim R As New clsInwardGoodsMovementEntryArticle
            ' All members are value types, nullable dates, enums or Strings, so this member-wise
            ' copy is independent of the source.
            With R
                .InwardGoodsMovement_IdKey = Me.InwardGoodsMovement_IdKey
                .InwardGoodsMovement_DeliveryDate = Me.InwardGoodsMovement_DeliveryDate
                .InwardGoodsMovement_DeliveryNumber = Me.InwardGoodsMovement_DeliveryNumber
                .InwardGoodsMovement_BillingDate = Me.InwardGoodsMovement_BillingDate
                .InwardGoodsMovement_BillingNumber = Me.InwardGoodsMovement_BillingNumber
                .InwardGoodsMovement_Date = Me.InwardGoodsMovement_Date
                .Document_IdKey = Me.Document_IdKey
                .Document_DisplayKey = Me.Document_DisplayKey
                .Document_Date = Me.Document_Date
                .Docuemtn_Source = Me.Docuemtn_Source
                .Docuemtn_Type = Me.Docuemtn_Type
                .Main_IdKey = Me.Main_IdKey
                .Main_MatchCode = Me.Main_MatchCode
                .Main_DisplayKey = Me.Main_DisplayKey
                .InwardGoodsMovementPosition_Idkey = Me.InwardGoodsMovementPosition_Idkey
                .InwardGoodsMovementPosition_Amount = Me.InwardGoodsMovementPosition_Amount
                .InwardGoodsMovementPosition_ArtVariIdKey = Me.InwardGoodsMovementPosition_ArtVariIdKey
                .InwardGoodsMovementPosition_QM = Me.InwardGoodsMovementPosition_QM
                .InwardGoodsMovementPosition_QM_Amount = Me.InwardGoodsMovementPosition_QM_Amount
                .InwardGoodsMovementPosition_QM_Note = Me.InwardGoodsMovementPosition_QM_Note
                .Article_IdKey = Me.Article_IdKey
                .Article_MatchCode = Me.Article_MatchCode
                .Article_Name1 = Me.Article_Name1
                .ArticleVari_MatchCode = Me.ArticleVari_MatchCode
                .Position_IsQM = Me.Position_IsQM
            End With
            Return R
        End Function


        ''' <summary>
        ''' Gibt Indikation zurück, ob ein Eingangsbuch vor dem angegebenen Dashboard-Eintrag angezeigt werden 
        ''' soll. Kann verwendet werden, um eine Liste linear zu durchlaufen und betreffende Einträge aufzusuchen.
        ''' </summary>
        ''' <param name="Item">Vergleichseintrag</param>
        ''' <returns>true, wenn Eingangsbuch vor dem Vergleichseintrag angezeigt werden soll, ansonsten false</returns>
        Public Function IsLower(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsLower
            ' Nothing or an entry of another type is never lower.
            If Item Is Nothing Then Return False
            If TypeOf Item Is clsInwardGoodsMovementEntryArticle Then
                Dim I As clsInwardGoodsMovementEntryArticle = DirectCast(Item, clsInwardGoodsMovementEntryArticle)
                ' Ordering uses the movement date, not a position field. All positions of one
                ' movement are therefore neither lower nor upper than each other, while IsEqual
                ' still tells them apart by position key.
                Return InwardGoodsMovement_Date.IsLower(I.InwardGoodsMovement_Date)
            End If
            Return False
        End Function

        ''' <summary>
        ''' Gibt Indikation zurück, ob ein Eingangsbuch nach dem angegebenen Dashboard-Eintrag angezeigt werden 
        ''' soll. Kann verwendet werden, um eine Liste linear zu durchlaufen und betreffende Einträge aufzusuchen.
        ''' </summary>
        ''' <param name="Item">Vergleichseintrag</param>
        ''' <returns>true, wenn Eingangsbuch nach dem Vergleichseintrag angezeigt werden soll, ansonsten false</returns>
        Public Function IsUpper(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsUpper
            If Item Is Nothing Then Return False
            If TypeOf Item Is clsInwardGoodsMovementEntryArticle Then
                Dim I As clsInwardGoodsMovementEntryArticle = DirectCast(Item, clsInwardGoodsMovementEntryArticle)
                Return InwardGoodsMovement_Date.IsUpper(I.InwardGoodsMovement_Date)
            End If
            Return False
        End Function


        ''' <summary>
        ''' Gibt Indikation zurück, ob ein Dashboard-Eintrag den selben Eingangsbucheintrag beschreibt
        ''' </summary>
        ''' <param name="Item">Vergleichseintrag</param>
        ''' <returns>true, wenn die Dashboard-Einträge gleich sind, ansonsten false</returns>
        Public Function IsEqual(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsEqual
            If Item Is Nothing Then Return False
            If TypeOf Item Is clsInwardGoodsMovementEntryArticle Then
                Dim I As clsInwardGoodsMovementEntryArticle = DirectCast(Item, clsInwardGoodsMovementEntryArticle)
                ' Equality uses the position key. Entries of the same movement with different
                ' positions are not equal.
                Return InwardGoodsMovementPosition_Idkey = I.InwardGoodsMovementPosition_Idkey
            End If
            Return False
        End Function

    End Class

    ''' <summary>
    ''' Filterklasse für die Kunden Dashboard Funktion bei der nach Kunden mit Kundeneinsätzen gefiltert wird
    ''' </summary>
    Public Class clsFilter_DashboardCustomerWithAgreements

        ''' <summary>
        ''' Nothing means no agent is set for the filter.
        ''' </summary>
        Property AgentIdKey As Long? = Nothing

        ''' <summary>
        ''' Defaults to AddressVisitor when not set by the caller.
        ''' </summary>
        Property KngType As enumAddressIdentifier = enumAddressIdentifier.AddressVisitor
        ''' <summary>
        ''' Beschreibt, welches Datum für die Filterung herangezogen werden soll
        ''' </summary>
        Property FilterType As enumAgreement_ShowDateType

        ''' <summary>
        ''' Beschreibt einen Datumsbereich, bezogen auf das Systemdatum (+-X) in welchen ein Datum, welches oben definiert wurde fallen muss.
        ''' </summary>
        Property DayRange As Long?

    End Class

    ''' <summary>
    ''' Filterklasse für die Kunden Dashboard Funktion bei der nach Kunden mit Zahlungsverkehrsverbindungen gefiltert wird
    ''' </summary>
    Public Class clsFilter_DashboardCustomerWithBankConnections
        ''' <summary>
        ''' Defaults to AddressVisitor when not set by the caller.
        ''' </summary>
        Property KngType As enumAddressIdentifier = enumAddressIdentifier.AddressVisitor
        ''' <summary>
        ''' Defaults to 2. The type is nullable, so Nothing is allowed.
        ''' </summary>
        Property CounterUnproofedConnections As Integer? = 2
    End Class

    Public Class clsDashboardEntry_CustomerWithBankConnection
        Inherits clsDashboardEntry_Customer
        Implements ICloneable
        Implements iDashboardEntry

        ''' <summary>
        ''' This starts as an empty list, so a new entry can be added to without a Nothing check. A
        ''' clone may still carry Nothing.
        ''' </summary>
        Public Property BankConnections As List(Of clsDashboardEntry_BankConnection) = New List(Of clsDashboardEntry_BankConnection)

        Public Overrides Function Clone() As Object Implements ICloneable.Clone
            Dim R As clsDashboardEntry_CustomerWithBankConnection = Me.CloneOf(Of clsDashboardEntry_CustomerWithBankConnection)()
            ' The clone gets the list returned by CloneListOrNull in place of whatever CloneOf
            ' set. DirectCast of Nothing yields Nothing, so BankConnections may be Nothing on the
            ' clone.
            R.BankConnections = DirectCast(BankConnections.CloneListOrNull, List(Of clsDashboardEntry_BankConnection))
            Return R
        End Function

        ''' <summary>
        ''' Shadows hides the base members of the same name, and the Implements clause maps
        ''' iDashboardEntry calls here. A call through a clsDashboardEntry_Customer reference
        ''' reaches the base version, while a call through iDashboardEntry reaches this one.
        ''' </summary>
        Public Shadows Overridable Function IsLower(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsLower
            If Item Is Nothing Then Return False
            If TypeOf Item Is clsDashboardEntry_CustomerWithBankConnection Then
                Dim I As clsDashboardEntry_CustomerWithBankConnection = DirectCast(Item, clsDashboardEntry_CustomerWithBankConnection)
                ' A Nothing Main_Name1 on either entry sorts first, so a Nothing name on the other
                ' entry returns False. The comparison is culture-sensitive, so the order follows
                ' the current culture.
                Return String.Compare(Me.Main_Name1, I.Main_Name1) < 0
            End If
            Return False
        End Function

        Public Shadows Overridable Function IsUpper(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsUpper
            If Item Is Nothing Then Return False
            ' Any clsDashboardEntry_Customer is accepted here, including other subclasses. IsLower
            ' above accepts only clsDashboardEntry_CustomerWithBankConnection, so the two do not
            ' mirror each other for mixed lists.
            If TypeOf Item Is clsDashboardEntry_Customer Then
                Dim I As clsDashboardEntry_Customer = DirectCast(Item, clsDashboardEntry_Customer)
                Return String.Compare(Me.Main_Name1, I.Main_Name1) > 0
            End If
            Return False
        End Function

        ''' <summary>
        ''' Overridable lets subclasses replace this key comparison for interface calls on their own
        ''' type.
        ''' </summary>
        Public Shadows Overridable Function IsEqual(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsEqual
            If Item Is Nothing Then Return False
            ' Equality uses Main_IdKey only, so two entries with the same name but different keys
            ' are neither equal nor ordered against each other.
            If TypeOf Item Is clsDashboardEntry_Customer Then
                Dim I As clsDashboardEntry_Customer = DirectCast(Item, clsDashboardEntry_Customer)
                Return Me.Main_IdKey = I.Main_IdKey
            End If
            Return False
        End Function


    End Class

    Public Class clsDashboardEntry_CustomerWithAgreement
        Inherits clsDashboardEntry_Customer
        Implements ICloneable

        ''' <summary>
        ''' This starts as an empty list on new entries. A clone may carry Nothing, see Clone.
        ''' </summary>
        Public Property Agreements As List(Of clsAgreementEntry) = New List(Of clsAgreementEntry)

        Public Overrides Function Clone() As Object
            Dim R As clsDashboardEntry_CustomerWithAgreement = Me.CloneOf(Of clsDashboardEntry_CustomerWithAgreement)()
            ' The clone gets the list returned by CloneListOrNull in place of whatever CloneOf
            ' set. The result may be Nothing.
            R.Agreements = DirectCast(Agreements.CloneListOrNull, List(Of clsAgreementEntry))
            Return R
        End Function
    End Class

    ''' <summary>
    ''' Enthält Informationen zu Artikeln, die mit Preisen behaftet sind
    ''' </summary>
    Public Class clsDashboardArticleEntry
        Implements ICloneable
        Implements iDashboardEntry

        Public Property Article_IdKey As Long
        Public Property Article_Number As String

        Public Property Article_Name1 As String
        Public Property Article_Name2 As String
        Public Property Article_Name3 As String
        Public Property Article_Name4 As String
        Public Property Article_Name5 As String

        Public Property Article_SumCount As Long?
        Public Property Article_SumLimitAmount As Long?

        Public Overridable Function Clone() As Object Implements ICloneable.Clone
            ' This always creates a clsDashboardArticleEntry. A derived class must override Clone
            ' to keep its own type and extra fields.
            Dim R As New clsDashboardArticleEntry
            ' Every copied member is a value type, a nullable value type or a String, so the clone
            ' shares no mutable state with the source.
            With R
                .Article_IdKey = Me.Article_IdKey
                .Article_Name1 = Me.Article_Name1
                .Article_Name2 = Me.Article_Name2
                .Article_Name3 = Me.Article_Name3
                .Article_Name4 = Me.Article_Name4
                .Article_Name5 = Me.Article_Name5
                .Article_Number = Me.Article_Number
                .Article_SumCount = Me.Article_SumCount
                .Article_SumLimitAmount = Me.Article_SumLimitAmount
            End With
            Return R
        End Function

        ''' <summary>
        ''' Gibt Artikelnummer und Namen als String aus
        ''' </summary>
        Public Overrides Function ToString() As String
            ' For example, Article_Number "A100" and Article_Name1 "Tray" give "A100 - Tray". With
            ' only one of them set, the result is that value alone, and with neither it is an
            ' empty string. Whitespace-only values count as missing.
            Dim strDisplay As New Text.StringBuilder
            If Not String.IsNullOrWhiteSpace(Article_Number) Then
                strDisplay.Append(Article_Number)
            End If

            If Not String.IsNullOrWhiteSpace(Article_Name1) Then
                ' The separator is added only when a number precedes the name, so no leading " - "
                ' appears.
                If strDisplay.Length > 0 Then
                    strDisplay.Append(" - ")
                End If

                strDisplay.Append(Article_Name1)
            End If

            Return strDisplay.ToString
        End Function

        Public Overridable Function IsLower(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsLower
            ' Nothing or an entry of another type is never lower.
            If Item Is Nothing Then Return False
            If TypeOf Item Is clsDashboardArticleEntry Then
                Dim I As clsDashboardArticleEntry = DirectCast(Item, clsDashboardArticleEntry)
                ' A Nothing Article_Name1 on either entry sorts first. A Nothing
                ' name on the other entry sorts first, so this returns False. The comparison is
                ' culture-sensitive.
                Return String.Compare(Me.Article_Name1, I.Article_Name1) < 0
            End If
            Return False
        End Function

        Public Overridable Function IsUpper(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsUpper
            If Item Is Nothing Then Return False
            ' Only clsDashboardArticleEntry and its subclasses are compared. Anything else returns
            ' False.
            If TypeOf Item Is clsDashboardArticleEntry Then
                Dim I As clsDashboardArticleEntry = DirectCast(Item, clsDashboardArticleEntry)
                Return String.Compare(Me.Article_Name1, I.Article_Name1) > 0
            End If
            Return False
        End Function

        Public Overridable Function IsEqual(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsEqual
            If Item Is Nothing Then Return False
            If TypeOf Item Is clsDashboardArticleEntry Then
                Dim I As clsDashboardArticleEntry = DirectCast(Item, clsDashboardArticleEntry)
                ' Equality uses Article_IdKey, while ordering uses Article_Name1. Equal names with
                ' different keys are neither lower, upper nor equal.
                Return Me.Article_IdKey = I.Article_IdKey
            End If
            Return False
        End Function


    End Class


#End Region

End Class
