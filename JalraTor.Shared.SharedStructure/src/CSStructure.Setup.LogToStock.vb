' Holds plain record classes for database tables, nested in the partial class CSStructure, plus
' the field part of a return document position. Each setup class keeps one row's values with key
' fields defaulting to -1, copies itself field by field through ICloneable, and reports its table
' and key column names. Most classes also have shared builders that emit SQL text for a
' caller-chosen alias: a select-list fragment for the column list and LEFT JOIN fragments for the
' FROM clause. A query must pass the same prefix, and the same getSaveInfo value, to both builders
' so the select list and the joins refer to the same alias. When getSaveInfo is True, the
' clsSaveInfo columns and two extra joins to A_Haupt are added.
Imports System.Text
Imports JalraTor.[Shared].SharedStructure.clsWork
Imports CSStyle.CSStyle
Imports CSStyle.CSStyle.clsStyle

Partial Public Class CSStructure
#Region "Setup"
#Region "Log"
    ''' <summary>
    ''' Holds the values of one AAA_LOG row, keyed by Log_IdKey. Unlike the other classes in this
    ''' file it has no SQL builders and no clsSaveInfo.
    ''' </summary>
    Public Class clsLog
        Implements ICloneable
        ''' <summary>
        ''' Every key field in this file defaults to -1, so a key that was never set differs from
        ''' any positive key.
        ''' </summary>
        Public IdKey As Long = -1
        Public TableName As String = ""
        Public FieldName As String = ""
        Public LogType As enumLogType = enumLogType.None
        Public UserIdKey As Long = -1
        Public DataIdKey As Long = -1
        Public SubDataIdKey As Long = -1
        Public LogDate As New clsCSDate
        ''' <summary>
        ''' Starts as a bare Object rather than Nothing, so reading it gives no null unless Nothing
        ''' is assigned later.
        ''' </summary>
        Public Value_Old As New Object
        Public Value_New As New Object

        ''' <summary>
        ''' Scalars and strings are copied directly and LogDate is cloned, so LogDate must not be
        ''' Nothing or Clone throws. Value_Old and Value_New are cloned only when the held value
        ''' implements ICloneable. Anything else, such as the default bare Object or a boxed number,
        ''' is handed over as the same reference. A String implements ICloneable, but its Clone
        ''' returns the same instance.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpCopy As New clsLog
            With tmpCopy
                .IdKey = IdKey
                .TableName = TableName
                .FieldName = FieldName
                .LogType = LogType
                .UserIdKey = UserIdKey
                .DataIdKey = DataIdKey
                .SubDataIdKey = SubDataIdKey
                .LogDate = CType(LogDate.Clone, clsCSDate)
                .Value_Old = If(TypeOf Value_Old Is ICloneable, DirectCast(Value_Old, ICloneable).Clone, Value_Old)
                .Value_New = If(TypeOf Value_New Is ICloneable, DirectCast(Value_New, ICloneable).Clone, Value_New)
            End With
            Return tmpCopy
        End Function

#Region "dbInformation"
        ''' <summary>
        ''' Shared, so the key and table names can be read from the type without an instance, unlike
        ''' the instance properties most classes below use.
        ''' </summary>
        Public Shared ReadOnly Property dbPrimaryFieldName As String
            Get
                Return "Log_IdKey"
            End Get
        End Property

        Public Shared ReadOnly Property dbTableName As String
            Get
                Return "AAA_LOG"
            End Get
        End Property
#End Region
    End Class
#End Region
#Region "Mwst"
    ''' <summary>
    ''' Holds one A_MwSt row. The shared builders turn this table into SQL fragments, and Input
    ''' reports whether any value has been filled in.
    ''' </summary>
    Public Class clsSalesTax
        Implements ICloneable
        Public IdKey As Long = -1
        ''' <summary>
        ''' Steuersatz
        ''' </summary>
        Public SalesTax As Decimal = 0.0D

        ''' <summary>
        ''' Raw bytes for the MwSt_Icon column; Input treats both Nothing and an empty array as no
        ''' icon.
        ''' </summary>
        Public Icon As Byte()

        ''' <summary>
        ''' Stays Nothing until assigned; Clone keeps Nothing as Nothing and otherwise clones it.
        ''' </summary>
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Decimal.ToString uses the current culture, so a rate of 19.5 shows as "19,5" under a
        ''' culture with a decimal comma.
        ''' </summary>
        Public Overrides Function ToString() As String
            Return SalesTax.ToString
        End Function

        ''' <summary>
        ''' True as soon as any part carries data: a positive IdKey, a nonzero rate, or an icon of
        ''' at least one byte. For example, IdKey -1, SalesTax 0 and Icon Nothing give False, and
        ''' setting only SalesTax to 7 gives True. An IdKey of 0 does not count. AndAlso keeps
        ''' Length from being read on Nothing, while the outer Or always evaluates all three tests.
        ''' </summary>
        Public ReadOnly Property Input As Boolean
            Get
                Return (IdKey > 0) Or (SalesTax <> Decimal.Zero) Or ((Icon Is Nothing = False AndAlso Icon.Length > 0))
            End Get
        End Property

        ''' <summary>
        ''' Icon is copied by reference, so the clone and the original share one byte array.
        ''' Assigning a new array on one side is independent, but changing bytes inside it affects
        ''' both.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpCopy As New clsSalesTax
            With tmpCopy
                .IdKey = Me.IdKey
                .SalesTax = Me.SalesTax
                .Icon = Me.Icon
                .clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, Me.clsSaveInfo.Clone)
            End With
            Return tmpCopy
        End Function
        ''' <summary>
        ''' Emits this table's columns under the alias prefix, and each column alias in brackets
        ''' keeps the prefix and dot. With prefix M the result is "M.MwSt_IdKey AS [M.MwSt_IdKey],
        ''' M.MwSt_Satz AS [M.MwSt_Satz], M.MwSt_Icon AS [M.MwSt_Icon], ". The text ends in a comma
        ''' and a space, so the caller must follow it with another column or trim it.
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim sb As New Text.StringBuilder
            sb.Append(prefix & ".MwSt_IdKey AS [" & prefix & ".MwSt_IdKey], ")
            sb.Append(prefix & ".MwSt_Satz AS [" & prefix & ".MwSt_Satz], ")
            sb.Append(prefix & ".MwSt_Icon AS [" & prefix & ".MwSt_Icon], ")
            Return sb.ToString
        End Function
        ''' <summary>
        ''' Adds whatever clsSaveInfo.getSqlFieldsString returns for the same prefix, but only when
        ''' getSaveInfo is True; with False the result equals getSqlFieldsString alone.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String
            Dim sb As New Text.StringBuilder
            sb.Append(getSqlFieldsString(prefix))
            sb.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))
            Return sb.ToString
        End Function
        ''' <summary>
        ''' Joins A_MwSt under alias prefix on the caller's source column, then appends the A_Haupt
        ''' joins. The LoeschDat IS NULL test sits in the ON clause, so a matching row with
        ''' LoeschDat set does not remove the outer row; it only leaves the joined columns NULL.
        ''' With prefix M, source P.SourceId and True, the text starts "LEFT JOIN A_MwSt AS M ON
        ''' P.SourceId = M.MwSt_IdKey AND M.LoeschDat IS NULL LEFT JOIN A_Haupt AS MNeu ...". Both
        ''' arguments go into the text verbatim and must be valid SQL names.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(prefix As String, tmpSourceIdField As String, getSaveInfo As Boolean) As String
            Dim sb As New Text.StringBuilder
            sb.Append("LEFT JOIN A_MwSt AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".MwSt_IdKey AND " & prefix & ".LoeschDat IS NULL ")
            sb.Append(getSqlBlockJoinString(prefix, getSaveInfo))
            Return sb.ToString
        End Function
        ''' <summary>
        ''' Adds two LEFT JOINs to A_Haupt, aliased prefix+Neu on NeuHptUserIdKey and prefix+Ae on
        ''' AeHptUserIdKey, each limited to rows with LoeschDat NULL; with getSaveInfo False it
        ''' returns "". It reads columns of the prefix alias, so it must follow a join that defines
        ''' that alias. Each fragment ends in a space, so fragments can be concatenated directly.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(prefix As String, getSaveInfo As Boolean) As String
            Dim sb As New Text.StringBuilder
            sb.Append(If(getSaveInfo,
                "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL " &
                "LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ",
                ""))
            Return sb.ToString
        End Function
#Region "db-Table-Info"
        ''' <summary>
        ''' Declared without As, so it returns Object, and it is an instance property, so reading it
        ''' needs an object.
        ''' </summary>
        Public ReadOnly Property dbTableName
            Get
                Return "A_MwSt"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "MwSt_IdKey"
            End Get
        End Property
#End Region
    End Class
#End Region
#Region "Sortimen"
    ''' <summary>
    ''' Holds one A_Sortiment row with the same clone, builder and table-name pattern as
    ''' clsSalesTax, minus the Input check.
    ''' </summary>
    Public Class clsAssortment
        Implements ICloneable
        Public IdKey As Long = -1
        Public Matchcode As String = ""
        Public Icon As Byte()
        Public clsSaveInfo As clsSaveInfo

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpCopy As New clsAssortment
            With tmpCopy
                .IdKey = Me.IdKey
                .Matchcode = Me.Matchcode
                ' Shares the icon byte array with the original, as in the other classes here.
                .Icon = Me.Icon
                .clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, CType(Me.clsSaveInfo.Clone, clsSaveInfo))
            End With
            Return tmpCopy
        End Function

        ''' <summary>
        ''' Returns Matchcode as is, so an unfilled record shows as an empty string.
        ''' </summary>
        Public Overrides Function ToString() As String
            Return Matchcode
        End Function

        ''' <summary>
        ''' With prefix S this yields three columns, from "S.Sor_IdKey AS [S.Sor_IdKey], " through
        ''' the icon column, again ending in ", ".
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim sb As New Text.StringBuilder
            sb.Append(prefix & ".Sor_IdKey AS [" & prefix & ".Sor_IdKey], ")
            sb.Append(prefix & ".Sor_Bezeichnung AS [" & prefix & ".Sor_Bezeichnung], ")
            sb.Append(prefix & ".Sor_Icon AS [" & prefix & ".Sor_Icon], ")
            Return sb.ToString
        End Function
        Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String
            Dim sb As New Text.StringBuilder
            sb.Append(getSqlFieldsString(prefix))
            sb.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))
            Return sb.ToString
        End Function
        ''' <summary>
        ''' Same shape as the sales tax join, but targets A_Sortiment and matches on Sor_IdKey.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(prefix As String, tmpSourceIdField As String, getSaveInfo As Boolean) As String
            Dim sb As New Text.StringBuilder
            sb.Append("LEFT JOIN A_Sortiment AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".Sor_IdKey AND " & prefix & ".LoeschDat IS NULL ")
            sb.Append(getSqlBlockJoinString(prefix, getSaveInfo))
            Return sb.ToString
        End Function
        Public Shared Function getSqlBlockJoinString(prefix As String, getSaveInfo As Boolean) As String
            Dim sb As New Text.StringBuilder
            sb.Append(If(getSaveInfo,
                "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL " &
                "LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ",
                ""))
            Return sb.ToString
        End Function
#Region "db-Table-Info"
        Public ReadOnly Property dbTableName
            Get
                Return "A_Sortiment"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "Sor_IdKey"
            End Get
        End Property
#End Region
    End Class
#End Region
#Region "Currency"
    ''' <summary>
    ''' Holds one A_Waehrung row. It has a field builder but no clsSaveInfo or join builders, so a
    ''' query that needs this table joins it and adds any save-info columns on its own.
    ''' </summary>
    Public Class clsCurrency
        Implements ICloneable
#Region "Variablen"
        Public IdKey As Long = -1
        Public Name As String = ""
        Public Symbol As String = ""
        ''' <summary>
        ''' Starts at zero; nothing in this class computes or checks it.
        ''' </summary>
        Public Rate As Decimal = 0.0D
        ''' <summary>
        ''' Created with the object and cloned in Clone, which throws if it has been set to Nothing.
        ''' </summary>
        Public clsCSDate_RateDate As New clsCSDate
        Public AskRate As Boolean = False
        Public Icon As Byte()
        Public clsSaveInfo As clsSaveInfo
#End Region
#Region "Functions"
        ''' <summary>
        ''' Scalars and strings are copied directly, and only the date and clsSaveInfo are cloned;
        ''' the icon array stays shared.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpCopy As New clsCurrency
            With tmpCopy
                .IdKey = Me.IdKey
                .Name = Me.Name
                .Symbol = Me.Symbol
                .Rate = Me.Rate
                .clsCSDate_RateDate = CType(Me.clsCSDate_RateDate.Clone, clsCSDate)
                .AskRate = Me.AskRate
                .Icon = Me.Icon
                .clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, CType(Me.clsSaveInfo.Clone, clsSaveInfo))
            End With
            Return tmpCopy
        End Function

        ''' <summary>
        ''' The caller passes the alias without a trailing dot and the method adds the dot, so
        ''' passing "W." would produce "W..Wae_IdKey". With W, seven columns from W.Wae_IdKey to
        ''' W.Wae_Icon result, each aliased in brackets, ending in ", ".
        ''' </summary>
        Public Shared Function getSqlFieldsString(tmpPrefixNoPoint As String) As String
            Dim sb As New Text.StringBuilder
            sb.Append(tmpPrefixNoPoint & ".Wae_IdKey AS [" & tmpPrefixNoPoint & ".Wae_IdKey], ")
            sb.Append(tmpPrefixNoPoint & ".Wae_Bezeichnung AS [" & tmpPrefixNoPoint & ".Wae_Bezeichnung], ")
            sb.Append(tmpPrefixNoPoint & ".Wae_Symbol AS [" & tmpPrefixNoPoint & ".Wae_Symbol], ")
            sb.Append(tmpPrefixNoPoint & ".Wae_Kurs AS [" & tmpPrefixNoPoint & ".Wae_Kurs], ")
            sb.Append(tmpPrefixNoPoint & ".Wae_KursDatum AS [" & tmpPrefixNoPoint & ".Wae_KursDatum], ")
            sb.Append(tmpPrefixNoPoint & ".Wae_KursAbfrage AS [" & tmpPrefixNoPoint & ".Wae_KursAbfrage], ")
            sb.Append(tmpPrefixNoPoint & ".Wae_Icon AS [" & tmpPrefixNoPoint & ".Wae_Icon], ")
            Return sb.ToString
        End Function
#End Region
#Region "db-Table-Info"
        Public ReadOnly Property dbTableName
            Get
                Return "A_Waehrung"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "Wae_IdKey"
            End Get
        End Property
#End Region
    End Class
#End Region
#Region "Mengeneinheiten"
    ''' <summary>
    ''' Holds one A_Mengeneinheit row with the clone, builder and table-name pattern shared by the
    ''' setup classes.
    ''' </summary>
    Public Class clsQuantityUnit
        Implements ICloneable
#Region "Variablen"
        Public IdKey As Long = -1
        ''' <summary>
        ''' globaler Matchcode (steuert die Üersetzungen)
        ''' </summary>
        Public Matchcode As String = ""
        Public DescriptionShort As String = ""
        Public EDIIdentifier As String = ""
        Public XBillCode As String = ""
        Public Icon As Byte()
        Public clsSaveInfo As clsSaveInfo
#End Region
#Region "Funcions"
        ''' <summary>
        ''' Copies the four strings and the key, shares the icon array, and clones clsSaveInfo only
        ''' when it is set.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpCopy As New clsQuantityUnit
            With tmpCopy
                .IdKey = Me.IdKey
                .Matchcode = Me.Matchcode
                .DescriptionShort = Me.DescriptionShort
                .EDIIdentifier = Me.EDIIdentifier
                .XBillCode = Me.XBillCode
                .Icon = Me.Icon
                .clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, CType(Me.clsSaveInfo.Clone, clsSaveInfo))
            End With
            Return tmpCopy
        End Function

        ''' <summary>
        ''' With prefix Q this yields six columns, from Q.MgE_IdKey to Q.MgE_Icon, each aliased as
        ''' "[Q.column]" and ending in ", ".
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim sb As New Text.StringBuilder
            sb.Append(prefix & ".MgE_IdKey AS [" & prefix & ".MgE_IdKey], ")
            sb.Append(prefix & ".MgE_Matchcode AS [" & prefix & ".MgE_Matchcode], ")
            sb.Append(prefix & ".MgE_Kurz AS [" & prefix & ".MgE_Kurz], ")
            sb.Append(prefix & ".MgE_EDIKng AS [" & prefix & ".MgE_EDIKng], ")
            sb.Append(prefix & ".MgE_XRgKng AS [" & prefix & ".MgE_XRgKng], ")
            sb.Append(prefix & ".MgE_Icon AS [" & prefix & ".MgE_Icon], ")
            Return sb.ToString
        End Function
        Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String
            Dim sb As New Text.StringBuilder
            sb.Append(getSqlFieldsString(prefix))
            sb.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))
            Return sb.ToString
        End Function
        ''' <summary>
        ''' Joins A_Mengeneinheit under prefix on MgE_IdKey, skipping rows with LoeschDat set, then
        ''' passes all three arguments on to the A_Haupt join builder.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(prefix As String, tmpSourceIdField As String, getSaveInfo As Boolean) As String
            Dim sb As New Text.StringBuilder
            sb.Append("LEFT JOIN A_Mengeneinheit AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".MgE_IdKey AND " & prefix & ".LoeschDat IS NULL ")
            sb.Append(getSqlBlockJoinString(prefix, tmpSourceIdField, getSaveInfo))
            Return sb.ToString
        End Function
        ''' <summary>
        ''' Produces the same two A_Haupt joins as the other classes' join builders, keyed on the
        ''' prefix alias.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(prefix As String, tmpSourceIdField As String, getSaveInfo As Boolean) As String
            Dim sb As New Text.StringBuilder
            sb.Append(If(getSaveInfo,
                "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL " &
                "LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ",
                ""))
            Return sb.ToString
        End Function
#End Region
#Region "db-TableInfo"
        Public ReadOnly Property dbTableName
            Get
                Return "A_Mengeneinheit"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "MgE_IdKey"
            End Get
        End Property
#End Region
    End Class
#End Region
#Region "Kostenstellen"
    ''' <summary>
    ''' Holds one A_Kostenstelle row; its key and table names are shared properties, like those of
    ''' clsLog.
    ''' </summary>
    Public Class clsCostCentre
        Implements ICloneable
        Public IdKey As Long = -1
        Public CostCentre As String = ""
        Public Icon As Byte()
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Calls ToString on CostCentre, so the field must not be Nothing when this runs.
        ''' </summary>
        Public Overrides Function ToString() As String
            Return CostCentre.ToString
        End Function

        ''' <summary>
        ''' Copies the key and text, shares the icon array, and clones clsSaveInfo only when it is
        ''' set.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpCopy As New clsCostCentre
            With tmpCopy
                .IdKey = Me.IdKey
                .CostCentre = Me.CostCentre
                .Icon = Me.Icon
                .clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, CType(Me.clsSaveInfo.Clone, clsSaveInfo))
            End With
            Return tmpCopy
        End Function

        ''' <summary>
        ''' With prefix K this yields K.Kost_IdKey, K.Kost_Kostenstelle and K.Kost_Icon, each
        ''' aliased in brackets, ending in ", ".
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim sb As New Text.StringBuilder
            sb.Append(prefix & ".Kost_IdKey AS [" & prefix & ".Kost_IdKey], ")
            sb.Append(prefix & ".Kost_Kostenstelle AS [" & prefix & ".Kost_Kostenstelle], ")
            sb.Append(prefix & ".Kost_Icon AS [" & prefix & ".Kost_Icon], ")
            Return sb.ToString
        End Function
        Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String
            Dim sb As New Text.StringBuilder
            sb.Append(getSqlFieldsString(prefix))
            sb.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))
            Return sb.ToString
        End Function
        ''' <summary>
        ''' Joins A_Kostenstelle under prefix on Kost_IdKey, skipping rows with LoeschDat set, then
        ''' appends the A_Haupt joins when getSaveInfo is True.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(prefix As String, tmpSourceIdField As String, getSaveInfo As Boolean) As String
            Dim sb As New Text.StringBuilder
            sb.Append("LEFT JOIN A_Kostenstelle AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".Kost_IdKey AND " & prefix & ".LoeschDat IS NULL ")
            sb.Append(getSqlBlockJoinString(prefix, getSaveInfo))
            Return sb.ToString
        End Function
        Public Shared Function getSqlBlockJoinString(prefix As String, getSaveInfo As Boolean) As String
            Dim sb As New Text.StringBuilder
            sb.Append(If(getSaveInfo,
                "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL " &
                "LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ",
                ""))
            Return sb.ToString
        End Function

#Region "infotable"
        ''' <summary>
        ''' Shared, so these names can be read as clsCostCentre.dbPrimaryFieldName without creating
        ''' an object.
        ''' </summary>
        Public Shared ReadOnly Property dbPrimaryFieldName As String
            Get
                Return "Kost_IdKey"
            End Get
        End Property

        Public Shared ReadOnly Property dbTableName As String
            Get
                Return "A_Kostenstelle"
            End Get
        End Property
#End Region
    End Class
#End Region
#Region "Zolltarifnummern"
    ''' <summary>
    ''' Holds one A_Zolltarifnummern row with the usual clone, builder and table-name members.
    ''' </summary>
    Public Class clsCustomsTariffNumber
        Implements ICloneable
        Public IdKey As Long = -1
        Public Number As String = ""
        Public Description As String = ""
        Public StockInfo As String = ""
        ''' <summary>
        ''' wenn (nur identifier) ohne (Liste) angegeben wird, wird reinkopiert, als ob das nicht da wäre
        ''' Full+ ( Identifier_Number )
        ''' </summary>
        Public Identifier As String = ""
        Public Icon As Byte()
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Copies the four strings and the key, shares the icon array, and clones clsSaveInfo only
        ''' when it is set.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmp As New clsCustomsTariffNumber
            With tmp
                .IdKey = Me.IdKey
                .Number = Me.Number
                .Description = Me.Description
                .StockInfo = Me.StockInfo
                .Identifier = Me.Identifier
                .Icon = Me.Icon
                .clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, DirectCast(Me.clsSaveInfo.Clone, clsSaveInfo))
            End With
            Return tmp
        End Function

        ''' <summary>
        ''' With prefix Z this yields six columns, from Z.ZtNr_IdKey through Z.ZtNr_Icon, each
        ''' aliased in brackets, ending in ", ".
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim sb As New Text.StringBuilder
            sb.Append(prefix & ".ZtNr_IdKey AS [" & prefix & ".ZtNr_IdKey], ")
            sb.Append(prefix & ".ZtNr_Nr AS [" & prefix & ".ZtNr_Nr], ")
            sb.Append(prefix & ".ZtNr_Text AS [" & prefix & ".ZtNr_Text], ")
            sb.Append(prefix & ".ZtNr_MgInfo AS [" & prefix & ".ZtNr_MgInfo], ")
            sb.Append(prefix & ".ZtNr_Kng AS [" & prefix & ".ZtNr_Kng], ")
            sb.Append(prefix & ".ZtNr_Icon AS [" & prefix & ".ZtNr_Icon], ")
            Return sb.ToString
        End Function
        Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String
            Dim sb As New Text.StringBuilder
            sb.Append(getSqlFieldsString(prefix))
            sb.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))
            Return sb.ToString
        End Function
        ''' <summary>
        ''' Joins A_Zolltarifnummern under prefix on ZtNr_IdKey, skipping rows with LoeschDat set,
        ''' and appends the A_Haupt joins when asked.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(prefix As String, tmpSourceIdField As String, getSaveInfo As Boolean) As String
            Dim sb As New Text.StringBuilder
            sb.Append("LEFT JOIN A_Zolltarifnummern AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".ZtNr_IdKey AND " & prefix & ".LoeschDat IS NULL ")
            sb.Append(getSqlBlockJoinString(prefix, getSaveInfo))
            Return sb.ToString
        End Function
        Public Shared Function getSqlBlockJoinString(prefix As String, getSaveInfo As Boolean) As String
            Dim sb As New Text.StringBuilder
            sb.Append(If(getSaveInfo,
                "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL " &
                "LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ",
                ""))
            Return sb.ToString
        End Function

#Region "db-Table-Info"
        Public ReadOnly Property dbTableName
            Get
                Return "A_Zolltarifnummern"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "ZtNr_IdKey"
            End Get
        End Property
#End Region
    End Class
#End Region
#Region "FASKonten"
    ''' <summary>
    ''' Holds one A_FibuKonten row, with two extra fields beyond number and text, plus the usual
    ''' builders.
    ''' </summary>
    Public Class clsFASAccount
        Implements ICloneable

        Public IdKey As Long = -1
        Public Number As String = ""
        Public Description As String = ""

        Public CashActive As Boolean = False
        Public CashDescription As String = ""

        Public Icon As Byte()

        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Copies each field, shares the icon array, and clones clsSaveInfo only when it is set.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpsb As New StringBuilder
            Dim tmpCopy As New clsFASAccount
            With tmpCopy
                .IdKey = Me.IdKey
                .Number = Me.Number
                .Description = Me.Description

                .CashActive = Me.CashActive
                .CashDescription = Me.CashDescription


                .Icon = Me.Icon

                .clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, CType(Me.clsSaveInfo.Clone, clsSaveInfo))
            End With

            Return tmpCopy
        End Function

        ''' <summary>
        ''' With prefix F this yields six columns, from F.FiBuKt_IdKey to F.FiBuKt_Icon, each
        ''' aliased in brackets, ending in ", ".
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim sb As New Text.StringBuilder
            sb.Append(prefix & ".FiBuKt_IdKey AS [" & prefix & ".FiBuKt_IdKey], ")
            sb.Append(prefix & ".FiBuKt_Nr AS [" & prefix & ".FiBuKt_Nr], ")
            sb.Append(prefix & ".FiBuKt_Text AS [" & prefix & ".FiBuKt_Text], ")
            sb.Append(prefix & ".FiBuKt_BarverkaufAktiv AS [" & prefix & ".FiBuKt_BarverkaufAktiv], ")
            sb.Append(prefix & ".FiBuKt_BarverkaufText AS [" & prefix & ".FiBuKt_BarverkaufText], ")
            sb.Append(prefix & ".FiBuKt_Icon AS [" & prefix & ".FiBuKt_Icon], ")
            Return sb.ToString
        End Function
        Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String
            Dim sb As New Text.StringBuilder
            sb.Append(getSqlFieldsString(prefix))
            sb.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))
            Return sb.ToString()
        End Function
        ''' <summary>
        ''' Joins A_FibuKonten under prefix on FiBuKt_IdKey, skipping rows with LoeschDat set, then
        ''' appends the A_Haupt joins when getSaveInfo is True.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(prefix As String, tmpSourceIdField As String, getSaveInfo As Boolean) As String
            Dim sb As New Text.StringBuilder
            sb.Append("LEFT JOIN A_FibuKonten AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".FiBuKt_IdKey AND " & prefix & ".LoeschDat IS NULL ")
            sb.Append(getSqlBlockJoinString(prefix, getSaveInfo))
            Return sb.ToString
        End Function
        Public Shared Function getSqlBlockJoinString(prefix As String, getSaveInfo As Boolean) As String
            Dim sb As New Text.StringBuilder
            sb.Append(If(getSaveInfo,
                "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL " &
                "LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ",
                ""))
            Return sb.ToString
        End Function

#Region "dbInformation"
        Public ReadOnly Property dbTableName
            Get
                Return "A_FibuKonten"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "FiBuKt_IdKey"
            End Get
        End Property
#End Region
    End Class
#End Region
#Region "Warenart"
    ''' <summary>
    ''' Holds one A_WarenArt row: four flags, a matchcode, an icon, and a clsBriefcase object
    ''' created with each instance.
    ''' </summary>
    Public Class clsProductType
        Implements ICloneable
        Public IdKey As Long = -1
        Public Matchcode As String = ""
        Public SalesCharacterProvisionsAre As Boolean = False
        Public SalesCharacterArticleForSale As Boolean = False
        Public OrderItem As Boolean = False
        Public StockMovement As Boolean = False
        Public Icon As Byte()
        ''' <summary>
        ''' Created with the object, and Clone calls Clone on it without a null check, so it must
        ''' never be set to Nothing.
        ''' </summary>
        Public clsBriefcase As New clsBriefcase
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Copies the flags and matchcode, shares the icon array, clones the briefcase, and clones
        ''' clsSaveInfo only when it is set.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpCopy As New clsProductType
            With tmpCopy
                .IdKey = Me.IdKey
                .Matchcode = Me.Matchcode
                .SalesCharacterProvisionsAre = Me.SalesCharacterProvisionsAre
                .SalesCharacterArticleForSale = Me.SalesCharacterArticleForSale
                .OrderItem = Me.OrderItem
                .StockMovement = Me.StockMovement
                .Icon = Me.Icon
                .clsBriefcase = CType(Me.clsBriefcase.Clone, clsBriefcase)
                .clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, CType(Me.clsSaveInfo.Clone, clsSaveInfo))
            End With
            Return tmpCopy
        End Function

        Public Overrides Function ToString() As String
            Return Matchcode
        End Function

        ''' <summary>
        ''' With prefix A this yields seven columns, from A.WareArt_IdKey to A.WareArt_Icon, each
        ''' aliased in brackets, ending in ", ".
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim sb As New Text.StringBuilder
            sb.Append(prefix & ".WareArt_IdKey AS [" & prefix & ".WareArt_IdKey], ")
            sb.Append(prefix & ".WareArt_Art AS [" & prefix & ".WareArt_Art], ")
            sb.Append(prefix & ".WareArt_ProvisionsWare AS [" & prefix & ".WareArt_ProvisionsWare], ")
            sb.Append(prefix & ".WareArt_VerkaufsWare AS [" & prefix & ".WareArt_VerkaufsWare], ")
            sb.Append(prefix & ".WareArt_LagerBewegung AS [" & prefix & ".WareArt_LagerBewegung], ")
            sb.Append(prefix & ".WareArt_BestellArtikel AS [" & prefix & ".WareArt_BestellArtikel], ")
            sb.Append(prefix & ".WareArt_Icon AS [" & prefix & ".WareArt_Icon], ")
            Return sb.ToString
        End Function
        Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String
            Dim sb As New Text.StringBuilder
            sb.Append(getSqlFieldsString(prefix))
            sb.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))
            Return sb.ToString
        End Function
        ''' <summary>
        ''' Joins A_WarenArt under prefix on WareArt_IdKey, skipping rows with LoeschDat set, then
        ''' appends the A_Haupt joins when asked.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(prefix As String, tmpSourceIdField As String, getSaveInfo As Boolean) As String
            Dim sb As New Text.StringBuilder
            sb.Append("LEFT JOIN A_WarenArt AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".WareArt_IdKey AND " & prefix & ".LoeschDat IS NULL ")
            sb.Append(getSqlBlockJoinString(prefix, getSaveInfo))
            Return sb.ToString
        End Function
        Public Shared Function getSqlBlockJoinString(prefix As String, getSaveInfo As Boolean) As String
            Dim sb As New Text.StringBuilder
            sb.Append(If(getSaveInfo,
                "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL " &
                "LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ",
                ""))
            Return sb.ToString
        End Function

#Region "db-Table-Info"
        Public ReadOnly Property dbTableName
            Get
                Return "A_WarenArt"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "WareArt_IdKey"
            End Get
        End Property
#End Region
    End Class
#End Region
#Region "Warenstandort"
    ''' <summary>
    ''' Holds one A_Lager row with the usual clone, builder and table-name members.
    ''' </summary>
    Public Class clsStock
        Implements ICloneable
        Public IdKey As Long = -1
        Public Matchcode As String = ""
        Public Icon As Byte()
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Copies the key and matchcode, shares the icon array, and clones clsSaveInfo only when it
        ''' is set.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpCopy As New clsStock
            With tmpCopy
                .IdKey = Me.IdKey
                .Matchcode = Me.Matchcode
                .Icon = Me.Icon
                .clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, CType(Me.clsSaveInfo.Clone, clsSaveInfo))
            End With
            Return tmpCopy
        End Function

        Public Overrides Function ToString() As String
            Return Matchcode
        End Function

        ''' <summary>
        ''' With prefix L this yields L.Lag_IdKey, L.Lag_Lager and L.Lag_Icon, each aliased in
        ''' brackets, ending in ", ".
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim sb As New Text.StringBuilder
            sb.Append(prefix & ".Lag_IdKey AS [" & prefix & ".Lag_IdKey], ")
            sb.Append(prefix & ".Lag_Lager AS [" & prefix & ".Lag_Lager], ")

            sb.Append(prefix & ".Lag_Icon AS [" & prefix & ".Lag_Icon], ")
            Return sb.ToString

        End Function
        Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String
            Dim sb As New Text.StringBuilder
            sb.Append(getSqlFieldsString(prefix))
            sb.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))
            Return sb.ToString()
        End Function
        ''' <summary>
        ''' Joins A_Lager under prefix on Lag_IdKey, skipping rows with LoeschDat set, and passes
        ''' all three arguments to the A_Haupt join builder.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(prefix As String, tmpSourceIdField As String, getSaveInfo As Boolean) As String
            Dim sb As New Text.StringBuilder
            sb.Append("LEFT JOIN A_Lager AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".Lag_IdKey AND " & prefix & ".LoeschDat IS NULL ")
            sb.Append(getSqlBlockJoinString(prefix, tmpSourceIdField, getSaveInfo))
            Return sb.ToString
        End Function
        Public Shared Function getSqlBlockJoinString(prefix As String, tmpSourceIdField As String, getSaveInfo As Boolean) As String
            Dim sb As New Text.StringBuilder
            sb.Append(If(getSaveInfo,
                "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL " &
                "LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ",
                ""))
            Return sb.ToString
        End Function
#Region "db-Table-Info"
        Public ReadOnly Property dbTableName
            Get
                Return "A_Lager"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "Lag_IdKey"
            End Get
        End Property
#End Region
    End Class
#End Region
#End Region
#Region "Warehouse"
#Region "Retoure"
    Partial Public Class clsDocumentPositionRetoure
        Implements ICloneable

#Region "Variables"
        ''' <summary>
        ''' Both keys default to -1, like the keys of the setup classes.
        ''' </summary>
        Public IdKey As Long = -1
        Public DocPosIdKey As Long = -1
        ''' <summary>
        ''' Quantities are Decimal and start at zero; no code here relates LotReceived, LotOk and
        ''' LotToStock to one another.
        ''' </summary>
        Public LotReceived As Decimal = Decimal.Zero

        Public Info As String = ""

        ''' <summary>
        ''' Both damage fields use enumPackingDamage and start at None.
        ''' </summary>
        Public enumInnerPackingDamage As enumPackingDamage = enumPackingDamage.None
        Public enumProductDamage As enumPackingDamage = enumPackingDamage.None

        Public LotOk As Decimal = Decimal.Zero
        Public LotToStock As Decimal = Decimal.Zero

        ''' <summary>
        ''' Stays Nothing until assigned, as in the setup classes.
        ''' </summary>
        Public clsSaveInfo As clsSaveInfo
#End Region

    End Class
#End Region
#End Region
End Class
