' Extends the shared CSStructure container with a cloneable user-login type, the shapes of a
' server-log filter and a server-log row, and a record class that holds ten definition slots.
' clsMainHelpForSaleMore pairs its in-memory state, a fixed ten-element array of definitions plus
' optional save info, with static builders that emit SQL text for the C_HauptKundeSubVkhMore
' table. The field builders return comma-terminated select lists meant to be concatenated one
' after another. The block builder adds department, assortment and product-type columns under
' fixed aliases, so any query using it must also join those tables under the same aliases. The
' join builder emits the LEFT JOIN for the table itself and then appends the block's join
' fragment.
Imports System.Runtime.CompilerServices
Imports JalraTor.[Shared].SharedStructure.KanBan

Partial Public Class CSStructure
    Partial Public Class clsUserLogin
        Implements ICloneable
        Implements iKanbanMainInfo

        ''' <summary>
        ''' Anything that formats a login through ToString shows its MatchCode; if MatchCode is
        ''' Nothing, the result is Nothing rather than an empty string.
        ''' </summary>
        Public Overrides Function ToString() As String
            Return MatchCode
        End Function

        ''' <summary>
        ''' Backing fields for the two password-update flags; both start as False and are carried
        ''' into copies by Clone.
        ''' </summary>
        Private _UserPasswordToUpdate As Boolean
        Public Property UserPasswordToUpdate As Boolean
            Get
                Return _UserPasswordToUpdate
            End Get
            Set(value As Boolean)
                _UserPasswordToUpdate = value
            End Set
        End Property
        Private _AgentPasswordToUpdate As Boolean
        Public Property AgentPasswordToUpdate As Boolean
            Get
                Return _AgentPasswordToUpdate
            End Get
            Set(value As Boolean)
                _AgentPasswordToUpdate = value
            End Set
        End Property

        ''' <summary>
        ''' Builds a new login and copies only the properties named in the initializer, so any
        ''' member of this partial class left out of that list keeps its default value in the copy;
        ''' a new property must be added here to survive cloning.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Return New clsUserLogin With {.IdKey = IdKey, .MatchCode = MatchCode, .GroupIdKey = GroupIdKey, .GroupName = GroupName, .IsSoftwareUser = IsSoftwareUser, .IsSoftwareUserBackoffice = IsSoftwareUserBackoffice, .IsSoftwareUserBackofficeAdmin = IsSoftwareUserBackofficeAdmin, .IsSoftwareAgentBackoffice = IsSoftwareAgentBackoffice, .IsSoftwareAgentBackofficeAdmin = IsSoftwareAgentBackofficeAdmin, .SoftwareUser_ExternUserName = SoftwareUser_ExternUserName, .IsAgent = IsAgent, .IsAgentWithoutLimitedLogin = IsAgentWithoutLimitedLogin, .IsAdmin = IsAdmin, .AgentPasswordToUpdate = AgentPasswordToUpdate, .UserPasswordToUpdate = UserPasswordToUpdate}
        End Function
    End Class

    ''' <summary>
    ''' Criteria for selecting server log entries.
    ''' </summary>
    Public Class clsFilter_ServerLogEntries
        Public Property Database As String
        ''' <summary>
        ''' Both dates are nullable, so an unset bound can be told apart from a real date.
        ''' </summary>
        Public Property StartDate As Date?
        Public Property EndDate As Date?
        ''' <summary>
        ''' Several action names can be given at once; the list starts as Nothing, not as an empty
        ''' list, so readers must check for Nothing before enumerating.
        ''' </summary>
        Public Property ActionName As List(Of String)
        Public Property TableName As String
    End Class

    ''' <summary>
    ''' One row of the server log as read back from storage.
    ''' </summary>
    Public Class ServerLogEntry
        ''' <summary>
        ''' ID starts at -1, so an entry that was built in memory and never loaded carries -1 rather
        ''' than 0.
        ''' </summary>
        Public Property ID As Long = -1
        Public Property Database As String
        Public Property Action As String
        Public Property PointInTime As Date
        Public Property TableName As String
        ''' <summary>
        ''' TableID and UserID are nullable, so a log row without a table record or without a user
        ''' keeps Nothing instead of a made-up number.
        ''' </summary>
        Public Property TableID As Long?

        Public Property Text As String
        Public Property UserID As Long?
        Public Property Username As String
    End Class

    Partial Public Class clsMainHelpForSaleMore
        ''' <summary>
        ''' Both keys start at -1 until a stored value is assigned, so a fresh instance can be told
        ''' apart from a loaded one.
        ''' </summary>
        Public IdKey As Long = -1
        Public HelpForSaleIdKey As Long = -1
        ''' <summary>
        ''' Declared with upper bound 9, so the array holds ten slots, indices 0 to 9. The same name
        ''' is used for this field and for the element type: in expressions it means the field, and
        ''' after New it means the type.
        ''' </summary>
        Public clsMainHelpForSaleMoreDefinition(9) As clsMainHelpForSaleMoreDefinition
        ''' <summary>
        ''' Stays Nothing until set; Clone checks for that case.
        ''' </summary>
        Public clsSaveInfo As clsSaveInfo
        ''' <summary>
        ''' Fills every slot with a new definition, so no element is Nothing after construction;
        ''' Clone depends on this, because it calls Clone on each element without checking for
        ''' Nothing.
        ''' </summary>
        Public Sub New()
            For i As Int16 = 0 To clsMainHelpForSaleMoreDefinition.Count - 1
                clsMainHelpForSaleMoreDefinition(i) = New clsMainHelpForSaleMoreDefinition
            Next
        End Sub

        Public Function Clone() As Object
            ' MemberwiseClone copies IdKey and HelpForSaleIdKey, but it also copies the array and
            ' save-info references, which would leave the copy sharing them with the original; the
            ' next lines replace both with separate copies.
            Dim tmp As clsMainHelpForSaleMore = DirectCast(MemberwiseClone(), clsMainHelpForSaleMore)
            ' The new array always has ten slots, while the loop takes its bound from the source
            ' array's Count, so both arrays must stay at ten elements for the indexes to line up.
            tmp.clsMainHelpForSaleMoreDefinition = New clsMainHelpForSaleMoreDefinition(9) {}
            For i As Int16 = 0 To clsMainHelpForSaleMoreDefinition.Count - 1
                tmp.clsMainHelpForSaleMoreDefinition(i) = DirectCast(clsMainHelpForSaleMoreDefinition(i).Clone, clsMainHelpForSaleMoreDefinition)
            Next
            ' A missing save info stays Nothing in the copy; otherwise the copy gets its own
            ' clone.
            tmp.clsSaveInfo = If(clsSaveInfo Is Nothing, Nothing, DirectCast(clsSaveInfo.Clone, clsSaveInfo))
            Return tmp
        End Function

        ''' <summary>
        ''' Builds the select list for one C_HauptKundeSubVkhMore row. The prefix is used as given
        ''' for the table alias, with no dot added. Each column is aliased in brackets to
        ''' "prefix.column", so the result set keeps the prefix in its names. With prefix "M", the
        ''' first entry is "M.HptKdSubVkhMore_IdKey AS [M.HptKdSubVkhMore_IdKey], ". Two key columns
        ''' plus ten columns for each of ten slots give 102 columns in all.
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal tmpPrefixNoPoint As String) As String
            Dim tmpString As String = ""

            ' The id and parent-key columns appear once, ahead of the fields for slot 1.
            tmpString &= tmpPrefixNoPoint & ".HptKdSubVkhMore_IdKey AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_IdKey], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_HptKdSubVkhIdKey AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_HptKdSubVkhIdKey], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Anz1 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Anz1], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Hoehe1 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Hoehe1], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Breite1 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Breite1], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_AbtIdKey1 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_AbtIdKey1], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Sortiment1 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Sortiment1], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Typ1 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Typ1], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Bild1 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Bild1], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Besonderheiten1 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Besonderheiten1], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_FlaecheZusammen1 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_FlaecheZusammen1], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_FlaecheAktuell1 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_FlaecheAktuell1], "
            ' Slots 2 to 10 repeat the same ten columns in the same order with the slot number as
            ' suffix. A column added to one slot has to be added to every line to keep the slots
            ' alike. Here the numbering runs 1 to 10, while the in-memory array is indexed 0 to 9.
            tmpString &= tmpPrefixNoPoint & ".HptKdSubVkhMore_Anz2 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Anz2], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Hoehe2 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Hoehe2], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Breite2 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Breite2], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_AbtIdKey2 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_AbtIdKey2], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Sortiment2 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Sortiment2], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Typ2 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Typ2], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Bild2 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Bild2], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Besonderheiten2 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Besonderheiten2], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_FlaecheZusammen2 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_FlaecheZusammen2], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_FlaecheAktuell2 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_FlaecheAktuell2], "
            tmpString &= tmpPrefixNoPoint & ".HptKdSubVkhMore_Anz3 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Anz3], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Hoehe3 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Hoehe3], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Breite3 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Breite3], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_AbtIdKey3 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_AbtIdKey3], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Sortiment3 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Sortiment3], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Typ3 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Typ3], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Bild3 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Bild3], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Besonderheiten3 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Besonderheiten3], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_FlaecheZusammen3 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_FlaecheZusammen3], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_FlaecheAktuell3 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_FlaecheAktuell3], "
            tmpString &= tmpPrefixNoPoint & ".HptKdSubVkhMore_Anz4 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Anz4], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Hoehe4 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Hoehe4], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Breite4 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Breite4], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_AbtIdKey4 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_AbtIdKey4], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Sortiment4 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Sortiment4], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Typ4 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Typ4], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Bild4 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Bild4], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Besonderheiten4 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Besonderheiten4], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_FlaecheZusammen4 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_FlaecheZusammen4], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_FlaecheAktuell4 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_FlaecheAktuell4], "
            tmpString &= tmpPrefixNoPoint & ".HptKdSubVkhMore_Anz5 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Anz5], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Hoehe5 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Hoehe5], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Breite5 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Breite5], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_AbtIdKey5 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_AbtIdKey5], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Sortiment5 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Sortiment5], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Typ5 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Typ5], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Bild5 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Bild5], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Besonderheiten5 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Besonderheiten5], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_FlaecheZusammen5 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_FlaecheZusammen5], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_FlaecheAktuell5 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_FlaecheAktuell5], "
            tmpString &= tmpPrefixNoPoint & ".HptKdSubVkhMore_Anz6 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Anz6], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Hoehe6 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Hoehe6], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Breite6 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Breite6], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_AbtIdKey6 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_AbtIdKey6], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Sortiment6 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Sortiment6], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Typ6 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Typ6], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Bild6 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Bild6], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Besonderheiten6 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Besonderheiten6], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_FlaecheZusammen6 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_FlaecheZusammen6], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_FlaecheAktuell6 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_FlaecheAktuell6], "
            tmpString &= tmpPrefixNoPoint & ".HptKdSubVkhMore_Anz7 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Anz7], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Hoehe7 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Hoehe7], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Breite7 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Breite7], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_AbtIdKey7 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_AbtIdKey7], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Sortiment7 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Sortiment7], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Typ7 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Typ7], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Bild7 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Bild7], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Besonderheiten7 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Besonderheiten7], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_FlaecheZusammen7 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_FlaecheZusammen7], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_FlaecheAktuell7 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_FlaecheAktuell7], "
            tmpString &= tmpPrefixNoPoint & ".HptKdSubVkhMore_Anz8 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Anz8], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Hoehe8 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Hoehe8], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Breite8 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Breite8], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_AbtIdKey8 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_AbtIdKey8], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Sortiment8 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Sortiment8], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Typ8 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Typ8], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Bild8 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Bild8], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Besonderheiten8 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Besonderheiten8], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_FlaecheZusammen8 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_FlaecheZusammen8], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_FlaecheAktuell8 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_FlaecheAktuell8], "
            tmpString &= tmpPrefixNoPoint & ".HptKdSubVkhMore_Anz9 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Anz9], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Hoehe9 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Hoehe9], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Breite9 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Breite9], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_AbtIdKey9 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_AbtIdKey9], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Sortiment9 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Sortiment9], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Typ9 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Typ9], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Bild9 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Bild9], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Besonderheiten9 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Besonderheiten9], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_FlaecheZusammen9 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_FlaecheZusammen9], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_FlaecheAktuell9 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_FlaecheAktuell9], "
            tmpString &= tmpPrefixNoPoint & ".HptKdSubVkhMore_Anz10 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Anz10], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Hoehe10 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Hoehe10], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Breite10 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Breite10], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_AbtIdKey10 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_AbtIdKey10], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Sortiment10 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Sortiment10], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Typ10 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Typ10], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Bild10 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Bild10], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_Besonderheiten10 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_Besonderheiten10], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_FlaecheZusammen10 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_FlaecheZusammen10], " & tmpPrefixNoPoint & ".HptKdSubVkhMore_FlaecheAktuell10 AS [" & tmpPrefixNoPoint & ".HptKdSubVkhMore_FlaecheAktuell10], "
            ' Every entry, including the last one, ends with ", ", so the caller can append
            ' further fields directly. The text is a fragment and not a finished select list.
            Return tmpString
        End Function

        ''' <summary>
        ''' Concatenates this table's columns with the columns of the records each slot refers to:
        ''' ten departments, ten assortments and ten product types, plus save info when requested.
        ''' Each part ends in ", ", so the pieces join without extra separators.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(ByVal tmpPrefixNoPoint As String, ByVal getSaveInfo As Boolean) As String
            Dim tmpString As String = ""

            tmpString &= getSqlFieldsString(tmpPrefixNoPoint)
            ' The aliases Abt1 to Abt10 are fixed and not derived from the prefix, so a query that
            ' uses two of these blocks would produce clashing column names for the related
            ' records.
            tmpString &= clsDepartment.getSqlFieldsString("Abt1")
            tmpString &= clsDepartment.getSqlFieldsString("Abt2")
            tmpString &= clsDepartment.getSqlFieldsString("Abt3")
            tmpString &= clsDepartment.getSqlFieldsString("Abt4")
            tmpString &= clsDepartment.getSqlFieldsString("Abt5")
            tmpString &= clsDepartment.getSqlFieldsString("Abt6")
            tmpString &= clsDepartment.getSqlFieldsString("Abt7")
            tmpString &= clsDepartment.getSqlFieldsString("Abt8")
            tmpString &= clsDepartment.getSqlFieldsString("Abt9")
            tmpString &= clsDepartment.getSqlFieldsString("Abt10")
            ' Assortment columns use the fixed aliases Sor1 to Sor10, following the same rule as
            ' the departments.
            tmpString &= clsAssortment.getSqlFieldsString("Sor1")
            tmpString &= clsAssortment.getSqlFieldsString("Sor2")
            tmpString &= clsAssortment.getSqlFieldsString("Sor3")
            tmpString &= clsAssortment.getSqlFieldsString("Sor4")
            tmpString &= clsAssortment.getSqlFieldsString("Sor5")
            tmpString &= clsAssortment.getSqlFieldsString("Sor6")
            tmpString &= clsAssortment.getSqlFieldsString("Sor7")
            tmpString &= clsAssortment.getSqlFieldsString("Sor8")
            tmpString &= clsAssortment.getSqlFieldsString("Sor9")
            tmpString &= clsAssortment.getSqlFieldsString("Sor10")
            ' Product-type columns use the fixed aliases WareArt1 to WareArt10.
            tmpString &= clsProductType.getSqlFieldsString("WareArt1")
            tmpString &= clsProductType.getSqlFieldsString("WareArt2")
            tmpString &= clsProductType.getSqlFieldsString("WareArt3")
            tmpString &= clsProductType.getSqlFieldsString("WareArt4")
            tmpString &= clsProductType.getSqlFieldsString("WareArt5")
            tmpString &= clsProductType.getSqlFieldsString("WareArt6")
            tmpString &= clsProductType.getSqlFieldsString("WareArt7")
            tmpString &= clsProductType.getSqlFieldsString("WareArt8")
            tmpString &= clsProductType.getSqlFieldsString("WareArt9")
            tmpString &= clsProductType.getSqlFieldsString("WareArt10")
            ' Unlike the related records, save info is aliased with the caller's prefix, so its
            ' columns sit under the same alias as this table.
            If getSaveInfo = True Then
                tmpString &= clsSaveInfo.getSqlFieldsString(tmpPrefixNoPoint)
            End If
            Return tmpString
        End Function

        ''' <summary>
        ''' Produces the join text that goes with getSqlBlockFieldsString for the same prefix. The
        ''' flag parameters are part of the signature, but only tmpPrefixNoPoint, tmpSourceIdField
        ''' and getSaveInfo appear in the returned text.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(ByVal tmpPrefixNoPoint As String, ByVal tmpSourceIdField As String, ByVal getStandardAddress As Boolean, ByVal getMainAdditionalInfo As Boolean, ByVal getMainBankConnection As Boolean, ByVal getMainCustomerAdditionalInfo As Boolean, ByVal getMainCustomerBillingAdditionalInfo As Boolean, ByVal getMainDistributorAdditionalInfo As Boolean, ByVal getSaveInfo As Boolean) As String
            ' The LoeschDat condition sits in the ON clause of a LEFT JOIN. Because of that, a
            ' source row whose match has LoeschDat set is still returned, with NULLs for these
            ' columns, instead of being dropped. With prefix "V" and source "K.Id" the text begins
            ' "LEFT JOIN C_HauptKundeSubVkhMore AS V ON K.Id = V.HptKdSubVkhMore_HptKdSubVkhIdKey
            ' AND V.LoeschDat IS NULL ". The trailing space separates it from the appended block
            ' joins.
            Return "LEFT JOIN C_HauptKundeSubVkhMore AS " & tmpPrefixNoPoint & " ON " & tmpSourceIdField & " = " & tmpPrefixNoPoint & ".HptKdSubVkhMore_HptKdSubVkhIdKey AND " & tmpPrefixNoPoint & ".LoeschDat IS NULL " & getSqlBlockJoinString(tmpPrefixNoPoint, getSaveInfo)
        End Function
    End Class

End Class
