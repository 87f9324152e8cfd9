' Builds SQL fragments for several record types. Each class's shared getSqlFieldsString returns an
' aliased column list, and getSqlBlockFieldsString adds the columns of joined records.
' getSqlBlockCompleteJoinString and getSqlBlockJoinString return the LEFT JOIN clauses that
' declare the aliases those columns refer to, so a caller has to combine the field and join pieces
' built with the same prefix and the same getSaveInfo flag into one SELECT. Instance properties
' dbTableName/dbPrimaryFieldName, or TableName/PrimaryFieldName, give each type's table and key
' column. The checklist classes also adapt their lists to the KanBan checklist interfaces, and the
' last classes are plain holders for button constants, two-factor settings and a two-factor
' filter.
Imports System.Runtime.Serialization.Formatters.Binary

Imports JalraTor.CSEnumeration
Imports System.Security.Permissions

Partial Public Class CSStructure

    Partial Public Class clstalraTec_DistributorInfoDependency
        Implements ICloneable

        ''' <summary>
        ''' Returns only the two A_Haupt joins for save info, or an empty string when getSaveInfo is
        ''' False; unlike the other classes' versions it adds no joins of related records. For
        ''' prefix "Dep" the joins are "Dep.NeuHptUserIdKey = DepNeu.Hpt_IdKey" and
        ''' "Dep.AeHptUserIdKey = DepAe.Hpt_IdKey", each skipping A_Haupt rows whose LoeschDat is
        ''' set, and the alias "Dep" itself has to be declared by an earlier FROM or JOIN.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(ByVal tmpPrefixNoPoint As String, ByVal getSaveInfo As Boolean) As String
            ' ---
            Dim ReturnString As String = ""

            If getSaveInfo = True Then
                ReturnString &= "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Neu ON " & tmpPrefixNoPoint & ".NeuHptUserIdKey = " & tmpPrefixNoPoint & "Neu.Hpt_IdKey" &
                                " AND " & tmpPrefixNoPoint & "Neu.LoeschDat IS NULL " &
                                "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Ae ON " & tmpPrefixNoPoint & ".AeHptUserIdKey = " & tmpPrefixNoPoint & "Ae.Hpt_IdKey" &
                                " AND " & tmpPrefixNoPoint & "Ae.LoeschDat IS NULL "
            End If

            ' ---
            Return ReturnString
        End Function

        ''' <summary>
        ''' Declared without an As clause, so the property's type is Object and callers need a
        ''' conversion to use the name as a String.
        ''' </summary>
        Public ReadOnly Property dbTableName
            Get
                Return "C_HauptLieferantZusatzAbhaengigMORE"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "HptLfZAbMore_IdKey"
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Link rows of B_HauptLieferantSubSortiment, read together with the clsAssortment record each
    ''' row points to.
    ''' </summary>
    Public Class clstalraTec_DistributorAssortment

        Public IdKey As Long

        Public MainIdKey As Long


        ''' <summary>
        ''' Created for every instance, while clsSaveInfo below starts as Nothing and stays so until
        ''' something assigns it.
        ''' </summary>
        Public clsAssortment As New clsAssortment

        Public clsSaveInfo As clsSaveInfo   ' Muss ausgelesen werden !!!


        Sub New()
        End Sub

        ''' <summary>
        ''' Each column is aliased with its own qualified name in brackets, so result columns keep
        ''' the prefix and don't clash with equal column names from other joined tables; with prefix
        ''' "LfSor" the first item is "LfSor.HptLfSubSor_IdKey AS [LfSor.HptLfSubSor_IdKey], ". The
        ''' fragment ends with ", ", so further fields can follow directly, and the caller has to
        ''' deal with the last trailing comma.
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal tmpPrefixNoPoint As String) As String
            ' ---
            Dim ReturnString As String

            ' ---

            ReturnString = ""

            ReturnString &= tmpPrefixNoPoint & ".HptLfSubSor_IdKey AS [" & tmpPrefixNoPoint & ".HptLfSubSor_IdKey], " &
                            tmpPrefixNoPoint & ".HptLfSubSor_SorIdKey AS [" & tmpPrefixNoPoint & ".HptLfSubSor_SorIdKey], " &
                            tmpPrefixNoPoint & ".HptLfSubSor_HptIdKeyLf AS [" & tmpPrefixNoPoint & ".HptLfSubSor_HptIdKeyLf], "

            ' ---
            Return ReturnString
        End Function

        ''' <summary>
        ''' Assortment columns use the fixed prefix "Sor", matching the alias getSqlBlockJoinString
        ''' gives clsAssortment's join, so two assortment blocks in one query would both declare
        ''' "Sor". Save-info columns are added only when getSaveInfo is True and must be paired with
        ''' a join string built with the same flag.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(ByVal tmpPrefixNoPoint As String, ByVal getSaveInfo As Boolean) As String
            ' ---
            Dim ReturnString As String

            ' ---

            ReturnString = getSqlFieldsString(tmpPrefixNoPoint) &
                           clsAssortment.getSqlFieldsString("Sor")

            If getSaveInfo = True Then
                ReturnString &= clsSaveInfo.getSqlFieldsString(tmpPrefixNoPoint)
            End If

            ' ---
            Return ReturnString
        End Function

        ''' <summary>
        ''' The link table is joined on HptLfSubSor_HptIdKeyLf equal to tmpSourceIdField, a
        ''' qualified column of the outer query such as "Lf.Hpt_IdKey", and rows with LoeschDat set
        ''' are skipped. Being a LEFT JOIN, a parent without assortments still gives one row with
        ''' NULL columns, and a parent with three assortments gives three rows. The nested joins
        ''' come after this one because they refer to its alias.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(ByVal tmpPrefixNoPoint As String, ByVal tmpSourceIdField As String, ByVal getSaveInfo As Boolean) As String
            ' ---
            Dim ReturnString As String

            ' ---

            ReturnString = "LEFT JOIN B_HauptLieferantSubSortiment AS " & tmpPrefixNoPoint & " ON " & tmpSourceIdField & " = " & tmpPrefixNoPoint & ".HptLfSubSor_HptIdKeyLf AND " & tmpPrefixNoPoint & ".LoeschDat IS NULL " &
                           getSqlBlockJoinString(tmpPrefixNoPoint, getSaveInfo)

            ' ---
            Return ReturnString
        End Function

        Public Shared Function getSqlBlockJoinString(ByVal tmpPrefixNoPoint As String, ByVal getSaveInfo As Boolean) As String
            ' ---
            Dim ReturnString As String

            ' ---

            ReturnString = ""

            ' Joins the assortment record under alias "Sor" through this block's
            ' HptLfSubSor_SorIdKey; False keeps the assortment's own save-info joins out, in step
            ' with the field list, which omits those columns too.
            ReturnString &= clsAssortment.getSqlBlockCompleteJoinString("Sor", tmpPrefixNoPoint & ".HptLfSubSor_SorIdKey", False)

            If getSaveInfo = True Then
                ' The Neu and Ae aliases derive from the prefix, so blocks built with different
                ' prefixes get distinct user joins.
                ReturnString &= "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Neu ON " & tmpPrefixNoPoint & ".NeuHptUserIdKey = " & tmpPrefixNoPoint & "Neu.Hpt_IdKey" &
                                " AND " & tmpPrefixNoPoint & "Neu.LoeschDat IS NULL " &
                                "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Ae ON " & tmpPrefixNoPoint & ".AeHptUserIdKey = " & tmpPrefixNoPoint & "Ae.Hpt_IdKey" &
                                " AND " & tmpPrefixNoPoint & "Ae.LoeschDat IS NULL "
            End If

            ' ---
            Return ReturnString
        End Function

        Public ReadOnly Property dbTableName
            Get
                Return "B_HauptLieferantSubSortiment"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "HptLfSubSor_IdKey"
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Text rows of C_HauptLieferantZusatzTextMORE: each row belongs to a parent through
    ''' HptLfZTxtMore_HptIdKey and names a second main record through HptLfZTxtMore_HptIdKeyVb,
    ''' whose columns are joined in as well.
    ''' </summary>
    Public Class clstalraTec_DistributorText

        ''' <summary>
        ''' Keys default to -1 here, unlike the assortment class whose keys default to 0.
        ''' </summary>
        Public IdKey As Long = -1

        Public MainIdKey As Long = -1


        Public clsMain_Association As New clsMain

        Public Txt As String = ""

        Public clsSaveInfo As clsSaveInfo  ' Muss extern ausgelesen werden.


        Sub New()
        End Sub

        Public Shared Function getSqlFieldsString(ByVal tmpPrefixNoPoint As String) As String
            ' ---
            Dim ReturnString As String

            ' ---

            ReturnString = ""

            ReturnString &= tmpPrefixNoPoint & ".HptLfZTxtMore_IdKey AS [" & tmpPrefixNoPoint & ".HptLfZTxtMore_IdKey], " &
                            tmpPrefixNoPoint & ".HptLfZTxtMore_HptIdKey AS [" & tmpPrefixNoPoint & ".HptLfZTxtMore_HptIdKey], " &
                            tmpPrefixNoPoint & ".HptLfZTxtMore_HptIdKeyVb AS [" & tmpPrefixNoPoint & ".HptLfZTxtMore_HptIdKeyVb], " &
                            tmpPrefixNoPoint & ".HptLfZTxtMore_Text AS [" & tmpPrefixNoPoint & ".HptLfZTxtMore_Text], "

            ' ---
            Return ReturnString
        End Function

        ''' <summary>
        ''' The associated main record's columns are listed under "HptVb", the alias that
        ''' getSqlBlockJoinString declares for that join.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(ByVal tmpPrefixNoPoint As String, ByVal getSaveInfo As Boolean) As String
            ' ---
            Dim ReturnString As String

            ' ---

            ReturnString = getSqlFieldsString(tmpPrefixNoPoint) &
                           clsMain.getSqlFieldsString("HptVb")

            If getSaveInfo = True Then
                ReturnString &= clsSaveInfo.getSqlFieldsString(tmpPrefixNoPoint)
            End If

            ' ---
            Return ReturnString
        End Function

        ''' <summary>
        ''' Joins text rows on HptLfZTxtMore_HptIdKey = tmpSourceIdField, leaving out deleted ones;
        ''' each parent row becomes one result row per text, or a single row with NULLs when it has
        ''' none.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(ByVal tmpPrefixNoPoint As String, ByVal tmpSourceIdField As String, ByVal getSaveInfo As Boolean) As String
            ' ---
            Dim ReturnString As String

            ' ---

            ReturnString = "LEFT JOIN C_HauptLieferantZusatzTextMORE AS " & tmpPrefixNoPoint & " ON " & tmpSourceIdField & " = " & tmpPrefixNoPoint & ".HptLfZTxtMore_HptIdKey AND " & tmpPrefixNoPoint & ".LoeschDat IS NULL " &
                           getSqlBlockJoinString(tmpPrefixNoPoint, getSaveInfo)

            ' ---
            Return ReturnString
        End Function

        ''' <summary>
        ''' Builds the joins that hang off the text alias: first the associated main record, then
        ''' optionally the save-info users. Both refer to tmpPrefixNoPoint, so the result only works
        ''' after the join from getSqlBlockCompleteJoinString or another clause declaring that
        ''' alias.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(ByVal tmpPrefixNoPoint As String, ByVal getSaveInfo As Boolean) As String
            ' ---
            Dim ReturnString As String

            ' ---

            ReturnString = ""

            ' "HptVb" is a fixed alias, and clstalraTec_DistributorArea joins clsMain under the
            ' same alias. A query that takes both the text block and the area block would declare
            ' HptVb twice and fail. To use both, the alias has to change in the field list and
            ' here together.
            ReturnString &= clsMain.getSqlBlockCompleteJoinString("HptVb",
                                                                  tmpPrefixNoPoint & ".HptLfZTxtMore_HptIdKeyVb",
                                                                  enumAddressIdentifier.None,
                                                                  False, False, False, False, False, False, False)

            ' Skipped entirely when getSaveInfo is False, so the query then has no Neu or Ae alias
            ' for this prefix.
            If getSaveInfo = True Then
                ReturnString &= "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Neu ON " & tmpPrefixNoPoint & ".NeuHptUserIdKey = " & tmpPrefixNoPoint & "Neu.Hpt_IdKey" &
                                " AND " & tmpPrefixNoPoint & "Neu.LoeschDat IS NULL " &
                                "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Ae ON " & tmpPrefixNoPoint & ".AeHptUserIdKey = " & tmpPrefixNoPoint & "Ae.Hpt_IdKey" &
                                " AND " & tmpPrefixNoPoint & "Ae.LoeschDat IS NULL "
            End If

            ' ---
            Return ReturnString
        End Function

        Public ReadOnly Property dbTableName
            Get
                Return "C_HauptLieferantZusatzTextMORE"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "HptLfZTxtMore_IdKey"
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Area rows of C_HauptLieferantFlaecheMORE, built the same way as the text class but with a
    ''' Cycle field, and HptLfFMore_Turnus in the field list where the text class has
    ''' HptLfZTxtMore_Text.
    ''' </summary>
    Public Class clstalraTec_DistributorArea

        Public IdKey As Long = -1

        Public MainIdKey As Long = -1


        Public clsMain_Association As New clsMain

        ''' <summary>
        ''' Starts at enumCycleMode.None until a value is assigned.
        ''' </summary>
        Public Cycle As enumCycleMode = enumCycleMode.None

        Public clsSaveInfo As clsSaveInfo  ' Muss extern ausgelesen werden.


        Sub New()
        End Sub

        Public Shared Function getSqlFieldsString(ByVal tmpPrefixNoPoint As String) As String
            ' ---
            Dim ReturnString As String

            ' ---

            ReturnString = ""

            ReturnString &= tmpPrefixNoPoint & ".HptLfFMore_IdKey AS [" & tmpPrefixNoPoint & ".HptLfFMore_IdKey], " &
                            tmpPrefixNoPoint & ".HptLfFMore_HptIdKey AS [" & tmpPrefixNoPoint & ".HptLfFMore_HptIdKey], " &
                            tmpPrefixNoPoint & ".HptLfFMore_HptIdKeyVb AS [" & tmpPrefixNoPoint & ".HptLfFMore_HptIdKeyVb], " &
                            tmpPrefixNoPoint & ".HptLfFMore_Turnus AS [" & tmpPrefixNoPoint & ".HptLfFMore_Turnus], "

            ' ---
            Return ReturnString
        End Function

        ''' <summary>
        ''' Same layout as the text class: own columns, then the main record's columns under
        ''' "HptVb", then save-info columns only when requested.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(ByVal tmpPrefixNoPoint As String, ByVal getSaveInfo As Boolean) As String
            ' ---
            Dim ReturnString As String

            ' ---

            ReturnString = getSqlFieldsString(tmpPrefixNoPoint) &
                           clsMain.getSqlFieldsString("HptVb")

            If getSaveInfo = True Then
                ReturnString &= clsSaveInfo.getSqlFieldsString(tmpPrefixNoPoint)
            End If

            ' ---
            Return ReturnString
        End Function

        ''' <summary>
        ''' Left-joins area rows on HptLfFMore_HptIdKey = tmpSourceIdField, without deleted rows,
        ''' and then appends the joins from getSqlBlockJoinString that refer to this alias.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(ByVal tmpPrefixNoPoint As String, ByVal tmpSourceIdField As String, ByVal getSaveInfo As Boolean) As String
            ' ---
            Dim ReturnString As String

            ' ---

            ReturnString = "LEFT JOIN C_HauptLieferantFlaecheMORE AS " & tmpPrefixNoPoint & " ON " & tmpSourceIdField & " = " & tmpPrefixNoPoint & ".HptLfFMore_HptIdKey AND " & tmpPrefixNoPoint & ".LoeschDat IS NULL " &
                           getSqlBlockJoinString(tmpPrefixNoPoint, getSaveInfo)

            ' ---
            Return ReturnString
        End Function

        Public Shared Function getSqlBlockJoinString(ByVal tmpPrefixNoPoint As String, ByVal getSaveInfo As Boolean) As String
            ' ---
            Dim ReturnString As String

            ' ---

            ReturnString = ""

            ' Joins the associated main record through HptLfFMore_HptIdKeyVb under the same fixed
            ' alias as the text block, passing enumAddressIdentifier.None and False for every
            ' remaining flag.
            ReturnString &= clsMain.getSqlBlockCompleteJoinString("HptVb",
                                                                  tmpPrefixNoPoint & ".HptLfFMore_HptIdKeyVb",
                                                                  enumAddressIdentifier.None,
                                                                  False, False, False, False, False, False, False)

            If getSaveInfo = True Then
                ReturnString &= "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Neu ON " & tmpPrefixNoPoint & ".NeuHptUserIdKey = " & tmpPrefixNoPoint & "Neu.Hpt_IdKey" &
                                " AND " & tmpPrefixNoPoint & "Neu.LoeschDat IS NULL " &
                                "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Ae ON " & tmpPrefixNoPoint & ".AeHptUserIdKey = " & tmpPrefixNoPoint & "Ae.Hpt_IdKey" &
                                " AND " & tmpPrefixNoPoint & "Ae.LoeschDat IS NULL "
            End If

            ' ---
            Return ReturnString
        End Function

        Public ReadOnly Property dbTableName
            Get
                Return "C_HauptLieferantFlaecheMORE"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "HptLfFMore_IdKey"
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Plain pair of enum values, both starting at None.
    ''' </summary>
    Public Class clsConstantButtonType

        Public MainDisplayKey As enumMainDisplayKey = enumMainDisplayKey.None 'Not to use to sub query

        Public Constant As ConstantEnumeration = ConstantEnumeration.None

    End Class

    ''' <summary>
    ''' Checklist with its steps and its links to KanBan steps. The interface members Steps and Ref
    ''' are private, so they are reachable only through a KanBan.iChecklist reference, and they read
    ''' and replace the public lists clsChecklistEntrys and clsRefChecklists.
    ''' </summary>
    <Serializable>
    Public Class clsChecklist
        Implements KanBan.iChecklist

        Property IdKey As Long Implements KanBan.iChecklist.IdKey
        Property Name As String Implements KanBan.iChecklist.Name

        Property clsSaveInfo As clsSaveInfo
        ''' <summary>
        ''' Starts as an empty list but can become Nothing through the Steps setter, so code using
        ''' it directly has to allow for Nothing.
        ''' </summary>
        Property clsChecklistEntrys As New List(Of clsReminderData)

        Private Property Steps As IEnumerable(Of KanBan.iChecklistStep) Implements KanBan.iChecklist.Steps
            Get
                ' The ?. operator returns Nothing instead of throwing when the list is Nothing;
                ' otherwise OfType yields, with deferred execution, only the entries that
                ' implement KanBan.iChecklistStep, as the list stands when enumerated.
                Return Me.clsChecklistEntrys?.OfType(Of KanBan.iChecklistStep)
            End Get
            Set(value As IEnumerable(Of KanBan.iChecklistStep))
                ' Nothing sets the list to Nothing rather than emptying it. Otherwise only steps
                ' that are clsReminderData are kept and the rest are dropped without error; ToList
                ' copies them into a new list, so later changes to the passed sequence don't reach
                ' this object. A sequence of three steps, two of them clsReminderData, leaves a
                ' list of two.
                If value Is Nothing Then
                    clsChecklistEntrys = Nothing
                Else
                    clsChecklistEntrys = value.OfType(Of clsReminderData).ToList
                End If
            End Set
        End Property

        Property clsRefChecklists As New List(Of clsRefChecklist)
        Private Property Ref As IEnumerable(Of KanBan.iKanBanCheckListRef) Implements KanBan.iChecklist.Ref
            Get
                Return Me.clsRefChecklists?.OfType(Of KanBan.iKanBanCheckListRef)
            End Get
            Set(value As IEnumerable(Of KanBan.iKanBanCheckListRef))
                ' Same rules as the Steps setter: Nothing leaves the list as Nothing, and only
                ' clsRefChecklist items are kept.
                If value Is Nothing Then
                    clsRefChecklists = Nothing
                Else
                    clsRefChecklists = value.OfType(Of clsRefChecklist).ToList
                End If
            End Set
        End Property

        Public ReadOnly Property dbTableName As String
            Get
                Return "A_Checkliste"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName As String
            Get
                Return "CLst_IdKey"
            End Get
        End Property

        ''' <summary>
        ''' Selects only the key and CLst_Bezeichnung of A_Checkliste; step and reference rows are
        ''' not part of this fragment.
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal tmpPrefixNoPoint As String) As String
            ' ---
            Dim ReturnString As String

            ' ---

            ReturnString = ""

            ReturnString &=
                tmpPrefixNoPoint & ".CLst_IdKey AS [" & tmpPrefixNoPoint & ".CLst_IdKey], " &
                tmpPrefixNoPoint & ".CLst_Bezeichnung AS [" & tmpPrefixNoPoint & ".CLst_Bezeichnung], "

            ' ---
            Return ReturnString
        End Function

        ''' <summary>
        ''' No related records are joined for a checklist, so the block is just its own columns plus
        ''' save-info columns when requested.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(ByVal tmpPrefixNoPoint As String, ByVal getSaveInfo As Boolean) As String
            ' ---
            Dim ReturnString As String

            ' ---

            ReturnString = getSqlFieldsString(tmpPrefixNoPoint)

            If getSaveInfo = True Then
                ReturnString &= clsSaveInfo.getSqlFieldsString(tmpPrefixNoPoint)
            End If

            ' ---
            Return ReturnString
        End Function

        ''' <summary>
        ''' Returns an empty string when getSaveInfo is False; there is no complete-join variant
        ''' here, so the caller must join A_Checkliste under tmpPrefixNoPoint itself.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(ByVal tmpPrefixNoPoint As String, ByVal getSaveInfo As Boolean) As String
            ' ---
            Dim ReturnString As String

            ' ---

            ReturnString = ""

            If getSaveInfo = True Then
                ReturnString = "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Neu ON " & tmpPrefixNoPoint & ".NeuHptUserIdKey = " & tmpPrefixNoPoint & "Neu.Hpt_IdKey" &
                               " AND " & tmpPrefixNoPoint & "Neu.LoeschDat IS NULL " &
                               "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Ae ON " & tmpPrefixNoPoint & ".AeHptUserIdKey = " & tmpPrefixNoPoint & "Ae.Hpt_IdKey" &
                               " AND " & tmpPrefixNoPoint & "Ae.LoeschDat IS NULL "
            End If

            ' ---
            Return ReturnString
        End Function

    End Class


    ''' <summary>
    ''' Marked obsolete with the error flag True, so any code referencing this type fails to
    ''' compile; its SQL builders follow the same pattern as clsChecklist, for table
    ''' B_ChecklisteSubPosition.
    ''' </summary>
    <System.Obsolete("Wird von Wiedervorlage abgelöst.", True)>
    Public Class clsChecklistEntry
        Implements iTableSettings
        Implements KanBan.iChecklistStep

        Public Property IdKey As Long
        Public Property Checklist_IdKey As Long

        Public Property Name As String Implements KanBan.iChecklistStep.Name
        Public Property Index As Integer Implements KanBan.iChecklistStep.Index
        Public Property DoneDate As Date? Implements KanBan.iChecklistStep.DoneDate

        Public Property UserIdKey As Long?

        Public Property clsSaveInfo As clsSaveInfo

        Public ReadOnly Property TableName As String Implements iTableSettings.TableName
            Get
                Return "B_ChecklisteSubPosition"
            End Get
        End Property

        Public ReadOnly Property PrimaryFieldName As String Implements iTableSettings.PrimaryFieldName
            Get
                Return "CLstSubPos_IdKey"
            End Get
        End Property

        ''' <summary>
        ''' Lists the step columns with the bracketed prefix alias, including CLstSubPos_CLstIdKey,
        ''' the column that ties a step to its checklist.
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal tmpPrefixNoPoint As String) As String
            ' ---
            Dim ReturnString As String

            ' ---

            ReturnString = ""

            ReturnString &=
                tmpPrefixNoPoint & ".CLstSubPos_IdKey AS [" & tmpPrefixNoPoint & ".CLstSubPos_IdKey], " &
                tmpPrefixNoPoint & ".CLstSubPos_CLstIdKey AS [" & tmpPrefixNoPoint & ".CLstSubPos_CLstIdKey], " &
                tmpPrefixNoPoint & ".CLstSubPos_Bezeichnung AS [" & tmpPrefixNoPoint & ".CLstSubPos_Bezeichnung], " &
                tmpPrefixNoPoint & ".CLstSubPos_Index AS [" & tmpPrefixNoPoint & ".CLstSubPos_Index], " &
                tmpPrefixNoPoint & ".CLstSubPos_ErledigtDat AS [" & tmpPrefixNoPoint & ".CLstSubPos_ErledigtDat], "

            ' ---
            Return ReturnString
        End Function

        Public Shared Function getSqlBlockFieldsString(ByVal tmpPrefixNoPoint As String, ByVal getSaveInfo As Boolean) As String
            ' ---
            Dim ReturnString As String

            ' ---

            ReturnString = getSqlFieldsString(tmpPrefixNoPoint)

            If getSaveInfo = True Then
                ReturnString &= clsSaveInfo.getSqlFieldsString(tmpPrefixNoPoint)
            End If

            ' ---
            Return ReturnString
        End Function

        Public Shared Function getSqlBlockJoinString(ByVal tmpPrefixNoPoint As String, ByVal getSaveInfo As Boolean) As String
            ' ---
            Dim ReturnString As String

            ' ---

            ReturnString = ""

            If getSaveInfo = True Then
                ReturnString = "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Neu ON " & tmpPrefixNoPoint & ".NeuHptUserIdKey = " & tmpPrefixNoPoint & "Neu.Hpt_IdKey" &
                               " AND " & tmpPrefixNoPoint & "Neu.LoeschDat IS NULL " &
                               "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Ae ON " & tmpPrefixNoPoint & ".AeHptUserIdKey = " & tmpPrefixNoPoint & "Ae.Hpt_IdKey" &
                               " AND " & tmpPrefixNoPoint & "Ae.LoeschDat IS NULL "
            End If

            ' ---
            Return ReturnString
        End Function
    End Class

    ''' <summary>
    ''' Links a checklist to a KanBan step through Checklist_IdKey and KanBanStep_IdKey; its table
    ''' and key column come from the iTableSettings members rather than
    ''' dbTableName/dbPrimaryFieldName.
    ''' </summary>
    <Serializable>
    Public Class clsRefChecklist
        Implements KanBan.iKanBanCheckListRef
        Implements iTableSettings

        Public Property IdKey As Long

        Public Property Checklist_IdKey As Long Implements KanBan.iKanBanCheckListRef.Checklist_IdKey
        Public Property KanBanStep_IdKey As Long Implements KanBan.iKanBanCheckListRef.KanBanStep_IdKey
        Public Property clsSaveInfo As clsSaveInfo

        Public ReadOnly Property TableName As String Implements iTableSettings.TableName
            Get
                Return "F_SubCheckliste"
            End Get
        End Property

        Public ReadOnly Property PrimaryFieldName As String Implements iTableSettings.PrimaryFieldName
            Get
                Return "SubCLst_IdKey"
            End Get
        End Property

        ''' <summary>
        ''' SubCLst_CLstIdKey and SubCLst_KBnStepIdKey are the two link columns; each item carries
        ''' its prefix-qualified alias and a trailing ", ".
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal tmpPrefixNoPoint As String) As String
            ' ---
            Dim ReturnString As String

            ' ---

            ReturnString = ""

            ReturnString &=
                tmpPrefixNoPoint & ".SubCLst_IdKey AS [" & tmpPrefixNoPoint & ".SubCLst_IdKey], " &
                tmpPrefixNoPoint & ".SubCLst_CLstIdKey AS [" & tmpPrefixNoPoint & ".SubCLst_CLstIdKey], " &
                tmpPrefixNoPoint & ".SubCLst_KBnStepIdKey AS [" & tmpPrefixNoPoint & ".SubCLst_KBnStepIdKey], "

            ' ---
            Return ReturnString
        End Function

        Public Shared Function getSqlBlockFieldsString(ByVal tmpPrefixNoPoint As String, ByVal getSaveInfo As Boolean) As String
            ' ---
            Dim ReturnString As String

            ' ---

            ReturnString = getSqlFieldsString(tmpPrefixNoPoint)

            If getSaveInfo = True Then
                ReturnString &= clsSaveInfo.getSqlFieldsString(tmpPrefixNoPoint)
            End If

            ' ---
            Return ReturnString
        End Function

        ''' <summary>
        ''' As with the checklist: empty without save info, and the reference table itself must
        ''' already be joined under tmpPrefixNoPoint.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(ByVal tmpPrefixNoPoint As String, ByVal getSaveInfo As Boolean) As String
            ' ---
            Dim ReturnString As String

            ' ---

            ReturnString = ""

            If getSaveInfo = True Then
                ReturnString = "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Neu ON " & tmpPrefixNoPoint & ".NeuHptUserIdKey = " & tmpPrefixNoPoint & "Neu.Hpt_IdKey" &
                               " AND " & tmpPrefixNoPoint & "Neu.LoeschDat IS NULL " &
                               "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Ae ON " & tmpPrefixNoPoint & ".AeHptUserIdKey = " & tmpPrefixNoPoint & "Ae.Hpt_IdKey" &
                               " AND " & tmpPrefixNoPoint & "Ae.LoeschDat IS NULL "
            End If

            ' ---
            Return ReturnString
        End Function
    End Class

    ''' <summary>
    ''' Holds the chosen two-factor method and how long a verification lasts, both None by default.
    ''' </summary>
    Public Class clsProgramWorkflow_TwoFactAuth

        Public Property TwoFactAuthType As enumTwoFactAuthType = enumTwoFactAuthType.None

        Public Property VerifiedDuration As enumTwoFactAuthVerifiedDuration = enumTwoFactAuthVerifiedDuration.None

    End Class

    ''' <summary>
    ''' Every member is either nullable or a reference type and none is initialized, so a new filter
    ''' has all its criteria set to Nothing.
    ''' </summary>
    Public Class clsFilter_TwoFactAuth

        Public Property Idkey As Long?

        Public Property Token As String

        Public Property Ident As iTwoFactAuthIdent
        Public Property IsActiveVerified As Boolean?
        Public Property IsSendingOutstanding As Boolean?

    End Class

End Class
