' Defines the dashboard entry records: an article base-price change with its sub article,
' documents and paid documents, unpaid bills, projects, news items and objects, plus a
' local/online version comparison. Each entry implements ICloneable with a member-by-member copy
' and iDashboardEntry with IsLower, IsUpper and IsEqual. Ordering goes through IsLower/IsUpper
' helpers called on a date or nullable date. Identity goes through id keys. Every comparison first
' checks with TypeOf that the other entry is of a compatible class and falls back to False (or to
' the base class) otherwise, so entries of unrelated classes never order before, after or equal to
' each other.
Option Explicit On
Option Strict On

Imports JalraTor.Shared.CSStyle
Imports System.Text
Imports Newtonsoft.Json

Partial Public Class CSStructure

#Region "Public Class"
'###############################################################################    Public  - Dashboard Entries - xxxx  #################################################################

#Region "Dashboard Entries - BasePriceChangeSub"

    Partial Public Class clsDashboardArticleEntry_BasePriceChangeSub
        Implements ICloneable
        Implements iDashboardEntry

        ''' <summary>
        ''' Builds a new instance and assigns each member listed below from this one. Any member not
        ''' assigned here keeps the new instance's default value, so a member added to this class
        ''' must also be added here to survive cloning.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone

            Dim NewClsDashboardArticleEntry_BasePriceChangeSub As New clsDashboardArticleEntry_BasePriceChangeSub
            With NewClsDashboardArticleEntry_BasePriceChangeSub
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

                .SetArticle_EKPriceFuture = Me.SetArticle_EKPriceFuture
                .SetArticle_EKPriceCurrent = Me.SetArticle_EKPriceCurrent

                .SubArticleIdKey = Me.SubArticleIdKey
                .SubArticleNumber = Me.SubArticleNumber
                .SubArticleName1 = Me.SubArticleName1
            End With

            Return NewClsDashboardArticleEntry_BasePriceChangeSub
        End Function

        ''' <summary>
        ''' Joins ArticleNumber and ArticleName1 with " - ". The separator is added only when both
        ''' parts are present, and null or whitespace-only parts are skipped. Example: "A100" and
        ''' "Bolt" give "A100 - Bolt", only "Bolt" gives "Bolt", and two blank values give an empty
        ''' string.
        ''' </summary>
        Public Function ToStringMain() As String

            Dim TmpSB As New StringBuilder

            If Not String.IsNullOrWhiteSpace(ArticleNumber) Then TmpSB.Append(ArticleNumber)

            If Not String.IsNullOrWhiteSpace(ArticleName1) Then
                If TmpSB.Length > 0 Then TmpSB.Append(" - ")
                TmpSB.Append(ArticleName1)
            End If

            Return TmpSB.ToString

        End Function

        ''' <summary>
        ''' Same joining rule as ToStringMain, applied to SubArticleNumber and SubArticleName1.
        ''' Example: "S7" and "Nut" give "S7 - Nut", and a blank number gives just "Nut".
        ''' </summary>
        Public Function ToStringSub() As String

            Dim TmpSB As New StringBuilder

            If Not String.IsNullOrWhiteSpace(SubArticleNumber) Then TmpSB.Append(SubArticleNumber)

            If Not String.IsNullOrWhiteSpace(SubArticleName1) Then
                If TmpSB.Length > 0 Then TmpSB.Append(" - ")
                TmpSB.Append(SubArticleName1)
            End If

            Return TmpSB.ToString

        End Function

        ''' <summary>
        ''' Produces exactly the ToStringMain text, so wherever the entry is shown through ToString
        ''' only the main article appears and the sub article fields are not included.
        ''' </summary>
        Public Overrides Function ToString() As String

            Dim TmpSB As New StringBuilder

            If Not String.IsNullOrWhiteSpace(ArticleNumber) Then TmpSB.Append(ArticleNumber)

            If Not String.IsNullOrWhiteSpace(ArticleName1) Then
                If TmpSB.Length > 0 Then TmpSB.Append(" - ")
                TmpSB.Append(ArticleName1)
            End If

            Return TmpSB.ToString

        End Function

        ''' <summary>
        ''' Orders entries by TargetDate alone. Returns False when Item is Nothing or of another
        ''' class, so such an item is never ranked before this one.
        ''' </summary>
        Function IsLower(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsLower

            ' TypeOf also accepts derived classes, and it rejects Nothing on its own; the explicit
            ' Nothing test only states that case openly.
            If Item IsNot Nothing AndAlso TypeOf Item Is clsDashboardArticleEntry_BasePriceChangeSub Then
                Dim TmpItem As clsDashboardArticleEntry_BasePriceChangeSub = CType(Item, Global.JalraTor.Shared.SharedStructure.CSStructure.clsDashboardArticleEntry_BasePriceChangeSub)
                Return TargetDate.IsLower(TmpItem.TargetDate)
            End If

            Return False
        End Function

        ''' <summary>
        ''' Mirror of IsLower: true when TargetDate comes after the other entry's TargetDate,
        ''' according to the IsUpper helper.
        ''' </summary>
        Function IsUpper(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsUpper

            If Item IsNot Nothing AndAlso TypeOf Item Is clsDashboardArticleEntry_BasePriceChangeSub Then
                Dim TmpItem As clsDashboardArticleEntry_BasePriceChangeSub = CType(Item, Global.JalraTor.Shared.SharedStructure.CSStructure.clsDashboardArticleEntry_BasePriceChangeSub)
                Return TargetDate.IsUpper(TmpItem.TargetDate)
            End If

            Return False
        End Function

        ''' <summary>
        ''' Identity needs both IdKey and SubArticleIdKey to match. Two entries for the same IdKey
        ''' but different sub articles therefore count as distinct, while dates and prices are
        ''' ignored.
        ''' </summary>
        Function IsEqual(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsEqual

            If Item IsNot Nothing AndAlso TypeOf Item Is clsDashboardArticleEntry_BasePriceChangeSub Then
                Dim TmpItem As clsDashboardArticleEntry_BasePriceChangeSub = CType(Item, Global.JalraTor.Shared.SharedStructure.CSStructure.clsDashboardArticleEntry_BasePriceChangeSub)
                Return IdKey = TmpItem.IdKey AndAlso SubArticleIdKey = TmpItem.SubArticleIdKey
            End If

            Return False
        End Function

    End Class

#End Region

#Region "Dashboard Entries - Document"

    ''' <summary>
    ''' Document row for the dashboard. Most members are public fields rather than properties; only
    ''' Main_DisplayType is a property.
    ''' </summary>
    Public Class clsDocumentEntry
        Implements ICloneable
        Implements iDashboardEntry

        Public DocumentIdKey As Long
        Public MainIdKey As Long

        ''' <summary>
        ''' Starts as None until a caller sets which kind of main record the document belongs to.
        ''' </summary>
        Public Property Main_DisplayType As enumMainDisplayKey = enumMainDisplayKey.None
        Public Caption As String
        Public DocumentDate As Date

        Public Sum As Double
        Public SumNetto As Double

        Public DocumentSource As enumDocumentSource
        Public DocumentType As enumDocumentType
        ''' <summary>
        ''' Nullable, so a document can have no expected delivery date; Clone copies the Nothing
        ''' state as well.
        ''' </summary>
        Public ExpectedDeliveryDate As Date?

        ''' <summary>
        ''' Overridable so that clsDocumentEntry_PaymentDone can return its own type. That override
        ''' does not call this method, so base members are copied in both places.
        ''' </summary>
        Public Overridable Function Clone() As Object Implements ICloneable.Clone

            Dim NewItem As New clsDocumentEntry

            With NewItem
                .DocumentIdKey = Me.DocumentIdKey
                .MainIdKey = Me.MainIdKey

                .Main_DisplayType = Me.Main_DisplayType
                .Caption = Me.Caption
                .DocumentDate = Me.DocumentDate
                .Sum = Me.Sum
                .SumNetto = Me.SumNetto
                .DocumentSource = Me.DocumentSource
                .DocumentType = Me.DocumentType
                .ExpectedDeliveryDate = Me.ExpectedDeliveryDate
            End With

            Return NewItem
        End Function

        ''' <summary>
        ''' Orders by DocumentDate. Because TypeOf matches subclasses, a plain document can be
        ''' compared with a clsDocumentEntry_PaymentDone by DocumentDate too.
        ''' </summary>
        Public Overridable Function IsLower(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsLower

            If Item IsNot Nothing AndAlso TypeOf Item Is clsDocumentEntry Then
                Dim TmpItem As clsDocumentEntry = CType(Item, Global.JalraTor.Shared.SharedStructure.CSStructure.clsDocumentEntry)
                Return DocumentDate.IsLower(TmpItem.DocumentDate)
            End If

            Return False
        End Function

        ''' <summary>
        ''' Mirror of IsLower, using the IsUpper helper on DocumentDate.
        ''' </summary>
        Public Overridable Function IsUpper(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsUpper

            If Item IsNot Nothing AndAlso TypeOf Item Is clsDocumentEntry Then
                Dim TmpItem As clsDocumentEntry = CType(Item, Global.JalraTor.Shared.SharedStructure.CSStructure.clsDocumentEntry)
                Return DocumentDate.IsUpper(TmpItem.DocumentDate)
            End If

            Return False
        End Function

        ''' <summary>
        ''' Documents are the same entry when their DocumentIdKey matches; caption, sums and dates
        ''' do not take part.
        ''' </summary>
        Public Overridable Function IsEqual(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsEqual

            If Item IsNot Nothing AndAlso TypeOf Item Is clsDocumentEntry Then
                Dim TmpItem As clsDocumentEntry = CType(Item, Global.JalraTor.Shared.SharedStructure.CSStructure.clsDocumentEntry)
                Return DocumentIdKey = TmpItem.DocumentIdKey
            End If

            Return False
        End Function

    End Class

    ''' <summary>
    ''' Document entry extended with payment details. Because the base implementations are
    ''' Overridable, calls made through iDashboardEntry reach the overrides below.
    ''' </summary>
    Public Class clsDocumentEntry_PaymentDone
        Inherits clsDocumentEntry
        Implements iDashboardEntry

        Public Property IsPayed As Boolean

        ''' <summary>
        ''' Nullable, since a document may not have a payment date yet; this value drives ordering
        ''' between two paid-document entries.
        ''' </summary>
        Public Property PaymentDone_Date As Date?
        Public Property PaymentDone_Main_IdKey As Long?
        Public Property PaymentDone_Main_MatchCode As String

        ''' <summary>
        ''' Repeats every base-class assignment instead of calling MyBase.Clone, then adds the
        ''' payment members. A new member on clsDocumentEntry must be added here as well, or clones
        ''' of this class lose it.
        ''' </summary>
        Public Overrides Function Clone() As Object

            Dim NewItem As New clsDocumentEntry_PaymentDone

            With NewItem
                .DocumentIdKey = Me.DocumentIdKey
                .MainIdKey = Me.MainIdKey

                .Main_DisplayType = Me.Main_DisplayType
                .Caption = Me.Caption
                .DocumentDate = Me.DocumentDate
                .Sum = Me.Sum
                .SumNetto = Me.SumNetto
                .DocumentSource = Me.DocumentSource
                .DocumentType = Me.DocumentType
                .ExpectedDeliveryDate = Me.ExpectedDeliveryDate

                .IsPayed = Me.IsPayed

                .PaymentDone_Date = Me.PaymentDone_Date
                .PaymentDone_Main_IdKey = Me.PaymentDone_Main_IdKey
                .PaymentDone_Main_MatchCode = Me.PaymentDone_Main_MatchCode
            End With

            Return NewItem
        End Function

        ''' <summary>
        ''' When both entries are paid-document entries, they are ordered by PaymentDone_Date
        ''' through the nullable-date helper, and how Nothing ranks is decided there. Against a
        ''' plain clsDocumentEntry it falls back to the base DocumentDate comparison. Against any
        ''' other class it yields False.
        ''' </summary>
        Public Overrides Function IsLower(Item As iDashboardEntry) As Boolean

            If Item IsNot Nothing AndAlso TypeOf Item Is clsDocumentEntry_PaymentDone Then
                Dim TmpItem As clsDocumentEntry_PaymentDone = CType(Item, Global.JalraTor.Shared.SharedStructure.CSStructure.clsDocumentEntry_PaymentDone)
                Return PaymentDone_Date.IsLower(TmpItem.PaymentDone_Date)
            End If

            Return MyBase.IsLower(Item)
        End Function

        ''' <summary>
        ''' Same two-step choice as IsLower: it compares PaymentDone_Date when both entries are of
        ''' this class, and otherwise defers to the base DocumentDate rule.
        ''' </summary>
        Public Overrides Function IsUpper(Item As iDashboardEntry) As Boolean

            If Item IsNot Nothing AndAlso TypeOf Item Is clsDocumentEntry_PaymentDone Then
                Dim TmpItem As clsDocumentEntry_PaymentDone = CType(Item, Global.JalraTor.Shared.SharedStructure.CSStructure.clsDocumentEntry_PaymentDone)
                Return PaymentDone_Date.IsUpper(TmpItem.PaymentDone_Date)
            End If

            Return MyBase.IsUpper(Item)
        End Function

        ''' <summary>
        ''' Both branches end up comparing DocumentIdKey, so the result matches the base IsEqual.
        ''' Payment fields never affect identity.
        ''' </summary>
        Public Overrides Function IsEqual(Item As iDashboardEntry) As Boolean

            If Item IsNot Nothing AndAlso TypeOf Item Is clsDocumentEntry_PaymentDone Then
                Dim TmpItem As clsDocumentEntry_PaymentDone = CType(Item, Global.JalraTor.Shared.SharedStructure.CSStructure.clsDocumentEntry_PaymentDone)
                Return DocumentIdKey = TmpItem.DocumentIdKey
            End If

            Return MyBase.IsEqual(Item)
        End Function

    End Class

    ''' <summary>
    ''' Unpaid bill row; Main_DisplayKey starts as Customer unless it is set otherwise.
    ''' </summary>
    Public Class clsUnpayedBillingBillEntry
        Implements ICloneable
        Implements iDashboardEntry

        Public Property DocumentIdKey As Long
        Public Property MainIdKey As Long
        Public Property Main_DisplayKey As enumMainDisplayKey = enumMainDisplayKey.Customer

        Public Property Caption As String
        Public Property DocumentDate As Date
        Public Property Sum As Double
        Public Property SumPayedPart As Double

        ''' <summary>
        ''' Primary sort key in IsLower/IsUpper, compared by the enum's underlying numeric value.
        ''' </summary>
        Public Property State As enumUnpayedBillingBillState
        Public Property StateDate As Date?

        ''' <summary>
        ''' Copies every member declared in this class into a new instance.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim NewItem As New clsUnpayedBillingBillEntry

            With NewItem
                .DocumentIdKey = Me.DocumentIdKey
                .MainIdKey = Me.MainIdKey
                .Main_DisplayKey = Me.Main_DisplayKey

                .Caption = Me.Caption
                .DocumentDate = Me.DocumentDate
                .Sum = Me.Sum
                .SumPayedPart = Me.SumPayedPart
                .State = Me.State
                .StateDate = Me.StateDate
            End With

            Return NewItem
        End Function

        ''' <summary>
        ''' Two-level order: State first, then DocumentDate within the same State. Example: State
        ''' values 1 vs 2 give True at once; equal States fall through to the date helper; a higher
        ''' State on this side gives False.
        ''' </summary>
        Function IsLower(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsLower

            If Item IsNot Nothing AndAlso TypeOf Item Is clsUnpayedBillingBillEntry Then
                Dim TmpItem As clsUnpayedBillingBillEntry = CType(Item, Global.JalraTor.Shared.SharedStructure.CSStructure.clsUnpayedBillingBillEntry)

                If Me.State < TmpItem.State Then Return True

                If Me.State = TmpItem.State Then
                    Return Me.DocumentDate.IsLower(TmpItem.DocumentDate)
                End If

            End If

            Return False
        End Function

        ''' <summary>
        ''' Mirror of IsLower: a higher State wins outright, equal States compare DocumentDate with
        ''' IsUpper, and a lower State or a foreign type gives False.
        ''' </summary>
        Function IsUpper(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsUpper

            If Item IsNot Nothing AndAlso TypeOf Item Is clsUnpayedBillingBillEntry Then
                Dim TmpItem As clsUnpayedBillingBillEntry = CType(Item, Global.JalraTor.Shared.SharedStructure.CSStructure.clsUnpayedBillingBillEntry)

                If Me.State > TmpItem.State Then Return True

                If Me.State = TmpItem.State Then
                    Return Me.DocumentDate.IsUpper(TmpItem.DocumentDate)
                End If

            End If

            Return False
        End Function

        ''' <summary>
        ''' Identity is DocumentIdKey only, so the same bill with a changed State, StateDate or paid
        ''' amount still counts as equal.
        ''' </summary>
        Function IsEqual(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsEqual

            If Item IsNot Nothing AndAlso TypeOf Item Is clsUnpayedBillingBillEntry Then
                Dim TmpItem As clsUnpayedBillingBillEntry = CType(Item, Global.JalraTor.Shared.SharedStructure.CSStructure.clsUnpayedBillingBillEntry)
                Return Me.DocumentIdKey = TmpItem.DocumentIdKey
            End If

            Return False
        End Function

    End Class

#End Region

#Region "Dashboard Entries - Project"

    ''' <summary>
    ''' Project row carrying counts and an image as raw bytes.
    ''' </summary>
    Public Class clsProjectEntry
        Implements ICloneable
        Implements iDashboardEntry

        Public Property ProjectIdKey As Long
        Public Property ProjectDate As Date?

        Public Property Caption As String
        Public Property ImageAsByteArray As Byte()
        Public Property CountMain As Long

        Public Property CountDocuments As Long
        Public Property CountEvent As Long

        ''' <summary>
        ''' Orders by the nullable ProjectDate; how a missing date ranks is left to the IsLower
        ''' helper for nullable dates.
        ''' </summary>
        Public Function IsLower(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsLower

            If Item IsNot Nothing AndAlso TypeOf Item Is clsProjectEntry Then
                Dim TmpItem As clsProjectEntry = CType(Item, Global.JalraTor.Shared.SharedStructure.CSStructure.clsProjectEntry)
                Return Me.ProjectDate.IsLower(TmpItem.ProjectDate)
            End If

            Return False
        End Function

        ''' <summary>
        ''' Mirror of IsLower on ProjectDate, using the IsUpper helper.
        ''' </summary>
        Public Function IsUpper(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsUpper

            If Item IsNot Nothing AndAlso TypeOf Item Is clsProjectEntry Then
                Dim TmpItem As clsProjectEntry = CType(Item, Global.JalraTor.Shared.SharedStructure.CSStructure.clsProjectEntry)
                Return Me.ProjectDate.IsUpper(TmpItem.ProjectDate)
            End If

            Return False
        End Function

        ''' <summary>
        ''' Projects are equal when ProjectIdKey matches; counts, caption and image are ignored.
        ''' </summary>
        Public Function IsEqual(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsEqual

            If Item IsNot Nothing AndAlso TypeOf Item Is clsProjectEntry Then
                Dim TmpItem As clsProjectEntry = CType(Item, Global.JalraTor.Shared.SharedStructure.CSStructure.clsProjectEntry)
                Return Me.ProjectIdKey = TmpItem.ProjectIdKey
            End If

            Return False
        End Function

        ''' <summary>
        ''' The image array is assigned by reference, so the clone and the original share the same
        ''' bytes. Changing an element in one shows in the other, while assigning a new array to one
        ''' does not.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone

            Dim NewItem As New clsProjectEntry

            With NewItem
                .ProjectDate = Me.ProjectDate
                .Caption = Me.Caption
                .CountDocuments = Me.CountDocuments
                .CountEvent = Me.CountEvent
                .CountMain = Me.CountMain
                .ImageAsByteArray = Me.ImageAsByteArray
                .ProjectIdKey = Me.ProjectIdKey
            End With

            Return NewItem
        End Function

    End Class

#End Region

#Region "Dashboard Entries - CS - News"

    ''' <summary>
    ''' News item shown on the dashboard, with a Seen flag kept per entry.
    ''' </summary>
    Public Class clsCSNewsEntry
        Implements ICloneable
        Implements iDashboardEntry

        Public Property CSNewsIdKey As Long
        Public Property Url As String
        Public Property Title As String
        Public Property Info As String
        Public Property CreationDate As Date
        Public Property Seen As Boolean

        ''' <summary>
        ''' Copies all six members; the strings are shared references, which is harmless because
        ''' .NET strings are immutable.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone

            Dim NewItem As New clsCSNewsEntry

            With NewItem
                .CreationDate = Me.CreationDate
                .CSNewsIdKey = Me.CSNewsIdKey
                .Info = Me.Info
                .Seen = Me.Seen
                .Title = Me.Title
                .Url = Me.Url
            End With

            Return NewItem
        End Function

        ''' <summary>
        ''' Orders by CreationDate, which is a non-nullable Date, so every news entry has a value to
        ''' compare.
        ''' </summary>
        Public Function IsLower(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsLower

            If Item IsNot Nothing AndAlso TypeOf Item Is clsCSNewsEntry Then
                Dim TmpItem As clsCSNewsEntry = CType(Item, Global.JalraTor.Shared.SharedStructure.CSStructure.clsCSNewsEntry)
                Return Me.CreationDate.IsLower(TmpItem.CreationDate)
            End If

            Return False
        End Function

        Public Function IsUpper(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsUpper

            If Item IsNot Nothing AndAlso TypeOf Item Is clsCSNewsEntry Then
                Dim TmpItem As clsCSNewsEntry = CType(Item, Global.JalraTor.Shared.SharedStructure.CSStructure.clsCSNewsEntry)
                Return Me.CreationDate.IsUpper(TmpItem.CreationDate)
            End If

            Return False
        End Function

        ''' <summary>
        ''' News entries are equal when CSNewsIdKey matches, whatever their Seen state or text.
        ''' </summary>
        Public Function IsEqual(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsEqual

            If Item IsNot Nothing AndAlso TypeOf Item Is clsCSNewsEntry Then
                Dim TmpItem As clsCSNewsEntry = CType(Item, Global.JalraTor.Shared.SharedStructure.CSStructure.clsCSNewsEntry)
                Return Me.CSNewsIdKey = TmpItem.CSNewsIdKey
            End If

            Return False
        End Function

    End Class

#End Region

#Region "Dashboard Entries - Object"

    ''' <summary>
    ''' Object row; Object_DisplayKey starts as Object unless it is set otherwise.
    ''' </summary>
    Public Class clsObjectEntry
        Implements ICloneable
        Implements iDashboardEntry

        Public Property ObjectIdKey As Long
        Public Property Object_DisplayKey As enumMainDisplayKey = enumMainDisplayKey.Object

        Public Property ObjectDate As Date?
        Public Property Caption As String
        Public Property ImageAsByteArray As Byte()

        ''' <summary>
        ''' Like the project clone, it shares the ImageAsByteArray reference instead of copying the
        ''' bytes.
        ''' </summary>
        Function Clone() As Object Implements ICloneable.Clone

            Dim NewItem As New clsObjectEntry

            With NewItem
                .Caption = Me.Caption
                .ImageAsByteArray = Me.ImageAsByteArray
                .ObjectDate = Me.ObjectDate
                .ObjectIdKey = Me.ObjectIdKey
                .Object_DisplayKey = Me.Object_DisplayKey
            End With

            Return NewItem
        End Function

        ''' <summary>
        ''' Orders by the nullable ObjectDate through the IsLower helper.
        ''' </summary>
        Public Function IsLower(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsLower

            If Item IsNot Nothing AndAlso TypeOf Item Is clsObjectEntry Then
                Dim TmpItem As clsObjectEntry = CType(Item, Global.JalraTor.Shared.SharedStructure.CSStructure.clsObjectEntry)
                Return Me.ObjectDate.IsLower(TmpItem.ObjectDate)
            End If

            Return False
        End Function

        ''' <summary>
        ''' Mirror of IsLower on ObjectDate, using the IsUpper helper.
        ''' </summary>
        Public Function IsUpper(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsUpper

            If Item IsNot Nothing AndAlso TypeOf Item Is clsObjectEntry Then
                Dim TmpItem As clsObjectEntry = CType(Item, Global.JalraTor.Shared.SharedStructure.CSStructure.clsObjectEntry)
                Return Me.ObjectDate.IsUpper(TmpItem.ObjectDate)
            End If

            Return False
        End Function

        ''' <summary>
        ''' Objects are equal when ObjectIdKey matches.
        ''' </summary>
        Public Function IsEqual(Item As iDashboardEntry) As Boolean Implements iDashboardEntry.IsEqual

            If Item IsNot Nothing AndAlso TypeOf Item Is clsObjectEntry Then
                Dim TmpItem As clsObjectEntry = CType(Item, Global.JalraTor.Shared.SharedStructure.CSStructure.clsObjectEntry)
                Return Me.ObjectIdKey = TmpItem.ObjectIdKey
            End If

            Return False
        End Function

    End Class

#End Region

#Region "Dashboard Entries - RemoteServer"

    Partial Public Class clsRemoteServerUpdateVersions

        ''' <summary>
        ''' Version texts are compared as plain strings, not parsed, so "1.2" and "1.2.0" count as
        ''' different.
        ''' </summary>
        Public Property VersionLocal As String
        Public Property VersionOnline As String
        Public Property AdditionalFilesRequired As Boolean
        Public Property AdditionalFilesEqual As Boolean

        ''' <summary>
        ''' Computed on every read from the four properties above; nothing is stored.
        ''' </summary>
        Public ReadOnly Property VersionEqual As Boolean
            Get
                ' And binds tighter than Or, so the file condition reads (Required And Equal) Or
                ' Not Required. Example: matching versions with Required=True and Equal=False give
                ' False; the same versions with Required=False give True whatever Equal holds. All
                ' operands are evaluated, because And and Or do not short-circuit.
                Return Me.VersionLocal = Me.VersionOnline And (Me.AdditionalFilesRequired And Me.AdditionalFilesEqual Or Not Me.AdditionalFilesRequired)
            End Get
        End Property

    End Class

#End Region

#End Region 'Public Class

End Class
