' Defines dashboard entries for article bookings and for article price changes, nested in the
' partial CSStructure class. The booking entry extends clsDashboardArticleEntry, derives its state
' from whether a confirming user is set and how the target date compares with today, sorts by
' insert date and treats two entries as equal by booking key. The two price change entries hold
' current and future prices and turn price ratios into signed percentages. The main entry sorts by
' target date and is equal by IdKey, and each Clone copies the settable properties into a new
' instance.
Imports JalraTor.Style.Forms.VB
Imports System.ComponentModel
Imports JalraTor.Shared.SharedDashboards
Imports System.Text
Imports System.Net.Mail
Imports Newtonsoft

Partial Public Class CSStructure

#Region "Dashboard"


    Public Class clsDashboardArticleEntry_WithBooking
        Inherits clsDashboardArticleEntry
        Implements iDashboardEntry

        Public Property Booking_IdKey As Long
        Public Property Booking_Type As enumArticleBookingType
        Public Property Booking_TargetDate As Date?
        Public Property Booking_InsertDate As Date?
        Public Property Booking_ConfirmUserIdKey As Long?

        ''' <summary>
        ''' The four branches cover every combination, so the None default is never returned. Once
        ''' Booking_ConfirmUserIdKey is set the entry is Done whatever the date. Unconfirmed entries
        ''' are Open with no target date or a future one, Due on the same day and OverDue
        ''' afterwards.
        ''' </summary>
        Public ReadOnly Property Booking_State As enumArticleBookingState
            Get
                Dim tmp As enumArticleBookingState = enumArticleBookingState.None

                ' Only the date parts are compared against the local clock, so the time of day is
                ' ignored and the state moves from Open to Due to OverDue at midnight. A target
                ' three days back with no confirming user gives OverDue.
                If Not Booking_ConfirmUserIdKey.HasValue AndAlso (Not Booking_TargetDate.HasValue OrElse Booking_TargetDate.Value.Date > Now.Date) Then
                    tmp = enumArticleBookingState.Open
                ElseIf Not Booking_ConfirmUserIdKey.HasValue AndAlso Booking_TargetDate.HasValue AndAlso Booking_TargetDate.Value.Date = Now.Date Then
                    tmp = enumArticleBookingState.Due
                ElseIf Not Booking_ConfirmUserIdKey.HasValue AndAlso Booking_TargetDate.HasValue AndAlso Booking_TargetDate.Value.Date < Now.Date Then
                    tmp = enumArticleBookingState.OverDue
                ElseIf Booking_ConfirmUserIdKey.HasValue Then
                    tmp = enumArticleBookingState.Done
                End If

                'Save and return value
                Return tmp
            End Get
        End Property

        ''' <summary>
        ''' Builds a fresh instance and copies the article identity and names plus all five booking
        ''' properties. Booking_State is not copied because it is recomputed from the copied confirm
        ''' key and target date.
        ''' </summary>
        Public Overrides Function Clone() As Object
            Dim tmp As New clsDashboardArticleEntry_WithBooking

            With tmp
                .Article_IdKey = Me.Article_IdKey
                .Article_Name1 = Me.Article_Name1
                .Article_Name2 = Me.Article_Name2
                .Article_Name3 = Me.Article_Name3
                .Article_Name4 = Me.Article_Name4
                .Article_Name5 = Me.Article_Name5


                .Article_Number = Me.Article_Number

                .Booking_IdKey = Me.Booking_IdKey
                .Booking_Type = Me.Booking_Type
                .Booking_TargetDate = Me.Booking_TargetDate
                .Booking_InsertDate = Me.Booking_InsertDate
                .Booking_ConfirmUserIdKey = Me.Booking_ConfirmUserIdKey
            End With

            Return tmp
        End Function

        ''' <summary>
        ''' Ordering uses Booking_InsertDate through an IsLower helper on the nullable date. A
        ''' Nothing item or an entry of another type always yields False, so entries of different
        ''' types never rank below each other.
        ''' </summary>
        Public Overrides Function IsLower(Item As iDashboardEntry) As Boolean
            If Item IsNot Nothing AndAlso TypeOf Item Is clsDashboardArticleEntry_WithBooking Then
                Dim tmp As clsDashboardArticleEntry_WithBooking = Item
                Return Me.Booking_InsertDate.IsLower(tmp.Booking_InsertDate)
            Else
                Return False
            End If
        End Function

        Public Overrides Function IsUpper(Item As iDashboardEntry) As Boolean
            If Item IsNot Nothing AndAlso TypeOf Item Is clsDashboardArticleEntry_WithBooking Then
                Dim tmp As clsDashboardArticleEntry_WithBooking = Item
                Return Me.Booking_InsertDate.IsUpper(tmp.Booking_InsertDate)
            Else
                Return False
            End If
        End Function

        ''' <summary>
        ''' Identity rests only on Booking_IdKey, so two entries for the same booking count as equal
        ''' even if their dates or confirming user differ.
        ''' </summary>
        Public Overrides Function IsEqual(Item As iDashboardEntry) As Boolean
            If Item IsNot Nothing AndAlso TypeOf Item Is clsDashboardArticleEntry_WithBooking Then
                Dim tmp As clsDashboardArticleEntry_WithBooking = Item
                Return Me.Booking_IdKey = tmp.Booking_IdKey
            Else
                Return False
            End If
        End Function

    End Class

    ''' <summary>
    ''' Sorting follows TargetDate while equality follows IdKey, so two entries due on the same day
    ''' stay distinct.
    ''' </summary>
    Public Class clsDashboardArticleEntry_BasePriceChangeMain
        Implements ICloneable
        Implements iDashboardEntry

        Public Property IdKey As Long
        Public Property TargetDate As DateTime
        Public Property IsAutomatic As Boolean
        Public Property Automatic_DoDate As DateTime?

        Public Property ArticleIdKey As Long
        Public Property ArticleNumber As String
        Public Property ArticleName1 As String
        Public Property ArticleName2 As String
        Public Property ArticleName3 As String
        Public Property ArticleName4 As String
        Public Property ArticleName5 As String

        Public Property EKPriceCurrent As Double
        Public Property VKPriceCurrent As Double
        Public Property EKPriceFuture As Double

        ''' <summary>
        ''' Gives the percentage change from EKPriceCurrent to EKPriceFuture. (1 - ratio) * -100
        ''' equals (ratio - 1) * 100, so current 10 and future 12 give a ratio of 1.2 and a result
        ''' of 20. Double division does not throw, so a zero EKPriceCurrent yields Infinity or NaN.
        ''' </summary>
        Public ReadOnly Property EKPriceChange As Double
            Get
                Dim tmp As Double

                tmp = (EKPriceFuture / EKPriceCurrent)
                ' A ratio of exactly 1 returns a literal 0, because (1 - 1) * -100 would give
                ' negative zero in Double arithmetic.
                If Not tmp.Equals(1) Then
                    Return (1 - tmp) * -100
                Else
                    Return 0
                End If

            End Get
        End Property

        ''' <summary>
        ''' This compares VKPriceCurrent with EKPriceCurrent at the same moment, so it is a markup
        ''' rather than a change over time. EK 8 and VK 10 give a ratio of 1.25 and a result of 25.
        ''' </summary>
        Public ReadOnly Property VKPriceChange As Double
            Get
                Dim tmp As Double

                tmp = (VKPriceCurrent / EKPriceCurrent)
                If Not tmp.Equals(1) Then
                    Return (1 - tmp) * -100
                Else
                    Return 0
                End If

            End Get
        End Property

        ''' <summary>
        ''' Measures the current VKPriceCurrent against EKPriceFuture, the markup left once the new
        ''' EK price applies. EK future 12 and VK 10 give a ratio of about 0.833 and a result of
        ''' about -16.67.
        ''' </summary>
        Public ReadOnly Property VKPriceChangeFuture As Double
            Get
                Dim tmp As Double

                tmp = (VKPriceCurrent / EKPriceFuture)
                If Not tmp.Equals(1) Then
                    Return (1 - tmp) * -100
                Else
                    Return 0
                End If

            End Get
        End Property

        ''' <summary>
        ''' The three percentage properties are not copied because they are recomputed from the
        ''' copied prices.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmp As New clsDashboardArticleEntry_BasePriceChangeMain

            With tmp
                .IdKey = Me.IdKey
                .IsAutomatic = Me.IsAutomatic
                .Automatic_DoDate = Me.Automatic_DoDate
                .TargetDate = Me.TargetDate

                .ArticleIdKey = Me.ArticleIdKey
                .ArticleName1 = Me.ArticleName1
                .ArticleName2 = Me.ArticleName2
                .ArticleName3 = Me.ArticleName3
                .ArticleName4 = Me.ArticleName4
                .ArticleName5 = Me.ArticleName5


                .ArticleNumber = Me.ArticleNumber

                .EKPriceCurrent = Me.EKPriceCurrent
                .EKPriceFuture = Me.EKPriceFuture
                .VKPriceCurrent = Me.VKPriceCurrent
            End With

            Return tmp
        End Function

        ''' <summary>
        ''' Produces "number - name", adding the separator only when both parts are present. Null or
        ''' whitespace parts are skipped, so "4711" and "Bolt" give "4711 - Bolt", a name alone
        ''' gives just the name, and neither gives an empty string.
        ''' </summary>
        Public Overrides Function ToString() As String
            Dim tmp As New StringBuilder

            If Not String.IsNullOrWhiteSpace(Me.ArticleNumber) Then
                tmp.Append(Me.ArticleNumber)
            End If

            If Not String.IsNullOrWhiteSpace(Me.ArticleName1) Then
                If tmp.Length > 0 Then tmp.Append(" - ")
                tmp.Append(Me.ArticleName1)
            End If

            Return tmp.ToString
        End Function

        ''' <summary>
        ''' Compares TargetDate through an IsLower helper, and the method is Overridable so derived
        ''' entries can sort on another field. As with the booking entry, Nothing or a foreign type
        ''' gives False.
        ''' </summary>
        Public Overridable Function IsLower(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsLower
            If Item IsNot Nothing AndAlso TypeOf Item Is clsDashboardArticleEntry_BasePriceChangeMain Then
                Dim tmp As clsDashboardArticleEntry_BasePriceChangeMain = Item
                Return Me.TargetDate.IsLower(tmp.TargetDate)
            Else
                Return False
            End If
        End Function

        Public Overridable Function IsUpper(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsUpper
            If Item IsNot Nothing AndAlso TypeOf Item Is clsDashboardArticleEntry_BasePriceChangeMain Then
                Dim tmp As clsDashboardArticleEntry_BasePriceChangeMain = Item
                Return Me.TargetDate.IsUpper(tmp.TargetDate)
            Else
                Return False
            End If
        End Function

        ''' <summary>
        ''' Equality relies only on IdKey.
        ''' </summary>
        Public Overridable Function IsEqual(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsEqual
            If Item IsNot Nothing AndAlso TypeOf Item Is clsDashboardArticleEntry_BasePriceChangeMain Then
                Dim tmp As clsDashboardArticleEntry_BasePriceChangeMain = Item
                Return Me.IdKey = tmp.IdKey
            Else
                Return False
            End If
        End Function

    End Class

    Partial Public Class clsDashboardArticleEntry_BasePriceChangeSub
        Implements ICloneable
        Implements iDashboardEntry

        ''' <summary>
        ''' ArticleCounter starts at 1, so an entry created without setting it counts its article
        ''' once. Because it is a Double, fractional counts are possible.
        ''' </summary>
        Public Sub New()
            ArticleCounter = 1
        End Sub

        'MainArticle PriceChange:
        Public Property IdKey As Long
        ''' <summary>
        ''' These fields repeat the main price change record this sub entry belongs to, alongside
        ''' the sub article fields below.
        ''' </summary>
        Public Property TargetDate As DateTime
        Public Property IsAutomatic As Boolean
        Public Property Automatic_DoDate As DateTime?

        Public Property ArticleIdKey As Long
        Public Property ArticleNumber As String
        Public Property ArticleName1 As String
        Public Property ArticleName2 As String
        Public Property ArticleName3 As String
        Public Property ArticleName4 As String
        Public Property ArticleName5 As String

        'Bedarfsberechnung Set für MainArticle
        Public Property ArticleCounter As Double

        ''' <summary>
        ''' The sub article fields identify the second article shown with the main one and have
        ''' their own current EK and VK prices further down.
        ''' </summary>
        Public Property SubArticleIdKey As Long
        Public Property SubArticleNumber As String
        Public Property SubArticleName1 As String
        Public Property SubArticleName2 As String
        Public Property SubArticleName3 As String
        Public Property SubArticleName4 As String
        Public Property SubArticleName5 As String

        Public Property EKPriceCurrent As Double
        Public Property VKPriceCurrent As Double
        Public Property SubEKPriceCurrent As Double
        Public Property SubVKPriceCurrent As Double
        ''' <summary>
        ''' EKPriceChange, VKPriceChange and VKPriceChangeFuture here read the main article's
        ''' EKPriceCurrent, EKPriceFuture and VKPriceCurrent with the same formulas as the main
        ''' entry. The SubEKPriceCurrent and SubVKPriceCurrent values do not feed into them.
        ''' </summary>
        Public Property EKPriceFuture As Double

        'EK Preisänderung
        Public ReadOnly Property EKPriceChange As Double
            Get
                Dim tmp As Double

                tmp = (EKPriceFuture / EKPriceCurrent)
                If Not tmp.Equals(1) Then
                    Return (1 - tmp) * -100
                Else
                    Return 0
                End If

            End Get
        End Property

        'Dashboardübergreifend genutzt für Set im Set-operations
        Public Property SetArticle_EKPriceCurrent As Double
        ''' <summary>
        ''' Filled from outside and not derived from the other prices in this class.
        ''' </summary>
        Public Property SetArticle_EKPriceFuture As Double

        ''' <summary>
        ''' Applies the same signed percentage formula to the set prices. Set current 50 and future
        ''' 45 give a ratio of 0.9 and a result of -10, and a zero SetArticle_EKPriceCurrent gives
        ''' Infinity or NaN.
        ''' </summary>
        Public ReadOnly Property SetArticle_EKPriceChange As Double
            Get
                Dim tmp As Double

                tmp = (SetArticle_EKPriceFuture / SetArticle_EKPriceCurrent)
                If Not tmp.Equals(1) Then
                    Return (1 - tmp) * -100
                Else
                    Return 0
                End If

            End Get
        End Property

        ''' <summary>
        ''' This is a markup of VKPriceCurrent over EKPriceCurrent at the same moment, computed the
        ''' same way as in the main entry.
        ''' </summary>
        Public ReadOnly Property VKPriceChange As Double
            Get
                Dim tmp As Double

                tmp = (VKPriceCurrent / EKPriceCurrent)
                If Not tmp.Equals(1) Then
                    Return (1 - tmp) * -100
                Else
                    Return 0
                End If

            End Get
        End Property

        ''' <summary>
        ''' Compares the current VKPriceCurrent with EKPriceFuture. A ratio of exactly 1 returns a
        ''' plain 0 rather than negative zero.
        ''' </summary>
        Public ReadOnly Property VKPriceChangeFuture As Double
            Get
                Dim tmp As Double

                tmp = (VKPriceCurrent / EKPriceFuture)
                If Not tmp.Equals(1) Then
                    Return (1 - tmp) * -100
                Else
                    Return 0
                End If

            End Get
        End Property

    End Class

#End Region

End Class
