' Declares record classes nested in CSStructure for setup tables such as communication types,
' groups, departments, countries and postcodes, each tying in-memory fields to a fixed table and
' key column. The fuller classes share one shape: an IdKey starting at -1, a text field, an
' optional icon byte array, a clsSaveInfo, and a Clone that copies plain fields and gives nested
' objects their own copies. Several classes also offer shared SQL builders meant to be used
' together under one alias. getSqlBlockCompleteJoinString emits a LEFT JOIN on the table plus
' optional user joins, and getSqlFieldsString or getSqlBlockFieldsString emit the matching column
' list. The fragments are plain text, so the caller assembles the statement and removes the
' trailing comma.
Imports JalraTor.Shared.Base.CsStringOperations
Imports JalraTor.Shared.SharedStructure.CSStructure
Imports System.Text
Imports JalraTor.Shared.Base

Partial Public Class CSStructure

#Region "KFZ"

#Region "Fahrzeug Stammdaten"


#End Region

#End Region

#Region "Verkaufsart"

    Partial Public Class clsSalesType
        Implements ICloneable

        ''' <summary>
        ''' Instance property with no As clause, so it is typed Object and returns the fixed table
        ''' name as that; an instance is needed just to read it.
        ''' </summary>
        ReadOnly Property dbTableName
            Get
                Return "A_VerkaufsArt"
            End Get
        End Property

        ''' <summary>
        ''' Key column of the table named by dbTableName, likewise returned as a constant Object.
        ''' </summary>
        ReadOnly Property dbPrimaryFieldName
            Get
                Return "VkArt_IdKey"
            End Get
        End Property
    End Class

#End Region

#Region "Kommunikationsart"

    ''' <summary>
    ''' Kommunikationsart
    ''' </summary>
    <Serializable()>
    Public Class clsCommunicationType
        Implements ICloneable
        ''' <summary>
        ''' A new instance carries -1 until a database key is assigned; Clone copies the value
        ''' unchanged.
        ''' </summary>
        Public IdKey As Long = -1
        Public CommunicationType As String = ""
        ''' <summary>
        ''' Defaults to None, so an unpopulated instance still has a defined group value.
        ''' </summary>
        Public CommunicationGroup As enumCommunicationGroup = enumCommunicationGroup.None
        ''' <summary>
        ''' Raw image bytes. Assigning an array copies only its reference, so after Clone the copy
        ''' and the original share one array, and changing a byte in either shows in both.
        ''' </summary>
        Public Icon() As Byte
        ''' <summary>
        ''' Left Nothing on construction, so every Clone in this file checks it for Nothing before
        ''' cloning it.
        ''' </summary>
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Clone
        ''' </summary>
        ''' <returns>object</returns>
        Public Function Clone() As Object Implements ICloneable.Clone
            ' Builds a new instance field by field. Numbers, strings and the enum are assigned
            ' directly. clsSaveInfo gets its own object through its Clone, so changing the copy's
            ' save info leaves the original alone.
            Dim temp_clsBranch As New clsCommunicationType
            temp_clsBranch.IdKey = IdKey
            temp_clsBranch.CommunicationType = CommunicationType
            temp_clsBranch.CommunicationGroup = CommunicationGroup
            temp_clsBranch.Icon = Icon
            ' If keeps Nothing as Nothing instead of calling Clone on a missing object, which
            ' would raise a NullReferenceException.
            temp_clsBranch.clsSaveInfo = If(clsSaveInfo Is Nothing, CType(Nothing, clsSaveInfo), CType(clsSaveInfo.Clone, clsSaveInfo))
            Return temp_clsBranch
        End Function

        ''' <summary>
        ''' toString
        ''' </summary>
        ''' <returns>String</returns>
        Public Overrides Function ToString() As String
            ' Any display that calls ToString shows the type text; on a new instance this is the
            ' empty string.
            Return CommunicationType
        End Function

        ''' <summary>
        ''' Sqlfields
        ''' </summary>
        ''' <param name="prefix"></param>
        ''' <returns>String</returns>
        Public Shared Function getSqlFieldsString(ByVal prefix As String) As String
            ' Emits each column as prefix.Column aliased to the bracketed name [prefix.Column], so
            ' result columns keep the dot in their names. With prefix "ka", the first entry is
            ' ka.KomArt_IdKey As [ka.KomArt_IdKey]. Every entry, the last one included, ends in ",
            ' ", so the caller must add more columns or strip the final comma before FROM.
            Dim stb As New StringBuilder
            ' prefix is inserted verbatim. It must be a non-empty alias, and the same alias given
            ' to the join builder, or these columns point at a table the query never introduces.
            stb.Append(prefix & ".KomArt_IdKey As [" & prefix & ".KomArt_IdKey], ")
            stb.Append(prefix & ".KomArt_Art As [" & prefix & ".KomArt_Art], ")
            stb.Append(prefix & ".KomArt_Grp As [" & prefix & ".KomArt_Grp], ")
            stb.Append(prefix & ".KomArt_Icon As [" & prefix & ".KomArt_Icon], ")
            Return stb.ToString
        End Function


        ''' <summary>
        ''' CommunicationType
        ''' </summary>
        ''' <param name="prefix">Prefix</param>
        ''' <param name="getSaveInfo">Boolean</param>
        ''' <returns>String</returns>
        Public Shared Function getSqlBlockFieldsString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String
            ' Returns this type's four columns, followed by clsSaveInfo's columns under the same
            ' prefix when getSaveInfo is True. With False, only the four columns come back, still
            ' ending in a comma.
            Dim stb As New StringBuilder
            stb.Append(getSqlFieldsString(prefix))
            ' The empty string in the False branch leaves the builder unchanged, so the result is
            ' exactly the base column list.
            stb.Append(If(getSaveInfo = True, clsSaveInfo.getSqlFieldsString(prefix), ""))
            Return stb.ToString
        End Function

        ''' <summary>
        ''' CommunicationType
        ''' </summary>
        ''' <param name="prefix"></param>
        ''' <param name="tmpSourceIdField"></param>
        ''' <param name="getSaveInfo"></param>
        ''' <returns>String</returns>
        Public Shared Function getSqlBlockCompleteJoinString(ByVal prefix As String, ByVal tmpSourceIdField As String, ByVal getSaveInfo As Boolean) As String
            ' Produces the full join text for a row that references a communication type. The LEFT
            ' JOIN onto A_KommunikationArt under alias prefix comes first, then the optional user
            ' joins, which refer to that alias.
            Dim stb As New StringBuilder
            ' tmpSourceIdField is the qualified foreign key column of the outer query. The
            ' LoeschDat Is NULL test is in the ON clause rather than in WHERE, so an outer row
            ' whose type is missing or marked deleted still appears, with NULL in every joined
            ' column. For example, prefix "ka" and source "s.Id" give LEFT JOIN A_KommunikationArt
            ' As ka On s.Id = ka.KomArt_IdKey And ka.LoeschDat Is NULL.
            stb.Append("LEFT JOIN A_KommunikationArt As " & prefix & " On " & tmpSourceIdField & " = " & prefix & ".KomArt_IdKey And " & prefix & ".LoeschDat Is NULL ")
            stb.Append(getSqlBlockJoinString(prefix, tmpSourceIdField, getSaveInfo))
            Return stb.ToString
        End Function

        ''' <summary>
        ''' Sqljoin
        ''' </summary>
        ''' <param name="prefix"></param>
        ''' <param name="tmpSourceIdField"></param>
        ''' <param name="getSaveInfo"></param>
        ''' <returns>String</returns>
        Public Shared Function getSqlBlockJoinString(ByVal prefix As String, ByVal tmpSourceIdField As String, ByVal getSaveInfo As Boolean) As String
            ' When getSaveInfo is True, joins A_Haupt twice: alias prefix & "Neu" on
            ' prefix.NeuHptUserIdKey, and alias prefix & "Ae" on prefix.AeHptUserIdKey, each
            ' limited to rows with LoeschDat NULL. With prefix "ka", the aliases are kaNeu and
            ' kaAe. False yields an empty string. Two blocks in one query therefore need distinct
            ' prefixes, or these derived aliases collide.
            Dim stb As New StringBuilder
            stb.Append(If(getSaveInfo = True, "LEFT JOIN A_Haupt As " & prefix & "Neu On " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey And " & prefix & "Neu.LoeschDat Is NULL " & "LEFT JOIN A_Haupt As " & prefix & "Ae On " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey And " & prefix & "Ae.LoeschDat Is NULL ", ""))
            Return stb.ToString
        End Function

        ''' <summary>
        ''' Table name constant, returned as Object.
        ''' </summary>
        ReadOnly Property dbTableName()
            Get
                Return "A_KommunikationArt"
            End Get
        End Property

        ''' <summary>
        ''' Key column of A_KommunikationArt, matching the column the join builder compares against.
        ''' </summary>
        ReadOnly Property dbPrimaryFieldName()
            Get
                Return "KomArt_IdKey"
            End Get
        End Property
    End Class

#End Region

#Region "Gesellschaftsart"

    ''' <summary>
    ''' Gesellschaftsart
    ''' </summary>
    Public Class clsCorporationForm
        Implements ICloneable

        ''' <summary>
        ''' Starts at -1 until a key is assigned. The class has no ToString override, so ToString
        ''' yields the type name rather than CorporationForm.
        ''' </summary>
        Public IdKey As Long = -1
        Public CorporationForm As String = ""
        ''' <summary>
        ''' Clone shares this array by reference with the copy.
        ''' </summary>
        Public Icon() As Byte
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Clone
        ''' </summary>
        ''' <returns>object</returns>
        Public Function Clone() As Object Implements ICloneable.Clone
            ' Copies the key, the name and the icon reference, and clones clsSaveInfo only when it
            ' is set.
            Dim temp_CorporationForm As New clsCorporationForm
            temp_CorporationForm.IdKey = IdKey
            temp_CorporationForm.CorporationForm = CorporationForm
            temp_CorporationForm.Icon = Icon
            temp_CorporationForm.clsSaveInfo = If(clsSaveInfo Is Nothing, CType(Nothing, clsSaveInfo), CType(clsSaveInfo.Clone, clsSaveInfo))
            Return temp_CorporationForm
        End Function

        ''' <summary>
        ''' Sqlfields
        ''' </summary>
        ''' <param name="prefix">String</param>
        ''' <returns>String</returns>
        Public Shared Function getSqlFieldsString(ByVal prefix As String) As String
            ' Three columns, each ending in ", ". This class offers no block or join builder, so
            ' only the column list is available here.
            Dim stb As New StringBuilder

            stb.Append(prefix & ".GesArt_IdKey As [" & prefix & ".GesArt_IdKey], ")
            stb.Append(prefix & ".GesArt_Art As [" & prefix & ".GesArt_Art], ")
            stb.Append(prefix & ".GesArt_Icon As [" & prefix & ".GesArt_Icon], ")

            Return stb.ToString
        End Function

        ''' <summary>
        ''' Table name constant, returned as Object.
        ''' </summary>
        ReadOnly Property dbTableName()
            Get
                Return "A_GesellschaftArt"
            End Get
        End Property

        ''' <summary>
        ''' Key column of A_GesellschaftArt.
        ''' </summary>
        ReadOnly Property dbPrimaryFieldName()
            Get
                Return "GesArt_IdKey"
            End Get
        End Property
    End Class

#End Region

#Region "Gruppe"

    ''' <summary>
    ''' Gruppe
    ''' </summary>
    Public Class clsGroup
        Implements ICloneable

        ''' <summary>
        ''' -1 until a key is assigned.
        ''' </summary>
        Public IdKey As Long = -1
        Public [Group] As String = ""
        ''' <summary>
        ''' Decimal keeps decimal fractions exact; it starts at 0.
        ''' </summary>
        Public HourlyWage As Decimal = 0
        Public Icon() As Byte
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' toString
        ''' </summary>
        ''' <returns>String</returns>
        Public Overrides Function ToString() As String
            ' Shows the group text; empty on a new instance.
            Return [Group]
        End Function

        ''' <summary>
        ''' Clone
        ''' </summary>
        ''' <returns>object</returns>
        Public Function Clone() As Object Implements ICloneable.Clone
            ' Copies key, text, wage and icon reference. It then clones clsSaveInfo when present,
            ' so the wage and save info can be changed on the copy independently.
            Dim temp_clsGroup As New clsGroup
            temp_clsGroup.IdKey = IdKey
            temp_clsGroup.[Group] = [Group]
            temp_clsGroup.[HourlyWage] = [HourlyWage]
            temp_clsGroup.Icon = Icon
            temp_clsGroup.clsSaveInfo = If(clsSaveInfo Is Nothing, CType(Nothing, clsSaveInfo), CType(clsSaveInfo.Clone, clsSaveInfo))
            Return temp_clsGroup
        End Function

        ''' <summary>
        ''' Sqlfields
        ''' </summary>
        ''' <param name="prefix">String</param>
        ''' <returns>String</returns>
        Public Shared Function getSqlFieldsString(ByVal prefix As String) As String
            Dim stb As New StringBuilder
            ' Four columns under one alias. With prefix "g", the entries are g.Grp_IdKey,
            ' g.Grp_Gruppe, g.Grp_StdLohn and g.Grp_Icon, each aliased to its bracketed dotted
            ' name and followed by ", ".
            stb.Append(prefix & ".Grp_IdKey As [" & prefix & ".Grp_IdKey], ")
            stb.Append(prefix & ".Grp_Gruppe As [" & prefix & ".Grp_Gruppe], ")
            stb.Append(prefix & ".Grp_StdLohn As [" & prefix & ".Grp_StdLohn], ")
            stb.Append(prefix & ".Grp_Icon As [" & prefix & ".Grp_Icon], ")
            Return stb.ToString
        End Function

        ''' <summary>
        ''' Group
        ''' </summary>
        ''' <param name="prefix">String</param>
        ''' <param name="getSaveInfo">Boolean</param>
        ''' <returns>String</returns>
        Public Shared Function getSqlBlockFieldsString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String
            ' Adds clsSaveInfo's columns under the same prefix when getSaveInfo is True. The flag
            ' here should agree with the one given to getSqlBlockCompleteJoinString, since both
            ' describe the same block.
            Dim stb As New StringBuilder
            stb.Append(getSqlFieldsString(prefix))
            stb.Append(If(getSaveInfo = True, clsSaveInfo.getSqlFieldsString(prefix), ""))
            Return stb.ToString
        End Function

        ''' <summary>
        ''' Sql-JoinString
        ''' </summary>
        ''' <param name="prefix">String</param>
        ''' <param name="tmpSourceIdField">String</param>
        ''' <param name="getSaveInfo">Boolean</param>
        ''' <returns>String</returns>
        Public Shared Function getSqlBlockCompleteJoinString(ByVal prefix As String, ByVal tmpSourceIdField As String, ByVal getSaveInfo As Boolean) As String
            Dim stb As New StringBuilder
            ' LEFT JOIN onto A_Gruppe, skipping rows marked deleted inside the ON clause, so the
            ' outer row survives with NULL group columns when no live group matches.
            stb.Append("LEFT JOIN A_Gruppe As " & prefix & " On " & tmpSourceIdField & " = " & prefix & ".Grp_IdKey And " & prefix & ".LoeschDat Is NULL ")
            ' The user joins compare against prefix.NeuHptUserIdKey and prefix.AeHptUserIdKey, so
            ' they must follow the join that introduces alias prefix. This is why the base join is
            ' appended first.
            stb.Append(getSqlBlockJoinString(prefix, getSaveInfo))
            Return stb.ToString
        End Function

        ''' <summary>
        ''' Sqljoin
        ''' </summary>
        ''' <param name="prefix"></param>
        ''' <param name="getSaveInfo"></param>
        ''' <returns>String</returns>
        Public Shared Function getSqlBlockJoinString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String
            Dim stb As New StringBuilder
            ' With prefix "g" and getSaveInfo True, this adds joins aliased gNeu and gAe on
            ' g.NeuHptUserIdKey and g.AeHptUserIdKey; otherwise it returns an empty string.
            stb.Append(If(getSaveInfo = True, "LEFT JOIN A_Haupt As " & prefix & "Neu On " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey And " & prefix & "Neu.LoeschDat Is NULL " & "LEFT JOIN A_Haupt As " & prefix & "Ae On " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey And " & prefix & "Ae.LoeschDat Is NULL ", ""))
            Return stb.ToString
        End Function

        ''' <summary>
        ''' Table name constant, returned as Object.
        ''' </summary>
        ReadOnly Property dbTableName()
            Get
                Return "A_Gruppe"
            End Get
        End Property

        ''' <summary>
        ''' Key column of A_Gruppe.
        ''' </summary>
        ReadOnly Property dbPrimaryFieldName()
            Get
                Return "Grp_IdKey"
            End Get
        End Property
    End Class

#End Region

#Region "Gutschriftgrund"

    ''' <summary>
    ''' Gutschriftgrund
    ''' </summary>
    Public Class clsCreditReason
        Implements ICloneable

        ''' <summary>
        ''' -1 until a key is assigned. This class has no Icon field, unlike its neighbours.
        ''' </summary>
        Public IdKey As Long = -1
        ''' <summary>
        ''' The text that ToString returns.
        ''' </summary>
        Public Matchcode As String = ""
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' toString
        ''' </summary>
        ''' <returns>String</returns>
        Public Overrides Function ToString() As String
            Return Matchcode
        End Function

        ''' <summary>
        ''' Clone
        ''' </summary>
        ''' <returns>object</returns>
        Public Function Clone() As Object Implements ICloneable.Clone
            ' Copies key and text, and clones clsSaveInfo only when it is set.
            Dim temp_creditReason As New clsCreditReason
            temp_creditReason.IdKey = IdKey
            temp_creditReason.Matchcode = Matchcode
            temp_creditReason.clsSaveInfo = If(clsSaveInfo Is Nothing, CType(Nothing, clsSaveInfo), CType(clsSaveInfo.Clone, clsSaveInfo))
            Return temp_creditReason
        End Function

        ''' <summary>
        ''' Sqlfields
        ''' </summary>
        ''' <param name="prefix">String</param>
        ''' <returns>String</returns>
        Public Shared Function getSqlFieldsString(ByVal prefix As String) As String
            Dim stb As New StringBuilder
            ' Only two columns; with prefix "gg", they are gg.GtG_IdKey and gg.GtG_Bezeichnung,
            ' each aliased and followed by ", ".
            stb.Append(prefix & ".GtG_IdKey As [" & prefix & ".GtG_IdKey], ")
            stb.Append(prefix & ".GtG_Bezeichnung As [" & prefix & ".GtG_Bezeichnung], ")
            Return stb.ToString
        End Function

        ''' <summary>
        ''' Sqlfields
        ''' </summary>
        ''' <param name="prefix"></param>
        ''' <param name="getSaveInfo"></param>
        ''' <returns>String</returns>
        Public Shared Function getSqlBlockFieldsString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String
            ' Same composition as the other block builders: the two own columns, then
            ' clsSaveInfo's columns when getSaveInfo is True.
            Dim stb As New StringBuilder
            stb.Append(getSqlFieldsString(prefix))
            stb.Append(If(getSaveInfo = True, clsSaveInfo.getSqlFieldsString(prefix), ""))
            Return stb.ToString
        End Function

        ''' <summary>
        ''' Sql-JoinString
        ''' </summary>
        ''' <param name="prefix">String</param>
        ''' <param name="tmpSourceIdField">String</param>
        ''' <param name="getSaveInfo">Boolean</param>
        ''' <returns>String</returns>
        Public Shared Function getSqlBlockCompleteJoinString(ByVal prefix As String, ByVal tmpSourceIdField As String, ByVal getSaveInfo As Boolean) As String
            Dim stb As New StringBuilder
            ' LEFT JOIN onto A_GutschriftGrund with the deleted-row test in the ON clause, so
            ' unmatched or deleted reasons give NULL columns rather than dropping the outer row.
            stb.Append("LEFT JOIN A_GutschriftGrund As " & prefix & " On " & tmpSourceIdField & " = " & prefix & ".GtG_IdKey And " & prefix & ".LoeschDat Is NULL ")
            ' Appended after the base join because the user joins reference columns of alias
            ' prefix.
            stb.Append(getSqlBlockJoinString(prefix, getSaveInfo))
            Return stb.ToString
        End Function

        ''' <summary>
        ''' Sqljoin
        ''' </summary>
        ''' <param name="prefix"></param>
        ''' <param name="getSaveInfo"></param>
        ''' <returns>String</returns>
        Public Shared Function getSqlBlockJoinString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String
            Dim stb As New StringBuilder
            ' Adds the A_Haupt joins under prefix & "Neu" and prefix & "Ae" when getSaveInfo is
            ' True, and nothing otherwise.
            stb.Append(If(getSaveInfo = True, "LEFT JOIN A_Haupt As " & prefix & "Neu On " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey And " & prefix & "Neu.LoeschDat Is NULL " & "LEFT JOIN A_Haupt As " & prefix & "Ae On " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey And " & prefix & "Ae.LoeschDat Is NULL ", ""))
            Return stb.ToString
        End Function

        ''' <summary>
        ''' Table name constant, returned as Object.
        ''' </summary>
        ReadOnly Property dbTableName()
            Get
                Return "A_GutschriftGrund"
            End Get
        End Property

        ''' <summary>
        ''' Key column of A_GutschriftGrund.
        ''' </summary>
        ReadOnly Property dbPrimaryFieldName()
            Get
                Return "GtG_IdKey"
            End Get
        End Property
    End Class

#End Region

#Region "Branche"

    ''' <summary>
    ''' Branche
    ''' </summary>
    Public Class clsTrade
        Implements ICloneable

        ''' <summary>
        ''' -1 until a key is assigned.
        ''' </summary>
        Public IdKey As Long = -1
        Public Trade As String = ""
        ''' <summary>
        ''' Shared by reference between an instance and its clones.
        ''' </summary>
        Public Icon() As Byte
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Clone
        ''' </summary>
        ''' <returns>object</returns>
        Public Function Clone() As Object Implements ICloneable.Clone
            ' Copies key, text and icon reference, and clones clsSaveInfo only when it is set.
            Dim temp_trade As New clsTrade
            temp_trade.IdKey = IdKey
            temp_trade.Trade = Trade
            temp_trade.Icon = Icon
            temp_trade.clsSaveInfo = If(clsSaveInfo Is Nothing, CType(Nothing, clsSaveInfo), CType(clsSaveInfo.Clone, clsSaveInfo))
            Return temp_trade
        End Function

        ''' <summary>
        ''' toString
        ''' </summary>
        ''' <returns>String</returns>
        Public Overrides Function ToString() As String
            ' Shows the trade text; empty on a new instance.
            Return Trade
        End Function

        ''' <summary>
        ''' Sqlfields
        ''' </summary>
        ''' <param name="prefix">String</param>
        ''' <returns>String</returns>
        Public Shared Function getSqlFieldsString(ByVal prefix As String) As String
            ' Three columns, each followed by ", ". No join builder exists for this class.
            Dim stb As New StringBuilder
            stb.Append(prefix & ".Bra_IdKey As [" & prefix & ".Bra_IdKey], ")
            stb.Append(prefix & ".Bra_Branche As [" & prefix & ".Bra_Branche], ")
            stb.Append(prefix & ".Bra_Icon As [" & prefix & ".Bra_Icon], ")
            Return stb.ToString
        End Function

        ''' <summary>
        ''' Table name constant, returned as Object.
        ''' </summary>
        ReadOnly Property dbTableName()
            Get
                Return "A_Branche"
            End Get
        End Property

        ''' <summary>
        ''' Key column of A_Branche.
        ''' </summary>
        ReadOnly Property dbPrimaryFieldName()
            Get
                Return "Bra_IdKey"
            End Get
        End Property
    End Class

#End Region

#Region "Hauptstatus"

    ''' <summary>
    ''' Hauptstatus
    ''' </summary>
    Public Class clsMainStatus
        Implements ICloneable

        ''' <summary>
        ''' -1 until a key is assigned.
        ''' </summary>
        Public IdKey As Long = -1
        ''' <summary>
        ''' Bracketed in declaration and use so the name is read as an identifier.
        ''' </summary>
        Public [Status] As String = ""
        Public Icon() As Byte
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Clone
        ''' </summary>
        ''' <returns>object</returns>
        Public Function Clone() As Object Implements ICloneable.Clone
            ' Copies key, status text and icon reference, and clones clsSaveInfo only when it is
            ' set.
            Dim temp_clsMainStatus As New clsMainStatus
            temp_clsMainStatus.IdKey = IdKey
            temp_clsMainStatus.[Status] = [Status]
            temp_clsMainStatus.Icon = Icon
            temp_clsMainStatus.clsSaveInfo = If(clsSaveInfo Is Nothing, CType(Nothing, clsSaveInfo), CType(clsSaveInfo.Clone, clsSaveInfo))
            Return temp_clsMainStatus
        End Function


        ''' <summary>
        ''' toString
        ''' </summary>
        ''' <returns>String</returns>
        Public Overrides Function ToString() As String
            ' Shows the status text.
            Return [Status]
        End Function

        ''' <summary>
        ''' Sqlfields
        ''' </summary>
        ''' <param name="prefix">String</param>
        ''' <returns>String</returns>
        Public Shared Function getSqlFieldsString(ByVal prefix As String) As String
            ' Three columns; with prefix "hs", the first is hs.HSt_IdKey As [hs.HSt_IdKey]. The
            ' list ends in ", ".
            Dim stb As New StringBuilder
            stb.Append(prefix & ".HSt_IdKey As [" & prefix & ".HSt_IdKey], ")
            stb.Append(prefix & ".HSt_Status As [" & prefix & ".HSt_Status], ")
            stb.Append(prefix & ".HSt_Icon As [" & prefix & ".HSt_Icon], ")
            Return stb.ToString
        End Function

        ''' <summary>
        ''' Table name constant, returned as Object.
        ''' </summary>
        ReadOnly Property dbTableName()
            Get
                Return "A_HauptStatus"
            End Get
        End Property

        ''' <summary>
        ''' Key column of A_HauptStatus.
        ''' </summary>
        ReadOnly Property dbPrimaryFieldName()
            Get
                Return "HSt_IdKey"
            End Get
        End Property
    End Class

#End Region

#Region "Department"

    ''' <summary>
    ''' Abteilung
    ''' </summary>
    Public Class clsDepartment
        Implements ICloneable

        ''' <summary>
        ''' -1 until a key is assigned.
        ''' </summary>
        Public IdKey As Long = -1
        Public Department As String = ""
        Public Icon() As Byte
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' toString
        ''' </summary>
        ''' <returns>String</returns>
        Public Overrides Function ToString() As String
            ' Shows the department text.
            Return Department
        End Function

        ''' <summary>
        ''' Clone
        ''' </summary>
        ''' <returns>object</returns>
        Public Function Clone() As Object Implements ICloneable.Clone
            ' Copies key, text and icon reference, and clones clsSaveInfo only when it is set.
            Dim temp_clsDepartment As New clsDepartment
            temp_clsDepartment.IdKey = IdKey
            temp_clsDepartment.Department = Department
            temp_clsDepartment.Icon = Icon
            temp_clsDepartment.clsSaveInfo = If(clsSaveInfo Is Nothing, CType(Nothing, clsSaveInfo), CType(clsSaveInfo.Clone, clsSaveInfo))
            Return temp_clsDepartment
        End Function

        ''' <summary>
        ''' Sqlfields
        ''' </summary>
        ''' <param name="prefix">String</param>
        ''' <returns>String</returns>
        Public Shared Function getSqlFieldsString(ByVal prefix As String) As String
            Dim stb As New StringBuilder
            ' Three columns under the given alias, each followed by ", ".
            stb.Append(prefix & ".Abt_IdKey As [" & prefix & ".Abt_IdKey], ")
            stb.Append(prefix & ".Abt_Abteilung As [" & prefix & ".Abt_Abteilung], ")
            stb.Append(prefix & ".Abt_Icon As [" & prefix & ".Abt_Icon], ")
            Return stb.ToString
        End Function

        ''' <summary>
        ''' Sqlfields
        ''' </summary>
        ''' <param name="prefix"></param>
        ''' <param name="getSaveInfo"></param>
        ''' <returns>String</returns>
        Public Shared Function getSqlBlockFieldsString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String
            ' Own columns first, then clsSaveInfo's columns when getSaveInfo is True, all under
            ' the same prefix.
            Dim stb As New StringBuilder
            stb.Append(getSqlFieldsString(prefix))
            stb.Append(If(getSaveInfo = True, clsSaveInfo.getSqlFieldsString(prefix), ""))
            Return stb.ToString
        End Function

        ''' <summary>
        ''' Sql-JoinString
        ''' </summary>
        ''' <param name="prefix">String</param>
        ''' <param name="tmpSourceIdField">String</param>
        ''' <param name="getSaveInfo">Boolean</param>
        ''' <returns>String</returns>
        Public Shared Function getSqlBlockCompleteJoinString(ByVal prefix As String, ByVal tmpSourceIdField As String, ByVal getSaveInfo As Boolean) As String
            Dim stb As New StringBuilder
            ' LEFT JOIN onto A_Abteilung. Rows marked deleted are excluded in the ON clause, so
            ' the outer row is kept with NULL department columns.
            stb.Append("LEFT JOIN A_Abteilung As " & prefix & " On " & tmpSourceIdField & " = " & prefix & ".Abt_IdKey And " & prefix & ".LoeschDat Is NULL ")
            ' Must come after the base join, since the user joins read NeuHptUserIdKey and
            ' AeHptUserIdKey through alias prefix.
            stb.Append(getSqlBlockJoinString(prefix, getSaveInfo))
            Return stb.ToString
        End Function

        ''' <summary>
        ''' Sqljoin
        ''' </summary>
        ''' <param name="prefix"></param>
        ''' <param name="getSaveInfo"></param>
        ''' <returns>String</returns>
        Public Shared Function getSqlBlockJoinString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String
            Dim stb As New StringBuilder
            ' With getSaveInfo True and prefix "d", this adds joins aliased dNeu and dAe; with
            ' False it adds nothing.
            stb.Append(If(getSaveInfo = True, "LEFT JOIN A_Haupt As " & prefix & "Neu On " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey And " & prefix & "Neu.LoeschDat Is NULL " & "LEFT JOIN A_Haupt As " & prefix & "Ae On " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey And " & prefix & "Ae.LoeschDat Is NULL ", ""))
            Return stb.ToString
        End Function

        ''' <summary>
        ''' Table name constant, returned as Object.
        ''' </summary>
        ReadOnly Property dbTableName()
            Get
                Return "A_Abteilung"
            End Get
        End Property

        ''' <summary>
        ''' Key column of A_Abteilung.
        ''' </summary>
        ReadOnly Property dbPrimaryFieldName()
            Get
                Return "Abt_IdKey"
            End Get
        End Property
    End Class

#End Region

#Region "Funktion"

    ''' <summary>
    ''' Funktion
    ''' </summary>
    Public Class clsFunction
        Implements ICloneable

        ''' <summary>
        ''' -1 until a key is assigned.
        ''' </summary>
        Public IdKey As Long = -1
        ''' <summary>
        ''' Brackets are required because Function is a Visual Basic keyword.
        ''' </summary>
        Public [Function] As String = ""
        Public Icon() As Byte
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' toString
        ''' </summary>
        ''' <returns>String</returns>
        Public Overrides Function ToString() As String
            ' Shows the function text.
            Return [Function]
        End Function

        ''' <summary>
        ''' Clone
        ''' </summary>
        ''' <returns>object</returns>
        Public Function Clone() As Object Implements ICloneable.Clone
            ' Copies key, text and icon reference, and clones clsSaveInfo only when it is set.
            Dim temp_clsFunction As New clsFunction
            temp_clsFunction.IdKey = IdKey
            temp_clsFunction.[Function] = [Function]
            temp_clsFunction.Icon = Icon
            temp_clsFunction.clsSaveInfo = If(clsSaveInfo Is Nothing, CType(Nothing, clsSaveInfo), CType(clsSaveInfo.Clone, clsSaveInfo))
            Return temp_clsFunction
        End Function

        ''' <summary>
        ''' SqlString
        ''' </summary>
        ''' <param name="prefix">String</param>
        ''' <returns>String</returns>
        Public Shared Function getSqlFieldsString(ByVal prefix As String) As String
            Dim stb As New StringBuilder
            ' Three columns, each aliased to its bracketed dotted name and followed by ", ".
            stb.Append(prefix & ".Fkt_IdKey As [" & prefix & ".Fkt_IdKey], ")
            stb.Append(prefix & ".Fkt_Funktion As [" & prefix & ".Fkt_Funktion], ")
            stb.Append(prefix & ".Fkt_Icon As [" & prefix & ".Fkt_Icon], ")
            Return stb.ToString
        End Function

        ''' <summary>
        ''' Sqlfields
        ''' </summary>
        ''' <param name="prefix"></param>
        ''' <param name="getSaveInfo"></param>
        ''' <returns>String</returns>
        Public Shared Function getSqlBlockFieldsString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String
            Dim stb As New StringBuilder
            ' Own columns, plus clsSaveInfo's columns under the same prefix when getSaveInfo is
            ' True.
            stb.Append(getSqlFieldsString(prefix))
            stb.Append(If(getSaveInfo = True, clsSaveInfo.getSqlFieldsString(prefix), ""))
            Return stb.ToString
        End Function

        ''' <summary>
        ''' Sql-JoinString
        ''' </summary>
        ''' <param name="prefix">String</param>
        ''' <param name="tmpSourceIdField">String</param>
        ''' <param name="getSaveInfo">Boolean</param>
        ''' <returns>String</returns>
        Public Shared Function getSqlBlockCompleteJoinString(ByVal prefix As String, ByVal tmpSourceIdField As String, ByVal getSaveInfo As Boolean) As String
            Dim stb As New StringBuilder
            ' LEFT JOIN onto A_Funktion, with the deleted-row filter in the ON clause so the outer
            ' row is never dropped by this join.
            stb.Append("LEFT JOIN A_Funktion As " & prefix & " On " & tmpSourceIdField & " = " & prefix & ".Fkt_IdKey And " & prefix & ".LoeschDat Is NULL ")
            stb.Append(getSqlBlockJoinString(prefix, getSaveInfo))
            Return stb.ToString
        End Function

        ''' <summary>
        ''' Sqljoin
        ''' </summary>
        ''' <param name="prefix"></param>
        ''' <param name="getSaveInfo"></param>
        ''' <returns>String</returns>
        Public Shared Function getSqlBlockJoinString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String
            Dim stb As New StringBuilder
            ' Adds the two A_Haupt joins under prefix & "Neu" and prefix & "Ae" when getSaveInfo
            ' is True, and an empty string otherwise.
            stb.Append(If(getSaveInfo = True, "LEFT JOIN A_Haupt As " & prefix & "Neu On " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey And " & prefix & "Neu.LoeschDat Is NULL " & "LEFT JOIN A_Haupt As " & prefix & "Ae On " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey And " & prefix & "Ae.LoeschDat Is NULL ", ""))
            Return stb.ToString
        End Function

        ''' <summary>
        ''' Table name constant, returned as Object.
        ''' </summary>
        ReadOnly Property dbTableName()
            Get
                Return "A_Funktion"
            End Get
        End Property

        ''' <summary>
        ''' Key column of A_Funktion.
        ''' </summary>
        ReadOnly Property dbPrimaryFieldName()
            Get
                Return "Fkt_IdKey"
            End Get
        End Property
    End Class

#End Region

#Region "Tour"

    ''' <summary>
    ''' Tour
    ''' </summary>
    Public Class clsTour
        Implements ICloneable

        ''' <summary>
        ''' -1 until a key is assigned.
        ''' </summary>
        Public IdKey As Long = -1
        Public Tour As String = ""
        ''' <summary>
        ''' Kept as a string, like the length and distance fields below, so no numeric parsing
        ''' happens in this class.
        ''' </summary>
        Public TourNumber As String = ""
        Public [Function] As String = ""
        Public Departure As String = ""
        Public Destination As String = ""
        Public Info As String = ""
        Public TourLength As String = ""
        Public TourDistance As String = ""
        ''' <summary>
        ''' Numeric, starting at 0; copied by Clone like the other fields.
        ''' </summary>
        Public Sort As Long = 0
        Public Icon() As Byte
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Clone
        ''' </summary>
        ''' <returns>object</returns>
        Public Function Clone() As Object Implements ICloneable.Clone
            ' Copies all twelve fields. The icon array is shared by reference, and clsSaveInfo is
            ' cloned only when it is set.
            Dim temp_clsTour As New clsTour
            temp_clsTour.IdKey = IdKey
            temp_clsTour.Tour = Tour
            temp_clsTour.TourNumber = TourNumber
            temp_clsTour.[Function] = [Function]
            temp_clsTour.Departure = Departure
            temp_clsTour.Destination = Destination
            temp_clsTour.Info = Info
            temp_clsTour.TourLength = TourLength
            temp_clsTour.TourDistance = TourDistance
            temp_clsTour.Sort = Sort
            temp_clsTour.Icon = Icon
            temp_clsTour.clsSaveInfo = If(clsSaveInfo Is Nothing, CType(Nothing, clsSaveInfo), CType(clsSaveInfo.Clone, clsSaveInfo))
            Return temp_clsTour
        End Function

        ''' <summary>
        ''' toString
        ''' </summary>
        ''' <returns>String</returns>
        Public Overrides Function ToString() As String
            ' Shows the Tour text.
            Return Tour
        End Function

        ''' <summary>
        ''' SqlString
        ''' </summary>
        ''' <param name="prefix">String</param>
        ''' <returns>String</returns>
        Public Shared Function getSqlFieldsString(ByVal prefix As String) As String
            ' Ten columns, each followed by ", ". This class has no block or join builder, so a
            ' caller joining A_Tour supplies that text itself.
            Dim stb As New StringBuilder
            stb.Append(prefix & ".Tour_IdKey As [" & prefix & ".Tour_IdKey], ")
            stb.Append(prefix & ".Tour_Nr As [" & prefix & ".Tour_Nr], ")
            stb.Append(prefix & ".Tour_Bezeichnung As [" & prefix & ".Tour_Bezeichnung], ")
            stb.Append(prefix & ".Tour_Zweck As [" & prefix & ".Tour_Zweck], ")
            stb.Append(prefix & ".Tour_AbfahrtOrt As [" & prefix & ".Tour_AbfahrtOrt], ")
            stb.Append(prefix & ".Tour_ZielOrt As [" & prefix & ".Tour_ZielOrt], ")
            stb.Append(prefix & ".Tour_Info As [" & prefix & ".Tour_Info], ")
            stb.Append(prefix & ".Tour_DauerTg As [" & prefix & ".Tour_DauerTg], ")
            stb.Append(prefix & ".Tour_FahrleistungKm As [" & prefix & ".Tour_FahrleistungKm], ")
            stb.Append(prefix & ".Tour_Icon As [" & prefix & ".Tour_Icon], ")
            Return stb.ToString
        End Function

        ''' <summary>
        ''' Table name constant, returned as Object.
        ''' </summary>
        ReadOnly Property dbTableName()
            Get
                Return "A_Tour"
            End Get
        End Property

        ''' <summary>
        ''' Key column of A_Tour.
        ''' </summary>
        ReadOnly Property dbPrimaryFieldName()
            Get
                Return "Tour_IdKey"
            End Get
        End Property
    End Class

#End Region

#Region "Waehrung"

#End Region

#Region "Land"

    ''' <summary>
    ''' Land
    ''' </summary>
    Public Class clsState
        Implements ICloneable

        ''' <summary>
        ''' -1 until a key is assigned.
        ''' </summary>
        Public IdKey As Long = -1
        Public State As String = ""
        Public Identifier As String = ""
        Public EDIIdentifier As String = ""
        Public Prefix As String = ""
        ''' <summary>
        ''' Created with New so Clone can call clsLanguage.Clone directly. Clone has no Nothing
        ''' check for this field, so it requires the field to stay set.
        ''' </summary>
        Public clsLanguage As clsLanguage = New clsLanguage
        ' Ansätze für Lieferkosten in Abhängigkeit vom Land
        Public EU As Boolean = False
        ''' <summary>
        ''' Starts False, like EU above.
        ''' </summary>
        Public DeliveryActive As Boolean = False
        ''' <summary>
        ''' Also created on construction; Clone clones it without a Nothing check, so it must not be
        ''' Nothing.
        ''' </summary>
        Public clsDeliveryCondition As New clsDeliveryCondition
        ''' <summary>
        ''' Shared by reference between an instance and its clones.
        ''' </summary>
        Public Icon() As Byte
        ' Zuschlag per Packet
        Public clsNetGross_DeliveryConditionAddition_Packet As New clsNetGross
        ' Zuschlag per Transport
        Public clsNetGross_DeliveryConditionAddition_Transport As New clsNetGross
        ''' <summary>
        ''' The only nested object here that starts as Nothing, which is why Clone guards it.
        ''' </summary>
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' toString
        ''' </summary>
        ''' <returns>String</returns>
        Public Overrides Function ToString() As String
            ' Shows the country text.
            Return State
        End Function

        ''' <summary>
        ''' Clone
        ''' </summary>
        ''' <returns>object</returns>
        Public Function Clone() As Object Implements ICloneable.Clone
            ' Gives the copy its own language, delivery condition and both surcharge objects by
            ' cloning each one. Edits to nested values on the copy therefore do not reach the
            ' original. Only the icon array stays shared.
            Dim temp_clsState As New clsState
            temp_clsState.IdKey = IdKey
            temp_clsState.State = State
            temp_clsState.Identifier = Identifier
            temp_clsState.EDIIdentifier = EDIIdentifier
            temp_clsState.Prefix = Prefix
            ' Calls Clone on the current value; a Nothing here would raise a
            ' NullReferenceException.
            temp_clsState.clsLanguage = CType(Me.clsLanguage.Clone, clsLanguage)

            temp_clsState.EU = EU
            temp_clsState.DeliveryActive = DeliveryActive
            ' Same rule as for the language: the delivery condition must be set when Clone runs.
            temp_clsState.clsDeliveryCondition = CType(Me.clsDeliveryCondition.Clone, clsDeliveryCondition)
            temp_clsState.Icon = Icon
            ' The packet and transport surcharges are cloned separately, so the copy gets two
            ' distinct objects, as the original has.
            temp_clsState.clsNetGross_DeliveryConditionAddition_Packet = CType(Me.clsNetGross_DeliveryConditionAddition_Packet.Clone, clsNetGross)
            temp_clsState.clsNetGross_DeliveryConditionAddition_Transport = CType(Me.clsNetGross_DeliveryConditionAddition_Transport.Clone, clsNetGross)
            temp_clsState.clsSaveInfo = If(clsSaveInfo Is Nothing, CType(Nothing, clsSaveInfo), CType(clsSaveInfo.Clone, clsSaveInfo))
            Return temp_clsState
        End Function

        ''' <summary>
        ''' Sqlfields
        ''' </summary>
        ''' <param name="prefix">String</param>
        ''' <returns>String</returns>
        Public Shared Function getSqlFieldsString(ByVal prefix As String) As String
            ' Seventeen columns under one alias, each followed by ", ". With prefix "l", the first
            ' is l.Lnd_IdKey As [l.Lnd_IdKey].
            Dim stb As New StringBuilder
            stb.Append(prefix & ".Lnd_IdKey As [" & prefix & ".Lnd_IdKey], ")
            stb.Append(prefix & ".Lnd_Bezeichnung As [" & prefix & ".Lnd_Bezeichnung], ")
            stb.Append(prefix & ".Lnd_LandKng As [" & prefix & ".Lnd_LandKng], ")
            stb.Append(prefix & ".Lnd_EDIKng As [" & prefix & ".Lnd_EDIKng], ")
            stb.Append(prefix & ".Lnd_LandVorwahl As [" & prefix & ".Lnd_LandVorwahl], ")
            stb.Append(prefix & ".Lnd_EU As [" & prefix & ".Lnd_EU], ")
            stb.Append(prefix & ".Lnd_LfPerPaket As [" & prefix & ".Lnd_LfPerPaket], ")
            stb.Append(prefix & ".Lnd_LfZuPaketNetto As [" & prefix & ".Lnd_LfZuPaketNetto], ")
            stb.Append(prefix & ".Lnd_LfZuPaketBrutto As [" & prefix & ".Lnd_LfZuPaketBrutto], ")
            stb.Append(prefix & ".Lnd_LfZuPaketBruttoEin As [" & prefix & ".Lnd_LfZuPaketBruttoEin], ")
            stb.Append(prefix & ".Lnd_LfPerSpedition As [" & prefix & ".Lnd_LfPerSpedition], ")
            stb.Append(prefix & ".Lnd_LfZuSpeditionNetto As [" & prefix & ".Lnd_LfZuSpeditionNetto], ")
            stb.Append(prefix & ".Lnd_LfZuSpeditionBrutto As [" & prefix & ".Lnd_LfZuSpeditionBrutto], ")
            stb.Append(prefix & ".Lnd_LfZuSpeditionBruttoEin As [" & prefix & ".Lnd_LfZuSpeditionBruttoEin], ")
            stb.Append(prefix & ".Lnd_LfAktiv As [" & prefix & ".Lnd_LfAktiv], ")
            stb.Append(prefix & ".Lnd_LfArtIdKey As [" & prefix & ".Lnd_LfArtIdKey], ")
            stb.Append(prefix & ".Lnd_Flag As [" & prefix & ".Lnd_Flag], ")
            Return stb.ToString
        End Function

        ''' <summary>
        ''' Sqlfields
        ''' </summary>
        ''' <param name="prefix"></param>
        ''' <param name="getSaveInfo"></param>
        ''' <returns>String</returns>
        Public Shared Function getSqlBlockFieldsString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String
            ' Own seventeen columns, then clsSaveInfo's columns under the same prefix when
            ' getSaveInfo is True.
            Dim stb As New StringBuilder
            stb.Append(getSqlFieldsString(prefix))
            stb.Append(If(getSaveInfo = True, clsSaveInfo.getSqlFieldsString(prefix), ""))
            Return stb.ToString
        End Function

        ''' <summary>
        ''' Sql-JoinString
        ''' </summary>
        ''' <param name="prefix">String</param>
        ''' <param name="tmpSourceIdField">String</param>
        ''' <param name="getSaveInfo">Boolean</param>
        ''' <returns>String</returns>
        Public Shared Function getSqlBlockCompleteJoinString(ByVal prefix As String, ByVal tmpSourceIdField As String, ByVal getSaveInfo As Boolean) As String
            Dim stb As New StringBuilder
            ' LEFT JOIN onto A_Land, with the deleted-row test in the ON clause so an outer row
            ' with no live country keeps NULL country columns.
            stb.Append("LEFT JOIN A_Land As " & prefix & " On " & tmpSourceIdField & " = " & prefix & ".Lnd_IdKey And " & prefix & ".LoeschDat Is NULL ")
            ' Placed after the base join because the user joins compare against columns of alias
            ' prefix.
            stb.Append(getSqlBlockJoinString(prefix, getSaveInfo))
            Return stb.ToString
        End Function

        ''' <summary>
        ''' Sqljoin
        ''' </summary>
        ''' <param name="prefix"></param>
        ''' <param name="getSaveInfo"></param>
        ''' <returns>String</returns>
        Public Shared Function getSqlBlockJoinString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String
            Dim stb As New StringBuilder
            ' With getSaveInfo True and prefix "l", this adds joins aliased lNeu and lAe on
            ' l.NeuHptUserIdKey and l.AeHptUserIdKey; otherwise it adds nothing.
            stb.Append(If(getSaveInfo = True, "LEFT JOIN A_Haupt As " & prefix & "Neu On " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey And " & prefix & "Neu.LoeschDat Is NULL " & "LEFT JOIN A_Haupt As " & prefix & "Ae On " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey And " & prefix & "Ae.LoeschDat Is NULL ", ""))
            Return stb.ToString
        End Function

        ''' <summary>
        ''' Table name constant, returned as Object.
        ''' </summary>
        ReadOnly Property dbTableName()
            Get
                Return "A_Land"
            End Get
        End Property

        ''' <summary>
        ''' Key column of A_Land.
        ''' </summary>
        ReadOnly Property dbPrimaryFieldName()
            Get
                Return "Lnd_IdKey"
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Bundesland
    ''' </summary>
    Public Class clsFederalState
        Implements ICloneable
        ''' <summary>
        ''' -1 until a key is assigned.
        ''' </summary>
        Public IdKey As Long = -1
        ''' <summary>
        ''' The federal state's own country object, created on construction and cloned without a
        ''' Nothing check, so it must stay set.
        ''' </summary>
        Public clsState As New clsState
        Public FederalState As String = ""
        Public Identifier As String = ""
        Public Icon() As Byte
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Clone
        ''' </summary>
        ''' <returns>object</returns>
        Public Function Clone() As Object Implements ICloneable.Clone
            ' Copies key, text, identifier and icon reference, and clones clsSaveInfo only when it
            ' is set. The nested clsState is cloned in full, which in turn copies that country's
            ' language, delivery condition and surcharge objects.
            Dim temp_clsFederalState As New clsFederalState
            temp_clsFederalState.IdKey = IdKey
            temp_clsFederalState.clsState = CType(Me.clsState.Clone, clsState)
            temp_clsFederalState.FederalState = FederalState
            temp_clsFederalState.Identifier = Identifier
            temp_clsFederalState.Icon = Icon
            temp_clsFederalState.clsSaveInfo = If(clsSaveInfo Is Nothing, CType(Nothing, clsSaveInfo), CType(clsSaveInfo.Clone, clsSaveInfo))
            Return temp_clsFederalState
        End Function

        ''' <summary>
        ''' Sqlfields
        ''' </summary>
        ''' <param name="prefix"></param>
        ''' <returns>String</returns>
        Public Shared Function getSqlFieldsString(ByVal prefix As String) As String
            Dim stb As New StringBuilder
            ' Four columns, each followed by ", ". The list has no country column, so the nested
            ' clsState is not covered by it.
            stb.Append(prefix & ".Bl_IdKey As [" & prefix & ".Bl_IdKey], ")
            stb.Append(prefix & ".Bl_Bundesland As [" & prefix & ".Bl_Bundesland], ")
            stb.Append(prefix & ".Bl_Kng As [" & prefix & ".Bl_Kng], ")
            stb.Append(prefix & ".Bl_Icon As [" & prefix & ".Bl_Icon], ")
            Return stb.ToString
        End Function

        ''' <summary>
        ''' Table name constant, returned as Object.
        ''' </summary>
        ReadOnly Property dbTableName()
            Get
                Return "B_Bundesland"
            End Get
        End Property

        ''' <summary>
        ''' Key column of B_Bundesland.
        ''' </summary>
        ReadOnly Property dbPrimaryFieldName()
            Get
                Return "Bl_IdKey"
            End Get
        End Property
    End Class

#End Region

#Region "Postleitzahlen"

    ''' <summary>
    ''' Postleitzahl Ort
    ''' </summary>
    Public Class clsPostCodeCity
        Implements ICloneable

        ''' <summary>
        ''' -1 until a key is assigned.
        ''' </summary>
        Public IdKey As Long = -1
        Public Alort As String = ""
        Public AGS As String = ""
        Public City As String = ""
        Public Search As String = ""
        Public District As String = ""
        Public PostCode As String = ""
        ''' <summary>
        ''' Each of these four nested objects is created on construction and cloned by Clone without
        ''' a Nothing check, so none may be Nothing when Clone runs.
        ''' </summary>
        Public clsState As New clsState
        Public clsFederalState As New clsFederalState
        Public clsPostCodeCounties As New clsPostCodeCounties
        Public clsPostCodeGovernmentDistrict As New clsPostCodeGovernmentDistrict
        ''' <summary>
        ''' Shared by reference between an instance and its clones.
        ''' </summary>
        Public Icon() As Byte
        ''' <summary>
        ''' Also created on construction and cloned unconditionally, like the objects above.
        ''' </summary>
        Public clsDataRecords As New clsDataRecords
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Clone
        ''' </summary>
        ''' <returns>object</returns>
        Public Function Clone() As Object Implements ICloneable.Clone
            ' Copies the strings and the key, then clones every nested object. The copy's clsState
            ' and the clsState inside its clsFederalState come from separate clones, so they are
            ' two distinct objects even when the original pointed both at one country object.
            Dim temp_clsPostCodeCity As New clsPostCodeCity
            temp_clsPostCodeCity.IdKey = IdKey
            temp_clsPostCodeCity.Alort = Alort
            temp_clsPostCodeCity.AGS = AGS
            temp_clsPostCodeCity.City = City
            ' Me.Search is the same field as Search; the qualifier changes nothing.
            temp_clsPostCodeCity.Search = Me.Search
            temp_clsPostCodeCity.District = District
            temp_clsPostCodeCity.PostCode = PostCode
            temp_clsPostCodeCity.clsState = CType(Me.clsState.Clone, clsState)
            ' clsFederalState.Clone also clones its own clsState, so the federal state's country
            ' is deep-copied here as well.
            temp_clsPostCodeCity.clsFederalState = CType(Me.clsFederalState.Clone, clsFederalState)
            temp_clsPostCodeCity.clsPostCodeCounties = CType(Me.clsPostCodeCounties.Clone, clsPostCodeCounties)
            temp_clsPostCodeCity.clsPostCodeGovernmentDistrict = CType(Me.clsPostCodeGovernmentDistrict.Clone, clsPostCodeGovernmentDistrict)
            temp_clsPostCodeCity.Icon = Icon
            temp_clsPostCodeCity.clsDataRecords = CType(Me.clsDataRecords.Clone, clsDataRecords)
            ' clsSaveInfo is the only nested object here guarded for Nothing, since it alone
            ' starts unset.
            temp_clsPostCodeCity.clsSaveInfo = If(clsSaveInfo Is Nothing, CType(Nothing, clsSaveInfo), CType(clsSaveInfo.Clone, clsSaveInfo))
            Return temp_clsPostCodeCity
        End Function

        ''' <summary>
        ''' Table name constant, returned as Object.
        ''' </summary>
        ReadOnly Property dbTableName()
            Get
                Return "C_PLZOrt"
            End Get
        End Property

        ''' <summary>
        ''' Key column of C_PLZOrt.
        ''' </summary>
        ReadOnly Property dbPrimaryFieldName()
            Get
                Return "PlzOrt_IdKey"
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Postleitzahl Straßen
    ''' </summary>
    Partial Public Class clsPostCodeStreet
        Implements ICloneable
        ''' <summary>
        ''' Raw image bytes for a street entry.
        ''' </summary>
        Public Icon() As Byte
        ''' <summary>
        ''' Starts as Nothing, like the clsSaveInfo fields of the other classes here.
        ''' </summary>
        Public clsSaveInfo As clsSaveInfo
    End Class

#End Region


End Class
