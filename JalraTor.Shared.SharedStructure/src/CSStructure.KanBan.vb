' Defines kanban data classes (a step with its child lists, a reference row tied to a step, a
' board-to-workstep process link) and a sales type. Each class exposes its table and primary key
' names, and most build SQL for SELECT column lists and LEFT JOIN fragments from an alias prefix.
' Column strings alias every column as "[prefix.column]", and the join builders can add two
' lookups into A_Haupt for the creating and changing users. The process class nests board and
' workstep SQL under the longer prefixes prefix & "KBn" and prefix & "ArbSrt", so its field and
' join strings must be built with the same prefix. Clone methods copy scalar values and clone the
' nested objects.
Imports JalraTor.Shared.SharedStructure.KanBan
Imports Newtonsoft.Json
Imports System.Text
Imports System.Windows

Partial Public Class CSStructure

    ''' <summary>
    ''' A single step on a kanban board, with its planned date range, done date, archive date and
    ''' four child lists, exposed both as concrete lists and through iKanBanStep.
    ''' </summary>
    <Serializable>
    Public Class clsKanBanStep
        Implements ICloneable, iKanBanStep, iTableSettings, Calendar.Date.iDateRange, iKanban_Archiv

        Public Property IdKey As Long Implements iKanban_Archiv.IdKey
        Public Property KanBanWorkstep_Idkey As Long = 0 Implements iKanBanStep.KanBanWorkstep_Idkey 'Arbeitsschritte_IdKey
        Public Property Matchcode As String = String.Empty
        Public Property Info As String = String.Empty Implements iKanBanStep.Info
        Public Property Time As Integer = 0 Implements iKanBanStep.Time

        ''' <summary>
        ''' Both range ends default to Nothing, so a new step has no dates until they are assigned.
        ''' </summary>
        Public Property StartDate As Date? = Nothing Implements Calendar.Date.iDateRange.StartDate
        Public Property EndDate As Date? = Nothing Implements Calendar.Date.iDateRange.EndDate
        Public Property DoneDate As Date? Implements iKanBanStep.DoneDate

        Public Property ArchiveAt As Date? = Nothing Implements iKanban_Archiv.ArchiveAt

        Public Property clsSaveInfo As clsSaveInfo
        Public Property Checklists As List(Of clsChecklist)
        ''' <summary>
        ''' The getter returns a lazy OfType view over the same list, not a copy. The setter keeps
        ''' only elements that really are clsChecklist and drops other iChecklist implementations
        ''' without notice. Assigning Nothing sets Checklists to Nothing.
        ''' </summary>
        Private Property iKanBanStep_Checklists As IEnumerable(Of iChecklist) Implements iKanBanStep.Checklists
            Get
                Return Me.Checklists?.OfType(Of iChecklist)
            End Get
            Set(value As IEnumerable(Of iChecklist))
                Me.Checklists = value?.OfType(Of clsChecklist)?.ToList
            End Set
        End Property
        Public Property DataReferences As List(Of clsKanbanReference)
        ''' <summary>
        ''' Follows the Checklists pattern: any item that is not a clsKanbanReference is discarded
        ''' on set.
        ''' </summary>
        Private Property iKanBanStep_DataReferences As IEnumerable(Of iKanBanStepRef) Implements iKanBanStep.DataReferences
            Get
                Return Me.DataReferences?.OfType(Of iKanBanStepRef)
            End Get
            Set(value As IEnumerable(Of iKanBanStepRef))
                Me.DataReferences = value?.OfType(Of clsKanbanReference)?.ToList
            End Set
        End Property
        Public Property Comments As List(Of clsSubComment)
        ''' <summary>
        ''' Follows the Checklists pattern: items that are not clsSubComment are discarded on set.
        ''' </summary>
        Private Property iKanBanStep_Comments As IEnumerable(Of iKanbanComment) Implements iKanBanStep.Comments
            Get
                Return Me.Comments?.OfType(Of iKanbanComment)
            End Get
            Set(value As IEnumerable(Of iKanbanComment))
                Me.Comments = value?.OfType(Of clsSubComment)?.ToList
            End Set
        End Property
        Public Property Briefcases As List(Of clsBriefcaseFile)
        ''' <summary>
        ''' Follows the Checklists pattern: items that are not clsBriefcaseFile are discarded on
        ''' set.
        ''' </summary>
        Private Property iKanBanStep_Briefcases As IEnumerable(Of iKanbanBriefcase) Implements iKanBanStep.Briefcases
            Get
                Return Me.Briefcases?.OfType(Of iKanbanBriefcase)
            End Get
            Set(value As IEnumerable(Of iKanbanBriefcase))
                Me.Briefcases = value?.OfType(Of clsBriefcaseFile)?.ToList
            End Set
        End Property

        Public ReadOnly Property TableName As String Implements iTableSettings.TableName
            Get
                Return "C_KanBanSteps"
            End Get
        End Property
        Public ReadOnly Property PrimaryFieldName As String Implements iTableSettings.PrimaryFieldName
            Get
                Return "KBnStep_IdKey"
            End Get
        End Property
        ''' <summary>
        ''' Serves both ICloneable and iKanBanStep. Scalars and nullable dates are copied by value,
        ''' while save info and the four lists are cloned. Because of the ?. operator, a list that
        ''' is Nothing stays Nothing in the copy.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone, iKanBanStep.Clone
            Dim tmp As New clsKanBanStep
            tmp.clsSaveInfo = CType(Me.clsSaveInfo?.Clone, clsSaveInfo)
            tmp.EndDate = Me.EndDate
            tmp.IdKey = Me.IdKey
            tmp.Info = Me.Info
            tmp.KanBanWorkstep_Idkey = Me.KanBanWorkstep_Idkey
            tmp.Matchcode = Me.Matchcode
            tmp.StartDate = Me.StartDate
            tmp.Time = Me.Time
            tmp.ArchiveAt = Me.ArchiveAt

            tmp.Checklists = Me.Checklists?.CloneListOrNull
            tmp.Comments = Me.Comments?.CloneListOrNull
            tmp.DataReferences = Me.DataReferences?.CloneListOrNull
            tmp.Briefcases = Me.Briefcases?.CloneListOrNull

            tmp.DoneDate = Me.DoneDate

            Return tmp
        End Function
    End Class

    ''' <summary>
    ''' One reference row from a kanban step to another record, where RefType gives the kind of
    ''' record that Ref_IdKey points to.
    ''' </summary>
    <Serializable>
    Public Class clsKanbanReference
        Implements iTableSettings, iKanBanStepRef

        Public Property IdKey As Long Implements iKanBanStepRef.IdKey
        Public Property Main_Idkey As Long Implements iKanBanStepRef.Main_Idkey
        Public Property Ref_IdKey As Long Implements iKanBanStepRef.Ref_IdKey
        Public Property RefType As enumKanBanStepRef Implements iKanBanStepRef.RefType
        Public Property clsSaveInfo As clsSaveInfo Implements iKanBanStepRef.clsSaveInfo

#Region "Sql Kram u lokale Datenbank"
        ''' <summary>
        ''' Builds the SELECT column list for this table. With prefix "r" the first column is
        ''' "r.KBnStepRef_IdKey As [r.KBnStepRef_IdKey]". The result starts with a line break and
        ''' ends with ", ", so the caller has to append more columns or trim the last comma.
        ''' Save-info columns are left out here.
        ''' </summary>
        Public Shared Function getSqlFieldsString(tmpPrefixNoPoint As String) As String
            Dim result As String = Environment.NewLine & tmpPrefixNoPoint & ".KBnStepRef_IdKey As [" & tmpPrefixNoPoint & ".KBnStepRef_IdKey], " & Environment.NewLine
            result &= tmpPrefixNoPoint & ".KBnStepRef_KBnStepIdKey As [" & tmpPrefixNoPoint & ".KBnStepRef_KBnStepIdKey], " & Environment.NewLine
            result &= tmpPrefixNoPoint & ".KBnStepRef_RefIdKey As [" & tmpPrefixNoPoint & ".KBnStepRef_RefIdKey], " & Environment.NewLine
            result &= tmpPrefixNoPoint & ".KBnStepRef_Art As [" & tmpPrefixNoPoint & ".KBnStepRef_Art], "

            Return result
        End Function

        ''' <summary>
        ''' Adds the save-info columns under the same prefix only when getSaveInfo is True.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(tmpPrefixNoPoint As String, getSaveInfo As Boolean) As String
            Return getSqlFieldsString(tmpPrefixNoPoint) & If(getSaveInfo, clsSaveInfo.getSqlFieldsString(tmpPrefixNoPoint), "")
        End Function
        ''' <summary>
        ''' Returns an empty string when getSaveInfo is False. Otherwise it joins A_Haupt twice, as
        ''' prefix &amp; "Neu" on NeuHptUserIdKey and prefix &amp; "Ae" on AeHptUserIdKey, and skips
        ''' rows whose LoeschDat is set. For prefix "r" the aliases are "rNeu" and "rAe". The
        ''' trailing space keeps concatenated joins apart.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(tmpPrefixNoPoint As String, getSaveInfo As Boolean) As String
            Return If(getSaveInfo, "LEFT JOIN A_Haupt As " & tmpPrefixNoPoint & "Neu On " & tmpPrefixNoPoint & ".NeuHptUserIdKey = " & tmpPrefixNoPoint & "Neu.Hpt_IdKey And " & tmpPrefixNoPoint & "Neu.LoeschDat Is NULL " &
                               "LEFT JOIN A_Haupt As " & tmpPrefixNoPoint & "Ae On " & tmpPrefixNoPoint & ".AeHptUserIdKey = " & tmpPrefixNoPoint & "Ae.Hpt_IdKey And " & tmpPrefixNoPoint & "Ae.LoeschDat Is NULL ", "")
        End Function

        Public ReadOnly Property TableName As String Implements iTableSettings.TableName
            Get
                Return "D_KanBanStepsReferenz"
            End Get
        End Property
        Public ReadOnly Property PrimaryFieldName As String Implements iTableSettings.PrimaryFieldName
            Get
                Return "KBnStepRef_IdKey"
            End Get
        End Property

#End Region

    End Class

    ''' <summary>
    ''' Links one kanban board to one workstep and holds that workstep's position (Index), MaxSteps
    ''' and Time on the board.
    ''' </summary>
    Public Class clsKanBanProcess
        Implements ICloneable, iKanBanWorkstep, iTableSettings

        Public Property IdKey As Long = -1
        ''' <summary>
        ''' Both objects are created up front, so KanBan_IdKey and ToString work on a new instance
        ''' unless Nothing is assigned later.
        ''' </summary>
        Public Property clsKanBanBoard As New clsKanBanBoard
        Public Property clsWorkSteps As New clsWorkSteps

        'Verknüpfungstabelle:
        'Arbeitsschritt_IdKey
        'Board_IdKey
        'Index
        'Max
        Public Property KanBan_IdKey As Long Implements iKanBanWorkstep.KanBan_IdKey
            Get
                Return Me.clsKanBanBoard.IdKey
            End Get
            Set(value As Long)
                Me.clsKanBanBoard.IdKey = value
            End Set
        End Property
        Public Property Index As Integer = 0 Implements iKanBanWorkstep.Index
        Public Property MaxSteps As Integer = 0 Implements iKanBanWorkstep.MaxSteps
        Public Property Time As Integer = 0 Implements iKanBanWorkstep.Time
        ''' <summary>
        ''' A public field, not a property, unlike the other members.
        ''' </summary>
        Public clsSaveInfo As clsSaveInfo
        Public Property ArchiveAt As Date? = Nothing Implements iKanBanWorkstep.ArchiveAt

        ''' <summary>
        ''' The setter accepts only clsWorkSteps instances. Any other iWorkstep, and Nothing as well
        ''' (TypeOf Nothing Is gives False), leaves the current value unchanged and only breaks into
        ''' an attached debugger.
        ''' </summary>
        Public Property WorkStep As iWorkstep Implements iKanBanWorkstep.WorkStep
            Get
                Return Me.clsWorkSteps
            End Get
            Set(value As iWorkstep)
                If TypeOf (value) Is clsWorkSteps Then
                    Me.clsWorkSteps = CType(value, clsWorkSteps)
                Else
                    If System.Diagnostics.Debugger.IsAttached Then System.Diagnostics.Debugger.Break()
                End If
            End Set
        End Property

        ''' <summary>
        ''' Joins the board name and the step name, e.g. board "Sales" with step "Review" gives
        ''' "Sales - Review".
        ''' </summary>
        Public Overrides Function ToString() As String
            Return Me.clsKanBanBoard.Name & " - " & Me.clsWorkSteps.Name
        End Function

        ''' <summary>
        ''' Board and worksteps are cloned through their own Clone, and save info is cloned only
        ''' when present.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmp As New clsKanBanProcess
            tmp.IdKey = Me.IdKey
            tmp.clsKanBanBoard = CType(Me.clsKanBanBoard.Clone, clsKanBanBoard)
            tmp.clsWorkSteps = CType(Me.clsWorkSteps.Clone, clsWorkSteps)
            tmp.Index = Me.Index
            tmp.MaxSteps = Me.MaxSteps
            tmp.Time = Me.Time
            tmp.ArchiveAt = Me.ArchiveAt
            tmp.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, CType(Me.clsSaveInfo.Clone, clsSaveInfo))
            Return tmp
        End Function

#Region "Sql Kram u lokale Datenbank"
        ''' <summary>
        ''' Uses the "[prefix.column]" alias scheme, and every column, including the last, ends with
        ''' ", ".
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim ergebnis As New Text.StringBuilder

            ergebnis.Append(prefix & ".KBnSubArbSrt_IdKey As [" & prefix & ".KBnSubArbSrt_IdKey], ")
            ergebnis.Append(prefix & ".KBnSubArbSrt_KBnIdKey As [" & prefix & ".KBnSubArbSrt_KBnIdKey], ")
            ergebnis.Append(prefix & ".KBnSubArbSrt_ArbSrtIdKey As [" & prefix & ".KBnSubArbSrt_ArbSrtIdKey], ")
            ergebnis.Append(prefix & ".KBnSubArbSrt_Index As [" & prefix & ".KBnSubArbSrt_Index], ")
            ergebnis.Append(prefix & ".KBnSubArbSrt_MaxBearbeitung As [" & prefix & ".KBnSubArbSrt_MaxBearbeitung], ")
            ergebnis.Append(prefix & ".KBnSubArbSrt_Zeit As [" & prefix & ".KBnSubArbSrt_Zeit], ")
            ergebnis.Append(prefix & ".KBnSubArbSrt_ArchiviertAm As [" & prefix & ".KBnSubArbSrt_ArchiviertAm], ")
            Return ergebnis.ToString
        End Function
        ''' <summary>
        ''' Appends the process columns under prefix, then the board columns under prefix &amp;
        ''' "KBn" and the workstep columns under prefix &amp; "ArbSrt", none with save info. With
        ''' prefix "p" the nested aliases are "pKBn" and "pArbSrt", which must match the aliases
        ''' from getSqlBlockJoinString.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String
            Dim tmpFields As New Text.StringBuilder
            tmpFields.Append(getSqlFieldsString(prefix))
            tmpFields.Append(clsKanBanBoard.getSqlBlockFieldsString(prefix & "KBn", False))
            tmpFields.Append(clsWorkSteps.getSqlBlockFieldsString(prefix & "ArbSrt", False))
            tmpFields.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))
            Return tmpFields.ToString
        End Function

        ''' <summary>
        ''' Joins the process table as prefix where tmpSourceIdField equals its primary key and
        ''' LoeschDat is null. With prefix "p" and source "s.Id" this gives "... As p On s.Id =
        ''' p.KBnSubArbSrt_IdKey ...", followed by the nested joins.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(prefix As String, tmpSourceIdField As String, getSaveInfo As Boolean) As String
            Dim tmpJoinSb As New Text.StringBuilder
            tmpJoinSb.Append("LEFT JOIN B_KanBanSubArbeitsSchritte As " & prefix & " On " & tmpSourceIdField & " = " & prefix & ".KBnSubArbSrt_IdKey And " & prefix & ".LoeschDat Is NULL ")
            tmpJoinSb.Append(getSqlBlockJoinString(prefix, getSaveInfo))

            Return tmpJoinSb.ToString
        End Function
        ''' <summary>
        ''' The board joins through prefix.KBnSubArbSrt_KBnIdKey and the worksteps through
        ''' prefix.KBnSubArbSrt_ArbSrtIdKey, so these joins must follow the join that brings in the
        ''' process table under prefix.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(prefix As String, getSaveInfo As Boolean) As String
            Dim tmpFields As New Text.StringBuilder
            tmpFields.Append(clsKanBanBoard.getSqlBlockCompleteJoinString(prefix & "KBn", prefix & ".KBnSubArbSrt_KBnIdKey", False))
            tmpFields.Append(clsWorkSteps.getSqlBlockCompleteJoinString(prefix & "ArbSrt", prefix & ".KBnSubArbSrt_ArbSrtIdKey", False))

            ' Adds the save-info user joins under "Neu" and "Ae", as in the reference class.
            tmpFields.Append(If(getSaveInfo, "LEFT JOIN A_Haupt As " & prefix & "Neu On " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey And " & prefix & "Neu.LoeschDat Is NULL " &
                                   "LEFT JOIN A_Haupt As " & prefix & "Ae On " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey And " & prefix & "Ae.LoeschDat Is NULL ", ""))
            Return tmpFields.ToString
        End Function

        Public ReadOnly Property TableName As String Implements iTableSettings.TableName
            Get
                Return "B_KanBanSubArbeitsSchritte"
            End Get
        End Property
        Public ReadOnly Property PrimaryFieldName As String Implements iTableSettings.PrimaryFieldName
            Get
                Return "KBnSubArbSrt_IdKey"
            End Get
        End Property

#End Region


    End Class

    Partial Public Class clsSalesType
        Implements ICloneable

        ''' <summary>
        ''' Starts at -1 until it is set.
        ''' </summary>
        Public IdKey As Long = -1
        Public SalesType As String = ""
        Public Character As enumSalesCharacter
        Public Icon As Byte()

        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Icon is assigned by reference, so the clone and the original share one byte array, and
        ''' changes to its contents show in both. Save info is cloned only when present.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmp As New clsSalesType
            tmp.IdKey = Me.IdKey
            tmp.SalesType = Me.SalesType
            tmp.Character = Me.Character
            tmp.Icon = Me.Icon
            tmp.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, CType(Me.clsSaveInfo.Clone, clsSaveInfo))

            Return tmp
        End Function

#Region "Sql Kram u lokale Datenbank"
        ''' <summary>
        ''' Sales type columns in the "[prefix.column]" alias form, with a trailing ", ".
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim ergebnis As New Text.StringBuilder

            ergebnis.Append(prefix & ".VkArt_IdKey As [" & prefix & ".VkArt_IdKey], ")
            ergebnis.Append(prefix & ".VkArt_VerkaufsArt As [" & prefix & ".VkArt_VerkaufsArt], ")
            ergebnis.Append(prefix & ".VkArt_Art As [" & prefix & ".VkArt_Art], ")
            ergebnis.Append(prefix & ".VkArt_Icon As [" & prefix & ".VkArt_Icon], ")

            Return ergebnis.ToString
        End Function
        Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String
            Dim tmpFields As New Text.StringBuilder
            tmpFields.Append(getSqlFieldsString(prefix))

            tmpFields.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))
            Return tmpFields.ToString
        End Function

        ''' <summary>
        ''' Joins A_VerkaufsArt as prefix on tmpSourceIdField = VkArt_IdKey, skips soft-deleted
        ''' rows, then appends the optional save-info joins.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(prefix As String, tmpSourceIdField As String, getSaveInfo As Boolean) As String
            Dim tmpJoinSb As New Text.StringBuilder
            tmpJoinSb.Append("LEFT JOIN A_VerkaufsArt As " & prefix & " On " & tmpSourceIdField & " = " & prefix & ".VkArt_IdKey And " & prefix & ".LoeschDat Is NULL ")
            tmpJoinSb.Append(getSqlBlockJoinString(prefix, getSaveInfo))

            Return tmpJoinSb.ToString
        End Function
        ''' <summary>
        ''' Adds nothing but the optional creator and changer joins to A_Haupt, and returns an empty
        ''' string when getSaveInfo is False.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(prefix As String, getSaveInfo As Boolean) As String
            Dim tmpFields As New Text.StringBuilder
            tmpFields.Append(If(getSaveInfo, "LEFT JOIN A_Haupt As " & prefix & "Neu On " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey And " & prefix & "Neu.LoeschDat Is NULL " &
                                   "LEFT JOIN A_Haupt As " & prefix & "Ae On " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey And " & prefix & "Ae.LoeschDat Is NULL ", ""))
            Return tmpFields.ToString
        End Function

#End Region


    End Class

End Class
