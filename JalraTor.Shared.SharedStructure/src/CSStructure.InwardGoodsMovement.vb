' Holds plain data classes for document payments, parcel details, inward goods movements and their
' positions, payment schedules, quality-check records with images, billing runs and position
' serial numbers, each with a Clone that copies nested objects by calling their own Clone. Most
' classes also have shared builders that return SQL text: getSqlFieldsString lists the class's own
' columns, getSqlBlockFieldsString adds clsSaveInfo's columns when asked, and
' getSqlBlockJoinString or getSqlBlockCompleteJoinString adds LEFT JOINs. Own columns come out as
' prefix.Column aliased to the bracketed name [prefix.Column], so a caller picks a table alias as
' prefix and reads values back under that qualified name. A class's field and join builders must
' get the same prefix, because the joins read columns from prefix and name their own aliases after
' it. Where present, dbTableName and dbPrimaryFieldName give the table and key column the class
' maps to.
Partial Public Class CSStructure

    Partial Public Class clsDocumentIncomingPayments
        Implements ICloneable

        Public IdKey As Int64 = -1
        Public MainIdKey As Int64 = -1
        ''' <summary>
        ''' Nested objects are created with New, so a fresh instance never holds Nothing here, and
        ''' Clone calls their Clone without a check; clsBonus is the only one of these that Clone
        ''' checks for Nothing first.
        ''' </summary>
        Public clsDocument As New clsDocument
        Public clsPaymentReceipt As New clsPaymentReceipt
        Public clsPaymentCancelation As New clsPaymentCancelation
        Public DTAus_IdKey As Int64 = -1
        Public clsBonus As New clsBonus
        Public SEPA As Boolean = False

        ''' <summary>
        ''' Copies keys and flags by value and nested objects through their own Clone, so changes to
        ''' the copy's document, receipt or cancelation do not reach the original; clsBonus and
        ''' clsSaveInfo are cloned only when set and otherwise stay Nothing.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim obj As New clsDocumentIncomingPayments
            obj.IdKey = Me.IdKey
            obj.MainIdKey = Me.MainIdKey
            obj.clsDocument = Me.clsDocument.Clone
            obj.clsPaymentReceipt = Me.clsPaymentReceipt.Clone
            obj.clsPaymentCancelation = Me.clsPaymentCancelation.Clone
            obj.DTAus_IdKey = Me.DTAus_IdKey
            obj.clsBonus = If(Me.clsBonus IsNot Nothing, Me.clsBonus.Clone, Nothing)
            obj.SEPA = Me.SEPA
            obj.clsSaveInfo = If(Me.clsSaveInfo IsNot Nothing, Me.clsSaveInfo.Clone, Nothing)
            Return obj
        End Function

        ''' <summary>
        ''' Table that rows of this class map to, used together with dbPrimaryFieldName for the key
        ''' column.
        ''' </summary>
        ReadOnly Property dbTableName()
            Get
                Return "D_BelegSubZahlungseingang"
            End Get
        End Property

        ReadOnly Property dbPrimaryFieldName()
            Get
                Return "BelSubZe_IdKey"
            End Get
        End Property

    End Class

    Public Class clsDocumentParcelInformation
        Implements ICloneable

        Public Property IdKey As Int64 = -1
        Public Property DocumentIdKey As Int64 = -1
        Public Property Weight As Decimal
        Public Property TrackingNumber As String
        Public Property TrackingLink As String
        ''' <summary>
        ''' Has no initializer, so it is Nothing until assigned; Clone copies it only when set and
        ''' the SQL builders add its columns only on request.
        ''' </summary>
        Public Property clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Copies every property; only clsSaveInfo is a nested object, and it is cloned rather than
        ''' shared when present.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim obj As New clsDocumentParcelInformation
            obj.IdKey = Me.IdKey
            obj.DocumentIdKey = Me.DocumentIdKey
            obj.Weight = Me.Weight
            obj.TrackingNumber = Me.TrackingNumber
            obj.TrackingLink = Me.TrackingLink
            obj.clsSaveInfo = If(Me.clsSaveInfo IsNot Nothing, Me.clsSaveInfo.Clone, Nothing)
            Return obj
        End Function


        ''' <summary>
        ''' Returns the five own columns, each as "prefix.Column AS [prefix.Column], "; with prefix
        ''' Pak the first piece is "Pak.BelSubPak_IdKey AS [Pak.BelSubPak_IdKey], ". Every piece
        ''' ends in a comma and a space, so the caller must follow with further columns or trim the
        ''' last comma before FROM.
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim sql As New System.Text.StringBuilder
            sql.Append(prefix & ".BelSubPak_IdKey AS [" & prefix & ".BelSubPak_IdKey], ")
            sql.Append(prefix & ".BelSubPak_BelIdKey AS [" & prefix & ".BelSubPak_BelIdKey], ")
            sql.Append(prefix & ".BelSubPak_Gewicht AS [" & prefix & ".BelSubPak_Gewicht], ")
            sql.Append(prefix & ".BelSubPak_Tracking_Nr AS [" & prefix & ".BelSubPak_Tracking_Nr], ")
            sql.Append(prefix & ".BelSubPak_Tracking_Link AS [" & prefix & ".BelSubPak_Tracking_Link], ")

            getSqlFieldsString = sql.ToString
        End Function

        ''' <summary>
        ''' Own columns first, then the columns clsSaveInfo builds for the same prefix, but only
        ''' when getSaveInfo is True; with False the result equals getSqlFieldsString.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String
            Dim sql As New System.Text.StringBuilder
            sql.Append(getSqlFieldsString(prefix))
            sql.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))
            getSqlBlockFieldsString = sql.ToString
        End Function

        ''' <summary>
        ''' With getSaveInfo True, adds two LEFT JOINs on A_Haupt aliased prefix &amp; "Neu" and
        ''' prefix &amp; "Ae". They match prefix.NeuHptUserIdKey and prefix.AeHptUserIdKey to
        ''' Hpt_IdKey and accept only A_Haupt rows whose LoeschDat is NULL, and as LEFT JOINs they
        ''' keep the main row when no user row matches. With False the result is an empty string.
        ''' The trailing space lets more joins be appended directly.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(prefix As String, getSaveInfo As Boolean) As String
            Dim sql As New System.Text.StringBuilder
            sql.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))
            getSqlBlockJoinString = sql.ToString
        End Function

        ReadOnly Property dbTableName()
            Get
                Return "D_BelegSubPaket"
            End Get
        End Property

        ReadOnly Property dbPrimaryFieldName()
            Get
                Return "BelSubPak_IdKey"
            End Get
        End Property

    End Class

    Public Class clsInwardGoodsMovement
        Implements ICloneable

        Public IdKey As Int64 = -1
        Public clsDocument As New clsDocument
        Public clsCSDate_Date As New clsCSDate
        Public clsCSDate_DeliveryDate As New clsCSDate
        Public DeliveryNumber As String = ""
        Public clsCSDate_BillingDate As New clsCSDate
        Public BillingNumber As String = ""
        Public Info As String = ""
        ''' <summary>
        ''' Lot, SumNet and Sum are not among the own columns; getSqlBlockFieldsString returns
        ''' matching totals as subquery sums over the positions.
        ''' </summary>
        Public Lot As Decimal = 0
        Public SumNet As Decimal = 0
        Public Sum As Decimal = 0
        ''' <summary>
        ''' Array of positions with no initializer, so it is Nothing until filled.
        ''' </summary>
        Public clsInwardGoodsMovementPosition As clsInwardGoodsMovementPosition()
        Public CountBriefCase As Long
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Dates and the document are deep copied through their Clone; strings and numbers are
        ''' copied by value.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim obj As New clsInwardGoodsMovement
            obj.IdKey = Me.IdKey
            obj.clsDocument = Me.clsDocument.Clone
            obj.clsCSDate_Date = Me.clsCSDate_Date.Clone
            obj.clsCSDate_DeliveryDate = Me.clsCSDate_DeliveryDate.Clone
            obj.DeliveryNumber = Me.DeliveryNumber
            obj.clsCSDate_BillingDate = Me.clsCSDate_BillingDate.Clone
            obj.BillingNumber = Me.BillingNumber
            obj.Info = Me.Info
            obj.Lot = Me.Lot
            obj.SumNet = Me.SumNet
            obj.Sum = Me.Sum

            ' Positions are cloned through CloneList and turned back into an array, so the copy
            ' has its own array; a Nothing array stays Nothing and does not become empty.
            obj.clsInwardGoodsMovementPosition = If(Me.clsInwardGoodsMovementPosition IsNot Nothing, CloneList(Me.clsInwardGoodsMovementPosition).ToArray(), Nothing)

            obj.CountBriefCase = Me.CountBriefCase

            obj.clsSaveInfo = If(Me.clsSaveInfo IsNot Nothing, Me.clsSaveInfo.Clone, Nothing)
            Return obj
        End Function


        ''' <summary>
        ''' Eight own columns of D_Warenzugang in the same "prefix.Column AS [prefix.Column], "
        ''' form, each ending in a comma and a space.
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim sql As New System.Text.StringBuilder
            sql.Append(prefix & ".Wzg_IdKey AS [" & prefix & ".Wzg_IdKey], ")
            sql.Append(prefix & ".Wzg_BelIdKey AS [" & prefix & ".Wzg_BelIdKey], ")
            sql.Append(prefix & ".Wzg_WzgDatum AS [" & prefix & ".Wzg_WzgDatum], ")
            sql.Append(prefix & ".Wzg_LfDatum AS [" & prefix & ".Wzg_LfDatum], ")
            sql.Append(prefix & ".Wzg_LfNummer AS [" & prefix & ".Wzg_LfNummer], ")
            sql.Append(prefix & ".Wzg_RgDatum AS [" & prefix & ".Wzg_RgDatum], ")
            sql.Append(prefix & ".Wzg_RgNummer AS [" & prefix & ".Wzg_RgNummer], ")
            sql.Append(prefix & ".Wzg_Info AS [" & prefix & ".Wzg_Info], ")
            getSqlFieldsString = sql.ToString
        End Function

        ''' <summary>
        ''' Puts four correlated subqueries before the own and save-info columns. The subqueries
        ''' name the alias Wzg directly instead of prefix, so they only resolve when the outer query
        ''' exposes D_Warenzugang under the alias Wzg, whatever prefix is passed.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String
            Dim sql As New System.Text.StringBuilder
            ' Counts C_HauptAktenkofferDatei rows linked through HptAktDat_WzgIdKey whose
            ' LoeschDat is NULL; COUNT gives 0 when none match.
            sql.Append("( SELECT COUNT(HptAktDat_IdKey) FROM C_HauptAktenkofferDatei WHERE HptAktDat_WzgIdKey = Wzg.Wzg_IdKey AND LoeschDat IS NULL ) AS [Wzg.CountDocument], ")
            ' Each SUM covers the movement's E_WarenzugangSubPosition rows whose LoeschDat is
            ' NULL; positions with quantities 2 and 3 give [Wzg.Lot] = 5. In SQL a SUM over no
            ' rows is NULL rather than 0, so readers of these three values must handle NULL.
            sql.Append("( SELECT SUM(WzgSubPos_Menge) FROM E_WarenzugangSubPosition WHERE WzgSubPos_WzgIdKey = Wzg.Wzg_IdKey AND LoeschDat IS NULL ) AS [Wzg.Lot], ")
            sql.Append("( SELECT SUM(WzgSubPos_NetSum) FROM E_WarenzugangSubPosition WHERE WzgSubPos_WzgIdKey = Wzg.Wzg_IdKey AND LoeschDat IS NULL ) AS [Wzg.SumNet], ")
            sql.Append("( SELECT SUM(WzgSubPos_Sum) FROM E_WarenzugangSubPosition WHERE WzgSubPos_WzgIdKey = Wzg.Wzg_IdKey AND LoeschDat IS NULL ) AS [Wzg.Sum], ")
            sql.Append(getSqlFieldsString(prefix))
            sql.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))
            getSqlBlockFieldsString = sql.ToString
        End Function

        ''' <summary>
        ''' Joins D_Warenzugang under prefix where tmpSourceIdField equals prefix.Wzg_BelIdKey,
        ''' accepting only movements whose LoeschDat is NULL, then appends the audit joins.
        ''' tmpSourceIdField is inserted as SQL text, so it must be a column expression valid in the
        ''' outer query: prefix Wzg with field X.Id gives "LEFT JOIN D_Warenzugang AS Wzg ON X.Id =
        ''' Wzg.Wzg_BelIdKey AND Wzg.LoeschDat IS NULL ".
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(prefix As String, tmpSourceIdField As String, getStandardAddress As Boolean, getMainAdditionalInfo As Boolean, getMainBankConnection As Boolean, getMainCustomerAdditionalInfo As Boolean, getMainCustomerBillingAdditionalInfo As Boolean, getMainDistributorAdditionalInfo As Boolean, getSaveInfo As Boolean) As String
            Dim sql As New System.Text.StringBuilder
            sql.Append("LEFT JOIN D_Warenzugang AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".Wzg_BelIdKey AND " & prefix & ".LoeschDat IS NULL ")
            sql.Append(getSqlBlockJoinString(prefix, getSaveInfo))
            getSqlBlockCompleteJoinString = sql.ToString
        End Function

        ''' <summary>
        ''' The same conditional audit joins as the parcel class, built on this class's prefix; an
        ''' empty string when getSaveInfo is False.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(prefix As String, getSaveInfo As Boolean) As String
            Dim sql As New System.Text.StringBuilder
            sql.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))
            getSqlBlockJoinString = sql.ToString
        End Function

        ReadOnly Property dbTableName()
            Get
                Return "D_Warenzugang"
            End Get
        End Property

        ReadOnly Property dbPrimaryFieldName()
            Get
                Return "Wzg_IdKey"
            End Get
        End Property

    End Class

    Public Class clsInwardGoodsMovementPosition
        Implements ICloneable

        Public IdKey As Int64 = -1
        Public clsPosition As New clsPosition
        Public clsInwardGoodsMovementValue As New clsInwardGoodsMovementValue
        Public clsArticleQM As New clsArticleQM
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' The position, value and QM objects are created with New, so they are cloned without a
        ''' Nothing check; clsSaveInfo is cloned only when set.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim obj As New clsInwardGoodsMovementPosition
            obj.IdKey = Me.IdKey
            obj.clsPosition = Me.clsPosition.Clone
            obj.clsInwardGoodsMovementValue = Me.clsInwardGoodsMovementValue.Clone
            obj.clsArticleQM = Me.clsArticleQM.Clone

            obj.clsSaveInfo = If(Me.clsSaveInfo IsNot Nothing, Me.clsSaveInfo.Clone, Nothing)
            Return obj
        End Function


        ''' <summary>
        ''' Seventeen own columns in four groups: link keys, article and stock keys, quantity, price
        ''' and discount amounts, then QM fields. Each piece ends in a comma and a space, like the
        ''' other builders.
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim sql As New System.Text.StringBuilder
            sql.Append(prefix & ".WzgSubPos_IdKey AS [" & prefix & ".WzgSubPos_IdKey], ")
            sql.Append(prefix & ".WzgSubPos_WzgIdKey AS [" & prefix & ".WzgSubPos_WzgIdKey], ")
            sql.Append(prefix & ".WzgSubPos_BelSubPosIdKey AS [" & prefix & ".WzgSubPos_BelSubPosIdKey], ")

            sql.Append(prefix & ".WzgSubPos_ArtIdKey AS [" & prefix & ".WzgSubPos_ArtIdKey], ")
            sql.Append(prefix & ".WzgSubPos_LagIdKey AS [" & prefix & ".WzgSubPos_LagIdKey], ")

            sql.Append(prefix & ".WzgSubPos_Menge AS [" & prefix & ".WzgSubPos_Menge], ")
            sql.Append(prefix & ".WzgSubPos_Preis AS [" & prefix & ".WzgSubPos_Preis], ")
            sql.Append(prefix & ".WzgSubPos_Rabatt AS [" & prefix & ".WzgSubPos_Rabatt], ")
            sql.Append(prefix & ".WzgSubPos_RabattSum AS [" & prefix & ".WzgSubPos_RabattSum], ")
            sql.Append(prefix & ".WzgSubPos_RabattInputArt AS [" & prefix & ".WzgSubPos_RabattInputArt], ")
            sql.Append(prefix & ".WzgSubPos_Sum AS [" & prefix & ".WzgSubPos_Sum], ")
            sql.Append(prefix & ".WzgSubPos_NetSum AS [" & prefix & ".WzgSubPos_NetSum], ")

            sql.Append(prefix & ".WzgSubPos_QM AS [" & prefix & ".WzgSubPos_QM], ")
            sql.Append(prefix & ".WzgSubPos_QM_Menge_Beanstandung AS [" & prefix & ".WzgSubPos_QM_Menge_Beanstandung], ")
            sql.Append(prefix & ".WzgSubPos_QM_Bemerkung AS [" & prefix & ".WzgSubPos_QM_Bemerkung], ")
            sql.Append(prefix & ".WzgSubPos_QM_InLager AS [" & prefix & ".WzgSubPos_QM_InLager], ")
            sql.Append(prefix & ".WzgSubPos_QM_InLagerUserIdKey AS [" & prefix & ".WzgSubPos_QM_InLagerUserIdKey], ")

            getSqlFieldsString = sql.ToString
        End Function

        ''' <summary>
        ''' Own columns, then clsSaveInfo's columns for the same prefix only when getSaveInfo is
        ''' True.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String
            Dim sql As New System.Text.StringBuilder
            sql.Append(getSqlFieldsString(prefix))
            sql.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))
            getSqlBlockFieldsString = sql.ToString
        End Function

        ''' <summary>
        ''' Same conditional audit joins on A_Haupt, aliased prefix &amp; "Neu" and prefix &amp;
        ''' "Ae".
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(prefix As String, getSaveInfo As Boolean) As String
            Dim sql As New System.Text.StringBuilder
            sql.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))
            getSqlBlockJoinString = sql.ToString
        End Function

        ReadOnly Property dbTableName()
            Get
                Return "E_WarenzugangSubPosition"
            End Get
        End Property

        ReadOnly Property dbPrimaryFieldName()
            Get
                Return "WzgSubPos_IdKey"
            End Get
        End Property

    End Class

    Public Class clsPaymentShedule
        Implements ICloneable

        Public IdKey As Int64 = -1
        Public DocumentIdKey As Int64 = -1
        Public clsCSDate_SheduleDate As New clsCSDate
        Public Sum As Decimal = 0
        Public CommentManuel As String = ""
        Public CommentAutomatic As String = ""
        ''' <summary>
        ''' Both enums start at their none value until a loader or caller sets them; Clone copies
        ''' them by value.
        ''' </summary>
        Public PaymentSheduleType As enumPaymentSheduleType = enumPaymentSheduleType.None
        ''' <summary>
        ''' IncomingPaymentSum, PaymentStatus and Delete are not among the columns
        ''' getSqlFieldsString selects, so these builders never fill them.
        ''' </summary>
        Public IncomingPaymentSum As Decimal = 0
        Public PaymentStatus As enumStatus = enumStatus.none
        Public Delete As Boolean = False
        Public clsSaveInfo As clsSaveInfo

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim obj As New clsPaymentShedule
            obj.IdKey = Me.IdKey
            obj.DocumentIdKey = Me.DocumentIdKey
            obj.clsCSDate_SheduleDate = Me.clsCSDate_SheduleDate.Clone
            obj.Sum = Me.Sum
            obj.CommentManuel = Me.CommentManuel
            obj.CommentAutomatic = Me.CommentAutomatic
            obj.PaymentSheduleType = Me.PaymentSheduleType
            obj.IncomingPaymentSum = Me.IncomingPaymentSum
            obj.PaymentStatus = Me.PaymentStatus
            obj.Delete = Me.Delete
            obj.clsSaveInfo = If(Me.clsSaveInfo IsNot Nothing, Me.clsSaveInfo.Clone, Nothing)
            Return obj
        End Function

        ''' <summary>
        ''' Six own columns. The last column and its alias use BelSunZP_PlanArt exactly as written,
        ''' so code reading the row must look it up under that name.
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim sql As New System.Text.StringBuilder
            sql.Append(prefix & ".BelSubZP_IdKey AS [" & prefix & ".BelSubZP_IdKey], ")
            sql.Append(prefix & ".BelSubZP_BelIdKey AS [" & prefix & ".BelSubZP_BelIdKey], ")
            sql.Append(prefix & ".BelSubZP_PlanDat AS [" & prefix & ".BelSubZP_PlanDat], ")
            sql.Append(prefix & ".BelSubZP_PlanSum AS [" & prefix & ".BelSubZP_PlanSum], ")
            sql.Append(prefix & ".BelSubZP_Bemerkung AS [" & prefix & ".BelSubZP_Bemerkung], ")
            sql.Append(prefix & ".BelSunZP_PlanArt AS [" & prefix & ".BelSunZP_PlanArt], ")

            getSqlFieldsString = sql.ToString
        End Function

        Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String
            Dim sql As New System.Text.StringBuilder
            sql.Append(getSqlFieldsString(prefix))
            sql.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))
            getSqlBlockFieldsString = sql.ToString
        End Function

        ''' <summary>
        ''' Emits only the audit joins and no join for the schedule table itself, unlike the goods
        ''' movement version, so the caller's FROM clause or its own join must already bring in
        ''' D_BelegSubZahlungPlan under prefix.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(prefix As String, tmpSourceIdField As String, getStandardAddress As Boolean, getMainAdditionalInfo As Boolean, getMainBankConnection As Boolean, getMainCustomerAdditionalInfo As Boolean, getMainCustomerBillingAdditionalInfo As Boolean, getMainDistributorAdditionalInfo As Boolean, getSaveInfo As Boolean) As String
            Dim sql As New System.Text.StringBuilder
            sql.Append(getSqlBlockJoinString(prefix, getSaveInfo))
            getSqlBlockCompleteJoinString = sql.ToString
        End Function

        ''' <summary>
        ''' Empty when getSaveInfo is False; otherwise the two A_Haupt joins keyed on
        ''' prefix.NeuHptUserIdKey and prefix.AeHptUserIdKey.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(prefix As String, getSaveInfo As Boolean) As String
            Dim sql As New System.Text.StringBuilder
            sql.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))
            getSqlBlockJoinString = sql.ToString
        End Function

        ReadOnly Property dbTableName()
            Get
                Return "D_BelegSubZahlungPlan"
            End Get
        End Property

        ReadOnly Property dbPrimaryFieldName()
            Get
                Return "BelSubZP_IdKey"
            End Get
        End Property

    End Class

    Public Class CsImage
        Implements ICloneable

        Public IdKey As Int64 = -1
        Public Image As Byte()


        ''' <summary>
        ''' Array.Clone gives the copy its own byte array with the same contents; bytes are values,
        ''' so later edits to either array do not affect the other.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim obj As New CsImage
            obj.IdKey = Me.IdKey
            obj.Image = Me.Image.Clone()
            Return obj
        End Function
    End Class

    Public Class clsArticleQM
        Implements ICloneable

        Public IdKey As Int64 = -1
        Public MovementIdKey As Int64 = -1
        Public ArticleIdKey As Int64 = -1
        Public ArticleVariantIdKey As Int64 = -1
        ''' <summary>
        ''' LotMovement and LotInClaim feed LotOk below; LotNotOkInStock is stored separately and is
        ''' not derived from them.
        ''' </summary>
        Public LotMovement As Decimal = 0
        Public clsCsDate_QM As New clsCSDate
        Public LotInClaim As Decimal = 0
        Public Info As String = ""
        Public clsMain_QMUser As New clsMain
        Public clsStock As New clsStock
        Public clsCsDate_InStock As New clsCSDate
        Public clsMain_InStockUser As New clsMain
        Public LotNotOkInStock As Decimal = 0
        Public QMImage As CsImage()

        ''' <summary>
        ''' Worked out on each read as LotMovement minus LotInClaim, so 10 moved with 3 in claim
        ''' gives 7. It is not stored, so Clone need not copy it and it follows any later change to
        ''' either field; it goes negative when LotInClaim is larger.
        ''' </summary>
        ReadOnly Property LotOk As Decimal
            Get
                Return LotMovement - LotInClaim
            End Get
        End Property

        ''' <summary>
        ''' Every nested object here is created with New and cloned without a check; only QMImage
        ''' may be Nothing and is guarded.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim obj As New clsArticleQM
            obj.IdKey = Me.IdKey
            obj.MovementIdKey = Me.MovementIdKey
            obj.ArticleIdKey = Me.ArticleIdKey
            obj.ArticleVariantIdKey = Me.ArticleVariantIdKey
            obj.LotMovement = Me.LotMovement
            obj.clsCsDate_QM = Me.clsCsDate_QM.Clone
            obj.LotInClaim = Me.LotInClaim
            obj.Info = Me.Info
            obj.clsMain_QMUser = Me.clsMain_QMUser.Clone
            obj.clsStock = Me.clsStock.Clone
            obj.clsCsDate_InStock = Me.clsCsDate_InStock.Clone
            obj.clsMain_InStockUser = Me.clsMain_InStockUser.Clone
            obj.LotNotOkInStock = Me.LotNotOkInStock

            ' Array.Clone makes a new array holding the same CsImage objects, so swapping an
            ' element in the copy leaves the original array unchanged, but edits made through an
            ' element are seen from both arrays.
            obj.QMImage = If(Me.QMImage IsNot Nothing, Me.QMImage.Clone, Nothing)

            Return obj
        End Function

    End Class

    Public Class clsControlBilling
        Implements ICloneable

        Public IdKey As Int64 = -1
        Public clsCSDate_Date As New clsCSDate
        ''' <summary>
        ''' Accounting month and year are whole numbers starting at 0 until set.
        ''' </summary>
        Public AccountingPeriodMonth As Int64 = 0
        Public AccountingPeriodYear As Int64 = 0
        Public DocumentCount As Int64 = 0
        Public DocumentSum As Decimal = 0
        Public DocumentAllowanceSum As Decimal = 0
        Public DocumentNetSum As Decimal = 0
        Public DocumentSalesTaxSum As Decimal = 0
        Public DocumentTotalSum As Decimal = 0
        Public clsSaveInfo As clsSaveInfo

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim obj As New clsControlBilling
            obj.IdKey = Me.IdKey
            obj.clsCSDate_Date = Me.clsCSDate_Date.Clone
            obj.AccountingPeriodMonth = Me.AccountingPeriodMonth
            obj.AccountingPeriodYear = Me.AccountingPeriodYear
            obj.DocumentCount = Me.DocumentCount
            obj.DocumentSum = Me.DocumentSum
            obj.DocumentAllowanceSum = Me.DocumentAllowanceSum
            obj.DocumentNetSum = Me.DocumentNetSum
            obj.DocumentSalesTaxSum = Me.DocumentSalesTaxSum
            obj.DocumentTotalSum = Me.DocumentTotalSum
            obj.clsSaveInfo = If(Me.clsSaveInfo IsNot Nothing, Me.clsSaveInfo.Clone, Nothing)
            Return obj
        End Function


        ''' <summary>
        ''' Selects only key, date, month and year; the count and sum fields are not read by these
        ''' builders.
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim sql As New System.Text.StringBuilder
            sql.Append(prefix & ".RgLauf_IdKey AS [" & prefix & ".RgLauf_IdKey], ")
            sql.Append(prefix & ".RgLauf_RgDatum AS [" & prefix & ".RgLauf_RgDatum], ")
            sql.Append(prefix & ".RgLauf_ZrMonat AS [" & prefix & ".RgLauf_ZrMonat], ")
            sql.Append(prefix & ".RgLauf_ZrJahr AS [" & prefix & ".RgLauf_ZrJahr], ")
            getSqlFieldsString = sql.ToString
        End Function

        Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String
            Dim sql As New System.Text.StringBuilder
            sql.Append(getSqlFieldsString(prefix))
            sql.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))
            getSqlBlockFieldsString = sql.ToString
        End Function


        ''' <summary>
        ''' Same conditional audit joins as the other classes, on this class's prefix.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(prefix As String, getSaveInfo As Boolean) As String
            Dim sql As New System.Text.StringBuilder
            sql.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))
            getSqlBlockJoinString = sql.ToString
        End Function

        ReadOnly Property dbTableName()
            Get
                Return "AA_RgLauf"
            End Get
        End Property

        ReadOnly Property dbPrimaryFieldName()
            Get
                Return "RgLauf_IdKey"
            End Get
        End Property

    End Class

    Partial Public Class clsPositionArticleSerial

        Implements ICloneable

        Public IdKey As Int64 = -1
        Public clsArticleSerial As New clsArticleSerial
        Public DocumentPositionIdKey As Int64 = -1
        Public SerialNumber As String = ""
        Public Checked As Boolean = False
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Sets the result by assigning to the function name, which returns it just like Return;
        ''' clsArticleSerial is deep copied, while clsSaveInfo is copied only when set.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim Obj As New clsPositionArticleSerial
            Obj.IdKey = Me.IdKey
            Obj.clsArticleSerial = Me.clsArticleSerial.Clone
            Obj.DocumentPositionIdKey = Me.DocumentPositionIdKey
            Obj.SerialNumber = Me.SerialNumber
            Obj.Checked = Me.Checked
            Obj.clsSaveInfo = If(Me.clsSaveInfo IsNot Nothing, Me.clsSaveInfo.Clone, Nothing)
            Clone = Obj
        End Function

        ''' <summary>
        ''' Four own columns in the usual aliased form, each ending in a comma and a space.
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim sql As New System.Text.StringBuilder

            sql.Append(prefix & ".BelSubPosSubSerie_IdKey AS [" & prefix & ".BelSubPosSubSerie_IdKey], ")
            sql.Append(prefix & ".BelSubPosSubSerie_ArtSubSerieIdKey AS [" & prefix & ".BelSubPosSubSerie_ArtSubSerieIdKey], ")
            sql.Append(prefix & ".BelSubPosSubSerie_BelSubPosIdKey AS [" & prefix & ".BelSubPosSubSerie_BelSubPosIdKey], ")
            sql.Append(prefix & ".BelSubPosSubSerie_Seriennummer AS [" & prefix & ".BelSubPosSubSerie_Seriennummer], ")

            getSqlFieldsString = sql.ToString
        End Function

        ''' <summary>
        ''' Appends, in order, the own columns, clsArticleSerial's columns under the fixed prefix
        ''' ArtSubSerie without save info, and this class's save-info columns when getSaveInfo is
        ''' True. Because that prefix is fixed, the query must join clsArticleSerial's table under
        ''' the alias ArtSubSerie, whatever prefix is passed.
        ''' </summary>
        Public Overloads Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String
            Dim sql As New System.Text.StringBuilder

            sql.Append(getSqlFieldsString(prefix))
            sql.Append(clsArticleSerial.getSqlBlockFieldsString("ArtSubSerie", False))
            sql.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))

            getSqlBlockFieldsString = sql.ToString
        End Function


    End Class

End Class
