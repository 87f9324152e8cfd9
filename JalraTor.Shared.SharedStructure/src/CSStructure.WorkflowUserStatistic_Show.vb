' Supplies table metadata and SQL text fragments for a set of per-user statistic columns, plus an
' in-memory holder that can clone itself. The partial clsSearchReportWorkflow adds only a table
' name and key column name. For clsWorkflowUserStatistic_Show, a query is built by pairing
' getSqlBlockFieldsString, which returns the aliased column list, with
' getSqlBlockCompleteJoinString, which returns the LEFT JOIN that defines the alias those columns
' use. Both must receive the same prefix. The getSaveInfo flag adds the save-info columns in one
' and the two extra A_Haupt joins in the other. No method here runs a query; each only returns
' text.
Imports JalraTor.[Shared].StyleStructure
Imports JalraTor.[Shared].IOStructure
Imports System.ComponentModel
Imports JalraTor.[Shared].SharedStructure.CSStructure.mdlDBUsage
Imports JalraTor.[Shared].SharedStructure.CSStructure.mdlLanguage
Imports JalraTor.[Shared].GenericProvider
Imports System.Text
Imports JalraTor.[Shared].DataStructure
Imports JalraTor.[Shared].Settings
Imports CSMailStructure
Imports JalraTor.[Shared].SharedStructure.CSStructure.mdlMail
Imports System.Data.SqlClient

Partial Public Class CSStructure
    Partial Class clsSearchReportWorkflow
        Implements ICloneable

        ''' <summary>
        ''' Declared without an As clause, so the property is typed Object; it always returns the
        ''' same fixed table name, and a caller that needs a String has to convert it.
        ''' </summary>
        Public ReadOnly Property dbTableName
            Get
                Return "C_HauptUserSubKonstantenReport"
            End Get
        End Property

        ''' <summary>
        ''' Returns the key column name for the table above as Object, in the same untyped way as
        ''' dbTableName.
        ''' </summary>
        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "HptUserSubRep_IdKey"
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Holds one statistic record in memory: two keys, two nested statistic objects and optional
    ''' save information. The shared methods below build the SQL that reads this record's columns,
    ''' and they do not touch any instance state.
    ''' </summary>
    Public Class clsWorkflowUserStatistic_Show
        Implements ICloneable

        ''' <summary>
        ''' Both keys start at -1 rather than 0, so an instance that was never filled from a row can
        ''' be told apart from one with a real key; Clone copies the values unchanged.
        ''' </summary>
        Public IdKey As Long = -1
        Public MainIdKey As Long = -1

        ''' <summary>
        ''' Both nested objects are created eagerly, so a fresh instance never holds Nothing here;
        ''' Clone depends on that because it calls their Clone without a null check.
        ''' </summary>
        Public clsStatisticShow As New clsStatisticShow
        Public clsShowStatisticYear As New clsShowStatisticYear
        ''' <summary>
        ''' Unlike the two fields above, this one starts as Nothing and stays that way until it is
        ''' assigned, which is why Clone checks it before copying.
        ''' </summary>
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Builds a new instance field by field. The numeric keys are copied by value, and each
        ''' nested object is replaced by the result of its own Clone, so the copy does not share
        ''' those nested instances with the original.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim result As New clsWorkflowUserStatistic_Show
            result.IdKey = Me.IdKey
            result.MainIdKey = Me.MainIdKey

            ' The Clone results are assigned straight back to the typed fields, which relies on an
            ' implicit conversion from the Object returned by ICloneable-style Clone methods.
            result.clsStatisticShow = Me.clsStatisticShow.Clone
            result.clsShowStatisticYear = Me.clsShowStatisticYear.Clone
            ' The If operator evaluates only the branch it selects, so Clone is never called on a
            ' Nothing save-info object and the copy keeps Nothing as well.
            result.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, Me.clsSaveInfo.Clone)

            Return result
        End Function

        ''' <summary>
        ''' Builds the SELECT column list for one alias. Each column is written as prefix.column and
        ''' aliased with that same dotted text in brackets, so several copies of this block under
        ''' different prefixes stay distinct in the result set. Example: prefix "st" gives
        ''' "st.HptUserKon_IdKey AS [st.HptUserKon_IdKey], " as the first entry. The prefix is
        ''' inserted as-is, so it must match the alias given to getSqlBlockCompleteJoinString.
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim textboxString As New System.Text.StringBuilder

            ' The key columns come first. HptUserKon_IdKey is the same column that
            ' dbPrimaryFieldName returns.
            textboxString.Append(prefix & ".HptUserKon_IdKey AS [" & prefix & ".HptUserKon_IdKey], ")
            textboxString.Append(prefix & ".HptUserKon_HptUserIdKey AS [" & prefix & ".HptUserKon_HptUserIdKey], ")
            textboxString.Append(prefix & ".HptUserKon_MainDisplayKey AS [" & prefix & ".HptUserKon_MainDisplayKey], ")

            ' Each Hv group from here to Gut has the same seven columns in a fixed order: Sum,
            ' NetSum, TotalSum, RohSum, Mg, AgProvSum, VtProvSum. A new group should follow that
            ' order to stay consistent with its neighbours.
            textboxString.Append(prefix & ".HptUserKon_ZStatHvAngSum AS [" & prefix & ".HptUserKon_ZStatHvAngSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatHvAngNetSum AS [" & prefix & ".HptUserKon_ZStatHvAngNetSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatHvAngTotalSum AS [" & prefix & ".HptUserKon_ZStatHvAngTotalSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatHvAngRohSum AS [" & prefix & ".HptUserKon_ZStatHvAngRohSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatHvAngMg AS [" & prefix & ".HptUserKon_ZStatHvAngMg], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatHvAngAgProvSum AS [" & prefix & ".HptUserKon_ZStatHvAngAgProvSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatHvAngVtProvSum AS [" & prefix & ".HptUserKon_ZStatHvAngVtProvSum], ")

            textboxString.Append(prefix & ".HptUserKon_ZStatHvAufSum AS [" & prefix & ".HptUserKon_ZStatHvAufSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatHvAufNetSum AS [" & prefix & ".HptUserKon_ZStatHvAufNetSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatHvAufTotalSum AS [" & prefix & ".HptUserKon_ZStatHvAufTotalSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatHvAufRohSum AS [" & prefix & ".HptUserKon_ZStatHvAufRohSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatHvAufMg AS [" & prefix & ".HptUserKon_ZStatHvAufMg], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatHvAufAgProvSum AS [" & prefix & ".HptUserKon_ZStatHvAufAgProvSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatHvAufVtProvSum AS [" & prefix & ".HptUserKon_ZStatHvAufVtProvSum], ")

            textboxString.Append(prefix & ".HptUserKon_ZStatHvLfSum AS [" & prefix & ".HptUserKon_ZStatHvLfSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatHvLfNetSum AS [" & prefix & ".HptUserKon_ZStatHvLfNetSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatHvLfTotalSum AS [" & prefix & ".HptUserKon_ZStatHvLfTotalSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatHvLfRohSum AS [" & prefix & ".HptUserKon_ZStatHvLfRohSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatHvLfMg AS [" & prefix & ".HptUserKon_ZStatHvLfMg], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatHvLfAgProvSum AS [" & prefix & ".HptUserKon_ZStatHvLfAgProvSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatHvLfVtProvSum AS [" & prefix & ".HptUserKon_ZStatHvLfVtProvSum], ")

            textboxString.Append(prefix & ".HptUserKon_ZStatHvRgSum AS [" & prefix & ".HptUserKon_ZStatHvRgSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatHvRgNetSum AS [" & prefix & ".HptUserKon_ZStatHvRgNetSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatHvRgTotalSum AS [" & prefix & ".HptUserKon_ZStatHvRgTotalSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatHvRgRohSum AS [" & prefix & ".HptUserKon_ZStatHvRgRohSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatHvRgMg AS [" & prefix & ".HptUserKon_ZStatHvRgMg], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatHvRgAgProvSum AS [" & prefix & ".HptUserKon_ZStatHvRgAgProvSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatHvRgVtProvSum AS [" & prefix & ".HptUserKon_ZStatHvRgVtProvSum], ")

            textboxString.Append(prefix & ".HptUserKon_ZStatHvGutSum AS [" & prefix & ".HptUserKon_ZStatHvGutSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatHvGutNetSum AS [" & prefix & ".HptUserKon_ZStatHvGutNetSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatHvGutTotalSum AS [" & prefix & ".HptUserKon_ZStatHvGutTotalSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatHvGutRohSum AS [" & prefix & ".HptUserKon_ZStatHvGutRohSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatHvGutMg AS [" & prefix & ".HptUserKon_ZStatHvGutMg], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatHvGutAgProvSum AS [" & prefix & ".HptUserKon_ZStatHvGutAgProvSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatHvGutVtProvSum AS [" & prefix & ".HptUserKon_ZStatHvGutVtProvSum], ")

            ' This Vtr group has six columns: three Mg columns (plain, Start, Ende) and three Art
            ' columns (Mg, Sum, NetSum). It does not follow the seven-column pattern.
            textboxString.Append(prefix & ".HptUserKon_ZStatHvVtrMg AS [" & prefix & ".HptUserKon_ZStatHvVtrMg], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatHvVtrMgStart AS [" & prefix & ".HptUserKon_ZStatHvVtrMgStart], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatHvVtrMgEnde AS [" & prefix & ".HptUserKon_ZStatHvVtrMgEnde], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatHvVtrArtMg AS [" & prefix & ".HptUserKon_ZStatHvVtrArtMg], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatHvVtrArtSum AS [" & prefix & ".HptUserKon_ZStatHvVtrArtSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatHvVtrArtNetSum AS [" & prefix & ".HptUserKon_ZStatHvVtrArtNetSum], ")

            ' The Fkt groups from Ang through Gut repeat the same seven-column pattern as the Hv
            ' groups above.
            textboxString.Append(prefix & ".HptUserKon_ZStatFktAngSum AS [" & prefix & ".HptUserKon_ZStatFktAngSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktAngNetSum AS [" & prefix & ".HptUserKon_ZStatFktAngNetSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktAngTotalSum AS [" & prefix & ".HptUserKon_ZStatFktAngTotalSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktAngRohSum AS [" & prefix & ".HptUserKon_ZStatFktAngRohSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktAngMg AS [" & prefix & ".HptUserKon_ZStatFktAngMg], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktAngAgProvSum AS [" & prefix & ".HptUserKon_ZStatFktAngAgProvSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktAngVtProvSum AS [" & prefix & ".HptUserKon_ZStatFktAngVtProvSum], ")

            textboxString.Append(prefix & ".HptUserKon_ZStatFktAufSum AS [" & prefix & ".HptUserKon_ZStatFktAufSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktAufNetSum AS [" & prefix & ".HptUserKon_ZStatFktAufNetSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktAufTotalSum AS [" & prefix & ".HptUserKon_ZStatFktAufTotalSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktAufRohSum AS [" & prefix & ".HptUserKon_ZStatFktAufRohSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktAufMg AS [" & prefix & ".HptUserKon_ZStatFktAufMg], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktAufAgProvSum AS [" & prefix & ".HptUserKon_ZStatFktAufAgProvSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktAufVtProvSum AS [" & prefix & ".HptUserKon_ZStatFktAufVtProvSum], ")

            textboxString.Append(prefix & ".HptUserKon_ZStatFktLfSum AS [" & prefix & ".HptUserKon_ZStatFktLfSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktLfNetSum AS [" & prefix & ".HptUserKon_ZStatFktLfNetSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktLfTotalSum AS [" & prefix & ".HptUserKon_ZStatFktLfTotalSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktLfRohSum AS [" & prefix & ".HptUserKon_ZStatFktLfRohSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktLfMg AS [" & prefix & ".HptUserKon_ZStatFktLfMg], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktLfAgProvSum AS [" & prefix & ".HptUserKon_ZStatFktLfAgProvSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktLfVtProvSum AS [" & prefix & ".HptUserKon_ZStatFktLfVtProvSum], ")

            textboxString.Append(prefix & ".HptUserKon_ZStatFktRgSum AS [" & prefix & ".HptUserKon_ZStatFktRgSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktRgNetSum AS [" & prefix & ".HptUserKon_ZStatFktRgNetSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktRgTotalSum AS [" & prefix & ".HptUserKon_ZStatFktRgTotalSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktRgRohSum AS [" & prefix & ".HptUserKon_ZStatFktRgRohSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktRgMg AS [" & prefix & ".HptUserKon_ZStatFktRgMg], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktRgAgProvSum AS [" & prefix & ".HptUserKon_ZStatFktRgAgProvSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktRgVtProvSum AS [" & prefix & ".HptUserKon_ZStatFktRgVtProvSum], ")

            textboxString.Append(prefix & ".HptUserKon_ZStatFktGutSum AS [" & prefix & ".HptUserKon_ZStatFktGutSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktGutNetSum AS [" & prefix & ".HptUserKon_ZStatFktGutNetSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktGutTotalSum AS [" & prefix & ".HptUserKon_ZStatFktGutTotalSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktGutRohSum AS [" & prefix & ".HptUserKon_ZStatFktGutRohSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktGutMg AS [" & prefix & ".HptUserKon_ZStatFktGutMg], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktGutAgProvSum AS [" & prefix & ".HptUserKon_ZStatFktGutAgProvSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktGutVtProvSum AS [" & prefix & ".HptUserKon_ZStatFktGutVtProvSum], ")

            ' Kas and KasRet also use the seven-column pattern.
            textboxString.Append(prefix & ".HptUserKon_ZStatFktKasSum AS [" & prefix & ".HptUserKon_ZStatFktKasSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktKasNetSum AS [" & prefix & ".HptUserKon_ZStatFktKasNetSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktKasTotalSum AS [" & prefix & ".HptUserKon_ZStatFktKasTotalSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktKasRohSum AS [" & prefix & ".HptUserKon_ZStatFktKasRohSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktKasMg AS [" & prefix & ".HptUserKon_ZStatFktKasMg], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktKasAgProvSum AS [" & prefix & ".HptUserKon_ZStatFktKasAgProvSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktKasVtProvSum AS [" & prefix & ".HptUserKon_ZStatFktKasVtProvSum], ")

            textboxString.Append(prefix & ".HptUserKon_ZStatFktKasRetSum AS [" & prefix & ".HptUserKon_ZStatFktKasRetSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktKasRetNetSum AS [" & prefix & ".HptUserKon_ZStatFktKasRetNetSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktKasRetTotalSum AS [" & prefix & ".HptUserKon_ZStatFktKasRetTotalSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktKasRetRohSum AS [" & prefix & ".HptUserKon_ZStatFktKasRetRohSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktKasRetMg AS [" & prefix & ".HptUserKon_ZStatFktKasRetMg], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktKasRetAgProvSum AS [" & prefix & ".HptUserKon_ZStatFktKasRetAgProvSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktKasRetVtProvSum AS [" & prefix & ".HptUserKon_ZStatFktKasRetVtProvSum], ")

            ' Bst has six columns because it has no RohSum, so it cannot be generated from the
            ' same seven-name template as the other groups.
            textboxString.Append(prefix & ".HptUserKon_ZStatFktBstSum AS [" & prefix & ".HptUserKon_ZStatFktBstSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktBstNetSum AS [" & prefix & ".HptUserKon_ZStatFktBstNetSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktBstTotalSum AS [" & prefix & ".HptUserKon_ZStatFktBstTotalSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktBstMg AS [" & prefix & ".HptUserKon_ZStatFktBstMg], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktBstAgProvSum AS [" & prefix & ".HptUserKon_ZStatFktBstAgProvSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktBstVtProvSum AS [" & prefix & ".HptUserKon_ZStatFktBstVtProvSum], ")

            ' Ze and Op contribute only a Sum column each.
            textboxString.Append(prefix & ".HptUserKon_ZStatFktZeSum AS [" & prefix & ".HptUserKon_ZStatFktZeSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktOpSum AS [" & prefix & ".HptUserKon_ZStatFktOpSum], ")

            ' This repeats the six-column Vtr layout of the Hv block for the Fkt side.
            textboxString.Append(prefix & ".HptUserKon_ZStatFktVtrMg AS [" & prefix & ".HptUserKon_ZStatFktVtrMg], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktVtrMgStart AS [" & prefix & ".HptUserKon_ZStatFktVtrMgStart], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktVtrMgEnde AS [" & prefix & ".HptUserKon_ZStatFktVtrMgEnde], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktVtrArtMg AS [" & prefix & ".HptUserKon_ZStatFktVtrArtMg], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktVtrArtSum AS [" & prefix & ".HptUserKon_ZStatFktVtrArtSum], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktVtrArtNetSum AS [" & prefix & ".HptUserKon_ZStatFktVtrArtNetSum], ")

            ' The year columns run from Jahr0 to Jahr9, then Diff and Erreicht, then Jahr11 to
            ' Jahr15. No Jahr10 column is selected, so code that reads these by index has to
            ' account for that gap.
            textboxString.Append(prefix & ".HptUserKon_ZStat_Jahr0 AS [" & prefix & ".HptUserKon_ZStat_Jahr0], ")
            textboxString.Append(prefix & ".HptUserKon_ZStat_Jahr1 AS [" & prefix & ".HptUserKon_ZStat_Jahr1], ")
            textboxString.Append(prefix & ".HptUserKon_ZStat_Jahr2 AS [" & prefix & ".HptUserKon_ZStat_Jahr2], ")
            textboxString.Append(prefix & ".HptUserKon_ZStat_Jahr3 AS [" & prefix & ".HptUserKon_ZStat_Jahr3], ")
            textboxString.Append(prefix & ".HptUserKon_ZStat_Jahr4 AS [" & prefix & ".HptUserKon_ZStat_Jahr4], ")
            textboxString.Append(prefix & ".HptUserKon_ZStat_Jahr5 AS [" & prefix & ".HptUserKon_ZStat_Jahr5], ")
            textboxString.Append(prefix & ".HptUserKon_ZStat_Jahr6 AS [" & prefix & ".HptUserKon_ZStat_Jahr6], ")
            textboxString.Append(prefix & ".HptUserKon_ZStat_Jahr7 AS [" & prefix & ".HptUserKon_ZStat_Jahr7], ")
            textboxString.Append(prefix & ".HptUserKon_ZStat_Jahr8 AS [" & prefix & ".HptUserKon_ZStat_Jahr8], ")
            textboxString.Append(prefix & ".HptUserKon_ZStat_Jahr9 AS [" & prefix & ".HptUserKon_ZStat_Jahr9], ")
            textboxString.Append(prefix & ".HptUserKon_ZStat_Diff AS [" & prefix & ".HptUserKon_ZStat_Diff], ")
            textboxString.Append(prefix & ".HptUserKon_ZStat_Erreicht AS [" & prefix & ".HptUserKon_ZStat_Erreicht], ")
            textboxString.Append(prefix & ".HptUserKon_ZStat_Jahr11 AS [" & prefix & ".HptUserKon_ZStat_Jahr11], ")
            textboxString.Append(prefix & ".HptUserKon_ZStat_Jahr12 AS [" & prefix & ".HptUserKon_ZStat_Jahr12], ")
            textboxString.Append(prefix & ".HptUserKon_ZStat_Jahr13 AS [" & prefix & ".HptUserKon_ZStat_Jahr13], ")
            textboxString.Append(prefix & ".HptUserKon_ZStat_Jahr14 AS [" & prefix & ".HptUserKon_ZStat_Jahr14], ")
            textboxString.Append(prefix & ".HptUserKon_ZStat_Jahr15 AS [" & prefix & ".HptUserKon_ZStat_Jahr15], ")


            ' The Plan columns cover only Sum and NetSum for each of the five Hv groups and the
            ' five Fkt groups, ten each. Columns such as Kas, Bst or Vtr have no plan counterpart
            ' here.
            textboxString.Append(prefix & ".HptUserKon_ZStatHvAngSumPlan AS [" & prefix & ".HptUserKon_ZStatHvAngSumPlan], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatHvAngNetSumPlan AS [" & prefix & ".HptUserKon_ZStatHvAngNetSumPlan], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatHvAufSumPlan AS [" & prefix & ".HptUserKon_ZStatHvAufSumPlan], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatHvAufNetSumPlan AS [" & prefix & ".HptUserKon_ZStatHvAufNetSumPlan], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatHvLfSumPlan AS [" & prefix & ".HptUserKon_ZStatHvLfSumPlan], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatHvLfNetSumPlan AS [" & prefix & ".HptUserKon_ZStatHvLfNetSumPlan], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatHvRgSumPlan AS [" & prefix & ".HptUserKon_ZStatHvRgSumPlan], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatHvRgNetSumPlan AS [" & prefix & ".HptUserKon_ZStatHvRgNetSumPlan], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatHvGutSumPlan AS [" & prefix & ".HptUserKon_ZStatHvGutSumPlan], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatHvGutNetSumPlan AS [" & prefix & ".HptUserKon_ZStatHvGutNetSumPlan], ")

            textboxString.Append(prefix & ".HptUserKon_ZStatFktAngSumPlan AS [" & prefix & ".HptUserKon_ZStatFktAngSumPlan], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktAngNetSumPlan AS [" & prefix & ".HptUserKon_ZStatFktAngNetSumPlan], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktAufSumPlan AS [" & prefix & ".HptUserKon_ZStatFktAufSumPlan], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktAufNetSumPlan AS [" & prefix & ".HptUserKon_ZStatFktAufNetSumPlan], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktLfSumPlan AS [" & prefix & ".HptUserKon_ZStatFktLfSumPlan], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktLfNetSumPlan AS [" & prefix & ".HptUserKon_ZStatFktLfNetSumPlan], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktRgSumPlan AS [" & prefix & ".HptUserKon_ZStatFktRgSumPlan], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktRgNetSumPlan AS [" & prefix & ".HptUserKon_ZStatFktRgNetSumPlan], ")
            textboxString.Append(prefix & ".HptUserKon_ZStatFktGutSumPlan AS [" & prefix & ".HptUserKon_ZStatFktGutSumPlan], ")
            ' Like every entry, this one ends with ", ", so the returned list always ends with a
            ' trailing comma and space. The caller must append at least one more column, or trim
            ' the comma, before FROM.
            textboxString.Append(prefix & ".HptUserKon_ZStatFktGutNetSumPlan AS [" & prefix & ".HptUserKon_ZStatFktGutNetSumPlan], ")


            Return textboxString.ToString
        End Function

        ''' <summary>
        ''' Returns the statistic column list, optionally followed by the save-info columns for the
        ''' same prefix. The trailing comma from getSqlFieldsString carries through, so the result
        ''' still needs more columns or trimming.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String
            Dim textboxString As New System.Text.StringBuilder

            textboxString.Append(getSqlFieldsString(prefix))
            ' The If operator evaluates only the selected branch, so
            ' clsSaveInfo.getSqlFieldsString runs only when getSaveInfo is True; otherwise nothing
            ' is appended.
            textboxString.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return textboxString.ToString
        End Function

        ''' <summary>
        ''' Returns the FROM-clause fragment that brings in the statistic table under the given
        ''' alias and, optionally, the save-info joins. tmpSourceIdField must be a fully qualified
        ''' column of a table already in the query, because it is pasted directly into the ON
        ''' clause.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(prefix As String,
                                                        tmpSourceIdField As String,
                                                        MainDisplayKey As enumMainDisplayKey,
                                                        getSaveInfo As Boolean) As String
            Dim textboxString As New System.Text.StringBuilder
            ' All three conditions sit in the ON clause, not in WHERE. A source row with no
            ' matching row, or with only soft-deleted ones (LoeschDat set), therefore keeps its
            ' row and gets NULL statistic columns. The enum is concatenated as its numeric value.
            ' Example: prefix "st", source "h.Hpt_IdKey", key value 2 gives "LEFT JOIN
            ' C_HauptUserKonstantenStatistikShow AS st ON h.Hpt_IdKey = st.HptUserKon_HptIdKey AND
            ' st.HptUserKon_MainDisplayKey = 2 AND st.LoeschDat IS NULL ".
            textboxString.Append("LEFT JOIN C_HauptUserKonstantenStatistikShow AS " & prefix & " ON " & tmpSourceIdField &
                                 " = " & prefix & ".HptUserKon_HptIdKey AND " & prefix & ".HptUserKon_MainDisplayKey = " & MainDisplayKey & " AND " & prefix & ".LoeschDat IS NULL ")

            ' The fragment above ends with a space, so the save-info joins can follow directly
            ' without a separator.
            textboxString.Append(getSqlBlockJoinString(prefix, getSaveInfo))

            Return textboxString.ToString
        End Function


        ''' <summary>
        ''' Returns the two save-info joins, or an empty string when getSaveInfo is False. It
        ''' depends on the alias prefix already being defined earlier in the FROM clause, normally
        ''' by getSqlBlockCompleteJoinString.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(prefix As String, getSaveInfo As Boolean) As String
            Dim textboxString As New System.Text.StringBuilder
            ' A_Haupt is joined twice, under aliases built as prefix plus "Neu" and prefix plus
            ' "Ae", on NeuHptUserIdKey and AeHptUserIdKey respectively. With prefix "st" these
            ' become stNeu and stAe. Deriving them from the prefix means two statistic blocks with
            ' different prefixes do not clash. Soft-deleted A_Haupt rows are excluded in the ON
            ' clause, so they show up as NULLs rather than removing the row.
            textboxString.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))
            Return textboxString.ToString
        End Function

        ''' <summary>
        ''' Returns, as Object, the same table that getSqlBlockCompleteJoinString joins, so the
        ''' record's storage table and its query source share one name.
        ''' </summary>
        Public ReadOnly Property dbTableName
            Get
                Return "C_HauptUserKonstantenStatistikShow"
            End Get
        End Property

        ''' <summary>
        ''' Returns, as Object, the key column name; it matches the first column in
        ''' getSqlFieldsString.
        ''' </summary>
        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "HptUserKon_IdKey"
            End Get
        End Property
    End Class

End Class
