' Groups data classes for report background images, images, reports, accounting account
' classifications, boilerplate texts and salutations. Each class pairs a cloneable in-memory
' record with shared functions that build fragments of a SQL SELECT. The field-list functions emit
' entries of the form prefix.Column AS [prefix.Column], and the bracketed alias keeps the prefix,
' so several tables, or several copies of one table, can be read from a single result row by name.
' The join functions emit LEFT JOINs that drop soft-deleted rows through LoeschDat IS NULL in the
' ON clause. When save info is requested, they also join A_Haupt twice, under prefix plus "Neu"
' and prefix plus "Ae". A caller has to pass the same prefix and the same getSaveInfo flag to the
' field list and to the join string, because the selected names refer to aliases that only the
' joins define.
Partial Public Class CSStructure

#Region "Textbausteine"
    Partial Public Class clsImage : Implements ICloneable

#Region "Variablen"

#End Region

#Region "sonstige Funktionen"

        ''' <summary>
        ''' Builds the five A_ReportHintergrundbild columns, each aliased with its own prefixed name
        ''' in brackets. For prefix "bg" the first entry is bg.RepBld_IdKey AS [bg.RepBld_IdKey], so
        ''' the reading side looks the value up under "bg.RepBld_IdKey". The string ends with ", ",
        ''' so further blocks can be appended directly, but the caller has to deal with that
        ''' trailing comma before FROM.
        ''' </summary>
        Shared Function getSqlFieldsString(ByVal prefix As String) As String

            Dim sql As New Text.StringBuilder

            sql.Append(prefix & ".RepBld_IdKey AS [" & prefix & ".RepBld_IdKey], " &
            prefix & ".RepBld_Name AS [" & prefix & ".RepBld_Name], " &
            prefix & ".RepBld_Icon AS [" & prefix & ".RepBld_Icon], " &
            prefix & ".RepBld_ImageOriginal AS [" & prefix & ".RepBld_ImageOriginal], " &
            prefix & ".RepBld_ImageArt AS [" & prefix & ".RepBld_ImageArt], "
            )

            Return sql.ToString

        End Function

        ''' <summary>
        ''' Concatenates the table's own columns with the save-info columns produced by clsSaveInfo
        ''' under the same prefix. Keep getSaveInfo in step with the value passed to the join
        ''' functions, so the select list and the joins describe the same aliases.
        ''' </summary>
        Shared Function getSqlBlockFieldsString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String

            Dim sql As New Text.StringBuilder

            sql.Append(getSqlFieldsString(prefix))
            ' If yields an empty string when save info is not wanted, so Append adds nothing and
            ' the result is only the base column list.
            sql.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return sql.ToString

        End Function

        ''' <summary>
        ''' gibt alle SQL-Joins für diese Klasse zurück inklusive Deletion-Join
        ''' </summary>
        Shared Function getSqlBlockCompleteJoinString(ByVal prefix As String, ByVal tmpSourceIdField As String, ByVal getSaveInfo As Boolean) As String

            Dim sql As New Text.StringBuilder

            ' The soft-delete test sits in the ON clause rather than in WHERE. A referenced row
            ' that is missing, or has LoeschDat set, therefore produces NULL columns while the row
            ' of the source table is still returned. With prefix "bg" and tmpSourceIdField "x.Id"
            ' the text reads LEFT JOIN A_ReportHintergrundbild AS bg ON x.Id = bg.RepBld_IdKey AND
            ' bg.LoeschDat IS NULL, with a trailing space.
            sql.Append("LEFT JOIN A_ReportHintergrundbild AS " & prefix & " ON " & tmpSourceIdField & " = " &
            prefix & ".RepBld_IdKey AND " &
            prefix & ".LoeschDat IS NULL ")

            ' Appended after the table join because the save-info joins refer to
            ' prefix.NeuHptUserIdKey and prefix.AeHptUserIdKey, which exist only once the alias
            ' above is defined. tmpSourceIdField itself must name a column of a table that appears
            ' earlier in the FROM clause.
            sql.Append(getSqlBlockJoinString(prefix, getSaveInfo))

            Return sql.ToString

        End Function

        ''' <summary>
        ''' gibt die Joins für den Save-Info-Block dieser Klasse zurück
        ''' </summary>
        ''' <param name="prefix">das frei wählbare aber zu merkende prefix, um später auf die Felder referenzieren zu können</param>
        ''' <returns>den Join als string</returns>
        Shared Function getSqlBlockJoinString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String

            Dim sql As New Text.StringBuilder

            ' Two joins against A_Haupt: one through NeuHptUserIdKey aliased prefix & "Neu", one
            ' through AeHptUserIdKey aliased prefix & "Ae". With prefix "bg" the aliases become
            ' bgNeu and bgAe, so choose prefixes whose derived aliases do not clash with other
            ' aliases in the same query. Each join ends in a space so the next fragment can follow
            ' without a separator.
            sql.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " &
             prefix & "Neu.Hpt_IdKey AND " &
             prefix & "Neu.LoeschDat IS NULL " &
             "LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " &
             prefix & "Ae.Hpt_IdKey AND " &
             prefix & "Ae.LoeschDat IS NULL ",
             ""))

            Return sql.ToString

        End Function

#End Region

#Region "implementiertes Interface"

        ''' <summary>
        ''' Returns the table name typed as Object; it is the same table that
        ''' getSqlBlockCompleteJoinString joins under the prefix.
        ''' </summary>
        ReadOnly Property dbTableName As Object
            Get
                Return "A_ReportHintergrundbild"
            End Get
        End Property

        ''' <summary>
        ''' Key column that the complete join compares with tmpSourceIdField.
        ''' </summary>
        ReadOnly Property dbPrimaryFieldName As Object
            Get
                Return "RepBld_IdKey"
            End Get
        End Property

#End Region

    End Class

    ''' <summary>
    ''' In-memory record of one A_Bild row. IdKey, Name and Image are also reachable through
    ''' KanBan.iImage, while the six icon arrays are plain public fields outside that interface.
    ''' </summary>
    Public Class clsBaseImage : Implements ICloneable, KanBan.iImage

#Region "Variablen"

        Public Property IdKey As Long = -1 Implements KanBan.iImage.IdKey

        Public Property Name As String = "" Implements KanBan.iImage.Name ' entspricht dem Datenbankfeld "Bld_ImageName"

        Public Property Image As Byte() Implements KanBan.iImage.Image ' entspricht dem Datenbankfeld "Bld_ImageOriginal"

        ''' <summary>
        ''' These six arrays correspond by name to Bld_ImageIcon and Bld_ImageShop1Icon to
        ''' Bld_ImageShop5Icon, and they stay Nothing until assigned.
        ''' </summary>
        Public ImageIcon() As Byte
        Public ImageIconShop1() As Byte
        Public ImageIconShop2() As Byte
        Public ImageIconShop3() As Byte
        Public ImageIconShop4() As Byte
        Public ImageIconShop5() As Byte

        ''' <summary>
        ''' Created together with the object, unlike clsSaveInfo, so Clone can call
        ''' clsDataRecords.Clone without a null check; setting this field to Nothing makes Clone
        ''' throw.
        ''' </summary>
        Public clsDataRecords As New clsDataRecords
        ''' <summary>
        ''' Nothing until assigned; Clone carries Nothing over as Nothing.
        ''' </summary>
        Public clsSaveInfo As clsSaveInfo

#End Region

#Region "sonstige Funktionen"

        ''' <summary>
        ''' IdKey and Name are copied as values, but the seven byte arrays are assigned by
        ''' reference, so clone and original share the same array objects. Writing into an element
        ''' of the clone's Image changes the original as well, while assigning a new array to either
        ''' side leaves the other unaffected.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone

            Dim clsTMP As New clsBaseImage

            clsTMP.IdKey = IdKey
            clsTMP.Name = Name
            clsTMP.Image = Image
            clsTMP.ImageIcon = ImageIcon
            clsTMP.ImageIconShop1 = ImageIconShop1
            clsTMP.ImageIconShop2 = ImageIconShop2
            clsTMP.ImageIconShop3 = ImageIconShop3
            clsTMP.ImageIconShop4 = ImageIconShop4
            clsTMP.ImageIconShop5 = ImageIconShop5

            ' DirectCast is needed because Clone returns Object; it throws if clsDataRecords.Clone
            ' returns anything other than a clsDataRecords.
            clsTMP.clsDataRecords = DirectCast(clsDataRecords.Clone, clsDataRecords)
            clsTMP.clsSaveInfo = If(clsSaveInfo Is Nothing, Nothing, clsSaveInfo.Clone)

            Return clsTMP

        End Function

        ''' <summary>
        ''' Nine A_Bild columns in fixed order: key, name, icon, original, then the five shop icons.
        ''' SQL keywords ignore case, so As and AS produce the same aliases here.
        ''' </summary>
        Shared Function getSqlFieldsString(ByVal prefix As String) As String

            Dim sql As New Text.StringBuilder

            sql.Append(prefix & ".Bld_IdKey AS [" & prefix & ".Bld_IdKey], " &
            prefix & ".Bld_ImageName As [" & prefix & ".Bld_ImageName], " &
            prefix & ".Bld_ImageIcon As [" & prefix & ".Bld_ImageIcon], " &
            prefix & ".Bld_ImageOriginal AS [" & prefix & ".Bld_ImageOriginal], " &
            prefix & ".Bld_ImageShop1Icon As [" & prefix & ".Bld_ImageShop1Icon], " &
            prefix & ".Bld_ImageShop2Icon As [" & prefix & ".Bld_ImageShop2Icon], " &
            prefix & ".Bld_ImageShop3Icon AS [" & prefix & ".Bld_ImageShop3Icon], " &
            prefix & ".Bld_ImageShop4Icon As [" & prefix & ".Bld_ImageShop4Icon], " &
            prefix & ".Bld_ImageShop5Icon AS [" & prefix & ".Bld_ImageShop5Icon], "
            )

            Return sql.ToString

        End Function

        ''' <summary>
        ''' Own columns come first, followed by the save-info columns under the same prefix only
        ''' when getSaveInfo is True.
        ''' </summary>
        Shared Function getSqlBlockFieldsString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String

            Dim sql As New Text.StringBuilder

            sql.Append(getSqlFieldsString(prefix))
            sql.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return sql.ToString

        End Function

        ''' <summary>
        ''' gibt alle SQL-Joins für diese Klasse zurück inklusive Deletion-Join
        ''' </summary>
        Shared Function getSqlBlockCompleteJoinString(ByVal prefix As String, ByVal tmpSourceIdField As String, ByVal getSaveInfo As Boolean) As String

            Dim sql As New Text.StringBuilder

            ' Joins A_Bild on Bld_IdKey and keeps the LoeschDat filter in the ON clause, so a
            ' deleted image yields NULL columns instead of removing the source row. The lowercase
            ' On, And and Is behave like their uppercase forms.
            sql.Append("LEFT JOIN A_Bild As " & prefix & " On " & tmpSourceIdField & " = " &
            prefix & ".Bld_IdKey And " &
            prefix & ".LoeschDat Is NULL ")

            ' Must follow the A_Bild join, since the save-info joins read columns through the
            ' alias created above.
            sql.Append(getSqlBlockJoinString(prefix, getSaveInfo))

            Return sql.ToString

        End Function

        ''' <summary>
        ''' gibt die Joins für den Save-Info-Block dieser Klasse zurück
        ''' </summary>
        ''' <param name="prefix">das frei wählbare aber zu merkende prefix, um später auf die Felder referenzieren zu können</param>
        ''' <returns>den Join als string</returns>
        Shared Function getSqlBlockJoinString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String

            Dim sql As New Text.StringBuilder

            ' Same pair of A_Haupt joins as elsewhere, aliased prefix plus "Neu" and prefix plus
            ' "Ae", or an empty string when getSaveInfo is False.
            sql.Append(If(getSaveInfo, "LEFT JOIN A_Haupt As " & prefix & "Neu On " & prefix & ".NeuHptUserIdKey = " &
             prefix & "Neu.Hpt_IdKey And " &
             prefix & "Neu.LoeschDat Is NULL " &
             "LEFT JOIN A_Haupt As " & prefix & "Ae On " & prefix & ".AeHptUserIdKey = " &
             prefix & "Ae.Hpt_IdKey And " &
             prefix & "Ae.LoeschDat Is NULL ",
             ""))

            Return sql.ToString

        End Function

#End Region

#Region "implementiertes Interface"

        ReadOnly Property dbTableName As Object
            Get
                ' Table that getSqlBlockCompleteJoinString joins for this class.
                Return "A_Bild"
            End Get
        End Property

        ReadOnly Property dbPrimaryFieldName As Object
            Get
                Return "Bld_IdKey"
            End Get
        End Property

#End Region

    End Class

#End Region

#Region "Reports"

    ''' <summary>
    ''' Serializable lets the runtime serializers process instances; for that to succeed, every
    ''' object held in the fields, such as clsReportVolume and clsSaveInfo, must be serializable
    ''' too.
    ''' </summary>
    <Serializable()>
    Public Class clsReport : Implements ICloneable, iCanBeTemplate

#Region "Variablen"

        Public IdKey As Long = -1
        Public MainDisplayKey As enumMainDisplayKey = enumMainDisplayKey.None
        Public ReportName As String = ""
        ''' <summary>
        ''' Template is the only member exposed through iCanBeTemplate and is declared as a
        ''' property, unlike the neighbouring public fields.
        ''' </summary>
        Public Property Template As Boolean = False Implements iCanBeTemplate.Template
        Public ReportDescription As String = ""
        ''' <summary>
        ''' Created with the object so Clone can call its Clone directly.
        ''' </summary>
        Public clsReportVolume As New clsReportVolume
        ''' <summary>
        ''' Shared by reference between a report and its clones.
        ''' </summary>
        Public ReportBytes() As Byte
        Public UseDate As String = ""
        Public UseUserName As String = ""
        Public MarkingValue As Boolean = False
        Public ReportProcessIn As enumReportProcessIn = enumReportProcessIn.None
        Public ReportFileName As String = ""
        Public clsSaveInfo As clsSaveInfo

#End Region

#Region "sonstige Prozeduren"

        ''' <summary>
        ''' Strings and enums are copied directly; strings cannot be changed in place, so sharing
        ''' them is not observable. clsReportVolume is cloned and cast back, ReportBytes is shared,
        ''' and clsSaveInfo is cloned only when present.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone

            Dim clsTMP As New clsReport

            clsTMP.IdKey = IdKey
            clsTMP.MainDisplayKey = MainDisplayKey
            clsTMP.ReportName = ReportName
            clsTMP.Template = Template
            clsTMP.ReportDescription = ReportDescription
            clsTMP.clsReportVolume = DirectCast(clsReportVolume.Clone, clsReportVolume)
            clsTMP.ReportBytes = ReportBytes
            clsTMP.UseDate = UseDate
            clsTMP.UseUserName = UseUserName
            clsTMP.MarkingValue = MarkingValue
            clsTMP.ReportProcessIn = ReportProcessIn
            clsTMP.ReportFileName = ReportFileName
            clsTMP.clsSaveInfo = If(clsSaveInfo Is Nothing, Nothing, clsSaveInfo.Clone)

            Return clsTMP

        End Function

        ''' <summary>
        ''' The five base A_Report columns are always listed. Rep_DateiInhalt, Rep_DruckerInfo and
        ''' Rep_DateiInhaltByte are added only when getVolume is True. With getVolume False and
        ''' prefix "r" the list ends with r.Rep_Vorlage AS [r.Rep_Vorlage], followed by a comma and
        ''' a space.
        ''' </summary>
        Shared Function getSqlFieldsString(ByVal prefix As String, ByVal getVolume As Boolean) As String

            Dim sql As New Text.StringBuilder

            sql.Append(prefix & ".Rep_IdKey As [" & prefix & ".Rep_IdKey], " &
            prefix & ".Rep_Grp As [" & prefix & ".Rep_Grp], " &
            prefix & ".Rep_Name As [" & prefix & ".Rep_Name], " &
            prefix & ".Rep_Beschreibung As [" & prefix & ".Rep_Beschreibung], " &
            prefix & ".Rep_Vorlage As [" & prefix & ".Rep_Vorlage], "
            )
            ' The optional block keeps the same format, ending in ", ", so later blocks can be
            ' appended without checking which parts came before.
            If getVolume = True Then
                sql.Append(prefix & ".Rep_DateiInhalt As [" & prefix & ".Rep_DateiInhalt], " &
                prefix & ".Rep_DruckerInfo As [" & prefix & ".Rep_DruckerInfo], " &
                prefix & ".Rep_DateiInhaltByte As [" & prefix & ".Rep_DateiInhaltByte], "
                )
            End If

            Return sql.ToString

        End Function

        ''' <summary>
        ''' getVolume is passed on to getSqlFieldsString, so the content columns, when requested,
        ''' sit between the base columns and the save-info columns.
        ''' </summary>
        Shared Function getSqlBlockFieldsString(ByVal prefix As String, ByVal getVolume As Boolean, ByVal getSaveInfo As Boolean) As String

            Dim sql As New Text.StringBuilder

            sql.Append(getSqlFieldsString(prefix, getVolume))
            sql.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return sql.ToString

        End Function

        ''' <summary>
        ''' gibt alle SQL-Joins für diese Klasse zurück inklusive Deletion-Join
        ''' </summary>
        Shared Function getSqlBlockCompleteJoinString(ByVal prefix As String, ByVal tmpSourceIdField As String, ByVal getVolume As Boolean, ByVal getSaveInfo As Boolean) As String

            Dim sql As New Text.StringBuilder

            ' Joins A_Report on Rep_IdKey and drops soft-deleted reports inside the ON clause, so
            ' the source row survives with NULL report columns.
            sql.Append("LEFT JOIN A_Report As " & prefix & " On " & tmpSourceIdField & " = " &
            prefix & ".Rep_IdKey And " &
            prefix & ".LoeschDat Is NULL ")

            ' The save-info joins follow the report join because they reference columns of the
            ' report alias.
            sql.Append(getSqlBlockJoinString(prefix, tmpSourceIdField, getVolume, getSaveInfo))

            Return sql.ToString

        End Function

        ''' <summary>
        ''' gibt die Joins für den Volume- und/oder Save-Info-Block dieser Klasse zurück
        ''' </summary>
        ''' <param name="prefix">das frei wählbare aber zu merkende prefix, um später auf die Felder referenzieren zu können</param>
        ''' <returns>den Join als string</returns>
        Shared Function getSqlBlockJoinString(ByVal prefix As String, ByVal tmpSourceIdField As String, ByVal getVolume As Boolean, ByVal getSaveInfo As Boolean) As String

            Dim sql As New Text.StringBuilder

            ' Produces the two A_Haupt joins for prefix plus "Neu" and prefix plus "Ae", or an
            ' empty string when getSaveInfo is False.
            sql.Append(If(getSaveInfo, "LEFT JOIN A_Haupt As " & prefix & "Neu On " & prefix & ".NeuHptUserIdKey = " &
             prefix & "Neu.Hpt_IdKey And " &
             prefix & "Neu.LoeschDat Is NULL " &
             "LEFT JOIN A_Haupt As " & prefix & "Ae On " & prefix & ".AeHptUserIdKey = " &
             prefix & "Ae.Hpt_IdKey And " &
             prefix & "Ae.LoeschDat Is NULL ",
             ""))

            Return sql.ToString

        End Function

#End Region

#Region "implementiertes Interface"

        ReadOnly Property dbTableName As Object
            Get
                Return "A_Report"
            End Get
        End Property

        ReadOnly Property dbPrimaryFieldName As Object
            Get
                Return "Rep_IdKey"
            End Get
        End Property

#End Region

    End Class

#End Region

#Region "FiBu"

    ''' <summary>
    ''' Holds twelve account objects arranged as four booking kinds times three regions, plus the
    ''' record key and save info; all twelve exist from construction onward.
    ''' </summary>
    Public Class clsFASAccountClassification : Implements ICloneable

#Region "Variablen"

        Public IdKey As Long = -1

        Public clsFASAccount_Invoice_Inland As New clsFASAccount
        Public clsFASAccount_Invoice_Overseas As New clsFASAccount
        Public clsFASAccount_Invoice_Europe As New clsFASAccount

        Public clsFASAccount_IncomingPayments_Inland As New clsFASAccount
        Public clsFASAccount_IncomingPayments_Overseas As New clsFASAccount
        Public clsFASAccount_IncomingPayments_Europe As New clsFASAccount

        Public clsFASAccount_CashDiscount_Inland As New clsFASAccount
        Public clsFASAccount_CashDiscount_Overseas As New clsFASAccount
        Public clsFASAccount_CashDiscount_Europe As New clsFASAccount

        Public clsFASAccount_Loss_Inland As New clsFASAccount
        Public clsFASAccount_Loss_Overseas As New clsFASAccount
        Public clsFASAccount_Loss_Europe As New clsFASAccount

        Public clsSaveInfo As clsSaveInfo

#End Region

#Region "sonstige Prozeduren"

        ''' <summary>
        ''' Each of the twelve accounts goes through its own Clone, so the copy receives separate
        ''' clsFASAccount objects instead of shared references. Any account field set to Nothing
        ''' makes this throw.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone

            Dim clsTMP As New clsFASAccountClassification

            clsTMP.IdKey = IdKey

            clsTMP.clsFASAccount_Invoice_Inland = DirectCast(clsFASAccount_Invoice_Inland.Clone, clsFASAccount)
            clsTMP.clsFASAccount_Invoice_Overseas = DirectCast(clsFASAccount_Invoice_Overseas.Clone, clsFASAccount)
            clsTMP.clsFASAccount_Invoice_Europe = DirectCast(clsFASAccount_Invoice_Europe.Clone, clsFASAccount)

            clsTMP.clsFASAccount_IncomingPayments_Inland = DirectCast(clsFASAccount_IncomingPayments_Inland.Clone, clsFASAccount)
            clsTMP.clsFASAccount_IncomingPayments_Overseas = DirectCast(clsFASAccount_IncomingPayments_Overseas.Clone, clsFASAccount)
            clsTMP.clsFASAccount_IncomingPayments_Europe = DirectCast(clsFASAccount_IncomingPayments_Europe.Clone, clsFASAccount)

            clsTMP.clsFASAccount_CashDiscount_Inland = DirectCast(clsFASAccount_CashDiscount_Inland.Clone, clsFASAccount)
            clsTMP.clsFASAccount_CashDiscount_Overseas = DirectCast(clsFASAccount_CashDiscount_Overseas.Clone, clsFASAccount)
            clsTMP.clsFASAccount_CashDiscount_Europe = DirectCast(clsFASAccount_CashDiscount_Europe.Clone, clsFASAccount)

            clsTMP.clsFASAccount_Loss_Inland = DirectCast(clsFASAccount_Loss_Inland.Clone, clsFASAccount)
            clsTMP.clsFASAccount_Loss_Overseas = DirectCast(clsFASAccount_Loss_Overseas.Clone, clsFASAccount)
            clsTMP.clsFASAccount_Loss_Europe = DirectCast(clsFASAccount_Loss_Europe.Clone, clsFASAccount)

            clsTMP.clsSaveInfo = If(clsSaveInfo Is Nothing, Nothing, clsSaveInfo.Clone)

            Return clsTMP

        End Function

        ''' <summary>
        ''' Thirteen columns of B_KonstantenProgramm_Faktura_FiBu: the key and twelve foreign keys
        ''' into the account table, named by kind (RgAus, ZeEin, Skonto, Verlust) and region
        ''' (Inland, EgAusland, Ausland). The same twelve columns are the source fields of the joins
        ''' in getSqlBlockJoinString.
        ''' </summary>
        Shared Function getSqlFieldsString(ByVal prefix As String) As String

            Dim sql As New Text.StringBuilder

            sql.Append(prefix & ".KonProgFkt_IdKey As [" & prefix & ".KonProgFkt_IdKey], " &
            prefix & ".KonProgFkt_RgAus_Inland_FiBuKtIdKey As [" & prefix & ".KonProgFkt_RgAus_Inland_FiBuKtIdKey], " &
            prefix & ".KonProgFkt_RgAus_EgAusland_FiBuKtIdKey As [" & prefix & ".KonProgFkt_RgAus_EgAusland_FiBuKtIdKey], " &
            prefix & ".KonProgFkt_RgAus_Ausland_FiBuKtIdKey As [" & prefix & ".KonProgFkt_RgAus_Ausland_FiBuKtIdKey], " &
            prefix & ".KonProgFkt_ZeEin_Inland_FiBuKtIdKey As [" & prefix & ".KonProgFkt_ZeEin_Inland_FiBuKtIdKey], " &
            prefix & ".KonProgFkt_ZeEin_EgAusland_FiBuKtIdKey As [" & prefix & ".KonProgFkt_ZeEin_EgAusland_FiBuKtIdKey], " &
            prefix & ".KonProgFkt_ZeEin_Ausland_FiBuKtIdKey As [" & prefix & ".KonProgFkt_ZeEin_Ausland_FiBuKtIdKey], " &
            prefix & ".KonProgFkt_Skonto_Inland_FiBuKtIdKey As [" & prefix & ".KonProgFkt_Skonto_Inland_FiBuKtIdKey], " &
            prefix & ".KonProgFkt_Skonto_EgAusland_FiBuKtIdKey As [" & prefix & ".KonProgFkt_Skonto_EgAusland_FiBuKtIdKey], " &
            prefix & ".KonProgFkt_Skonto_Ausland_FiBuKtIdKey As [" & prefix & ".KonProgFkt_Skonto_Ausland_FiBuKtIdKey], " &
            prefix & ".KonProgFkt_Verlust_Inland_FiBuKtIdKey As [" & prefix & ".KonProgFkt_Verlust_Inland_FiBuKtIdKey], " &
            prefix & ".KonProgFkt_Verlust_EgAusland_FiBuKtIdKey As [" & prefix & ".KonProgFkt_Verlust_EgAusland_FiBuKtIdKey], " &
            prefix & ".KonProgFkt_Verlust_Ausland_FiBuKtIdKey As [" & prefix & ".KonProgFkt_Verlust_Ausland_FiBuKtIdKey], "
            )

            Return sql.ToString

        End Function

        Shared Function getSqlBlockFieldsString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String

            Dim sql As New Text.StringBuilder

            ' die Reihenfolge der anderen Klassen ist nicht egal

            sql.Append(getSqlFieldsString(prefix))
            ' The twelve account blocks use fixed aliases instead of names derived from prefix.
            ' Only one classification can therefore be selected per query without alias clashes,
            ' and each alias here must equal the alias of its join in getSqlBlockJoinString. False
            ' leaves out the accounts' own save-info columns, matching the False passed to the
            ' account joins.
            sql.Append(clsFASAccount.getSqlBlockFieldsString("RgAusland", False))
            sql.Append(clsFASAccount.getSqlBlockFieldsString("RgAusEGAusland", False))
            sql.Append(clsFASAccount.getSqlBlockFieldsString("RgAusAusland", False))
            sql.Append(clsFASAccount.getSqlBlockFieldsString("ZeEinInland", False))
            sql.Append(clsFASAccount.getSqlBlockFieldsString("ZeEinEGAusland", False))
            sql.Append(clsFASAccount.getSqlBlockFieldsString("ZeEinAusland", False))
            sql.Append(clsFASAccount.getSqlBlockFieldsString("SkontoInland", False))
            sql.Append(clsFASAccount.getSqlBlockFieldsString("SkontoEGAusland", False))
            sql.Append(clsFASAccount.getSqlBlockFieldsString("SkontoAusland", False))
            sql.Append(clsFASAccount.getSqlBlockFieldsString("VerlustInland", False))
            sql.Append(clsFASAccount.getSqlBlockFieldsString("VerlustEGAusland", False))
            sql.Append(clsFASAccount.getSqlBlockFieldsString("VerlustAusland", False))
            ' The classification's own save-info columns come last, after all twelve account
            ' blocks.
            sql.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return sql.ToString

        End Function

        ''' <summary>
        ''' gibt die Joins für den Save-Info-Block dieser Klasse zurück
        ''' </summary>
        ''' <param name="prefix">das frei wählbare aber zu merkende prefix, um später auf die Felder referenzieren zu können</param>
        ''' <returns>den Join als string</returns>
        Shared Function getSqlBlockJoinString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String

            ' The caller must already have the classification table in the FROM clause under alias
            ' prefix, because every join below compares against prefix.KonProgFkt_ columns. With
            ' prefix "k", the first call joins the account table under alias RgAusland on
            ' k.KonProgFkt_RgAus_Inland_FiBuKtIdKey.
            Dim sql As New Text.StringBuilder

            sql.Append(clsFASAccount.getSqlBlockCompleteJoinString("RgAusland",
                                                                   prefix & ".KonProgFkt_RgAus_Inland_FiBuKtIdKey",
                                                                   False))
            sql.Append(clsFASAccount.getSqlBlockCompleteJoinString("RgAusEGAusland",
                                                                   prefix & ".KonProgFkt_RgAus_EgAusland_FiBuKtIdKey",
                                                                   False))
            sql.Append(clsFASAccount.getSqlBlockCompleteJoinString("RgAusAusland",
                                                                  prefix & ".KonProgFkt_RgAus_Ausland_FiBuKtIdKey",
                                                                  False))
            sql.Append(clsFASAccount.getSqlBlockCompleteJoinString("ZeEinInland",
                                                                   prefix & ".KonProgFkt_ZeEin_Inland_FiBuKtIdKey",
                                                                   False))
            sql.Append(clsFASAccount.getSqlBlockCompleteJoinString("ZeEinEGAusland",
                                                                   prefix & ".KonProgFkt_ZeEin_EgAusland_FiBuKtIdKey",
                                                                   False))
            sql.Append(clsFASAccount.getSqlBlockCompleteJoinString("ZeEinAusland",
                                                                   prefix & ".KonProgFkt_ZeEin_Ausland_FiBuKtIdKey",
                                                                   False))
            sql.Append(clsFASAccount.getSqlBlockCompleteJoinString("SkontoInland",
                                                                  prefix & ".KonProgFkt_Skonto_Inland_FiBuKtIdKey",
                                                                  False))
            sql.Append(clsFASAccount.getSqlBlockCompleteJoinString("SkontoEGAusland",
                                                                  prefix & ".KonProgFkt_Skonto_EgAusland_FiBuKtIdKey",
                                                                  False))
            sql.Append(clsFASAccount.getSqlBlockCompleteJoinString("SkontoAusland",
                                                                   prefix & ".KonProgFkt_Skonto_Ausland_FiBuKtIdKey",
                                                                   False))
            sql.Append(clsFASAccount.getSqlBlockCompleteJoinString("VerlustInland",
                                                                   prefix & ".KonProgFkt_Verlust_Inland_FiBuKtIdKey",
                                                                   False))
            sql.Append(clsFASAccount.getSqlBlockCompleteJoinString("VerlustEGAusland",
                                                                   prefix & ".KonProgFkt_Verlust_EgAusland_FiBuKtIdKey",
                                                                   False))
            sql.Append(clsFASAccount.getSqlBlockCompleteJoinString("VerlustAusland",
                                                                   prefix & ".KonProgFkt_Verlust_Ausland_FiBuKtIdKey",
                                                                   False))

            ' The save-info joins for the classification record itself are appended after the
            ' twelve account joins and follow the same Neu/Ae pattern as in the other classes.
            sql.Append(If(getSaveInfo, "LEFT JOIN A_Haupt As " & prefix & "Neu On " & prefix & ".NeuHptUserIdKey = " &
                     prefix & "Neu.Hpt_IdKey And " &
                     prefix & "Neu.LoeschDat Is NULL " &
                    "LEFT JOIN A_Haupt As " & prefix & "Ae On " & prefix & ".AeHptUserIdKey = " &
                     prefix & "Ae.Hpt_IdKey And " &
                     prefix & "Ae.LoeschDat Is NULL ",
                    ""))

            Return sql.ToString

        End Function

#End Region

#Region "implementiertes Interface"

        ReadOnly Property dbTableName As Object
            Get
                ' Table expected under alias prefix when getSqlBlockJoinString output is used.
                Return "B_KonstantenProgramm_Faktura_FiBu"
            End Get
        End Property

        ReadOnly Property dbPrimaryFieldName As Object
            Get
                Return "KonProgFkt_IdKey"
            End Get
        End Property

#End Region

    End Class

#End Region

#Region "Textbausteine"

    ''' <summary>
    ''' Record of one A_Textbaustein row. Character selects the kind of text, and the complete join
    ''' uses that same kind as a filter.
    ''' </summary>
    Public Class clsBoilerPlate : Implements ICloneable

#Region "Variablen"

        Public IdKey As Long = -1
        Public MatchCode As String = ""
        Public Text As String = ""
        Public FormFeedBefore As Boolean = False
        Public FormFeedAfter As Boolean = False
        Public Character As enumBoilerPlateCharacter = enumBoilerPlateCharacter.None
        Public Icon() As Byte

        Public clsSaveInfo As clsSaveInfo

#End Region

#Region "sonstige Prozeduren"

        ''' <summary>
        ''' Icon is assigned by reference, so clone and original share one byte array; clsSaveInfo
        ''' is cloned only when present.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone

            Dim clsTMP As New clsBoilerPlate

            clsTMP.IdKey = IdKey
            clsTMP.MatchCode = MatchCode
            clsTMP.Text = Text
            clsTMP.FormFeedBefore = FormFeedBefore
            clsTMP.FormFeedAfter = FormFeedAfter
            clsTMP.Character = Character
            clsTMP.Icon = Icon

            clsTMP.clsSaveInfo = If(clsSaveInfo Is Nothing, Nothing, clsSaveInfo.Clone)

            Return clsTMP

        End Function

        ''' <summary>
        ''' Seven A_Textbaustein columns in fixed order, ending with TxtBau_Art, each ending in ", "
        ''' like the other field lists.
        ''' </summary>
        Shared Function getSqlFieldsString(ByVal prefix As String) As String

            Dim sql As New System.Text.StringBuilder

            sql.Append(prefix & ".TxtBau_IdKey As [" & prefix & ".TxtBau_IdKey], " &
            prefix & ".TxtBau_MatchCode As [" & prefix & ".TxtBau_MatchCode], " &
            prefix & ".TxtBau_Memo As [" & prefix & ".TxtBau_Memo], " &
            prefix & ".TxtBau_SeitenVorschubBevor As [" & prefix & ".TxtBau_SeitenVorschubBevor], " &
            prefix & ".TxtBau_SeitenVorschubDanach As [" & prefix & ".TxtBau_SeitenVorschubDanach], " &
            prefix & ".TxtBau_Icon As [" & prefix & ".TxtBau_Icon], " &
            prefix & ".TxtBau_Art As [" & prefix & ".TxtBau_Art], "
            )

            Return sql.ToString

        End Function

        ''' <summary>
        ''' Own columns first, then the clsSaveInfo columns under the same prefix when getSaveInfo
        ''' is True.
        ''' </summary>
        Shared Function getSqlBlockFieldsString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String

            Dim sql As New System.Text.StringBuilder

            sql.Append(getSqlFieldsString(prefix))
            sql.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return sql.ToString

        End Function

        ''' <summary>
        ''' gibt alle SQL-Joins für diese Klasse zurück inklusive Deletion-Join
        ''' </summary>
        Shared Function getSqlBlockCompleteJoinString(ByVal prefix As String, ByVal tmpSourceIdField As String, ByVal BoilerPlateCharacter As enumBoilerPlateCharacter, ByVal getSaveInfo As Boolean) As String

            Dim sql As New System.Text.StringBuilder

            ' The extra TxtBau_Art condition limits the join to texts of the requested kind. The
            ' enum is converted with CInt and written as a number literal, so a member with value
            ' 2 yields prefix.TxtBau_Art = 2. A referenced text of another kind then gives NULL
            ' columns, just like a deleted one.
            sql.Append("LEFT JOIN A_Textbaustein As " & prefix & " On " & tmpSourceIdField & " = " &
            prefix & ".TxtBau_IdKey And " &
            prefix & ".TxtBau_Art = " & CInt(BoilerPlateCharacter) & " And " &
            prefix & ".LoeschDat Is NULL ")

            ' Must follow the text join, since the save-info joins reference columns of the prefix
            ' alias.
            sql.Append(getSqlBlockJoinString(prefix, getSaveInfo))

            Return sql.ToString

        End Function

        ''' <summary>
        ''' gibt die Joins für den Save-Info-Block dieser Klasse zurück
        ''' </summary>
        ''' <param name="prefix">das frei wählbare aber zu merkende prefix, um später auf die Felder referenzieren zu können</param>
        ''' <returns>den Join als string</returns>
        Shared Function getSqlBlockJoinString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String

            Dim sql As New System.Text.StringBuilder

            ' Two A_Haupt joins under prefix plus "Neu" and prefix plus "Ae", or an empty string
            ' when getSaveInfo is False.
            sql.Append(If(getSaveInfo, "LEFT JOIN A_Haupt As " & prefix & "Neu On " & prefix & ".NeuHptUserIdKey = " &
                     prefix & "Neu.Hpt_IdKey And " &
                     prefix & "Neu.LoeschDat Is NULL " &
                    "LEFT JOIN A_Haupt As " & prefix & "Ae On " & prefix & ".AeHptUserIdKey = " &
                     prefix & "Ae.Hpt_IdKey And " &
                     prefix & "Ae.LoeschDat Is NULL ",
                    ""))

            Return sql.ToString

        End Function

#End Region

#Region "implementiertes Interface"

        ReadOnly Property dbTableName As Object
            Get
                Return "A_Textbaustein"
            End Get
        End Property

        ReadOnly Property dbPrimaryFieldName As Object
            Get
                Return "TxtBau_IdKey"
            End Get
        End Property

#End Region

    End Class

    ''' <summary>
    ''' Record of one A_Anrede row: several salutation strings for letter heads and letter bodies,
    ''' an online flag and an icon.
    ''' </summary>
    Public Class clsSalutation : Implements ICloneable

#Region "Variablen"

        Public IdKey As Long = -1
        Public Property Matchcode As String = ""
        Public HeaderForTheAttentionOf As String = "" ' für den Briefkopf Zu Händen von
        Public HeaderCareOf As String = "" ' für den Briefkopf C/O
        Public FormOfAddress1 As String = "" ' für den Brief Adressfeld1
        Public FormOfAddress2 As String = "" ' für den kleinen Brief hinter Lieben/Hallo
        Public OnlineActive As Boolean = False
        Public Icon() As Byte

        Public clsSaveInfo As clsSaveInfo

#End Region

#Region "sonstige Prozeduren"

        ''' <summary>
        ''' Strings and the Boolean are copied; Icon is shared by reference with the original, and
        ''' clsSaveInfo is cloned only when present.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone

            Dim clsTMP As New clsSalutation

            clsTMP.IdKey = IdKey
            clsTMP.Matchcode = Matchcode
            clsTMP.HeaderForTheAttentionOf = HeaderForTheAttentionOf
            clsTMP.HeaderCareOf = HeaderCareOf
            clsTMP.FormOfAddress1 = FormOfAddress1
            clsTMP.FormOfAddress2 = FormOfAddress2
            clsTMP.OnlineActive = OnlineActive
            clsTMP.Icon = Icon

            clsTMP.clsSaveInfo = If(clsSaveInfo Is Nothing, Nothing, clsSaveInfo.Clone)

            Return clsTMP

        End Function

        ''' <summary>
        ''' Eight A_Anrede columns in fixed order. With prefix "anr" the first entry is
        ''' anr.Anr_IdKey AS [anr.Anr_IdKey], and like every list here it ends in ", ".
        ''' </summary>
        Shared Function getSqlFieldsString(ByVal prefix As String) As String

            Dim sql As New Text.StringBuilder

            sql.Append(prefix & ".Anr_IdKey As [" & prefix & ".Anr_IdKey], " &
            prefix & ".Anr_Anrede As [" & prefix & ".Anr_Anrede], " &
            prefix & ".Anr_AnredeBriefkopfHd As [" & prefix & ".Anr_AnredeBriefkopfHd], " &
            prefix & ".Anr_AnredeBriefkopfCo As [" & prefix & ".Anr_AnredeBriefkopfCo], " &
            prefix & ".Anr_AnredeBrief As [" & prefix & ".Anr_AnredeBrief], " &
            prefix & ".Anr_AnredeBriefKlein As [" & prefix & ".Anr_AnredeBriefKlein], " &
            prefix & ".Anr_OnlineAktiv As [" & prefix & ".Anr_OnlineAktiv], " &
            prefix & ".Anr_Icon As [" & prefix & ".Anr_Icon], "
            )

            Return sql.ToString

        End Function

#End Region

#Region "implementiertes Interface"

        ReadOnly Property dbTableName As Object
            Get
                ' Table name typed as Object, with Anr_IdKey below as its key column.
                Return "A_Anrede"
            End Get
        End Property

        ReadOnly Property dbPrimaryFieldName As Object
            Get
                Return "Anr_IdKey"
            End Get
        End Property

#End Region

    End Class

#End Region

End Class
