' Holds per-user workflow settings and saved search state as nested classes of CSStructure. The
' calendar, dashboard and time-tracking settings classes pair a Clone, which copies nested objects
' through their own Clone, with shared helpers that build SQL text. Those helpers produce a column
' list aliased with a caller-chosen prefix and a LEFT JOIN onto the settings table, optionally
' followed by joins to A_Haupt for save-info columns. A caller must use the same prefix in the
' field list and in the join string so that the aliases match. The search classes keep column
' layouts and filter objects, and report unsaved edits through a Changed flag that the report
' workflow combines from all its filters.
Imports System.Drawing

Partial Public Class CSStructure


#Region "Unterpersönlichkeit"


    Partial Public Class clsWorkflowUserDashboard
        Implements ICloneable

        ''' <summary>
        ''' Appends the save-info columns after the class's own column list only when getSaveInfo is
        ''' True; with False only the own columns come back. The prefix must match the alias passed
        ''' to getSqlBlockCompleteJoinString, or the column references will not resolve.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(tmpPrefixNoPoint As String, getSaveInfo As Boolean) As String
            Return getSqlFieldsString(tmpPrefixNoPoint) & If(getSaveInfo, clsSaveInfo.getSqlFieldsString(tmpPrefixNoPoint), "")
        End Function
        ''' <summary>
        ''' Builds a LEFT JOIN onto C_HauptUserKonstantenDashboard, aliased as the prefix. The
        ''' LoeschDat IS NULL test sits in the ON clause rather than in a WHERE clause, so a parent
        ''' row without a matching settings row is still returned, with NULL settings columns. For
        ''' example, prefix "D" and source "H.Hpt_IdKey" give "LEFT JOIN
        ''' C_HauptUserKonstantenDashboard AS D ON H.Hpt_IdKey = D.HptUserKon_HptIdKey AND
        ''' D.LoeschDat IS NULL ", followed by the save-info joins.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(tmpPrefixNoPoint As String, tmpSourceIdField As String, getSaveInfo As Boolean) As String
            Return "LEFT JOIN C_HauptUserKonstantenDashboard AS " & tmpPrefixNoPoint & " ON " & tmpSourceIdField & " = " & tmpPrefixNoPoint & ".HptUserKon_HptIdKey AND " & tmpPrefixNoPoint & ".LoeschDat IS NULL " & getSqlBlockJoinString(tmpPrefixNoPoint, getSaveInfo)
        End Function
        ''' <summary>
        ''' When getSaveInfo is True, joins A_Haupt twice: as prefix+"Neu" on NeuHptUserIdKey and as
        ''' prefix+"Ae" on AeHptUserIdKey, each ignoring rows with a non-null LoeschDat. When it is
        ''' False, returns an empty string. With prefix "D" the aliases are DNeu and DAe, so the
        ''' prefix plus these suffixes must not clash with other aliases in the query. The text ends
        ''' with a space so that further clauses can be appended directly.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(ByVal tmpPrefixNoPoint As String, ByVal getSaveInfo As Boolean) As String
            Return If(getSaveInfo, "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Neu" &
                                " ON " & tmpPrefixNoPoint & ".NeuHptUserIdKey = " & tmpPrefixNoPoint & "Neu.Hpt_IdKey" &
                                " AND " & tmpPrefixNoPoint & "Neu.LoeschDat IS NULL" &
                                " LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Ae" &
                                " ON " & tmpPrefixNoPoint & ".AeHptUserIdKey = " & tmpPrefixNoPoint & "Ae.Hpt_IdKey" &
                                " AND " & tmpPrefixNoPoint & "Ae.LoeschDat IS NULL ", "")
        End Function

        ''' <summary>
        ''' Declared without a type, so the name comes back as Object. It names the same table that
        ''' getSqlBlockCompleteJoinString joins, and the two literals must be changed together.
        ''' </summary>
        Public ReadOnly Property dbTableName()
            Get
                Return "C_HauptUserKonstantenDashboard"
            End Get
        End Property
        ''' <summary>
        ''' Primary key column of the settings row, which is distinct from HptUserKon_HptIdKey, the
        ''' column the join uses to link to the parent row.
        ''' </summary>
        Public ReadOnly Property dbPrimaryFieldName()
            Get
                Return "HptUserKon_IdKey"
            End Get
        End Property

        ''' <summary>
        ''' Builds a new instance, copies the keys by value and copies each settings section through
        ''' its own Clone, so editing a section of the copy leaves the original untouched. The
        ''' general section is replaced by its clone after the two scalar assignments, so the copy
        ''' ends up with the clone's values.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim newClsWorkflowUserDashboard As New clsWorkflowUserDashboard

            newClsWorkflowUserDashboard.IdKey = IdKey
            newClsWorkflowUserDashboard.MainIdKey = MainIdKey
            newClsWorkflowUserDashboard.clsWorkflowUserDashboardGeneral.PinDashboard = Me.clsWorkflowUserDashboardGeneral.PinDashboard
            newClsWorkflowUserDashboard.clsWorkflowUserDashboardGeneral.TimerInterval = Me.clsWorkflowUserDashboardGeneral.TimerInterval
            newClsWorkflowUserDashboard.clsWorkflowUserDashboardGeneral = CType(Me.clsWorkflowUserDashboardGeneral.Clone(), clsWorkflowUserDashboardGeneral)

            ' Each section cloned with Clone must be non-null on the source, or the call throws a
            ' NullReferenceException. Only the calendar dashboard section goes through CloneOrNull
            ' instead.
            newClsWorkflowUserDashboard.clsWorkflowUserDashboardAgreement = clsWorkflowUserDashboardAgreement.Clone()
            newClsWorkflowUserDashboard.clsWorkflowUserDashboardTicket = clsWorkflowUserDashboardTicket.Clone()

            newClsWorkflowUserDashboard.clsWorkflowUserDashboardOther = clsWorkflowUserDashboardOther.Clone()
            newClsWorkflowUserDashboard.clsWorkflowUserDashboardOther2 = clsWorkflowUserDashboardOther2.Clone()
            newClsWorkflowUserDashboard.clsWorkflowUserDashboardOther3 = clsWorkflowUserDashboardOther3.Clone()
            newClsWorkflowUserDashboard.clsWorkflowUserDashboardOther4 = clsWorkflowUserDashboardOther4.Clone()
            newClsWorkflowUserDashboard.clsWorkflowUserCalendar = clsWorkflowUserCalendar.Clone()
            newClsWorkflowUserDashboard.clsWorkflowUserDashboardArticlePriceEdit = clsWorkflowUserDashboardArticlePriceEdit.Clone()
            newClsWorkflowUserDashboard.clsWorkflowUserDashboardCalendar = clsWorkflowUserDashboardCalendar.CloneOrNull()

            newClsWorkflowUserDashboard.CSNewsIndex = CSNewsIndex
            newClsWorkflowUserDashboard.CSNewsBackgroundColor = Me.CSNewsBackgroundColor
            newClsWorkflowUserDashboard.CSNewsDisplayStyle = Me.CSNewsDisplayStyle
            newClsWorkflowUserDashboard.CSNewsUrl = Me.CSNewsUrl
            newClsWorkflowUserDashboard.CSNewsUrlSeen = Me.CSNewsUrlSeen
            newClsWorkflowUserDashboard.CSNewsUrlSeen = Me.CSNewsUrlSeen
            ' When the source has no save info, the copy gets a fresh clsSaveInfo rather than
            ' Nothing, so code that reads the copy's clsSaveInfo always finds an object.
            newClsWorkflowUserDashboard.clsSaveInfo = If(clsSaveInfo Is Nothing, New clsSaveInfo, CType(Me.clsSaveInfo.Clone, clsSaveInfo))

            Clone = newClsWorkflowUserDashboard
        End Function

    End Class

    ''' <summary>
    ''' Per-user calendar settings: working hours, seven weekday flags, and two display settings,
    ''' CommercialAgency and Billing, each with a show type, a calendar-week mode and optional
    ''' colours. Its SQL helpers read from C_HauptUserKonstantenKalender using the same prefix
    ''' scheme as the dashboard block.
    ''' </summary>
    Public Class clsWorkflowUserCalendar
        Implements ICloneable

        ''' <summary>
        ''' IdKey and MainIdKey keep the Long default of 0 until they are set.
        ''' </summary>
        Public IdKey As Long
        Public MainIdKey As Long
        ''' <summary>
        ''' Working hours are kept as text and start empty; nothing in this class parses or checks
        ''' them.
        ''' </summary>
        Public WorkingHours_From As String = ""
        Public WorkingHours_Till As String = ""
        ''' <summary>
        ''' All seven weekday flags start False, so a new instance has no work days until it is
        ''' loaded or set.
        ''' </summary>
        Public WorkWeek_Monday As Boolean = False
        Public WorkWeek_Tuesday As Boolean = False
        Public WorkWeek_Wednesday As Boolean = False
        Public WorkWeek_Thursday As Boolean = False
        Public WorkWeek_Friday As Boolean = False
        Public WorkWeek_Saturday As Boolean = False
        Public WorkWeek_Sunday As Boolean = False
        ''' <summary>
        ''' Defaults to None for the show type and Week for the calendar-week mode; the Billing pair
        ''' below uses the same defaults.
        ''' </summary>
        Public CommercialAgency_ShowType As enumDeliveryShowType = enumDeliveryShowType.None
        Public CommercialAgency_ShowType_CalendarWeek As enumDeliveryShowType_CalendarWeek = enumDeliveryShowType_CalendarWeek.Week
        ''' <summary>
        ''' Nullable, so Nothing means no colour chosen, which is distinct from any Color value.
        ''' Assigning a Nullable(Of Color) copies the value, because both are structures.
        ''' </summary>
        Public CommercialAgency_BackgroundColor As System.Nullable(Of Color)
        Public CommercialAgency_ForeColor As System.Nullable(Of Color)
        Public Billing_ShowType As enumDeliveryShowType = enumDeliveryShowType.None
        Public Billing_ShowType_CalendarWeek As enumDeliveryShowType_CalendarWeek = enumDeliveryShowType_CalendarWeek.Week
        Public Billing_BackgroundColor As System.Nullable(Of Color)
        Public Billing_ForeColor As System.Nullable(Of Color)

        ''' <summary>
        ''' Stays Nothing until assigned; Clone substitutes a new instance in that case.
        ''' </summary>
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Field-by-field copy. Every field except clsSaveInfo is a value type, an enum or an
        ''' immutable string, so the copy shares no mutable state with the source once clsSaveInfo
        ''' is cloned or replaced.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim newClsWorkflowUserCalendar As New clsWorkflowUserCalendar

            newClsWorkflowUserCalendar.IdKey = IdKey
            newClsWorkflowUserCalendar.MainIdKey = MainIdKey

            newClsWorkflowUserCalendar.WorkingHours_From = WorkingHours_From
            newClsWorkflowUserCalendar.WorkingHours_Till = WorkingHours_Till
            newClsWorkflowUserCalendar.WorkWeek_Monday = WorkWeek_Monday
            newClsWorkflowUserCalendar.WorkWeek_Tuesday = WorkWeek_Tuesday
            newClsWorkflowUserCalendar.WorkWeek_Wednesday = WorkWeek_Wednesday
            newClsWorkflowUserCalendar.WorkWeek_Thursday = WorkWeek_Thursday
            newClsWorkflowUserCalendar.WorkWeek_Friday = WorkWeek_Friday
            newClsWorkflowUserCalendar.WorkWeek_Saturday = WorkWeek_Saturday
            newClsWorkflowUserCalendar.WorkWeek_Sunday = WorkWeek_Sunday

            newClsWorkflowUserCalendar.CommercialAgency_ShowType = CommercialAgency_ShowType
            newClsWorkflowUserCalendar.CommercialAgency_ShowType_CalendarWeek = CommercialAgency_ShowType_CalendarWeek
            newClsWorkflowUserCalendar.CommercialAgency_BackgroundColor = CommercialAgency_BackgroundColor
            newClsWorkflowUserCalendar.CommercialAgency_ForeColor = CommercialAgency_ForeColor

            newClsWorkflowUserCalendar.Billing_ShowType = Billing_ShowType
            newClsWorkflowUserCalendar.Billing_ShowType_CalendarWeek = Billing_ShowType_CalendarWeek
            newClsWorkflowUserCalendar.Billing_BackgroundColor = Billing_BackgroundColor
            newClsWorkflowUserCalendar.Billing_ForeColor = Billing_ForeColor

            newClsWorkflowUserCalendar.clsSaveInfo = If(clsSaveInfo Is Nothing, New clsSaveInfo, CType(Me.clsSaveInfo.Clone, clsSaveInfo))

            Clone = newClsWorkflowUserCalendar
        End Function


        ''' <summary>
        ''' Emits each column as prefix.Column AS [prefix.Column], so result column names keep the
        ''' prefix and the dot, and blocks with different prefixes can share one SELECT. For prefix
        ''' "K" the first item is "K.HptUserKon_IdKey AS [K.HptUserKon_IdKey], ". Every item, the
        ''' last one included, ends with a comma and a space, so the caller must append another
        ''' column or remove the trailing separator before FROM.
        ''' </summary>
        Public Shared Function getSqlFieldsString(tmpPrefixNoPoint As String) As String
            Return _
                tmpPrefixNoPoint & ".HptUserKon_IdKey AS [" & tmpPrefixNoPoint & ".HptUserKon_IdKey], " &
                tmpPrefixNoPoint & ".HptUserKon_HptUserIdKey AS [" & tmpPrefixNoPoint & ".HptUserKon_HptUserIdKey], " &
                tmpPrefixNoPoint & ".HptUserKon_Kal_AT_Zeit_Beginn AS [" & tmpPrefixNoPoint & ".HptUserKon_Kal_AT_Zeit_Beginn], " &
                tmpPrefixNoPoint & ".HptUserKon_Kal_AT_Zeit_Ende AS [" & tmpPrefixNoPoint & ".HptUserKon_Kal_AT_Zeit_Ende], " &
                tmpPrefixNoPoint & ".HptUserKon_Kal_AW_Montag AS [" & tmpPrefixNoPoint & ".HptUserKon_Kal_AW_Montag], " &
                tmpPrefixNoPoint & ".HptUserKon_Kal_AW_Dienstag AS [" & tmpPrefixNoPoint & ".HptUserKon_Kal_AW_Dienstag], " &
                tmpPrefixNoPoint & ".HptUserKon_Kal_AW_Mittwoch AS [" & tmpPrefixNoPoint & ".HptUserKon_Kal_AW_Mittwoch], " &
                tmpPrefixNoPoint & ".HptUserKon_Kal_AW_Donnerstag AS [" & tmpPrefixNoPoint & ".HptUserKon_Kal_AW_Donnerstag], " &
                tmpPrefixNoPoint & ".HptUserKon_Kal_AW_Freitag AS [" & tmpPrefixNoPoint & ".HptUserKon_Kal_AW_Freitag], " &
                tmpPrefixNoPoint & ".HptUserKon_Kal_AW_Samstag AS [" & tmpPrefixNoPoint & ".HptUserKon_Kal_AW_Samstag], " &
                tmpPrefixNoPoint & ".HptUserKon_Kal_AW_Sonntag AS [" & tmpPrefixNoPoint & ".HptUserKon_Kal_AW_Sonntag], " &
                tmpPrefixNoPoint & ".HptUserKon_Kal_Hv_AuftragLieferung_AnzeigeArt AS [" & tmpPrefixNoPoint & ".HptUserKon_Kal_Hv_AuftragLieferung_AnzeigeArt], " &
                tmpPrefixNoPoint & ".HptUserKon_Kal_Hv_AuftragLieferung_AnzeigeArt_KW AS [" & tmpPrefixNoPoint & ".HptUserKon_Kal_Hv_AuftragLieferung_AnzeigeArt_KW], " &
                tmpPrefixNoPoint & ".HptUserKon_Kal_Hv_AuftragLieferung_HintergrundFarbe AS [" & tmpPrefixNoPoint & ".HptUserKon_Kal_Hv_AuftragLieferung_HintergrundFarbe], " &
                tmpPrefixNoPoint & ".HptUserKon_Kal_Hv_AuftragLieferung_SchriftFarbe AS [" & tmpPrefixNoPoint & ".HptUserKon_Kal_Hv_AuftragLieferung_SchriftFarbe], " &
                tmpPrefixNoPoint & ".HptUserKon_Kal_Fkt_AuftragLieferung_AnzeigeArt AS [" & tmpPrefixNoPoint & ".HptUserKon_Kal_Fkt_AuftragLieferung_AnzeigeArt], " &
                tmpPrefixNoPoint & ".HptUserKon_Kal_Fkt_AuftragLieferung_AnzeigeArt_KW AS [" & tmpPrefixNoPoint & ".HptUserKon_Kal_Fkt_AuftragLieferung_AnzeigeArt_KW], " &
                tmpPrefixNoPoint & ".HptUserKon_Kal_Fkt_AuftragLieferung_HintergrundFarbe AS [" & tmpPrefixNoPoint & ".HptUserKon_Kal_Fkt_AuftragLieferung_HintergrundFarbe], " &
                tmpPrefixNoPoint & ".HptUserKon_Kal_Fkt_AuftragLieferung_SchriftFarbe AS [" & tmpPrefixNoPoint & ".HptUserKon_Kal_Fkt_AuftragLieferung_SchriftFarbe], "
        End Function
        ''' <summary>
        ''' Same combination as the dashboard helper: own columns first, then save-info columns only
        ''' when getSaveInfo is True. When it is False, the string still ends in ", " from
        ''' getSqlFieldsString.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(tmpPrefixNoPoint As String, getSaveInfo As Boolean) As String
            Return getSqlFieldsString(tmpPrefixNoPoint) & If(getSaveInfo, clsSaveInfo.getSqlFieldsString(tmpPrefixNoPoint), "")
        End Function
        ''' <summary>
        ''' Left-joins the calendar settings table under the given prefix. Rows with a non-null
        ''' LoeschDat are excluded inside the ON clause, so the parent row is kept even when nothing
        ''' matches.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(tmpPrefixNoPoint As String, tmpSourceIdField As String, getSaveInfo As Boolean) As String
            Return "LEFT JOIN C_HauptUserKonstantenKalender AS " & tmpPrefixNoPoint & " ON " & tmpSourceIdField & " = " & tmpPrefixNoPoint & ".HptUserKon_HptIdKey AND " & tmpPrefixNoPoint & ".LoeschDat IS NULL " & getSqlBlockJoinString(tmpPrefixNoPoint, getSaveInfo)
        End Function
        ''' <summary>
        ''' Same shape as the dashboard version: when getSaveInfo is True, adds prefix+"Neu" and
        ''' prefix+"Ae" aliases onto A_Haupt; otherwise returns empty text.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(ByVal tmpPrefixNoPoint As String, ByVal getSaveInfo As Boolean) As String
            Return If(getSaveInfo, "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Neu" &
                                " ON " & tmpPrefixNoPoint & ".NeuHptUserIdKey = " & tmpPrefixNoPoint & "Neu.Hpt_IdKey" &
                                " AND " & tmpPrefixNoPoint & "Neu.LoeschDat IS NULL" &
                                " LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Ae" &
                                " ON " & tmpPrefixNoPoint & ".AeHptUserIdKey = " & tmpPrefixNoPoint & "Ae.Hpt_IdKey" &
                                " AND " & tmpPrefixNoPoint & "Ae.LoeschDat IS NULL ", "")
        End Function

        ''' <summary>
        ''' Must name the same table as getSqlBlockCompleteJoinString; the two literals are
        ''' separate, so changing one requires changing the other.
        ''' </summary>
        Public ReadOnly Property dbTableName()
            Get
                Return "C_HauptUserKonstantenKalender"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName()
            Get
                Return "HptUserKon_IdKey"
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Per-user time-tracking options stored in C_HauptUserKonstantenZeiterfassung. Unlike the
    ''' calendar class, it implements iDatabaseItem, so IdKey, dbTableName and dbPrimaryFieldName
    ''' are properties rather than plain fields.
    ''' </summary>
    Public Class clsWorkflowUserTimeTracking
        Implements ICloneable
        Implements iDatabaseItem


        Public Property IdKey As Long Implements iDatabaseItem.IdKey
        Public MainIdKey As Long
        ''' <summary>
        ''' A new instance starts with the OP combination on and the VoIP combination off.
        ''' </summary>
        Public InCombinationWith_OP As Boolean = True
        Public InCombinationWith_VoIP As Boolean = False

        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Copies the keys and both flags by value, and gives the copy its own clsSaveInfo, a new
        ''' one when the source has none.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim newClsWorkflowUserTimeTracking As New clsWorkflowUserTimeTracking

            newClsWorkflowUserTimeTracking.IdKey = IdKey
            newClsWorkflowUserTimeTracking.MainIdKey = MainIdKey
            newClsWorkflowUserTimeTracking.InCombinationWith_OP = InCombinationWith_OP
            newClsWorkflowUserTimeTracking.InCombinationWith_VoIP = InCombinationWith_VoIP
            newClsWorkflowUserTimeTracking.clsSaveInfo = If(clsSaveInfo Is Nothing, New clsSaveInfo, CType(Me.clsSaveInfo.Clone, clsSaveInfo))

            Return newClsWorkflowUserTimeTracking
        End Function


        ''' <summary>
        ''' Uses the same aliasing scheme as the calendar version with four columns, and the string
        ''' likewise ends in ", ".
        ''' </summary>
        Public Shared Function getSqlFieldsString(tmpPrefixNoPoint As String) As String
            Return _
                tmpPrefixNoPoint & ".HptUserKon_IdKey AS [" & tmpPrefixNoPoint & ".HptUserKon_IdKey], " &
                tmpPrefixNoPoint & ".HptUserKon_HptUserIdKey AS [" & tmpPrefixNoPoint & ".HptUserKon_HptUserIdKey], " &
                tmpPrefixNoPoint & ".HptUserKon_Zt_Kombi_OP AS [" & tmpPrefixNoPoint & ".HptUserKon_Zt_Kombi_OP], " &
                tmpPrefixNoPoint & ".HptUserKon_Zt_Kombi_VoIP AS [" & tmpPrefixNoPoint & ".HptUserKon_Zt_Kombi_VoIP], "
        End Function
        ''' <summary>
        ''' Appends the save-info columns only when getSaveInfo is True.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(tmpPrefixNoPoint As String, getSaveInfo As Boolean) As String
            Return getSqlFieldsString(tmpPrefixNoPoint) & If(getSaveInfo, clsSaveInfo.getSqlFieldsString(tmpPrefixNoPoint), "")
        End Function
        ''' <summary>
        ''' LEFT JOIN onto the time-tracking table that matches the source id against
        ''' HptUserKon_HptIdKey and leaves out rows with a non-null LoeschDat inside the join
        ''' condition.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(tmpPrefixNoPoint As String, tmpSourceIdField As String, getSaveInfo As Boolean) As String
            Return "LEFT JOIN C_HauptUserKonstantenZeiterfassung AS " & tmpPrefixNoPoint & " ON " & tmpSourceIdField & " = " & tmpPrefixNoPoint & ".HptUserKon_HptIdKey AND " & tmpPrefixNoPoint & ".LoeschDat IS NULL " & getSqlBlockJoinString(tmpPrefixNoPoint, getSaveInfo)
        End Function
        ''' <summary>
        ''' Adds the Neu and Ae joins onto A_Haupt for save info, or nothing when getSaveInfo is
        ''' False.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(ByVal tmpPrefixNoPoint As String, ByVal getSaveInfo As Boolean) As String
            Return If(getSaveInfo, "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Neu" &
                                " ON " & tmpPrefixNoPoint & ".NeuHptUserIdKey = " & tmpPrefixNoPoint & "Neu.Hpt_IdKey" &
                                " AND " & tmpPrefixNoPoint & "Neu.LoeschDat IS NULL" &
                                " LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Ae" &
                                " ON " & tmpPrefixNoPoint & ".AeHptUserIdKey = " & tmpPrefixNoPoint & "Ae.Hpt_IdKey" &
                                " AND " & tmpPrefixNoPoint & "Ae.LoeschDat IS NULL ", "")
        End Function

        ''<>Implements interface
        Public Property dbTableName() As String = "C_HauptUserKonstantenZeiterfassung" Implements iDatabaseItem.dbTableName
        ''' <summary>
        ''' Both interface members are auto-properties with initial values, so unlike the read-only
        ''' versions in the other classes they can be reassigned per instance. Clone does not copy
        ''' them, so a clone always starts with these literals.
        ''' </summary>
        Public Property dbPrimaryFieldName() As String = "HptUserKon_IdKey" Implements iDatabaseItem.dbPrimaryFieldName
        ''</>Implements interface
    End Class

    ''' <summary>
    ''' Saved search layout for one display: its group, up to 101 column definitions, the sort
    ''' column and direction, and whether disabled records are listed.
    ''' </summary>
    Public Class clsWorkflowUserSearch
        Implements ICloneable

        ''' <summary>
        ''' Starts at -1 rather than 0; this class never assigns it except when cloning.
        ''' </summary>
        Public IdKey As Long = -1
        Public MainDisplayKey As enumMainDisplayKey = enumMainDisplayKey.None
        Public SearchGroup As SearchGroup_Enum = SearchGroup_Enum.None
        ''' <summary>
        ''' VB array bounds are inclusive, so Columns(100) holds 101 elements, indexes 0 to 100.
        ''' </summary>
        Public Columns(100) As clsColumnsDefinition
        Public SearchColumnSort As Long = 0
        Public SearchSortAscending As Boolean = False
        Public SearchShowDisabledRecords As Boolean = False

        ''' <summary>
        ''' Plain flag that Clone copies; nothing in this class sets it, so callers set and clear it
        ''' themselves.
        ''' </summary>
        Public Changed As Boolean = False

        ''' <summary>
        ''' Fills every slot with a new clsColumnsDefinition, so no element is Nothing after
        ''' construction. The loop runs from 0 to Length - 1, here 0 to 100; a Short counter covers
        ''' that range but would overflow if the array grew past 32767 elements.
        ''' </summary>
        Public Sub New()
            For i As Short = 0 To CShort(Me.Columns.Length - 1)
                Me.Columns(i) = New clsColumnsDefinition
            Next
        End Sub

        ''' <summary>
        ''' The object initializer runs the constructor first, which builds 101 default column
        ''' definitions. It then replaces Columns with an array built from CloneList over the
        ''' source's columns, or with Nothing when the source has none. All other members are copied
        ''' by value, Changed included.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Clone = New clsWorkflowUserSearch With {
                .IdKey = Me.IdKey,
                .MainDisplayKey = Me.MainDisplayKey,
                .SearchGroup = Me.SearchGroup,
                .Columns = If(Me.Columns Is Nothing, Nothing, CloneList(Of clsColumnsDefinition)(Me.Columns).ToArray),
                .SearchColumnSort = Me.SearchColumnSort,
                .SearchSortAscending = Me.SearchSortAscending,
                .SearchShowDisabledRecords = Me.SearchShowDisabledRecords,
                .Changed = Me.Changed
            }
        End Function
        ''' <summary>
        ''' Search settings live in C_HauptUserSubKonstantenSuche with the key HptUserSubKon_IdKey;
        ''' this class builds no SQL of its own.
        ''' </summary>
        Public ReadOnly Property dbTableName()
            Get
                Return "C_HauptUserSubKonstantenSuche"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName()
            Get
                Return "HptUserSubKon_IdKey"
            End Get
        End Property
    End Class
    Partial Public Class clsSearchReportWorkflow
        Implements ICloneable

        ''' <summary>
        ''' Report-workflow search state: three keys by value, with IdKey and ReportIdKey starting
        ''' at -1, plus a set of filter objects.
        ''' </summary>
        Public IdKey As Long = -1
        Public MainDisplayKey As enumMainDisplayKey = enumMainDisplayKey.None
        Public ReportIdKey As Long = -1

        ''' <summary>
        ''' Every filter field starts with a new instance. Replacing one with Nothing would make
        ''' both the Changed getter and Clone throw, because both dereference every filter without a
        ''' check.
        ''' </summary>
        Public clsSearchMainFilter As clsSearchMainFilter = New clsSearchMainFilter
        Public clsSearchSerialFunction As clsSearchSerialFunction = New clsSearchSerialFunction

        ''' <summary>
        ''' The address filter and the CP filter are independent instances of the same type, each
        ''' with its own Changed state.
        ''' </summary>
        Public clsSearchAddressFilter_Address As clsSearchAddressFilter = New clsSearchAddressFilter
        Public clsSearchAddressFilter_CP As clsSearchAddressFilter = New clsSearchAddressFilter
        Public clsSearchMainDocumentFilter As clsSearchMainDocumentFilter = New clsSearchMainDocumentFilter
        Public clsSearchMainDocumentBookingFilter As clsSearchMainDocumentBookingFilter = New clsSearchMainDocumentBookingFilter
        Public clsSearchMainDocumentIncomingPaymentsFilter As clsSearchMainDocumentIncomingPaymentsFilter = New clsSearchMainDocumentIncomingPaymentsFilter
        Public clsSearchAccountMovementFilter As clsSearchAccountMovementFilter = New clsSearchAccountMovementFilter
        Public clsSearchCashRegisterFilter As clsSearchCashRegisterFilter = New clsSearchCashRegisterFilter

        Public clsSearchSalesVolumeFilter_Customer As clsSearchSalesVolumeFilter = New clsSearchSalesVolumeFilter
        Public clsSearchCommunicationFilter As clsSearchCommunicationFilter = New clsSearchCommunicationFilter
        Public clsSearchCustomerAdditionalInfo As clsSearchCustomerAdditionalInfo = New clsSearchCustomerAdditionalInfo
        Public clsSearchCustomerSubDistributorInfo As clsSearchCustomerSubDistributorInfo = New clsSearchCustomerSubDistributorInfo
        Public clsSearchCustomerSubAgentInfo As clsSearchCustomerSubAgentInfo = New clsSearchCustomerSubAgentInfo
        Public clsSearchCustomerSubAssociationInfo As clsSearchCustomerSubAssociationInfo = New clsSearchCustomerSubAssociationInfo
        Public clsSearchContactpersonAdditionalInfo As clsSearchContactpersonAdditionalInfo = New clsSearchContactpersonAdditionalInfo
        Public clsSearchObjectAdditionalInfo As clsSearchObjectAdditionalInfo = New clsSearchObjectAdditionalInfo


        Public clsSearchEventFilter As clsSearchEventFilter = New clsSearchEventFilter
        Public clsSearchReminderFilter As clsSearchReminderFilter = New clsSearchReminderFilter
        Public clsSearchProvisionFilter As clsSearchProvisionFilter = New clsSearchProvisionFilter
        Public clsSearchDunningLetter As clsSearchDunningLetter = New clsSearchDunningLetter
        Public clsSearchFilterArticleAdditionalInfo As clsSearchFilterArticleAdditionalInfo = New clsSearchFilterArticleAdditionalInfo
        Public clsSearchFilterArticleStock As clsSearchFilterArticleStock = New clsSearchFilterArticleStock
        Public clsSearchMainAgreementFilter As clsSearchMainAgreementFilter = New clsSearchMainAgreementFilter
        Public clsSearchMeetingFilter As clsSearchMeetingFilter = New clsSearchMeetingFilter
        ''' <summary>
        ''' Named for inventory but typed as clsSearchArticleBookingFilter; Clone casts back to that
        ''' type.
        ''' </summary>
        Public clsSearchInventoryFilter As clsSearchArticleBookingFilter = New clsSearchArticleBookingFilter

        ''' <summary>
        ''' Unlike the filters, this starts as Nothing, and Clone keeps Nothing in that case instead
        ''' of creating an instance.
        ''' </summary>
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Reading returns True if this object's own flag or any of the 26 filters reports a
        ''' change. VB's Or evaluates every operand, so each filter's Changed getter runs on every
        ''' read. Setting writes only the own flag, so assigning False does not reset the filters.
        ''' Changed can therefore still read True afterwards, for example when only
        ''' clsSearchMeetingFilter.Changed is True.
        ''' </summary>
        Public Property Changed As Boolean
            Set(value As Boolean)
                _Changed = value
            End Set
            Get
                Return _Changed _
                    Or Me.clsSearchMainFilter.Changed _
                    Or Me.clsSearchSerialFunction.Changed _
                    Or Me.clsSearchAddressFilter_Address.Changed _
                     Or Me.clsSearchAddressFilter_CP.Changed _
                    Or Me.clsSearchMainDocumentFilter.Changed _
                    Or Me.clsSearchMainDocumentBookingFilter.Changed _
                    Or Me.clsSearchMainDocumentIncomingPaymentsFilter.Changed _
                    Or Me.clsSearchAccountMovementFilter.Changed _
                    Or Me.clsSearchCashRegisterFilter.Changed _
                    Or Me.clsSearchSalesVolumeFilter_Customer.Changed _
                    Or Me.clsSearchCommunicationFilter.Changed _
                    Or Me.clsSearchCustomerAdditionalInfo.Changed _
                    Or Me.clsSearchCustomerSubDistributorInfo.Changed _
                    Or Me.clsSearchCustomerSubAgentInfo.Changed _
                    Or Me.clsSearchCustomerSubAssociationInfo.Changed _
                    Or Me.clsSearchContactpersonAdditionalInfo.Changed _
                    Or Me.clsSearchObjectAdditionalInfo.Changed _
                    Or Me.clsSearchEventFilter.Changed _
                    Or Me.clsSearchReminderFilter.Changed _
                    Or Me.clsSearchProvisionFilter.Changed _
                    Or Me.clsSearchDunningLetter.Changed _
                    Or Me.clsSearchFilterArticleAdditionalInfo.Changed _
                    Or Me.clsSearchFilterArticleStock.Changed _
                    Or Me.clsSearchMainAgreementFilter.Changed _
                    Or Me.clsSearchMeetingFilter.Changed _
                    Or Me.clsSearchInventoryFilter.Changed
            End Get
        End Property
        ''' <summary>
        ''' Backing field for the object's own part of Changed. Clone does not copy it, so a clone's
        ''' own flag starts False and its Changed value depends only on its cloned filters.
        ''' </summary>
        Dim _Changed As Boolean = False

        ''' <summary>
        ''' Copies the three keys by value and each filter through its own Clone, cast back to its
        ''' declared type, so edits to the copy's filters do not reach the original.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim newClsSearchReportWorkflowCopy As New clsSearchReportWorkflow()
            newClsSearchReportWorkflowCopy.IdKey = Me.IdKey
            newClsSearchReportWorkflowCopy.MainDisplayKey = Me.MainDisplayKey
            newClsSearchReportWorkflowCopy.ReportIdKey = Me.ReportIdKey

            newClsSearchReportWorkflowCopy.clsSearchMainFilter = CType(Me.clsSearchMainFilter.Clone(), clsSearchMainFilter)
            newClsSearchReportWorkflowCopy.clsSearchSerialFunction = CType(Me.clsSearchSerialFunction.Clone(), clsSearchSerialFunction)

            newClsSearchReportWorkflowCopy.clsSearchAddressFilter_Address = CType(Me.clsSearchAddressFilter_Address.Clone(), clsSearchAddressFilter)
            newClsSearchReportWorkflowCopy.clsSearchAddressFilter_CP = CType(Me.clsSearchAddressFilter_CP.Clone(), clsSearchAddressFilter)
            newClsSearchReportWorkflowCopy.clsSearchMainDocumentFilter = CType(Me.clsSearchMainDocumentFilter.Clone(), clsSearchMainDocumentFilter)
            newClsSearchReportWorkflowCopy.clsSearchMainDocumentBookingFilter = CType(Me.clsSearchMainDocumentBookingFilter.Clone(), clsSearchMainDocumentBookingFilter)
            newClsSearchReportWorkflowCopy.clsSearchMainDocumentIncomingPaymentsFilter = CType(Me.clsSearchMainDocumentIncomingPaymentsFilter.Clone(), clsSearchMainDocumentIncomingPaymentsFilter)
            newClsSearchReportWorkflowCopy.clsSearchAccountMovementFilter = CType(Me.clsSearchAccountMovementFilter.Clone(), clsSearchAccountMovementFilter)

            newClsSearchReportWorkflowCopy.clsSearchCashRegisterFilter = CType(Me.clsSearchCashRegisterFilter.Clone(), clsSearchCashRegisterFilter)
            newClsSearchReportWorkflowCopy.clsSearchSalesVolumeFilter_Customer = CType(Me.clsSearchSalesVolumeFilter_Customer.Clone(), clsSearchSalesVolumeFilter)
            newClsSearchReportWorkflowCopy.clsSearchCommunicationFilter = CType(Me.clsSearchCommunicationFilter.Clone(), clsSearchCommunicationFilter)
            newClsSearchReportWorkflowCopy.clsSearchCustomerAdditionalInfo = CType(Me.clsSearchCustomerAdditionalInfo.Clone(), clsSearchCustomerAdditionalInfo)
            newClsSearchReportWorkflowCopy.clsSearchCustomerSubDistributorInfo = CType(Me.clsSearchCustomerSubDistributorInfo.Clone, clsSearchCustomerSubDistributorInfo)
            newClsSearchReportWorkflowCopy.clsSearchCustomerSubAgentInfo = CType(Me.clsSearchCustomerSubAgentInfo.Clone, clsSearchCustomerSubAgentInfo)
            newClsSearchReportWorkflowCopy.clsSearchCustomerSubAssociationInfo = CType(Me.clsSearchCustomerSubAssociationInfo.Clone, clsSearchCustomerSubAssociationInfo)
            newClsSearchReportWorkflowCopy.clsSearchContactpersonAdditionalInfo = CType(Me.clsSearchContactpersonAdditionalInfo.Clone(), clsSearchContactpersonAdditionalInfo)
            newClsSearchReportWorkflowCopy.clsSearchObjectAdditionalInfo = CType(Me.clsSearchObjectAdditionalInfo.Clone(), clsSearchObjectAdditionalInfo)

            newClsSearchReportWorkflowCopy.clsSearchEventFilter = CType(Me.clsSearchEventFilter.Clone(), clsSearchEventFilter)
            newClsSearchReportWorkflowCopy.clsSearchReminderFilter = CType(Me.clsSearchReminderFilter.Clone(), clsSearchReminderFilter)
            newClsSearchReportWorkflowCopy.clsSearchProvisionFilter = CType(Me.clsSearchProvisionFilter.Clone(), clsSearchProvisionFilter)
            newClsSearchReportWorkflowCopy.clsSearchDunningLetter = CType(Me.clsSearchDunningLetter.Clone(), clsSearchDunningLetter)
            newClsSearchReportWorkflowCopy.clsSearchFilterArticleAdditionalInfo = CType(Me.clsSearchFilterArticleAdditionalInfo.Clone(), clsSearchFilterArticleAdditionalInfo)
            newClsSearchReportWorkflowCopy.clsSearchFilterArticleStock = CType(Me.clsSearchFilterArticleStock.Clone(), clsSearchFilterArticleStock)
            newClsSearchReportWorkflowCopy.clsSearchMainAgreementFilter = CType(Me.clsSearchMainAgreementFilter.Clone, clsSearchMainAgreementFilter)
            newClsSearchReportWorkflowCopy.clsSearchMeetingFilter = CType(Me.clsSearchMeetingFilter.Clone, clsSearchMeetingFilter)
            newClsSearchReportWorkflowCopy.clsSearchInventoryFilter = CType(Me.clsSearchInventoryFilter.Clone(), clsSearchArticleBookingFilter)
            newClsSearchReportWorkflowCopy.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, CType(Me.clsSaveInfo.Clone(), clsSaveInfo))

            Return newClsSearchReportWorkflowCopy
        End Function

    End Class

#End Region

End Class
