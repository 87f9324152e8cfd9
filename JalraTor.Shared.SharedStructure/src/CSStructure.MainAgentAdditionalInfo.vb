' Plain data classes for licensee and main distributor sales plans, for additional agent settings
' and for ELTADEX commission settings. Each class has a Clone that copies its scalar fields and
' clones nested objects, plus read-only dbTableName and dbPrimaryFieldName constants. The two
' sales plan classes also build SQL text. getSqlBlockFieldsString supplies select-list columns,
' and getSqlBlockCompleteJoinString supplies the LEFT JOIN that brings in those columns. Both
' calls must get the same prefix, because every column reference and alias is built from it. When
' getSaveInfo is True in both calls, the save-info columns and the joins to A_Haupt are added
' together.
Imports CSMail
Imports JalraTor.[Shared].SharedTool
Imports System.Text

Partial Public Class CSStructure

    Partial Public Class clsMainDistributorProvisionInfo
        Implements ICloneable


        ''' <summary>
        ''' Returns the constant key column name "HptLfProvI_IdKey". The property has no As clause,
        ''' so callers receive it typed as Object.
        ''' </summary>
        Public ReadOnly Property dbPrimaryFieldName()
            Get
                Return "HptLfProvI_IdKey"
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Holds one licensee sales plan row from C_LizenznehmerUmsatzPlan: a total plan value, a
    ''' nested clsSalesPlanValue and optional save info. Its shared helpers build the SQL that reads
    ''' such rows, and Clone gives an independent copy.
    ''' </summary>
    Public Class clsMainLicenceSalesPlan
        Implements ICloneable

        ''' <summary>
        ''' Both keys start at -1. Clone carries them over unchanged, so a copy of a fresh instance
        ''' also holds -1.
        ''' </summary>
        Public IdKey As Long = -1
        Public MainIdKey As Long = -1
        ''' <summary>
        ''' Starts as None. getSqlBlockCompleteJoinString takes a separate enumDocumentSource
        ''' argument and does not read this field.
        ''' </summary>
        Public enumDocumentSource As enumDocumentSource = enumDocumentSource.None
        Public SalesPlan As Decimal = 0
        ''' <summary>
        ''' Created with the instance, and Clone calls its Clone without a Nothing check. Setting
        ''' this field to Nothing therefore makes Clone throw a NullReferenceException.
        ''' </summary>
        Public clsSalesPlanValue As clsSalesPlanValue = New clsSalesPlanValue
        ''' <summary>
        ''' Has no initializer, so it is Nothing until assigned. Clone is the only member here that
        ''' reads it, and it checks for Nothing first.
        ''' </summary>
        Public clsSaveInfo As clsSaveInfo


        Public Sub New()
        End Sub

        ''' <summary>
        ''' Builds a new instance and copies the four value fields. Nested objects are copied
        ''' through their own Clone, so changing the copy's clsSalesPlanValue or clsSaveInfo leaves
        ''' the original untouched.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim clsTempLicenceSalesPlan As clsMainLicenceSalesPlan = New clsMainLicenceSalesPlan
            clsTempLicenceSalesPlan.IdKey = Me.IdKey
            clsTempLicenceSalesPlan.MainIdKey = Me.MainIdKey
            clsTempLicenceSalesPlan.enumDocumentSource = Me.enumDocumentSource
            clsTempLicenceSalesPlan.SalesPlan = Me.SalesPlan

            ' The CType cast is needed because ICloneable.Clone returns Object. It would throw if
            ' clsSalesPlanValue.Clone returned a different type.
            clsTempLicenceSalesPlan.clsSalesPlanValue = CType(Me.clsSalesPlanValue.Clone(), clsSalesPlanValue)

            ' A missing save info stays Nothing in the copy, and a present one is cloned.
            clsTempLicenceSalesPlan.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, CType(Me.clsSaveInfo.Clone(), clsSaveInfo))

            Return clsTempLicenceSalesPlan

        End Function


        ''' <summary>
        ''' Returns 16 select-list items: the key, the link key, the document-source column, the
        ''' plan total and twelve monthly columns ProzM01 to ProzM12. Each item is aliased as
        ''' "prefix.column" in brackets, so with prefix "lup" the first item reads "lup.LzUP_IdKey
        ''' AS [lup.LzUP_IdKey], ". This keeps the column names unique when several tables are read
        ''' in one query.
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal tmpPrefixNoPoint As String) As String
            Dim tmpStringBuilder = New StringBuilder
            ' The prefix is inserted verbatim with no validation. It must be the same alias that
            ' getSqlBlockCompleteJoinString gives the table.
            tmpStringBuilder.Append(tmpPrefixNoPoint & ".LzUP_IdKey AS [" & tmpPrefixNoPoint & ".LzUP_IdKey], ")
            tmpStringBuilder.Append(tmpPrefixNoPoint & ".LzUP_LzIdKey AS [" & tmpPrefixNoPoint & ".LzUP_LzIdKey], ")
            tmpStringBuilder.Append(tmpPrefixNoPoint & ".LzUP_Kng AS [" & tmpPrefixNoPoint & ".LzUP_Kng], ")
            tmpStringBuilder.Append(tmpPrefixNoPoint & ".LzUP_UmsatzPlan AS [" & tmpPrefixNoPoint & ".LzUP_UmsatzPlan], ")
            tmpStringBuilder.Append(tmpPrefixNoPoint & ".LzUP_ProzM01 AS [" & tmpPrefixNoPoint & ".LzUP_ProzM01], ")
            tmpStringBuilder.Append(tmpPrefixNoPoint & ".LzUP_ProzM02 AS [" & tmpPrefixNoPoint & ".LzUP_ProzM02], ")
            tmpStringBuilder.Append(tmpPrefixNoPoint & ".LzUP_ProzM03 AS [" & tmpPrefixNoPoint & ".LzUP_ProzM03], ")
            tmpStringBuilder.Append(tmpPrefixNoPoint & ".LzUP_ProzM04 AS [" & tmpPrefixNoPoint & ".LzUP_ProzM04], ")
            tmpStringBuilder.Append(tmpPrefixNoPoint & ".LzUP_ProzM05 AS [" & tmpPrefixNoPoint & ".LzUP_ProzM05], ")
            tmpStringBuilder.Append(tmpPrefixNoPoint & ".LzUP_ProzM06 AS [" & tmpPrefixNoPoint & ".LzUP_ProzM06], ")
            tmpStringBuilder.Append(tmpPrefixNoPoint & ".LzUP_ProzM07 AS [" & tmpPrefixNoPoint & ".LzUP_ProzM07], ")
            tmpStringBuilder.Append(tmpPrefixNoPoint & ".LzUP_ProzM08 AS [" & tmpPrefixNoPoint & ".LzUP_ProzM08], ")
            tmpStringBuilder.Append(tmpPrefixNoPoint & ".LzUP_ProzM09 AS [" & tmpPrefixNoPoint & ".LzUP_ProzM09], ")
            tmpStringBuilder.Append(tmpPrefixNoPoint & ".LzUP_ProzM10 AS [" & tmpPrefixNoPoint & ".LzUP_ProzM10], ")
            tmpStringBuilder.Append(tmpPrefixNoPoint & ".LzUP_ProzM11 AS [" & tmpPrefixNoPoint & ".LzUP_ProzM11], ")
            tmpStringBuilder.Append(tmpPrefixNoPoint & ".LzUP_ProzM12 AS [" & tmpPrefixNoPoint & ".LzUP_ProzM12], ")
            ' The result always ends in ", ". The caller has to append further columns or remove
            ' the trailing comma before the SELECT list is valid.
            Return tmpStringBuilder.ToString
        End Function


        ''' <summary>
        ''' Concatenates this class's field list with the save-info field list for the same prefix
        ''' when getSaveInfo is True. When it is False, only the 16 plan columns are returned.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(ByVal tmpPrefixNoPoint As String, ByVal getSaveInfo As Boolean) As String
            Dim tmpStringBuilder = New StringBuilder
            tmpStringBuilder.Append(getSqlFieldsString(tmpPrefixNoPoint))
            ' The save-info columns use the same prefix. Requesting them here also requires
            ' passing getSaveInfo True to the join builder, so that the joined aliases exist in
            ' the query.
            tmpStringBuilder.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(tmpPrefixNoPoint), ""))
            Return tmpStringBuilder.ToString
        End Function


        ''' <summary>
        ''' Builds a LEFT JOIN of C_LizenznehmerUmsatzPlan under the given alias, followed by the
        ''' optional A_Haupt joins. Because it is a LEFT JOIN, the outer rows are kept even when no
        ''' plan row matches, and the plan columns then come back NULL.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(ByVal tmpPrefixNoPoint As String, ByVal DocumentSource As enumDocumentSource, ByVal getSaveInfo As Boolean) As String
            Dim tmpStringBuilder = New StringBuilder
            ' CStr turns the enum into its numeric value. With prefix "p" the result reads "LEFT
            ' JOIN C_LizenznehmerUmsatzPlan AS p ON <number> = p.LzUP_Kng AND p.LoeschDat IS NULL
            ' ". The only row filters are the document-source column and rows with no LoeschDat
            ' value. The trailing space separates the next appended join.
            tmpStringBuilder.Append("LEFT JOIN C_LizenznehmerUmsatzPlan AS " & tmpPrefixNoPoint & " ON " & CStr(DocumentSource) & " = " & tmpPrefixNoPoint & ".LzUP_Kng AND " & tmpPrefixNoPoint & ".LoeschDat IS NULL ")
            ' Appended after the plan join, because the A_Haupt joins refer to columns of the
            ' alias defined just before them.
            tmpStringBuilder.Append(getSqlBlockJoinString(tmpPrefixNoPoint, getSaveInfo))
            Return tmpStringBuilder.ToString
        End Function


        ''' <summary>
        ''' Returns two LEFT JOINs to A_Haupt when getSaveInfo is True, and an empty string
        ''' otherwise. The joins match the row's NeuHptUserIdKey and AeHptUserIdKey columns to
        ''' Hpt_IdKey.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(ByVal tmpPrefixNoPoint As String, ByVal getSaveInfo As Boolean) As String
            Dim tmpStringBuilder = New StringBuilder
            ' The aliases are formed by appending "Neu" and "Ae" to the prefix. Prefix "p" gives
            ' "p.NeuHptUserIdKey = pNeu.Hpt_IdKey" and "p.AeHptUserIdKey = pAe.Hpt_IdKey". Each
            ' join also skips A_Haupt rows with a LoeschDat value, so a deleted user yields NULL
            ' columns rather than dropping the row.
            tmpStringBuilder.Append(
        If(getSaveInfo = True, "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Neu ON " & tmpPrefixNoPoint & ".NeuHptUserIdKey = " & tmpPrefixNoPoint & "Neu.Hpt_IdKey AND " & tmpPrefixNoPoint & "Neu.LoeschDat IS NULL " &
        "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Ae ON " & tmpPrefixNoPoint & ".AeHptUserIdKey = " & tmpPrefixNoPoint & "Ae.Hpt_IdKey AND " & tmpPrefixNoPoint & "Ae.LoeschDat IS NULL ", "") _
    )
            Return tmpStringBuilder.ToString
        End Function


        ''' <summary>
        ''' Table name constant, matching the table used in getSqlBlockCompleteJoinString. It has no
        ''' As clause, so it is typed Object.
        ''' </summary>
        Public ReadOnly Property dbTableName()
            Get
                Return "C_LizenznehmerUmsatzPlan"
            End Get
        End Property

        ''' <summary>
        ''' Key column constant. It matches the first column returned by getSqlFieldsString.
        ''' </summary>
        Public ReadOnly Property dbPrimaryFieldName()
            Get
                Return "LzUP_IdKey"
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Same shape as clsMainLicenceSalesPlan, but holds rows of C_HauptLieferantUmsatzPlan with
    ''' HptLfUP_ columns. Its join is tied to a caller-supplied source column instead of an enum
    ''' value.
    ''' </summary>
    Public Class clsMainDistributorSalesPlan
        Implements ICloneable

        ''' <summary>
        ''' Starts at -1, and Clone copies it as is.
        ''' </summary>
        Public IdKey As Long = -1
        Public MainIdKey As Long = -1
        Public enumDocumentSource As enumDocumentSource = enumDocumentSource.None
        Public SalesPlan As Decimal = 0
        ''' <summary>
        ''' Created with the instance, and Clone clones it without a Nothing check.
        ''' </summary>
        Public clsSalesPlanValue As clsSalesPlanValue = New clsSalesPlanValue
        Public clsSaveInfo As clsSaveInfo


        Public Sub New()
        End Sub

        ''' <summary>
        ''' Copies the four value fields and clones clsSalesPlanValue and, when present,
        ''' clsSaveInfo. The result shares no nested object with the original.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim clsTempDistributorSalesPlan As clsMainDistributorSalesPlan = New clsMainDistributorSalesPlan
            clsTempDistributorSalesPlan.IdKey = Me.IdKey
            clsTempDistributorSalesPlan.MainIdKey = Me.MainIdKey
            clsTempDistributorSalesPlan.enumDocumentSource = Me.enumDocumentSource
            clsTempDistributorSalesPlan.SalesPlan = Me.SalesPlan

            clsTempDistributorSalesPlan.clsSalesPlanValue = CType(Me.clsSalesPlanValue.Clone(), clsSalesPlanValue)

            clsTempDistributorSalesPlan.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, CType(Me.clsSaveInfo.Clone(), clsSaveInfo))

            Return clsTempDistributorSalesPlan

        End Function


        ''' <summary>
        ''' Returns 16 bracket-aliased items in the same order as the licensee version: key,
        ''' HptIdKey, Kng, UmsatzPlan and ProzM01 to ProzM12. Like that version, it ends in ", ".
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal tmpPrefixNoPoint As String) As String
            Dim tmpStringBuilder = New StringBuilder
            ' With prefix "hp" this item reads "hp.HptLfUP_IdKey AS [hp.HptLfUP_IdKey], ".
            tmpStringBuilder.Append(tmpPrefixNoPoint & ".HptLfUP_IdKey AS [" & tmpPrefixNoPoint & ".HptLfUP_IdKey], ")
            tmpStringBuilder.Append(tmpPrefixNoPoint & ".HptLfUP_HptIdKey AS [" & tmpPrefixNoPoint & ".HptLfUP_HptIdKey], ")
            tmpStringBuilder.Append(tmpPrefixNoPoint & ".HptLfUP_Kng AS [" & tmpPrefixNoPoint & ".HptLfUP_Kng], ")
            tmpStringBuilder.Append(tmpPrefixNoPoint & ".HptLfUP_UmsatzPlan AS [" & tmpPrefixNoPoint & ".HptLfUP_UmsatzPlan], ")
            tmpStringBuilder.Append(tmpPrefixNoPoint & ".HptLfUP_ProzM01 AS [" & tmpPrefixNoPoint & ".HptLfUP_ProzM01], ")
            tmpStringBuilder.Append(tmpPrefixNoPoint & ".HptLfUP_ProzM02 AS [" & tmpPrefixNoPoint & ".HptLfUP_ProzM02], ")
            tmpStringBuilder.Append(tmpPrefixNoPoint & ".HptLfUP_ProzM03 AS [" & tmpPrefixNoPoint & ".HptLfUP_ProzM03], ")
            tmpStringBuilder.Append(tmpPrefixNoPoint & ".HptLfUP_ProzM04 AS [" & tmpPrefixNoPoint & ".HptLfUP_ProzM04], ")
            tmpStringBuilder.Append(tmpPrefixNoPoint & ".HptLfUP_ProzM05 AS [" & tmpPrefixNoPoint & ".HptLfUP_ProzM05], ")
            tmpStringBuilder.Append(tmpPrefixNoPoint & ".HptLfUP_ProzM06 AS [" & tmpPrefixNoPoint & ".HptLfUP_ProzM06], ")
            tmpStringBuilder.Append(tmpPrefixNoPoint & ".HptLfUP_ProzM07 AS [" & tmpPrefixNoPoint & ".HptLfUP_ProzM07], ")
            tmpStringBuilder.Append(tmpPrefixNoPoint & ".HptLfUP_ProzM08 AS [" & tmpPrefixNoPoint & ".HptLfUP_ProzM08], ")
            tmpStringBuilder.Append(tmpPrefixNoPoint & ".HptLfUP_ProzM09 AS [" & tmpPrefixNoPoint & ".HptLfUP_ProzM09], ")
            tmpStringBuilder.Append(tmpPrefixNoPoint & ".HptLfUP_ProzM10 AS [" & tmpPrefixNoPoint & ".HptLfUP_ProzM10], ")
            tmpStringBuilder.Append(tmpPrefixNoPoint & ".HptLfUP_ProzM11 AS [" & tmpPrefixNoPoint & ".HptLfUP_ProzM11], ")
            tmpStringBuilder.Append(tmpPrefixNoPoint & ".HptLfUP_ProzM12 AS [" & tmpPrefixNoPoint & ".HptLfUP_ProzM12], ")
            Return tmpStringBuilder.ToString
        End Function


        ''' <summary>
        ''' Plan columns, plus the save-info columns under the same prefix when getSaveInfo is True.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(ByVal tmpPrefixNoPoint As String, ByVal getSaveInfo As Boolean) As String
            Dim tmpStringBuilder = New StringBuilder
            tmpStringBuilder.Append(getSqlFieldsString(tmpPrefixNoPoint))
            tmpStringBuilder.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(tmpPrefixNoPoint), ""))
            Return tmpStringBuilder.ToString
        End Function


        ''' <summary>
        ''' tmpSourceIdField is pasted into the ON clause as written, so it must be a column
        ''' expression that is valid in the surrounding query. Each outer row gets the plan row
        ''' whose HptLfUP_HptIdKey equals that column and whose LoeschDat is NULL.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(ByVal tmpPrefixNoPoint As String, ByVal tmpSourceIdField As String, ByVal getSaveInfo As Boolean) As String
            Dim tmpStringBuilder = New StringBuilder
            ' With prefix "hp" and source "x.Id", the result reads "LEFT JOIN
            ' C_HauptLieferantUmsatzPlan AS hp ON x.Id = hp.HptLfUP_HptIdKey AND hp.LoeschDat IS
            ' NULL ".
            tmpStringBuilder.Append("LEFT JOIN C_HauptLieferantUmsatzPlan AS " & tmpPrefixNoPoint & " ON " & tmpSourceIdField & " = " & tmpPrefixNoPoint & ".HptLfUP_HptIdKey AND " & tmpPrefixNoPoint & ".LoeschDat IS NULL ")
            tmpStringBuilder.Append(getSqlBlockJoinString(tmpPrefixNoPoint, getSaveInfo))
            Return tmpStringBuilder.ToString
        End Function


        ''' <summary>
        ''' Identical in logic to the licensee version. It adds the prefix&amp;"Neu" and
        ''' prefix&amp;"Ae" joins to A_Haupt only when getSaveInfo is True.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(ByVal tmpPrefixNoPoint As String, ByVal getSaveInfo As Boolean) As String
            Dim tmpStringBuilder = New StringBuilder
            tmpStringBuilder.Append(
        If(getSaveInfo = True, "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Neu ON " & tmpPrefixNoPoint & ".NeuHptUserIdKey = " & tmpPrefixNoPoint & "Neu.Hpt_IdKey AND " & tmpPrefixNoPoint & "Neu.LoeschDat IS NULL " &
        "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Ae ON " & tmpPrefixNoPoint & ".AeHptUserIdKey = " & tmpPrefixNoPoint & "Ae.Hpt_IdKey AND " & tmpPrefixNoPoint & "Ae.LoeschDat IS NULL ", "") _
    )
            Return tmpStringBuilder.ToString
        End Function


        ''' <summary>
        ''' Table name constant, the same one used in getSqlBlockCompleteJoinString.
        ''' </summary>
        Public ReadOnly Property dbTableName()
            Get
                Return "C_HauptLieferantUmsatzPlan"
            End Get
        End Property

        ''' <summary>
        ''' Key column constant, matching the first field of getSqlFieldsString.
        ''' </summary>
        Public ReadOnly Property dbPrimaryFieldName()
            Get
                Return "HptLfUP_IdKey"
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Additional agent settings kept in C_HauptVertreterZusatz: login and rights flags, team
    ''' leader and sales manager links with their limits, and the ELTADEX commission, bonus and
    ''' cancellation reserve values.
    ''' </summary>
    Public Class clsMainAgentAdditionalInfo
        Implements ICloneable


        ''' <summary>
        ''' Both keys start at -1. Clone copies them unchanged.
        ''' </summary>
        Public IdKey As Long = -1
        Public MainIdKey As Long = -1
        Public Number As String = ""
        ''' <summary>
        ''' Like the other object fields created here, this is cloned in Clone without a Nothing
        ''' check. Assigning Nothing to any of them makes Clone throw.
        ''' </summary>
        Public clsMainType As clsMainType = New clsMainType
        Public clsCSDate_DateEntry As clsCSDate = New clsCSDate
        Public clsCSDate_DateTill As clsCSDate = New clsCSDate
        Public PassWord As String = ""
        ''' <summary>
        ''' Separate from PassWord and starts as False. Clone copies both, so a copy keeps the
        ''' pending-update flag.
        ''' </summary>
        Public PassWordToUpdate As Boolean = False
        Public OtherInfo1 As String = ""
        Public OtherInfo2 As String = ""
        Public OtherInfo3 As String = ""
        Public clsCostCentre As clsCostCentre = New clsCostCentre
        ''' <summary>
        ''' A Short that starts at 0. Clone copies it as a value.
        ''' </summary>
        Public MOREAgentCategory As Short = 0
        Public MORERelevant As Boolean = False
        Public MOREProtocolShipping As Boolean = False
        Public TFAMailAddress As String = ""
        Public SoftwareUser As Boolean = False
        ''' <summary>
        ''' AccessToAllData and ELTADEX_DashboardShow start as True, while every other flag here starts
        ''' as False.
        ''' </summary>
        Public AccessToAllData As Boolean = True
        Public SoftwareBackofficeUser As Boolean = False ' false wenn kein BackGroundOfficeMitarbeiter
        Public SoftwareBackofficeAdmin As Boolean = False ' false wenn kein BackGroundOfficeAdmin (Vorgesetzter)
        Public GroupManager As Boolean = False
        Public SalesManager As Boolean = False
        Public TeamLeader As Boolean = False
        ''' <summary>
        ''' Each of the three clsMain references gets its own new clsMain. Clone replaces them with
        ''' clones, so the original and the copy never share a team leader or sales manager object.
        ''' </summary>
        Public clsMain_TeamLeader1 As clsMain = New clsMain
        Public clsMain_TeamLeader2 As clsMain = New clsMain
        Public clsMain_SalesManager As clsMain = New clsMain
        ''' <summary>
        ''' Team leader period start and end. There is only a From date for the sales manager period
        ''' further down.
        ''' </summary>
        Public clsCSDate_TeamLeaderFrom As clsCSDate = New clsCSDate
        Public clsCSDate_TeamLeaderTo As clsCSDate = New clsCSDate
        ''' <summary>
        ''' The team leader and sales manager limits all start at 0 and are copied as plain values.
        ''' </summary>
        Public TeamLeader_CancelationLimit As Decimal = 0
        Public TeamLeader_CancelationPercent As Decimal = 0
        Public TeamLeader_CancelationBalance As Decimal = 0
        Public TeamLeader_AdvanceLimit As Decimal = 0
        Public clsCSDate_SalesManagerFrom As CSStructure.clsCSDate = New clsCSDate
        Public SalesManager_CancelationLimit As Decimal = 0
        Public SalesManager_AdvanceLimit As Decimal = 0

        ''' <summary>
        ''' Starts as None, the zero member of enumAgentType defined below.
        ''' </summary>
        Public AgentType As enumAgentType = enumAgentType.None 'Now types of Agent
        ''' <summary>
        ''' The ELTADEX block from here down has the same fields as
        ''' clsMainAgentAdditionalInfo_ELTADEXProvision, minus the upsell fields and the provision
        ''' type. Clone copies them all, in a different order from their declarations.
        ''' </summary>
        Public clsCSDate_ELTADEX_Provision_StartDate As clsCSDate = New clsCSDate 'ELTADEX Neu
        Public ELTADEX_Provision_Advance_PeriodFrom As Integer = 0
        Public ELTADEX_Provision_Advance_Percent As Decimal = 0
        Public ELTADEX_Provision_Advance_MaxMonth As Integer = 0
        Public ELTADEX_Provision_Advance_Limit As Decimal = 0
        Public ELTADEX_Provision_AdvanceRenewal_Percent As Decimal = 0   ' Vorschuss Verlängerungsprovision
        Public ELTADEX_Provision_PeriodFrom As Integer = 0
        Public ELTADEX_Provision_AgreementNew As Decimal = 0
        Public ELTADEX_Provision_AgreementExtension As Decimal = 0
        Public ELTADEX_Provision_CustomerService_New As Decimal = 0
        Public ELTADEX_Provision_CustomerService_Extension As Decimal = 0
        Public ELTADEX_Provision_Extension_Reduction As Decimal = 0   'ELTADEX In Provision_percent viewtime

        Public ELTADEX_Boni_Month As Decimal = 0
        Public ELTADEX_Boni_One_Time As Decimal = 0
        Public ELTADEX_Boni_fiftyfifty As Decimal = 0
        Public ELTADEX_Boni_Quarter As Decimal = 0
        Public ELTADEX_Boni_HalfYearly As Decimal = 0
        Public ELTADEX_Boni_Yearly As Decimal = 0

        Public ELTADEX_CancelationReserve As Decimal = 0
        Public ELTADEX_CancelationReserve_Limit As Decimal = 0

        Public ELTADEX_Provision_BookFlat As Decimal = 0
        Public ELTADEX_Provision_ProductionFlat As Decimal = 0
        Public ELTADEX_Provision_FlatOverSum As Decimal = 0

        ''' <summary>
        ''' Starts as None (0) from enumAgentGroup defined below.
        ''' </summary>
        Public ELTADEX_Provision_AgentGroup As enumAgentGroup = enumAgentGroup.None
        Public ELTADEX_Saldo_Advance As Decimal = 0
        Public ELTADEX_Saldo_StornoReserve As Decimal = 0
        Public ELTADEX_DashboardShow As Boolean = True

        Public ELTADEX_Department As String = ""
        Public ELTADEX_BillingThrough As String = ""


        ''' <summary>
        ''' No initializer, so it is Nothing on a new instance. Clone is the only shown member that
        ''' reads it, and it checks for Nothing first.
        ''' </summary>
        Public clsSaveInfo As clsSaveInfo



        Public Sub New()

        End Sub


        ''' <summary>
        ''' Returns a new instance with each field declared above assigned from this one. Strings,
        ''' numbers, Booleans and enums are copied directly. clsMainType, the clsCSDate fields,
        ''' clsCostCentre and the three clsMain fields are cloned through their own Clone.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim clsTempMainAgentAdditionalInfo As clsMainAgentAdditionalInfo = New clsMainAgentAdditionalInfo

            clsTempMainAgentAdditionalInfo.IdKey = Me.IdKey
            clsTempMainAgentAdditionalInfo.MainIdKey = Me.MainIdKey
            clsTempMainAgentAdditionalInfo.Number = Me.Number
            ' Every CType here casts the Object returned by the nested Clone back to the field
            ' type. A Nothing field would fail before the cast, when Clone is called on it.
            clsTempMainAgentAdditionalInfo.clsMainType = CType(Me.clsMainType.Clone(), clsMainType)
            clsTempMainAgentAdditionalInfo.clsCSDate_DateEntry = CType(Me.clsCSDate_DateEntry.Clone(), clsCSDate)
            clsTempMainAgentAdditionalInfo.clsCSDate_DateTill = CType(Me.clsCSDate_DateTill.Clone(), clsCSDate)
            clsTempMainAgentAdditionalInfo.PassWord = Me.PassWord
            clsTempMainAgentAdditionalInfo.PassWordToUpdate = Me.PassWordToUpdate
            clsTempMainAgentAdditionalInfo.OtherInfo1 = Me.OtherInfo1
            clsTempMainAgentAdditionalInfo.OtherInfo2 = Me.OtherInfo2
            clsTempMainAgentAdditionalInfo.OtherInfo3 = Me.OtherInfo3

            clsTempMainAgentAdditionalInfo.TFAMailAddress = Me.TFAMailAddress

            clsTempMainAgentAdditionalInfo.clsCostCentre = CType(Me.clsCostCentre.Clone(), clsCostCentre)
            clsTempMainAgentAdditionalInfo.MOREAgentCategory = Me.MOREAgentCategory
            clsTempMainAgentAdditionalInfo.MORERelevant = Me.MORERelevant
            clsTempMainAgentAdditionalInfo.MOREProtocolShipping = Me.MOREProtocolShipping
            clsTempMainAgentAdditionalInfo.SoftwareUser = Me.SoftwareUser
            clsTempMainAgentAdditionalInfo.AccessToAllData = Me.AccessToAllData
            clsTempMainAgentAdditionalInfo.SoftwareBackofficeUser = Me.SoftwareBackofficeUser
            clsTempMainAgentAdditionalInfo.SoftwareBackofficeAdmin = Me.SoftwareBackofficeAdmin
            clsTempMainAgentAdditionalInfo.GroupManager = Me.GroupManager
            clsTempMainAgentAdditionalInfo.SalesManager = Me.SalesManager
            clsTempMainAgentAdditionalInfo.TeamLeader = Me.TeamLeader
            clsTempMainAgentAdditionalInfo.clsMain_TeamLeader1 = CType(Me.clsMain_TeamLeader1.Clone(), clsMain)
            clsTempMainAgentAdditionalInfo.clsMain_TeamLeader2 = CType(Me.clsMain_TeamLeader2.Clone(), clsMain)
            clsTempMainAgentAdditionalInfo.clsMain_SalesManager = CType(Me.clsMain_SalesManager.Clone(), clsMain)
            clsTempMainAgentAdditionalInfo.clsCSDate_TeamLeaderFrom = CType(Me.clsCSDate_TeamLeaderFrom.Clone(), clsCSDate)
            clsTempMainAgentAdditionalInfo.clsCSDate_TeamLeaderTo = CType(Me.clsCSDate_TeamLeaderTo.Clone(), clsCSDate)
            clsTempMainAgentAdditionalInfo.clsCSDate_SalesManagerFrom = CType(Me.clsCSDate_SalesManagerFrom.Clone(), clsCSDate)

            clsTempMainAgentAdditionalInfo.TeamLeader_CancelationLimit = Me.TeamLeader_CancelationLimit
            clsTempMainAgentAdditionalInfo.TeamLeader_CancelationPercent = Me.TeamLeader_CancelationPercent
            clsTempMainAgentAdditionalInfo.TeamLeader_CancelationBalance = Me.TeamLeader_CancelationBalance
            clsTempMainAgentAdditionalInfo.TeamLeader_AdvanceLimit = Me.TeamLeader_AdvanceLimit

            clsTempMainAgentAdditionalInfo.SalesManager_CancelationLimit = Me.SalesManager_CancelationLimit
            clsTempMainAgentAdditionalInfo.SalesManager_AdvanceLimit = Me.SalesManager_AdvanceLimit

            clsTempMainAgentAdditionalInfo.AgentType = Me.AgentType
            ' The ELTADEX start date is cloned like the other dates, so editing the copy's date
            ' does not change the original.
            clsTempMainAgentAdditionalInfo.clsCSDate_ELTADEX_Provision_StartDate = CType(Me.clsCSDate_ELTADEX_Provision_StartDate.Clone(), clsCSDate)
            clsTempMainAgentAdditionalInfo.ELTADEX_Provision_Advance_PeriodFrom = Me.ELTADEX_Provision_Advance_PeriodFrom
            clsTempMainAgentAdditionalInfo.ELTADEX_Provision_Advance_MaxMonth = Me.ELTADEX_Provision_Advance_MaxMonth
            clsTempMainAgentAdditionalInfo.ELTADEX_Provision_Advance_Limit = Me.ELTADEX_Provision_Advance_Limit
            clsTempMainAgentAdditionalInfo.ELTADEX_Provision_PeriodFrom = Me.ELTADEX_Provision_PeriodFrom
            clsTempMainAgentAdditionalInfo.ELTADEX_Boni_Month = Me.ELTADEX_Boni_Month
            clsTempMainAgentAdditionalInfo.ELTADEX_Boni_One_Time = Me.ELTADEX_Boni_One_Time
            clsTempMainAgentAdditionalInfo.ELTADEX_Boni_fiftyfifty = Me.ELTADEX_Boni_fiftyfifty
            clsTempMainAgentAdditionalInfo.ELTADEX_Boni_Quarter = Me.ELTADEX_Boni_Quarter
            clsTempMainAgentAdditionalInfo.ELTADEX_Boni_HalfYearly = Me.ELTADEX_Boni_HalfYearly
            clsTempMainAgentAdditionalInfo.ELTADEX_Boni_Yearly = Me.ELTADEX_Boni_Yearly
            clsTempMainAgentAdditionalInfo.ELTADEX_CancelationReserve = Me.ELTADEX_CancelationReserve
            clsTempMainAgentAdditionalInfo.ELTADEX_CancelationReserve_Limit = Me.ELTADEX_CancelationReserve_Limit
            clsTempMainAgentAdditionalInfo.ELTADEX_Provision_BookFlat = Me.ELTADEX_Provision_BookFlat
            clsTempMainAgentAdditionalInfo.ELTADEX_Provision_ProductionFlat = Me.ELTADEX_Provision_ProductionFlat
            clsTempMainAgentAdditionalInfo.ELTADEX_Provision_FlatOverSum = Me.ELTADEX_Provision_FlatOverSum

            clsTempMainAgentAdditionalInfo.ELTADEX_Provision_Advance_Percent = Me.ELTADEX_Provision_Advance_Percent
            clsTempMainAgentAdditionalInfo.ELTADEX_Provision_AdvanceRenewal_Percent = Me.ELTADEX_Provision_AdvanceRenewal_Percent
            clsTempMainAgentAdditionalInfo.ELTADEX_Provision_AgreementNew = Me.ELTADEX_Provision_AgreementNew
            clsTempMainAgentAdditionalInfo.ELTADEX_Provision_AgreementExtension = Me.ELTADEX_Provision_AgreementExtension
            clsTempMainAgentAdditionalInfo.ELTADEX_Provision_CustomerService_New = Me.ELTADEX_Provision_CustomerService_New
            clsTempMainAgentAdditionalInfo.ELTADEX_Provision_CustomerService_Extension = Me.ELTADEX_Provision_CustomerService_Extension
            clsTempMainAgentAdditionalInfo.ELTADEX_Provision_Extension_Reduction = Me.ELTADEX_Provision_Extension_Reduction

            clsTempMainAgentAdditionalInfo.ELTADEX_Provision_AgentGroup = Me.ELTADEX_Provision_AgentGroup
            clsTempMainAgentAdditionalInfo.ELTADEX_Saldo_Advance = Me.ELTADEX_Saldo_Advance
            clsTempMainAgentAdditionalInfo.ELTADEX_Saldo_StornoReserve = Me.ELTADEX_Saldo_StornoReserve
            clsTempMainAgentAdditionalInfo.ELTADEX_DashboardShow = Me.ELTADEX_DashboardShow

            clsTempMainAgentAdditionalInfo.ELTADEX_Department = Me.ELTADEX_Department
            clsTempMainAgentAdditionalInfo.ELTADEX_BillingThrough = Me.ELTADEX_BillingThrough

            ' Only clsSaveInfo may be Nothing without breaking Clone. It stays Nothing in the copy
            ' when absent.
            clsTempMainAgentAdditionalInfo.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, CType(Me.clsSaveInfo.Clone(), clsSaveInfo))

            Return clsTempMainAgentAdditionalInfo

        End Function


        ''' <summary>
        ''' Table name constant. It has no As clause, so it is typed Object.
        ''' </summary>
        Public ReadOnly Property dbTableName()
            Get
                Return "C_HauptVertreterZusatz"
            End Get
        End Property

        ''' <summary>
        ''' Key column constant for the table above.
        ''' </summary>
        Public ReadOnly Property dbPrimaryFieldName()
            Get
                Return "HptVtZ_IdKey"
            End Get
        End Property

        ''' <summary>
        ''' The values are fixed explicitly from 0 to 7, with 0 as the default None. Renumbering a
        ''' member would change the number that any stored or compared value maps to.
        ''' </summary>
        Public Enum enumAgentGroup
            None = 0
            CommercialAgent = 1
            Employee = 2
            CollegeStudent_SelfEmployed = 3
            CollegeStudent_Employed = 4
            CommercialAgent_WithoiutAccounting = 5
            Employee_WithoiutAccounting = 6
            Employee_MDS_HH = 7
        End Enum

        ''' <summary>
        ''' The values are fixed explicitly from 0 to 3, and None (0) is the default of AgentType.
        ''' </summary>
        Public Enum enumAgentType
            None = 0
            Agent = 1
            ToShedule = 2
            CallCenter = 3
        End Enum

    End Class

    ''' <summary>
    ''' ELTADEX commission settings kept in C_HauptVertreterProvision_ELTADEX, one row per IdKey. Beside the
    ''' fields shared with the agent settings, it adds upsell advance and upsell agreement rates and
    ''' the enumELTADEXProvisionType field.
    ''' </summary>
    Public Class clsMainAgentAdditionalInfo_ELTADEXProvision
        Implements ICloneable


        ''' <summary>
        ''' Both keys start at -1 and are copied unchanged by Clone.
        ''' </summary>
        Public IdKey As Long = -1
        Public MainIdKey As Long = -1
        ''' <summary>
        ''' Starts as None. Clone copies the enum value directly.
        ''' </summary>
        Public enumELTADEXProvisionType As enumELTADEXProvisionType = enumELTADEXProvisionType.None
        ''' <summary>
        ''' Created with the instance, and Clone clones it without a Nothing check.
        ''' </summary>
        Public clsCSDate_ELTADEX_Provision_StartDate As clsCSDate = New clsCSDate 'ELTADEX Neu
        Public ELTADEX_Provision_Advance_PeriodFrom As Integer = 0
        Public ELTADEX_Provision_Advance_Percent As Decimal = 0
        Public ELTADEX_Provision_Advance_MaxMonth As Integer = 0
        Public ELTADEX_Provision_Advance_Limit As Decimal = 0
        Public ELTADEX_Provision_AdvanceRenewal_Percent As Decimal = 0   ' Vorschuss Verlängerungsprovision
        ''' <summary>
        ''' The upsell advance fields have no counterpart in clsMainAgentAdditionalInfo. Copying
        ''' values between the two classes therefore has to leave them out.
        ''' </summary>
        Public ELTADEX_Provision_AdvanceUpsell_Percent As Decimal = 0
        Public ELTADEX_Provision_AdvanceUpsell_MaxMonth As Integer = 0
        Public ELTADEX_Provision_AdvanceUpsellRenewal_Percent As Decimal = 0
        Public ELTADEX_Provision_PeriodFrom As Integer = 0
        Public ELTADEX_Provision_AgreementNew As Decimal = 0
        Public ELTADEX_Provision_AgreementExtension As Decimal = 0
        Public ELTADEX_Provision_UpsellingAgreementNew As Decimal = 0
        Public ELTADEX_Provision_UpsellingAgreementExtension As Decimal = 0
        Public ELTADEX_Provision_CustomerService_New As Decimal = 0
        Public ELTADEX_Provision_CustomerService_Extension As Decimal = 0
        Public ELTADEX_Provision_Extension_Reduction As Decimal = 0   'ELTADEX In Provision_percent viewtime

        Public ELTADEX_Boni_Month As Decimal = 0
        Public ELTADEX_Boni_One_Time As Decimal = 0
        Public ELTADEX_Boni_fiftyfifty As Decimal = 0
        Public ELTADEX_Boni_Quarter As Decimal = 0
        Public ELTADEX_Boni_HalfYearly As Decimal = 0
        Public ELTADEX_Boni_Yearly As Decimal = 0

        Public ELTADEX_CancelationReserve As Decimal = 0
        Public ELTADEX_CancelationReserve_Limit As Decimal = 0

        Public ELTADEX_Provision_BookFlat As Decimal = 0
        Public ELTADEX_Provision_ProductionFlat As Decimal = 0
        Public ELTADEX_Provision_FlatOverSum As Decimal = 0

        Public ELTADEX_Saldo_Advance As Decimal = 0
        Public ELTADEX_Saldo_StornoReserve As Decimal = 0
        Public ELTADEX_DashboardShow As Boolean = True

        Public ELTADEX_Department As String = ""
        Public ELTADEX_BillingThrough As String = ""

        ''' <summary>
        ''' Nothing until assigned, and Clone checks for that before cloning.
        ''' </summary>
        Public clsSaveInfo As clsSaveInfo


        Public Sub New()
        End Sub

        ''' <summary>
        ''' Copies the keys, the provision type and every rate, limit, bonus, reserve, balance and
        ''' text field as plain values. It clones the start date and, when present, clsSaveInfo.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim clsTempMainAgentAdditionalInfo_ELTADEXProvision As clsMainAgentAdditionalInfo_ELTADEXProvision = New clsMainAgentAdditionalInfo_ELTADEXProvision
            clsTempMainAgentAdditionalInfo_ELTADEXProvision.IdKey = Me.IdKey
            clsTempMainAgentAdditionalInfo_ELTADEXProvision.MainIdKey = Me.MainIdKey
            clsTempMainAgentAdditionalInfo_ELTADEXProvision.enumELTADEXProvisionType = Me.enumELTADEXProvisionType
            ' Cloning gives the copy its own date object. Editing the copy therefore does not
            ' shift the original's start date.
            clsTempMainAgentAdditionalInfo_ELTADEXProvision.clsCSDate_ELTADEX_Provision_StartDate = CType(Me.clsCSDate_ELTADEX_Provision_StartDate.Clone(), clsCSDate)

            clsTempMainAgentAdditionalInfo_ELTADEXProvision.ELTADEX_Provision_Advance_PeriodFrom = Me.ELTADEX_Provision_Advance_PeriodFrom
            clsTempMainAgentAdditionalInfo_ELTADEXProvision.ELTADEX_Provision_Advance_Percent = Me.ELTADEX_Provision_Advance_Percent
            clsTempMainAgentAdditionalInfo_ELTADEXProvision.ELTADEX_Provision_Advance_MaxMonth = Me.ELTADEX_Provision_Advance_MaxMonth
            clsTempMainAgentAdditionalInfo_ELTADEXProvision.ELTADEX_Provision_Advance_Limit = Me.ELTADEX_Provision_Advance_Limit
            clsTempMainAgentAdditionalInfo_ELTADEXProvision.ELTADEX_Provision_AdvanceRenewal_Percent = Me.ELTADEX_Provision_AdvanceRenewal_Percent
            clsTempMainAgentAdditionalInfo_ELTADEXProvision.ELTADEX_Provision_AdvanceUpsell_Percent = Me.ELTADEX_Provision_AdvanceUpsell_Percent
            clsTempMainAgentAdditionalInfo_ELTADEXProvision.ELTADEX_Provision_AdvanceUpsell_MaxMonth = Me.ELTADEX_Provision_AdvanceUpsell_MaxMonth
            clsTempMainAgentAdditionalInfo_ELTADEXProvision.ELTADEX_Provision_AdvanceUpsellRenewal_Percent = Me.ELTADEX_Provision_AdvanceUpsellRenewal_Percent
            clsTempMainAgentAdditionalInfo_ELTADEXProvision.ELTADEX_Provision_PeriodFrom = Me.ELTADEX_Provision_PeriodFrom
            clsTempMainAgentAdditionalInfo_ELTADEXProvision.ELTADEX_Provision_AgreementNew = Me.ELTADEX_Provision_AgreementNew
            clsTempMainAgentAdditionalInfo_ELTADEXProvision.ELTADEX_Provision_AgreementExtension = Me.ELTADEX_Provision_AgreementExtension
            clsTempMainAgentAdditionalInfo_ELTADEXProvision.ELTADEX_Provision_UpsellingAgreementNew = Me.ELTADEX_Provision_UpsellingAgreementNew
            clsTempMainAgentAdditionalInfo_ELTADEXProvision.ELTADEX_Provision_UpsellingAgreementExtension = Me.ELTADEX_Provision_UpsellingAgreementExtension
            clsTempMainAgentAdditionalInfo_ELTADEXProvision.ELTADEX_Provision_CustomerService_New = Me.ELTADEX_Provision_CustomerService_New
            clsTempMainAgentAdditionalInfo_ELTADEXProvision.ELTADEX_Provision_CustomerService_Extension = Me.ELTADEX_Provision_CustomerService_Extension
            clsTempMainAgentAdditionalInfo_ELTADEXProvision.ELTADEX_Provision_Extension_Reduction = Me.ELTADEX_Provision_Extension_Reduction

            clsTempMainAgentAdditionalInfo_ELTADEXProvision.ELTADEX_Boni_Month = Me.ELTADEX_Boni_Month
            clsTempMainAgentAdditionalInfo_ELTADEXProvision.ELTADEX_Boni_One_Time = Me.ELTADEX_Boni_One_Time
            clsTempMainAgentAdditionalInfo_ELTADEXProvision.ELTADEX_Boni_fiftyfifty = Me.ELTADEX_Boni_fiftyfifty
            clsTempMainAgentAdditionalInfo_ELTADEXProvision.ELTADEX_Boni_Quarter = Me.ELTADEX_Boni_Quarter
            clsTempMainAgentAdditionalInfo_ELTADEXProvision.ELTADEX_Boni_HalfYearly = Me.ELTADEX_Boni_HalfYearly
            clsTempMainAgentAdditionalInfo_ELTADEXProvision.ELTADEX_Boni_Yearly = Me.ELTADEX_Boni_Yearly

            clsTempMainAgentAdditionalInfo_ELTADEXProvision.ELTADEX_CancelationReserve = Me.ELTADEX_CancelationReserve
            clsTempMainAgentAdditionalInfo_ELTADEXProvision.ELTADEX_CancelationReserve_Limit = Me.ELTADEX_CancelationReserve_Limit
            clsTempMainAgentAdditionalInfo_ELTADEXProvision.ELTADEX_Provision_BookFlat = Me.ELTADEX_Provision_BookFlat
            clsTempMainAgentAdditionalInfo_ELTADEXProvision.ELTADEX_Provision_ProductionFlat = Me.ELTADEX_Provision_ProductionFlat
            clsTempMainAgentAdditionalInfo_ELTADEXProvision.ELTADEX_Provision_FlatOverSum = Me.ELTADEX_Provision_FlatOverSum

            clsTempMainAgentAdditionalInfo_ELTADEXProvision.ELTADEX_Saldo_Advance = Me.ELTADEX_Saldo_Advance
            clsTempMainAgentAdditionalInfo_ELTADEXProvision.ELTADEX_Saldo_StornoReserve = Me.ELTADEX_Saldo_StornoReserve
            clsTempMainAgentAdditionalInfo_ELTADEXProvision.ELTADEX_DashboardShow = Me.ELTADEX_DashboardShow

            clsTempMainAgentAdditionalInfo_ELTADEXProvision.ELTADEX_Department = Me.ELTADEX_Department
            clsTempMainAgentAdditionalInfo_ELTADEXProvision.ELTADEX_BillingThrough = Me.ELTADEX_BillingThrough

            ' A Nothing save info stays Nothing in the copy.
            clsTempMainAgentAdditionalInfo_ELTADEXProvision.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, CType(Me.clsSaveInfo.Clone(), clsSaveInfo))

            Return clsTempMainAgentAdditionalInfo_ELTADEXProvision

        End Function


        ''' <summary>
        ''' Table name constant. It has no As clause, so it is typed Object.
        ''' </summary>
        Public ReadOnly Property dbTableName()
            Get
                Return "C_HauptVertreterProvision_ELTADEX"
            End Get
        End Property

        ''' <summary>
        ''' Key column constant for the table above.
        ''' </summary>
        Public ReadOnly Property dbPrimaryFieldName()
            Get
                Return "HptVtProvELTADEX_IdKey"
            End Get
        End Property

    End Class

    Partial Public Class clsMainAgentAdditionalInfo_ELTADEXFocusBoni
        Implements ICloneable

        ''' <summary>
        ''' Has no initializer, so it starts as Nothing on every new instance.
        ''' </summary>
        Public clsSaveInfo As clsSaveInfo

    End Class


End Class
