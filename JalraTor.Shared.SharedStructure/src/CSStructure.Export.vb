' Holds the data objects for an export job and the SQL text used to load them, plus a colour
' holder and a table/key descriptor. clsExportInput carries the filter settings of one export, and
' clsExportResult carries the outcome of a run. clsExportDownload pairs the two and combines their
' SQL helpers into one SELECT field list and one JOIN chain over the ZW_Export and
' ZW_ExportErgebnis tables. Each SQL helper builds its text from a caller-given table alias, so
' the field, join and FROM parts of one query must be built with matching aliases. Every Clone
' builds a new object and clones the nested objects it can, so a copy can be edited apart from its
' source.
Partial Public Class CSStructure


#Region "Export"

    ''' <summary>
    ''' Filter settings for one export, kept in the ZW_Export table whose name and key column the
    ''' dbTableName and dbPrimaryFieldName properties return.
    ''' </summary>
    Public Class clsExportInput
        Implements ICloneable

        ''' <summary>
        ''' Starts at -1 rather than 0, so a new object never carries a key that looks like a real
        ''' row.
        ''' </summary>
        Public IdKey As Long = -1
        Public ExportType As Integer = -1

        Public AssociationCategory01 As Boolean = False
        Public AssociationCategory02 As Boolean = False
        Public AssociationCategory03 As Boolean = False
        Public AssociationCategory04 As Boolean = False
        Public AssociationCategory05 As Boolean = False
        Public AssociationCategory06 As Boolean = False
        Public AssociationCategory07 As Boolean = False
        Public AssociationCategory08 As Boolean = False
        Public AssociationCategory09 As Boolean = False
        Public AssociationCategory10 As Boolean = False


        Public AssociationSelection As String = ""
        Public CostCentre_SelectedBlock As String = ""

        Public clsSQLSelectDefinition_Agent As New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_Distributor As New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_Association As New clsSQLSelectDefinition
        Public clsSQLSelectDefinition_State As New clsSQLSelectDefinition


        ''' <summary>
        ''' Nullable, so each of these four filters has a third state, Nothing, beside True and
        ''' False.
        ''' </summary>
        Public DistributorActive As Boolean? = Nothing
        Public CustomerDistributorinfoActive As Boolean? = Nothing
        Public DispoQuit As Boolean? = Nothing
        Public MORERelevant As Boolean? = Nothing

        Public SalesVolume_Select As Boolean = False
        ''' <summary>
        ''' Nothing on a Decimal is 0 in Visual Basic, so every From/To pair in this class starts as
        ''' the range 0 to 0, which can't be told apart from a range the user set to 0.
        ''' </summary>
        Public SalesVolume_From As Decimal = Nothing
        Public SalesVolume_To As Decimal = Nothing
        Public SalesVolume_Date_From As New clsCSDate
        Public SalesVolume_Date_To As New clsCSDate

        Public SalesArea_Select As Boolean = False
        Public SalesArea_From As Decimal = Nothing
        Public SalesArea_To As Decimal = Nothing

        Public SalesAreaCovered_Select As Boolean = False
        Public SalesAreaCovered_From As Decimal = Nothing
        Public SalesAreaCovered_To As Decimal = Nothing

        Public SalesAreaOther1_Select As Boolean = False
        Public SalesAreaOther1_From As Decimal = Nothing
        Public SalesAreaOther1_To As Decimal = Nothing

        Public SalesAreaOther2_Select As Boolean = False
        Public SalesAreaOther2_From As Decimal = Nothing
        Public SalesAreaOther2_To As Decimal = Nothing

        Public PostCode_Select As Boolean = False
        Public PostCode_Selection As String = ""

        Public VisitReportContainment_Select As Boolean = False
        Public VisitReportContainment_From As String = ""
        Public VisitReportContainment_To As String = ""
        ''' <summary>
        ''' Has no initializer, so it starts as False like the flags above it.
        ''' </summary>
        Public VisitReportContainmentActYear As Boolean

        Public PeriodSalesSum_From As New clsCSDate
        Public PeriodSalesSum_To As New clsCSDate

        Public WithoutSales_Select As Boolean = False

        Public RepeatPeriodically As Boolean = False

        Public Description As String = ""

        ''' <summary>
        ''' Left as Nothing until assigned, unlike the nested objects above, which are created with
        ''' New; Clone guards against it being Nothing.
        ''' </summary>
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Copies plain and nullable fields by assignment and fills each nested select definition
        ''' and date with the result of its own Clone call, so changing the copy's filters does not
        ''' reach the source through shared objects. Returns Object, so callers cast to
        ''' clsExportInput.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim returnClass As New clsExportInput

            With returnClass
                .IdKey = IdKey
                .ExportType = ExportType
                .AssociationCategory01 = AssociationCategory01
                .AssociationCategory02 = AssociationCategory02
                .AssociationCategory03 = AssociationCategory03
                .AssociationCategory04 = AssociationCategory04
                .AssociationCategory05 = AssociationCategory05
                .AssociationCategory06 = AssociationCategory06
                .AssociationCategory07 = AssociationCategory07
                .AssociationCategory08 = AssociationCategory08
                .AssociationCategory09 = AssociationCategory09
                .AssociationCategory10 = AssociationCategory10
                .AssociationSelection = AssociationSelection
                .CostCentre_SelectedBlock = CostCentre_SelectedBlock

                .clsSQLSelectDefinition_Agent = clsSQLSelectDefinition_Agent.Clone
                .clsSQLSelectDefinition_Distributor = clsSQLSelectDefinition_Distributor.Clone
                .clsSQLSelectDefinition_Association = clsSQLSelectDefinition_Association.Clone
                .clsSQLSelectDefinition_State = clsSQLSelectDefinition_State.Clone

                .DistributorActive = DistributorActive
                .CustomerDistributorinfoActive = CustomerDistributorinfoActive
                .DispoQuit = DispoQuit
                .MORERelevant = MORERelevant
                .SalesVolume_Select = SalesVolume_Select
                .SalesVolume_From = SalesVolume_From
                .SalesVolume_To = SalesVolume_To
                .SalesVolume_Date_From = SalesVolume_Date_From.Clone()
                .SalesVolume_Date_To = SalesVolume_Date_To.Clone()
                .SalesArea_Select = SalesArea_Select
                .SalesArea_From = SalesArea_From
                .SalesArea_To = SalesArea_To
                .SalesAreaCovered_Select = SalesAreaCovered_Select
                .SalesAreaCovered_From = SalesAreaCovered_From
                .SalesAreaCovered_To = SalesAreaCovered_To
                .SalesAreaOther1_Select = SalesAreaOther1_Select
                .SalesAreaOther1_From = SalesAreaOther1_From
                .SalesAreaOther1_To = SalesAreaOther1_To
                .SalesAreaOther2_Select = SalesAreaOther2_Select
                .SalesAreaOther2_From = SalesAreaOther2_From
                .SalesAreaOther2_To = SalesAreaOther2_To
                .PostCode_Select = PostCode_Select
                .PostCode_Selection = PostCode_Selection
                .VisitReportContainment_Select = VisitReportContainment_Select
                .VisitReportContainment_From = VisitReportContainment_From
                .VisitReportContainment_To = VisitReportContainment_To
                .VisitReportContainmentActYear = VisitReportContainmentActYear
                .PeriodSalesSum_From = PeriodSalesSum_From.Clone()
                .PeriodSalesSum_To = PeriodSalesSum_To.Clone()
                .WithoutSales_Select = WithoutSales_Select
                .RepeatPeriodically = RepeatPeriodically
                .Description = Description

                ' clsSaveInfo is the only nested member that may be Nothing, so it is cloned only
                ' when present and the copy otherwise keeps Nothing.
                .clsSaveInfo = If(Me.clsSaveInfo IsNot Nothing, Me.clsSaveInfo.Clone(), Nothing)
            End With

            Return returnClass
        End Function


        ''' <summary>
        ''' Builds the SELECT field list for ZW_Export under the given table alias, giving each
        ''' column an alias in brackets that keeps the prefix, so result columns stay apart when
        ''' several tables with like column names are joined. Example: prefix "Exp" gives
        ''' "Exp.ZW_Exp_IdKey AS [Exp.ZW_Exp_IdKey], " for the first column.
        ''' </summary>
        Public Shared Function getSqlFieldsString(tmpPrefixNoPoint As String) As String
            Dim sqlstr As String

            ' The text ends with a comma and space, so further field lists can be appended
            ' directly; whatever is appended last to a SELECT has to account for that trailing
            ' separator.
            sqlstr = tmpPrefixNoPoint & ".ZW_Exp_IdKey AS [" & tmpPrefixNoPoint & ".ZW_Exp_IdKey], " &
                tmpPrefixNoPoint & ".ZW_Exp_ExportArt AS [" & tmpPrefixNoPoint & ".ZW_Exp_ExportArt], " &
                tmpPrefixNoPoint & ".ZW_Exp_VbKat01 AS [" & tmpPrefixNoPoint & ".ZW_Exp_VbKat01], " &
                tmpPrefixNoPoint & ".ZW_Exp_VbKat02 AS [" & tmpPrefixNoPoint & ".ZW_Exp_VbKat02], " &
                tmpPrefixNoPoint & ".ZW_Exp_VbKat03 AS [" & tmpPrefixNoPoint & ".ZW_Exp_VbKat03], " &
                tmpPrefixNoPoint & ".ZW_Exp_VbKat04 AS [" & tmpPrefixNoPoint & ".ZW_Exp_VbKat04], " &
                tmpPrefixNoPoint & ".ZW_Exp_VbKat05 AS [" & tmpPrefixNoPoint & ".ZW_Exp_VbKat05], " &
                tmpPrefixNoPoint & ".ZW_Exp_VbKat06 AS [" & tmpPrefixNoPoint & ".ZW_Exp_VbKat06], " &
                tmpPrefixNoPoint & ".ZW_Exp_VbKat07 AS [" & tmpPrefixNoPoint & ".ZW_Exp_VbKat07], " &
                tmpPrefixNoPoint & ".ZW_Exp_VbKat08 AS [" & tmpPrefixNoPoint & ".ZW_Exp_VbKat08], " &
                tmpPrefixNoPoint & ".ZW_Exp_VbKat09 AS [" & tmpPrefixNoPoint & ".ZW_Exp_VbKat09], " &
                tmpPrefixNoPoint & ".ZW_Exp_VbKat10 AS [" & tmpPrefixNoPoint & ".ZW_Exp_VbKat10], " &
                tmpPrefixNoPoint & ".ZW_Exp_VbBezeichnung AS [" & tmpPrefixNoPoint & ".ZW_Exp_VbBezeichnung], " &
                tmpPrefixNoPoint & ".ZW_Exp_Kst_Selection AS [" & tmpPrefixNoPoint & ".ZW_Exp_Kst_Selection], " &
                tmpPrefixNoPoint & ".ZW_Exp_Vt_Select AS [" & tmpPrefixNoPoint & ".ZW_Exp_Vt_Select], " &
                tmpPrefixNoPoint & ".ZW_Exp_Vt_Negative AS [" & tmpPrefixNoPoint & ".ZW_Exp_Vt_Negative], " &
                tmpPrefixNoPoint & ".ZW_Exp_Vt_Selection AS [" & tmpPrefixNoPoint & ".ZW_Exp_Vt_Selection], " &
                tmpPrefixNoPoint & ".ZW_Exp_Lf_Select AS [" & tmpPrefixNoPoint & ".ZW_Exp_Lf_Select], " &
                tmpPrefixNoPoint & ".ZW_Exp_Lf_Negative AS [" & tmpPrefixNoPoint & ".ZW_Exp_Lf_Negative], " &
                tmpPrefixNoPoint & ".ZW_Exp_Lf_Selection AS [" & tmpPrefixNoPoint & ".ZW_Exp_Lf_Selection], " &
                tmpPrefixNoPoint & ".ZW_Exp_Vb_Select AS [" & tmpPrefixNoPoint & ".ZW_Exp_Vb_Select], " &
                tmpPrefixNoPoint & ".ZW_Exp_Vb_Negative AS [" & tmpPrefixNoPoint & ".ZW_Exp_Vb_Negative], " &
                tmpPrefixNoPoint & ".ZW_Exp_Vb_Selection AS [" & tmpPrefixNoPoint & ".ZW_Exp_Vb_Selection], " &
                tmpPrefixNoPoint & ".ZW_Exp_Lnd_Select AS [" & tmpPrefixNoPoint & ".ZW_Exp_Lnd_Select], " &
                tmpPrefixNoPoint & ".ZW_Exp_Lnd_Negative AS [" & tmpPrefixNoPoint & ".ZW_Exp_Lnd_Negative], " &
                tmpPrefixNoPoint & ".ZW_Exp_Lnd_Selection AS [" & tmpPrefixNoPoint & ".ZW_Exp_Lnd_Selection], " &
                tmpPrefixNoPoint & ".ZW_Exp_LfAktiv AS [" & tmpPrefixNoPoint & ".ZW_Exp_LfAktiv], " &
                tmpPrefixNoPoint & ".ZW_Exp_KdLfIAktiv AS [" & tmpPrefixNoPoint & ".ZW_Exp_KdLfIAktiv], " &
                tmpPrefixNoPoint & ".ZW_Exp_DispoGekuendigt AS [" & tmpPrefixNoPoint & ".ZW_Exp_DispoGekuendigt], " &
                tmpPrefixNoPoint & ".ZW_Exp_MoreRelevant AS [" & tmpPrefixNoPoint & ".ZW_Exp_MoreRelevant], " &
                tmpPrefixNoPoint & ".ZW_Exp_VkFlaeche_Select AS [" & tmpPrefixNoPoint & ".ZW_Exp_VkFlaeche_Select], " &
                tmpPrefixNoPoint & ".ZW_Exp_VkFlaeche_Von AS [" & tmpPrefixNoPoint & ".ZW_Exp_VkFlaeche_Von], " &
                tmpPrefixNoPoint & ".ZW_Exp_VkFlaeche_Bis AS [" & tmpPrefixNoPoint & ".ZW_Exp_VkFlaeche_Bis], " &
                tmpPrefixNoPoint & ".ZW_Exp_Flaeche_Ueberdacht_Select AS [" & tmpPrefixNoPoint & ".ZW_Exp_Flaeche_Ueberdacht_Select], " &
                tmpPrefixNoPoint & ".ZW_Exp_Flaeche_Ueberdacht_Von AS [" & tmpPrefixNoPoint & ".ZW_Exp_Flaeche_Ueberdacht_Von], " &
                tmpPrefixNoPoint & ".ZW_Exp_Flaeche_Ueberdacht_Bis AS [" & tmpPrefixNoPoint & ".ZW_Exp_Flaeche_Ueberdacht_Bis], " &
                tmpPrefixNoPoint & ".ZW_Exp_Flaeche_Gartencenter_Select AS [" & tmpPrefixNoPoint & ".ZW_Exp_Flaeche_Gartencenter_Select], " &
                tmpPrefixNoPoint & ".ZW_Exp_Flaeche_Gartencenter_Von AS [" & tmpPrefixNoPoint & ".ZW_Exp_Flaeche_Gartencenter_Von], " &
                tmpPrefixNoPoint & ".ZW_Exp_Flaeche_Gartencenter_Bis AS [" & tmpPrefixNoPoint & ".ZW_Exp_Flaeche_Gartencenter_Bis], " &
                tmpPrefixNoPoint & ".ZW_Exp_Flaeche_Sonstiges_Select AS [" & tmpPrefixNoPoint & ".ZW_Exp_Flaeche_Sonstiges_Select], " &
                tmpPrefixNoPoint & ".ZW_Exp_Flaeche_Sonstiges_Von AS [" & tmpPrefixNoPoint & ".ZW_Exp_Flaeche_Sonstiges_Von], " &
                tmpPrefixNoPoint & ".ZW_Exp_Flaeche_Sonstiges_Bis AS [" & tmpPrefixNoPoint & ".ZW_Exp_Flaeche_Sonstiges_Bis], " &
                tmpPrefixNoPoint & ".ZW_Exp_PLZ_Select AS [" & tmpPrefixNoPoint & ".ZW_Exp_PLZ_Select], " &
                tmpPrefixNoPoint & ".ZW_Exp_PLZ_Selection AS [" & tmpPrefixNoPoint & ".ZW_Exp_PLZ_Selection], " &
                tmpPrefixNoPoint & ".ZW_Exp_Auswahl_BesuchsberichtEingrenzung AS [" & tmpPrefixNoPoint & ".ZW_Exp_Auswahl_BesuchsberichtEingrenzung], " &
                tmpPrefixNoPoint & ".ZW_Exp_Auswahl_BesuchsberichtEingrenzung_Von AS [" & tmpPrefixNoPoint & ".ZW_Exp_Auswahl_BesuchsberichtEingrenzung_Von], " &
                tmpPrefixNoPoint & ".ZW_Exp_Auswahl_BesuchsberichtEingrenzung_Bis AS [" & tmpPrefixNoPoint & ".ZW_Exp_Auswahl_BesuchsberichtEingrenzung_Bis], " &
                tmpPrefixNoPoint & ".ZW_Exp_Auswahl_BesuchsberichtEingrenzung_NurAktJahr AS [" & tmpPrefixNoPoint & ".ZW_Exp_Auswahl_BesuchsberichtEingrenzung_NurAktJahr], " &
                tmpPrefixNoPoint & ".ZW_Exp_Umsatz_Select AS [" & tmpPrefixNoPoint & ".ZW_Exp_Umsatz_Select], " &
                tmpPrefixNoPoint & ".ZW_Exp_Umsatz_Von AS [" & tmpPrefixNoPoint & ".ZW_Exp_Umsatz_Von], " &
                tmpPrefixNoPoint & ".ZW_Exp_Umsatz_Bis AS [" & tmpPrefixNoPoint & ".ZW_Exp_Umsatz_Bis], " &
                tmpPrefixNoPoint & ".ZW_Exp_Umsatz_Zeitraum_Von AS [" & tmpPrefixNoPoint & ".ZW_Exp_Umsatz_Zeitraum_Von], " &
                tmpPrefixNoPoint & ".ZW_Exp_Umsatz_Zeitraum_Bis AS [" & tmpPrefixNoPoint & ".ZW_Exp_Umsatz_Zeitraum_Bis], " &
                tmpPrefixNoPoint & ".ZW_Exp_Zr_Von AS [" & tmpPrefixNoPoint & ".ZW_Exp_Zr_Von], " &
                tmpPrefixNoPoint & ".ZW_Exp_Zr_Bis AS [" & tmpPrefixNoPoint & ".ZW_Exp_Zr_Bis], " &
                tmpPrefixNoPoint & ".ZW_Exp_Auswahl_KleineListeOhneUmsatz AS [" & tmpPrefixNoPoint & ".ZW_Exp_Auswahl_KleineListeOhneUmsatz], " &
                tmpPrefixNoPoint & ".ZW_Exp_Periodisch AS [" & tmpPrefixNoPoint & ".ZW_Exp_Periodisch], " &
                tmpPrefixNoPoint & ".ZW_Exp_Dateiname AS [" & tmpPrefixNoPoint & ".ZW_Exp_Dateiname], "

            Return sqlstr
        End Function
        ''' <summary>
        ''' Appends the clsSaveInfo columns under the same alias only when getSaveInfo is True;
        ''' otherwise the result equals getSqlFieldsString alone.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(tmpPrefixNoPoint As String, getSaveInfo As Boolean) As String
            Return getSqlFieldsString(tmpPrefixNoPoint) & If(getSaveInfo, clsSaveInfo.getSqlFieldsString(tmpPrefixNoPoint), "")
        End Function
        ''' <summary>
        ''' With getSaveInfo True, returns two LEFT JOINs to A_Haupt that match the row's
        ''' NeuHptUserIdKey and AeHptUserIdKey to Hpt_IdKey and skip A_Haupt rows whose LoeschDat is
        ''' set. The join aliases come from the prefix: "Exp" gives ExpNeu and ExpAe. Because they
        ''' are LEFT JOINs, an export row stays in the result when no user matches. With getSaveInfo
        ''' False, the result is an empty string.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(tmpPrefixNoPoint As String, getSaveInfo As Boolean) As String
            Dim sqlstr As New Text.StringBuilder

            sqlstr.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Neu ON " & tmpPrefixNoPoint & ".NeuHptUserIdKey = " & tmpPrefixNoPoint & "Neu.Hpt_IdKey AND " & tmpPrefixNoPoint & "Neu.LoeschDat IS NULL LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Ae ON " & tmpPrefixNoPoint & ".AeHptUserIdKey = " & tmpPrefixNoPoint & "Ae.Hpt_IdKey AND " & tmpPrefixNoPoint & "Ae.LoeschDat IS NULL ", ""))

            Return sqlstr.ToString
        End Function

        ''' <summary>
        ''' Joins ZW_Export into an existing query under alias prefix, matching tmpSourceIdField to
        ''' the export key and leaving out export rows whose LoeschDat is set, then appends the
        ''' save-info joins for the same alias. Example: prefix "Exp" and field "X.ExpId" give "LEFT
        ''' JOIN ZW_Export As Exp On X.ExpId = Exp.Zw_Exp_IdKey And Exp.LoeschDat Is NULL ".
        ''' tmpSourceIdField is inserted as written, so it must already carry its own table alias.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(prefix As String, tmpSourceIdField As String, getVolume As Boolean, getSaveInfo As Boolean) As String
            Dim sqlstr As New Text.StringBuilder

            sqlstr.Append("LEFT JOIN ZW_Export As " & prefix & " On " & tmpSourceIdField & " = " & prefix & ".Zw_Exp_IdKey And " & prefix & ".LoeschDat Is NULL ")
            sqlstr.Append(getSqlBlockJoinString(prefix, getSaveInfo))

            Return sqlstr.ToString
        End Function

        ''' <summary>
        ''' Declared without a type, so it returns Object; it is an instance property although the
        ''' value is the same for every object.
        ''' </summary>
        Public ReadOnly Property dbTableName
            Get
                Return "ZW_Export"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "ZW_Exp_IdKey"
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Outcome of one export run, stored in ZW_ExportErgebnis and linked to its export through the
    ''' ZW_ExpErg_ExpIdKey column.
    ''' </summary>
    Public Class clsExportResult
        Implements ICloneable

        Public IdKey As Long = -1
        Public ErrorText As String = ""
        ''' <summary>
        ''' Starts at 0, and its date StateUpdate is a separate object that is kept with it.
        ''' </summary>
        Public State As Integer = 0
        Public StateUpdate As New clsCSDate

        Public ExecuteOn As New clsCSDate

        ''' <summary>
        ''' Nothing until a result is loaded; getSqlFieldsString only selects the matching column
        ''' when asked, so a loaded object can still hold Nothing here.
        ''' </summary>
        Public Result As Byte() = Nothing

        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' The two dates and clsSaveInfo are cloned, but Result is copied as an array reference, so
        ''' the copy and the source share the same byte array, and writing into its elements shows
        ''' in both.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim returnClass As New clsExportResult

            With returnClass
                .IdKey = IdKey
                .ErrorText = ErrorText
                .State = State
                .StateUpdate = StateUpdate.Clone()
                .ExecuteOn = ExecuteOn.Clone()
                .Result = Result
                .clsSaveInfo = If(Me.clsSaveInfo IsNot Nothing, Me.clsSaveInfo.Clone(), Nothing)
            End With

            Return returnClass
        End Function

        ''' <summary>
        ''' Always selects the six key, status and date columns. The ZW_ExpErg_Datei column is added
        ''' only when getResult is True, so lists and overviews can load results without that
        ''' column. Like the input list, the text ends with a comma and space.
        ''' </summary>
        Public Shared Function getSqlFieldsString(tmpPrefixNoPoint As String, getResult As Boolean) As String
            Dim tmpSql As String

            tmpSql = tmpPrefixNoPoint & ".ZW_ExpErg_IdKey AS [" & tmpPrefixNoPoint & ".ZW_ExpErg_IdKey], " &
                    tmpPrefixNoPoint & ".ZW_ExpErg_ExpIdKey AS [" & tmpPrefixNoPoint & ".ZW_ExpErg_ExpIdKey], " &
                    tmpPrefixNoPoint & ".ZW_ExpErg_SVR_Fehlertext AS [" & tmpPrefixNoPoint & ".ZW_ExpErg_SVR_Fehlertext], " &
                    tmpPrefixNoPoint & ".ZW_ExpErg_SVR_Status AS [" & tmpPrefixNoPoint & ".ZW_ExpErg_SVR_Status], " &
                    tmpPrefixNoPoint & ".ZW_ExpErg_SVR_StatusVom AS [" & tmpPrefixNoPoint & ".ZW_ExpErg_SVR_StatusVom], " &
                    tmpPrefixNoPoint & ".ZW_ExpErg_SVR_DurchgefuehrtAm AS [" & tmpPrefixNoPoint & ".ZW_ExpErg_SVR_DurchgefuehrtAm], "


            If getResult Then
                tmpSql &= tmpPrefixNoPoint & ".ZW_ExpErg_Datei AS [" & tmpPrefixNoPoint & ".ZW_ExpErg_Datei], "
            End If

            Return tmpSql
        End Function
        ''' <summary>
        ''' Adds the clsSaveInfo columns under the same alias after the result fields, and only when
        ''' getSaveInfo is True.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(tmpPrefixNoPoint As String, getResult As Boolean, getSaveInfo As Boolean) As String

            Return getSqlFieldsString(tmpPrefixNoPoint, getResult) & If(getSaveInfo, clsSaveInfo.getSqlFieldsString(tmpPrefixNoPoint), "")
        End Function

        ''' <summary>
        ''' Builds the same pair of A_Haupt LEFT JOINs as the input class, aliased prefix+"Neu" and
        ''' prefix+"Ae", or an empty string when getSaveInfo is False.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(tmpPrefixNoPoint As String, getSaveInfo As Boolean) As String
            Dim tmpSql As New Text.StringBuilder

            tmpSql.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Neu ON " & tmpPrefixNoPoint & ".NeuHptUserIdKey = " & tmpPrefixNoPoint & "Neu.Hpt_IdKey AND " & tmpPrefixNoPoint & "Neu.LoeschDat IS NULL LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Ae ON " & tmpPrefixNoPoint & ".AeHptUserIdKey = " & tmpPrefixNoPoint & "Ae.Hpt_IdKey AND " & tmpPrefixNoPoint & "Ae.LoeschDat IS NULL ", ""))


            Return tmpSql.ToString
        End Function

        Public ReadOnly Property dbTableName
            Get
                Return "ZW_ExportErgebnis"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "ZW_ExpErg_IdKey"
            End Get
        End Property
    End Class
    ''' <summary>
    ''' Pairs one export definition with one result row. The New initializers mean both members
    ''' exist on a fresh object, and Clone relies on that because it calls Clone on each without a
    ''' check.
    ''' </summary>
    Public Class clsExportDownload
        Implements ICloneable

        Public clsExportInput As New clsExportInput
        Public clsExportResult As New clsExportResult

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim returnClass As New clsExportDownload

            With returnClass
                .clsExportInput = clsExportInput.Clone
                .clsExportResult = clsExportResult.Clone
            End With

            Return returnClass
        End Function

        ''' <summary>
        ''' The input fields use the caller's alias, while the result fields always use the fixed
        ''' alias "ZW_ExpErg", which is the alias getSqlBlockJoinString gives to ZW_ExportErgebnis.
        ''' The two strings must be used together in one query, with the caller's alias naming
        ''' ZW_Export in its FROM clause.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(tmpPrefixNoPoint As String, getResult As Boolean, getSaveInfo As Boolean) As String
            Return clsExportInput.getSqlBlockFieldsString(tmpPrefixNoPoint, getSaveInfo) & clsExportResult.getSqlBlockFieldsString("ZW_ExpErg", getResult, getSaveInfo)
        End Function

        ''' <summary>
        ''' Returns joins only. The ZW_Export table itself must already be in the query under
        ''' tmpPrefixNoPoint, because the result join refers to tmpPrefixNoPoint.ZW_Exp_IdKey. The
        ''' order is the input's save-info joins, then the result table, then the result's save-info
        ''' joins, so each join comes after the table it refers to.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(tmpPrefixNoPoint As String, getSaveInfo As Boolean) As String
            Dim tmpSql As New Text.StringBuilder

            If getSaveInfo Then
                tmpSql.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Neu ON " & tmpPrefixNoPoint & ".NeuHptUserIdKey = " & tmpPrefixNoPoint & "Neu.Hpt_IdKey AND " & tmpPrefixNoPoint & "Neu.LoeschDat IS NULL LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Ae ON " & tmpPrefixNoPoint & ".AeHptUserIdKey = " & tmpPrefixNoPoint & "Ae.Hpt_IdKey AND " & tmpPrefixNoPoint & "Ae.LoeschDat IS NULL ", ""))
            End If

            ' LEFT JOIN, so an export with no result yet still returns one row with null result
            ' columns. An export with several result rows that are not deleted returns one row per
            ' result.
            tmpSql.Append("LEFT JOIN ZW_ExportErgebnis As ZW_ExpErg On " & tmpPrefixNoPoint & ".ZW_Exp_IdKey = ZW_ExpErg.ZW_ExpErg_ExpIdKey And ZW_ExpErg.LoeschDat Is NULL ")

            If getSaveInfo Then
                ' The result's user joins get their own aliases, prefix+"ErgNeu" and
                ' prefix+"ErgAe", so they don't clash with the input's prefix+"Neu" and
                ' prefix+"Ae" in the same query.
                tmpSql.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "ErgNeu ON " & tmpPrefixNoPoint & "Erg.NeuHptUserIdKey = " & tmpPrefixNoPoint & "ErgNeu.Hpt_IdKey AND " & tmpPrefixNoPoint & "ErgNeu.LoeschDat IS NULL LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "ErgAe ON " & tmpPrefixNoPoint & "Erg.AeHptUserIdKey = " & tmpPrefixNoPoint & "ErgAe.Hpt_IdKey AND " & tmpPrefixNoPoint & "ErgAe.LoeschDat IS NULL ", ""))
            End If


            Return tmpSql.ToString
        End Function
    End Class

#End Region

#Region "Layout"
    ''' <summary>
    ''' Holds a colour as both RGB and HSL components in six separate auto-properties. Nothing
    ''' converts between them, so setting R, G or B leaves H, S and L unchanged, and the caller has
    ''' to keep both sets matching.
    ''' </summary>
    Public Class clsColorBase
        Implements iRGB, iHSL

        Public Property R As Decimal Implements iRGB.R
        Public Property G As Decimal Implements iRGB.G
        Public Property B As Decimal Implements iRGB.B
        Public Property H As Decimal Implements iHSL.H
        Public Property S As Decimal Implements iHSL.S
        Public Property L As Decimal Implements iHSL.L

    End Class

#End Region

    ''' <summary>
    ''' Names a table, its primary key column and one key value, so a single row can be addressed
    ''' through iTableSettings.
    ''' </summary>
    Public Class clsLogSettingBasic
        Implements iTableSettings

        Public Property TableName As String Implements iTableSettings.TableName
        Public Property PrimaryFieldName As String Implements iTableSettings.PrimaryFieldName
        Public Property IdKey As Long

        ''' <summary>
        ''' Leaves TableName and PrimaryFieldName as Nothing and IdKey as 0 until they are set.
        ''' </summary>
        Public Sub New()

        End Sub

        ''' <summary>
        ''' The parameters share the property names, so Me. is needed to reach the properties;
        ''' without it each line would assign the parameter to itself.
        ''' </summary>
        Public Sub New(TableName As String, PrimaryFieldName As String, IdKey As Long)
            Me.TableName = TableName
            Me.PrimaryFieldName = PrimaryFieldName
            Me.IdKey = IdKey
        End Sub
    End Class
End Class
