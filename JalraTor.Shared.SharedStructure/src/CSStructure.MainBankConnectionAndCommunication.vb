' Holds data classes for a customer's bank connection, address and licence communication entries,
' a search-result communication record, a bundle of default addresses, and extended customer data.
' Each cloneable class copies plain fields directly and copies nested objects through their own
' Clone. The bank and communication classes also build SQL text from Shared methods. A field-list
' method and its matching join method must be called with the same prefix and the same getSaveInfo
' flag, because the column aliases in the SELECT part refer to the join aliases built from that
' prefix.
Option Explicit On
Option Strict On
Option Compare Binary
Imports JalraTor.[Shared].SharedStructure.CSStructure.clsAddress
Imports JalraTor.[Shared].SharedStructure.GoToClasses

Partial Public Class CSStructure

#Region "Kunde - Bank"
    Partial Public Class clsMainBankConnection
        Implements ICloneable

        ' Id

        ' Land
        ' Bank
        ' Bankverbindung Akutell
        ' Lizenz für Batch-Prozessing
        ' Kontodaten - Inland
        ' Kontodaten - Ausland
        ' Kontodaten - Europa
        ' Mondatsinformationen
        ' Mondatsanmerkungen
        ' Sepa-Info aus Change-Log

        ' Geprüft


        ''' <summary>
        ''' Clont ein neues Objekt dieser Klasse und übergibt es
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone

            ' Builds a deep copy. clsState, clsBank, the three FAS accounts, SEPA_MandateDate,
            ' clsBriefcase and clsCsDate_Checked are each copied through their own Clone, so none
            ' of them may be Nothing when this runs, or it throws a NullReferenceException. Only
            ' clsSaveInfo is checked for Nothing.
            Dim myClone As New clsMainBankConnection

            ' Id
            myClone.IdKey = Me.IdKey
            myClone.MainIdKey = Me.MainIdKey

            ' Land
            myClone.clsState = CType(Me.clsState.Clone, clsState)
            ' Bank
            myClone.clsBank = CType(Me.clsBank.Clone, clsBank)
            myClone.AccountHolder = Me.AccountHolder
            myClone.AccountNumber = Me.AccountNumber
            myClone.IBAN = Me.IBAN
            myClone.SwiftCode = Me.SwiftCode
            myClone.BICCode = Me.BICCode
            ' Bankverbindung Akutell
            myClone.Current = Me.Current
            ' Lizenz für Batch-Prozessing
            myClone.SEPA_Licence_BatchProcessing = Me.SEPA_Licence_BatchProcessing
            ' Kontodaten - Inland
            myClone.clsFASAccountInland = CType(Me.clsFASAccountInland.Clone, clsFASAccount)
            ' Kontodaten - Ausland
            myClone.clsFASAccountOverseas = CType(Me.clsFASAccountOverseas.Clone, clsFASAccount)
            ' Kontodaten - Europa
            myClone.clsFASAccountEurope = CType(Me.clsFASAccountEurope.Clone, clsFASAccount)
            ' Mondatsinformationen
            myClone.SEPA_MandateExist = Me.SEPA_MandateExist
            myClone.SEPA_MandateNumber = Me.SEPA_MandateNumber
            myClone.SEPA_MandateDate = CType(Me.SEPA_MandateDate.Clone, clsCSDate)
            myClone.CountBriefCase = Me.CountBriefCase
            myClone.clsBriefcase = CType(Me.clsBriefcase.Clone, clsBriefcase)
            ' Mondatsanmerkungen
            myClone.SEPA_Revocation = Me.SEPA_Revocation
            myClone.SEPA_Revocation_Date = Me.SEPA_Revocation_Date
            myClone.SEPA_Revocation_Info = Me.SEPA_Revocation_Info
            ' Sepa-Info aus Change-Log
            myClone.SEPA_Info = Me.SEPA_Info

            ' Geprüft
            myClone.clsCsDate_Checked = CType(Me.clsCsDate_Checked.Clone, clsCSDate)
            ' Assigned directly rather than through Clone, unlike the checked date above. If this
            ' holds an object, the copy and the original share it.
            myClone.clsMain_UserChecked = Me.clsMain_UserChecked

            ' clsSaveInfo may be Nothing. In that case the copy keeps Nothing instead of failing
            ' on the Clone call.
            myClone.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, CType(Me.clsSaveInfo.Clone, clsSaveInfo))

            Return myClone

        End Function
        ''' <summary>
        ''' Returns the bank table's own columns, each qualified and aliased with the prefix. For
        ''' example, prefix "Bnk" yields "Bnk.Bnk_IdKey AS [Bnk.Bnk_IdKey], ". The dotted alias
        ''' keeps the columns of two joins of the same table apart when they use different prefixes.
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim strSql As New System.Text.StringBuilder

            strSql.Append(prefix & ".Bnk_IdKey AS [" & prefix & ".Bnk_IdKey], ")
            strSql.Append(prefix & ".Bnk_HptIdKey AS [" & prefix & ".Bnk_HptIdKey], ")
            strSql.Append(prefix & ".Bnk_Bezeichnung AS [" & prefix & ".Bnk_Bezeichnung], ")
            strSql.Append(prefix & ".Bnk_Ort AS [" & prefix & ".Bnk_Ort], ")
            strSql.Append(prefix & ".Bnk_BLZ AS [" & prefix & ".Bnk_BLZ], ")
            strSql.Append(prefix & ".Bnk_KontoNr AS [" & prefix & ".Bnk_KontoNr], ")
            strSql.Append(prefix & ".Bnk_SwiftCode AS [" & prefix & ".Bnk_SwiftCode], ")
            strSql.Append(prefix & ".Bnk_IbanNr AS [" & prefix & ".Bnk_IbanNr], ")
            strSql.Append(prefix & ".Bnk_BicCode AS [" & prefix & ".Bnk_BicCode], ")

            strSql.Append(prefix & ".Bnk_Aktuell AS [" & prefix & ".Bnk_Aktuell], ")

            strSql.Append(prefix & ".Bnk_KontoInhaber AS [" & prefix & ".Bnk_KontoInhaber], ")


            strSql.Append(prefix & ".Bnk_SEPA_MandatVorhanden AS [" & prefix & ".Bnk_SEPA_MandatVorhanden], ")
            strSql.Append(prefix & ".Bnk_SEPA_MandatDatum AS [" & prefix & ".Bnk_SEPA_MandatDatum], ")
            strSql.Append(prefix & ".Bnk_SEPA_MandatRefNr AS [" & prefix & ".Bnk_SEPA_MandatRefNr], ")
            strSql.Append(prefix & ".Bnk_SEPA_CORE_First AS [" & prefix & ".Bnk_SEPA_CORE_First], ")
            strSql.Append(prefix & ".Bnk_SEPA_CORE_Last AS [" & prefix & ".Bnk_SEPA_CORE_Last], ")
            strSql.Append(prefix & ".Bnk_SEPA_B2B_First AS [" & prefix & ".Bnk_SEPA_B2B_First], ")
            strSql.Append(prefix & ".Bnk_SEPA_B2B_Last AS [" & prefix & ".Bnk_SEPA_B2B_Last], ")
            strSql.Append(prefix & ".Bnk_SEPA_Mandat_Entzogen AS [" & prefix & ".Bnk_SEPA_Mandat_Entzogen], ")
            strSql.Append(prefix & ".Bnk_SEPA_Mandat_EntzogenDatum AS [" & prefix & ".Bnk_SEPA_Mandat_EntzogenDatum], ")
            strSql.Append(prefix & ".Bnk_SEPA_Mandat_EntzogenInfo AS [" & prefix & ".Bnk_SEPA_Mandat_EntzogenInfo], ")
            strSql.Append(prefix & ".Bnk_SEPA_Mandat_Info AS [" & prefix & ".Bnk_SEPA_Mandat_Info], ")
            ' Bnk_Geprueft_HptIdKeyUser is the key that getSqlBlockJoinString joins to A_Haupt
            ' under the alias prefix & "HptUser".
            strSql.Append(prefix & ".Bnk_Geprueft AS [" & prefix & ".Bnk_Geprueft], ")
            strSql.Append(prefix & ".Bnk_Geprueft_HptIdKeyUser AS [" & prefix & ".Bnk_Geprueft_HptIdKeyUser], ")

            ' Every fragment ends with ", ", so further column lists can be appended directly. The
            ' caller must deal with the comma after the last column before adding FROM.
            Return strSql.ToString

        End Function
        ''' <summary>
        ''' Puts together the full SELECT column list for a bank block: bank columns, country
        ''' columns, a document count, checking-user columns and, on request, save-info columns.
        ''' Each nested alias is derived from the prefix in the same way as in
        ''' getSqlBlockJoinString, so both must get the same prefix.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String
            Dim strSql As New System.Text.StringBuilder

            strSql.Append(getSqlFieldsString(prefix))
            ' The country block uses the alias prefix & "Lnd", for example "BnkLnd". The False
            ' argument leaves out the country's own save info.
            strSql.Append(clsState.getSqlBlockFieldsString(prefix & "Lnd", False))
            ' Correlated subquery that counts the rows in C_HauptAktenkofferDatei linked to this
            ' bank row whose LoeschDat is NULL. Its alias CountDocument carries no prefix, so the
            ' name is the same whatever prefix is passed.
            strSql.Append("( SELECT COUNT(HptAktDat_IdKey) FROM C_HauptAktenkofferDatei WHERE HptAktDat_BnkIdKey = " & prefix & ".Bnk_IdKey AND LoeschDat IS NULL ) AS CountDocument, ")
            ' Columns of the user who checked the entry. They rely on the prefix & "HptUser" join
            ' added in getSqlBlockJoinString.
            strSql.Append(clsMain.getSqlFieldsString(prefix & "HptUser"))
            ' Save-info columns are read from the bank alias itself. With getSaveInfo False
            ' nothing is appended, and the join method must then also get False.
            strSql.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return strSql.ToString

        End Function
        ''' <summary>
        ''' Joins the bank connections of a main record, matching tmpSourceIdField (a qualified
        ''' column of the outer query) against Bnk_HptIdKey. Only rows with Bnk_Aktuell = 1 qualify.
        ''' Being a LEFT JOIN, a main record with more than one such row appears once per row, and
        ''' one with none still appears, with NULL bank columns.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString_Main(prefix As String, tmpSourceIdField As String, getSaveInfo As Boolean) As String
            Dim strSql As New System.Text.StringBuilder

            ' The LoeschDat test sits in the ON clause rather than in a WHERE. A bank row with
            ' LoeschDat set therefore only yields NULL bank columns and does not remove the outer
            ' row.
            strSql.Append("LEFT JOIN B_Bankverbindung AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".Bnk_HptIdKey AND " & prefix & ".Bnk_Aktuell = 1 AND " & prefix & ".LoeschDat IS NULL ")

            strSql.Append(getSqlBlockJoinString(prefix, getSaveInfo))

            Return strSql.ToString
        End Function
        ''' <summary>
        ''' Joins one bank connection by its primary key Bnk_IdKey, for a source column that stores
        ''' that key. No Bnk_Aktuell filter is applied here.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(prefix As String, tmpSourceIdField As String, getSaveInfo As Boolean) As String
            Dim strSql As New System.Text.StringBuilder

            strSql.Append("LEFT JOIN B_Bankverbindung AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".Bnk_IdKey AND " & prefix & ".LoeschDat IS NULL ")

            strSql.Append(getSqlBlockJoinString(prefix, getSaveInfo))

            Return strSql.ToString
        End Function
        ''' <summary>
        ''' Adds the joins that the nested columns from getSqlBlockFieldsString need. It must follow
        ''' a join that has already introduced prefix as the alias of B_Bankverbindung.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(prefix As String, getSaveInfo As Boolean) As String
            Dim strSql As New System.Text.StringBuilder

            ' Country join under prefix & "Lnd", keyed by Bnk_LndIdKey of the bank row.
            strSql.Append(clsState.getSqlBlockCompleteJoinString(prefix & "Lnd", prefix & ".Bnk_LndIdKey", False))
            strSql.Append("LEFT JOIN A_Haupt AS " & prefix & "HptUser ON " & prefix & ".Bnk_Geprueft_HptIdKeyUser = " & prefix & "HptUser.Hpt_IdKey AND " & prefix & "HptUser.LoeschDat IS NULL ")

            ' With getSaveInfo True, A_Haupt is joined twice, as prefix & "Neu" through
            ' NeuHptUserIdKey and as prefix & "Ae" through AeHptUserIdKey. Each join skips rows
            ' with LoeschDat set.
            strSql.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))

            Return strSql.ToString
        End Function
        ''' <summary>
        ''' Declared As Object but always returns the table name string that the join methods above
        ''' also use.
        ''' </summary>
        Public ReadOnly Property dbTableName As Object
            Get
                Return "B_Bankverbindung"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName As Object
            Get
                Return "Bnk_IdKey"
            End Get
        End Property
    End Class
#End Region

#Region "Kommunikation"
    ''' <summary>
    ''' Flat record for one communication entry together with its owner's name and company lines. It
    ''' has no nested objects and builds no SQL.
    ''' </summary>
    Public Class clsCommunicationCall
        Implements ICloneable

        Public IdKey As Int64
        Public MainIdKey As Int64
        Public AddressIdKey As Int64

        Public enumCommunicationGroup As enumCommunicationGroup
        Public CommunicationType As String

        Public Salutation As String


        Public Partner As String
        Public Company1 As String
        Public Company2 As String
        Public Company3 As String
        Public Description As String

        Public Hookup As String
        Public Standard As Boolean

        '***** Bei der Suche ....
        Public ToolTipText As String
        Public AddressIdentifier As enumAddressIdentifier

        ''' <summary>
        ''' Keys start at -1 and strings at "", so the text fields read as empty rather than
        ''' Nothing. CommunicationType is not set here and stays Nothing.
        ''' </summary>
        Public Sub New()
            Me.IdKey = -1
            Me.MainIdKey = -1
            Me.AddressIdKey = -1

            Me.enumCommunicationGroup = enumCommunicationGroup.None
            Me.Salutation = ""
            Me.Partner = ""
            Me.Company1 = ""
            Me.Company2 = ""
            Me.Company3 = ""
            Me.Description = ""
            Me.Hookup = ""
            Me.Standard = False
            Me.ToolTipText = ""
            Me.AddressIdentifier = enumAddressIdentifier.None
        End Sub

        ''' <summary>
        ''' Member-wise copy. Every field is copied by assignment, and the strings can be shared
        ''' because .NET strings are immutable.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim iClone As New clsCommunicationCall
            iClone.IdKey = Me.IdKey
            iClone.MainIdKey = Me.MainIdKey
            iClone.AddressIdKey = Me.AddressIdKey

            iClone.enumCommunicationGroup = Me.enumCommunicationGroup
            ' Copied as is, so a Nothing from the constructor stays Nothing in the copy.
            iClone.CommunicationType = Me.CommunicationType

            iClone.Salutation = Me.Salutation


            iClone.Partner = Me.Partner
            iClone.Company1 = Me.Company1
            iClone.Company2 = Me.Company2
            iClone.Company3 = Me.Company3
            iClone.Description = Me.Description

            iClone.Hookup = Me.Hookup
            iClone.Standard = Me.Standard

            '***** Bei der Suche ....
            iClone.ToolTipText = Me.ToolTipText
            iClone.AddressIdentifier = Me.AddressIdentifier

            Return iClone

        End Function
    End Class

    ''' <summary>
    ''' One communication entry attached to an address. It joins the communication type and
    ''' communication data with the address key and a standard flag, and it has SQL builders over
    ''' C_Kommunikation.
    ''' </summary>
    Public Class clsAddressCommunication
        Implements ICloneable

        Public IdKey As Int64
        Public AddressIdKey As Int64

        Public clsCommunicationType As clsCommunicationType
        Public clsCommunication As clsCommunication

        Public Standard As Boolean

        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Creates the type and communication objects so that Clone can call their Clone without a
        ''' null check. clsSaveInfo is left Nothing, which is why Clone tests it.
        ''' </summary>
        Public Sub New()
            Me.IdKey = -1
            Me.AddressIdKey = -1
            Me.clsCommunicationType = New clsCommunicationType
            Me.clsCommunication = New clsCommunication
            Me.Standard = False
        End Sub

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim iClone As New clsAddressCommunication
            iClone.IdKey = Me.IdKey
            iClone.AddressIdKey = Me.AddressIdKey

            ' Deep copy of the nested objects. Replacing them with Nothing after construction
            ' makes Clone throw.
            iClone.clsCommunicationType = DirectCast(Me.clsCommunicationType.Clone, clsCommunicationType)
            iClone.clsCommunication = DirectCast(Me.clsCommunication.Clone, clsCommunication)

            iClone.Standard = Me.Standard

            iClone.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, DirectCast(Me.clsSaveInfo.Clone, clsSaveInfo))

            Return iClone

        End Function
        ''' <summary>
        ''' Same aliasing scheme as the bank columns, with the prefix as table alias. For example,
        ''' prefix "Kom" yields "Kom.Kom_IdKey AS [Kom.Kom_IdKey], ". The list ends with ", ".
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim strSql As New System.Text.StringBuilder

            strSql.Append(prefix & ".Kom_IdKey AS [" & prefix & ".Kom_IdKey], ")
            strSql.Append(prefix & ".Kom_AdrIdKey AS [" & prefix & ".Kom_AdrIdKey], ")
            strSql.Append(prefix & ".Kom_KomArtIdKey AS [" & prefix & ".Kom_KomArtIdKey], ")
            strSql.Append(prefix & ".Kom_Beschreibung AS [" & prefix & ".Kom_Beschreibung], ")

            strSql.Append(prefix & ".Kom_LndVorwahl AS [" & prefix & ".Kom_LndVorwahl], ")
            strSql.Append(prefix & ".Kom_Vorwahl AS [" & prefix & ".Kom_Vorwahl], ")
            strSql.Append(prefix & ".Kom_Verbindung AS [" & prefix & ".Kom_Verbindung], ")
            strSql.Append(prefix & ".Kom_Anschluss AS [" & prefix & ".Kom_Anschluss], ")
            strSql.Append(prefix & ".Kom_AnschlussSuche AS [" & prefix & ".Kom_AnschlussSuche], ")
            strSql.Append(prefix & ".Kom_AnschlussSucheLokal AS [" & prefix & ".Kom_AnschlussSucheLokal], ")

            strSql.Append(prefix & ".Kom_Standard AS [" & prefix & ".Kom_Standard], ")
            strSql.Append(prefix & ".Kom_EMailNewsletter AS [" & prefix & ".Kom_EMailNewsletter], ")

            Return strSql.ToString
        End Function
        ''' <summary>
        ''' Column list for an address communication block. The KomArt and Lnd sub-blocks depend on
        ''' the aliases created in getSqlBlockJoinString with the same prefix.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String
            Dim strSql As New System.Text.StringBuilder

            strSql.Append(getSqlFieldsString(prefix))
            ' Communication type columns under prefix & "KomArt", without their save info.
            strSql.Append(clsCommunicationType.getSqlBlockFieldsString(prefix & "KomArt", False))
            strSql.Append(clsState.getSqlBlockFieldsString(prefix & "Lnd", False))
            strSql.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return strSql.ToString
        End Function
        ''' <summary>
        ''' Joins C_Kommunikation by its primary key Kom_IdKey to the given source column, then adds
        ''' the nested joins. Soft-deleted rows give NULL columns without removing the outer row.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(prefix As String, tmpSourceIdField As String, getSaveInfo As Boolean) As String
            Dim strSql As New System.Text.StringBuilder

            strSql.Append("LEFT JOIN C_Kommunikation AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".Kom_IdKey AND " & prefix & ".LoeschDat IS NULL ")

            strSql.Append(getSqlBlockJoinString(prefix, getSaveInfo))

            Return strSql.ToString
        End Function
        ''' <summary>
        ''' Nested joins for a communication row that must already be aliased as prefix.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(prefix As String, getSaveInfo As Boolean) As String
            Dim strSql As New System.Text.StringBuilder

            ' The communication type is joined through Kom_KomArtIdKey and the country through
            ' Kom_LndIdKey, under the same derived aliases that the field list reads.
            strSql.Append(clsCommunicationType.getSqlBlockCompleteJoinString(prefix & "KomArt", prefix & ".Kom_KomArtIdKey", False))
            strSql.Append(clsState.getSqlBlockCompleteJoinString(prefix & "Lnd", prefix & ".Kom_LndIdKey", False))

            ' Same pair of A_Haupt joins for the creating and changing user as in the bank block,
            ' added only when getSaveInfo is True.
            strSql.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))

            Return strSql.ToString
        End Function
        ''' <summary>
        ''' Declared As Object but always returns the table name string used in the join above.
        ''' </summary>
        Public ReadOnly Property dbTableName As Object
            Get
                Return "C_Kommunikation"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName As Object
            Get
                Return "Kom_IdKey"
            End Get
        End Property

    End Class
    ''' <summary>
    ''' Counterpart of clsAddressCommunication for a licence. The structure is the same, but the key
    ''' is LicenceIdKey and the columns carry the LzKom_ prefix of C_LizenznehmerKommunikation.
    ''' </summary>
    Public Class clsLicenceCommunication
        Implements ICloneable

        Public IdKey As Int64
        Public LicenceIdKey As Int64

        Public clsCommunicationType As clsCommunicationType
        Public clsCommunication As clsCommunication

        Public Standard As Boolean

        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Nested objects are created up front so that Clone can copy them. clsSaveInfo stays
        ''' Nothing until it is assigned.
        ''' </summary>
        Public Sub New()
            Me.IdKey = -1
            Me.LicenceIdKey = -1
            Me.clsCommunicationType = New clsCommunicationType
            Me.clsCommunication = New clsCommunication
            Me.Standard = False
        End Sub

        ''' <summary>
        ''' Deep copy with the same rule as the address variant: the type and communication objects
        ''' must not be Nothing, while clsSaveInfo may be.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim iClone As New clsLicenceCommunication
            iClone.IdKey = Me.IdKey
            iClone.LicenceIdKey = Me.LicenceIdKey

            iClone.clsCommunicationType = DirectCast(Me.clsCommunicationType.Clone, clsCommunicationType)
            iClone.clsCommunication = DirectCast(Me.clsCommunication.Clone, clsCommunication)

            iClone.Standard = Me.Standard

            iClone.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, DirectCast(Me.clsSaveInfo.Clone, clsSaveInfo))

            Return iClone

        End Function
        ''' <summary>
        ''' Column list for a licence communication block. It reuses the KomArt and Lnd sub-aliases
        ''' built from the prefix, so the joins must be built with the same prefix.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(prefix As String, enumCommunicationGroup As enumCommunicationGroup, getSaveInfo As Boolean) As String
            Dim strSql As New System.Text.StringBuilder

            strSql.Append(getSqlFieldsString(prefix))
            strSql.Append(clsCommunicationType.getSqlBlockFieldsString(prefix & "KomArt", False))
            strSql.Append(clsState.getSqlBlockFieldsString(prefix & "Lnd", False))
            strSql.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return strSql.ToString

        End Function
        ''' <summary>
        ''' Adds only the nested joins. The query must already have a clause that introduces prefix
        ''' as the alias of the licence communication table.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(prefix As String, enumCommunicationGroup As enumCommunicationGroup, onlyStandard As Boolean, getSaveInfo As Boolean) As String
            Dim strSql As New System.Text.StringBuilder

            ' The type and country joins use the LzKom_ key columns, so the resulting aliases
            ' prefix & "KomArt" and prefix & "Lnd" match the field list.
            strSql.Append(clsCommunicationType.getSqlBlockCompleteJoinString(prefix & "KomArt", prefix & ".LzKom_KomArtIdKey", False))
            strSql.Append(clsState.getSqlBlockCompleteJoinString(prefix & "Lnd", prefix & ".LzKom_LndIdKey", False))

            strSql.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))

            Return strSql.ToString
        End Function
        ''' <summary>
        ''' LzKom_ columns aliased as "[prefix.LzKom_...]". Like the other lists, the text ends with
        ''' ", ".
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim strSql As New System.Text.StringBuilder

            strSql.Append(prefix & ".LzKom_IdKey AS [" & prefix & ".LzKom_IdKey], ")
            strSql.Append(prefix & ".LzKom_LzIdKey AS [" & prefix & ".LzKom_LzIdKey], ")
            strSql.Append(prefix & ".LzKom_KomArtIdKey AS [" & prefix & ".LzKom_KomArtIdKey], ")
            strSql.Append(prefix & ".LzKom_Beschreibung AS [" & prefix & ".LzKom_Beschreibung], ")

            strSql.Append(prefix & ".LzKom_LndVorwahl AS [" & prefix & ".LzKom_LndVorwahl], ")
            strSql.Append(prefix & ".LzKom_Vorwahl AS [" & prefix & ".LzKom_Vorwahl], ")
            strSql.Append(prefix & ".LzKom_Verbindung AS [" & prefix & ".LzKom_Verbindung], ")
            strSql.Append(prefix & ".LzKom_Anschluss AS [" & prefix & ".LzKom_Anschluss], ")
            strSql.Append(prefix & ".LzKom_AnschlussSuche AS [" & prefix & ".LzKom_AnschlussSuche], ")
            strSql.Append(prefix & ".LzKom_AnschlussSucheLokal AS [" & prefix & ".LzKom_AnschlussSucheLokal], ")

            strSql.Append(prefix & ".LzKom_Standard AS [" & prefix & ".LzKom_Standard], ")
            strSql.Append(prefix & ".LzKom_EMailNewsletter AS [" & prefix & ".LzKom_EMailNewsletter], ")

            Return strSql.ToString
        End Function
        ''' <summary>
        ''' Declared As Object but returns the table name string.
        ''' </summary>
        Public ReadOnly Property dbTableName As Object
            Get
                Return "C_LizenznehmerKommunikation"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName As Object
            Get
                Return "LzKom_IdKey"
            End Get
        End Property
    End Class

#End Region


    ''' <summary>
    ''' Container that groups additional customer info with four default addresses: visitor,
    ''' shipping, billing and contact person. Nothing is set on construction.
    ''' </summary>
    Public Class clsEvrevoCuomsters
        ''' <summary>
        ''' Nullable key, so an absent key is Nothing here rather than the -1 that the other
        ''' classes' constructors use.
        ''' </summary>
        Public Property IdKey As Int64?
        Public Property clsMainCustomerAdditionalInfo As clsMainCustomerAdditionalInfo
        '------------------------------------------------------
        Public Property clsAddress_Default_Visitor As clsAddress
        Public Property clsAddress_Default_Shipping As clsAddress
        Public Property clsAddress_Default_Billing As clsAddress
        Public Property clsAddress_Default_ContactPerson As clsAddress

        ''' <summary>
        ''' Leaves every property Nothing, so callers must assign the objects before using them.
        ''' </summary>
        Public Sub New()

        End Sub

    End Class

#Region "Kunde - Zusatzinfo"
    Partial Public Class clsMainCustomerAdditionalInfo
        Implements ICloneable, iGoToMainSub

        ''' <summary>
        ''' Auto-properties holding the sub-record key and the key of the main record it belongs to.
        ''' </summary>
        Public Property Sub_IdKey As Int64
        Public Property Main_IdKey As Int64

        ' Customer
        Public CustomerNumber As String
        Public DebitorNumber As String
        Public Category As String

        ' Main Type
        Public clsMainType As clsMainType
        ' CSDate Customer since
        Public clsCSDate_CustomerSince As clsCSDate
        ' Group
        Public clsGroup As clsGroup
        ' Trade
        Public clsTrade As clsTrade
        ' Tour
        Public clsTour As clsTour
        ' EntferungKm
        Public Distance As Decimal
        ' ContacttFrequency
        Public ContactFrequency As Int64
        ' ContactInfo
        Public ContactInfo As String
        ' Sales-Area
        Public SalesArea As Double
        ' Trading Area
        Public TradingAera As Double


        ' Sperre
        Public Lock As Boolean
        Public LockInfo As String

        ' Kontakt-Sperre
        Public ContactLock As Boolean
        Public ContactLockInfo As String

        ' Info1-3
        Public OtherInfo1 As String
        Public OtherInfo2 As String
        Public OtherInfo3 As String

        ' Reference
        Public Reference As String

        ' Backoffice-User
        Public clsMain_BackofficeUser As clsMain
        Public BackofficeUserState As enumBackofficeUserState

        ' Boilerplate
        Public clsBoilerPlate_Header As clsBoilerPlate
        Public clsBoilerPlate_Footer As clsBoilerPlate

        ' Sales-Identifier
        Public CustomerSalesIdentifier As enumSalesIdentifier

        ' Online-Zugriff
        Public OnlineAccess As Boolean
        Public OnlinePassword As String
        Public OnlinePasswordCrypt As String
        Public OnlineEMailAddress As String
        Public clsCSDate_OnlineRegistrationConfirmed As clsCSDate
        Public clsCSDate_OnlineAccessDate As clsCSDate
        Public OnlineAccessIp As String
        ' Online-Freigaberechte 
        Public OnlineUserAuthorisation As enumUserAuthorisation

        ' EDI
        Public EDIIdentifier As String
        Public EDIVersionInvoice As enumEDIVersion
        Public EDIVersionOrders As enumEDIVersion
        Public EDIVersionOrdersP As enumEDIVersion
        Public EDITransfer As enumEDITransfer
        Public EDITransfer_MailAddress As String

        ' Ebay
        Public EbayBuyerId As String
        ' XBill
        Public XBill_WayId As String

        Public SetSpecialConditionFromDocumentPrice As enumSetSpecialCondition
        Public clsCSDate_PrivacyConsens As clsCSDate

        Public OnlyShopVisitor As Boolean
        Public clsCSDate_OpendingDate As clsCSDate

        Public SalesAreaCovered As Double
        Public SalesAreaOther1 As Double
        Public SalesAreaOther2 As Double

        Public JiraEpicID As String
        Public KeyAccount As Boolean

        Public clsSaveInfo As clsSaveInfo

#If False Then ' A repeat of members that this class holds elsewhere: left out of the build.
        Public Property iGoToMain_Main_DisplayKey As enumMainDisplayKey Implements iGoToMainSub.Main_DisplayKey
        Public Property iGoToMainSub_Sub_DisplayKey As enumAdditionalInfoDisplay Implements iGoToMainSub.Sub_DisplayKey
#End If


        ''' <summary>
        ''' Clont ein neues Objekt dieser Klasse und übergibt es
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone

            ' Deep copy of the extended customer data. Value fields and strings are assigned
            ' directly. The nested type, group, trade, tour, backoffice user, boilerplate and most
            ' date objects are copied through their own Clone, so these must not be Nothing when
            ' this runs.
            Dim myClone As New clsMainCustomerAdditionalInfo

            myClone.Sub_IdKey = Me.Sub_IdKey
            myClone.Main_IdKey = Me.Main_IdKey

            myClone.CustomerNumber = Me.CustomerNumber
            myClone.DebitorNumber = Me.DebitorNumber
            myClone.Category = Me.Category

            myClone.clsMainType = CType(Me.clsMainType.Clone, clsMainType)
            myClone.clsCSDate_CustomerSince = DirectCast(Me.clsCSDate_CustomerSince.Clone, clsCSDate)
            myClone.clsGroup = CType(Me.clsGroup.Clone, clsGroup)
            myClone.clsTrade = CType(Me.clsTrade.Clone, clsTrade)
            myClone.clsTour = CType(Me.clsTour.Clone, clsTour)

            myClone.Distance = Me.Distance

            myClone.ContactFrequency = Me.ContactFrequency
            myClone.ContactInfo = Me.ContactInfo

            myClone.SalesArea = Me.SalesArea
            myClone.TradingAera = Me.TradingAera

            myClone.Lock = Me.Lock
            myClone.LockInfo = Me.LockInfo

            myClone.ContactLock = Me.ContactLock
            myClone.ContactLockInfo = Me.ContactLockInfo

            myClone.OtherInfo1 = Me.OtherInfo1
            myClone.OtherInfo2 = Me.OtherInfo2
            myClone.OtherInfo3 = Me.OtherInfo3

            myClone.Reference = Me.Reference

            ' Betreuer BackOffice
            myClone.BackofficeUserState = Me.BackofficeUserState
            ' The backoffice user is cloned, so the copy does not share the clsMain instance with
            ' the original.
            myClone.clsMain_BackofficeUser = DirectCast(Me.clsMain_BackofficeUser.Clone, clsMain)

            ' Boilerplate
            myClone.clsBoilerPlate_Header = DirectCast(Me.clsBoilerPlate_Header.Clone, clsBoilerPlate)
            myClone.clsBoilerPlate_Footer = DirectCast(Me.clsBoilerPlate_Footer.Clone, clsBoilerPlate)

            myClone.CustomerSalesIdentifier = Me.CustomerSalesIdentifier

            myClone.OnlineAccess = Me.OnlineAccess
            myClone.OnlinePassword = Me.OnlinePassword
            myClone.OnlinePasswordCrypt = Me.OnlinePasswordCrypt
            myClone.OnlineEMailAddress = Me.OnlineEMailAddress
            ' The registration confirmation date may be Nothing; the copy keeps Nothing in that
            ' case.
            myClone.clsCSDate_OnlineRegistrationConfirmed = If(Me.clsCSDate_OnlineRegistrationConfirmed Is Nothing, Nothing, DirectCast(Me.clsCSDate_OnlineRegistrationConfirmed.Clone, clsCSDate))
            ' No Nothing check here, unlike the registration date above, so
            ' clsCSDate_OnlineAccessDate must be set.
            myClone.clsCSDate_OnlineAccessDate = DirectCast(Me.clsCSDate_OnlineAccessDate.Clone, clsCSDate)
            myClone.OnlineAccessIp = Me.OnlineAccessIp
            myClone.OnlineUserAuthorisation = Me.OnlineUserAuthorisation

            ' EDI
            myClone.EDIIdentifier = Me.EDIIdentifier
            myClone.EDIVersionInvoice = Me.EDIVersionInvoice
            myClone.EDIVersionOrders = Me.EDIVersionOrders
            myClone.EDIVersionOrdersP = Me.EDIVersionOrdersP
            myClone.EDITransfer = Me.EDITransfer
            myClone.EDITransfer_MailAddress = Me.EDITransfer_MailAddress

            ' Ebay
            myClone.EbayBuyerId = Me.EbayBuyerId

            ' XBill
            myClone.XBill_WayId = Me.XBill_WayId

            myClone.SetSpecialConditionFromDocumentPrice = Me.SetSpecialConditionFromDocumentPrice
            ' Privacy consent and opening dates are cloned without a Nothing check as well.
            myClone.clsCSDate_PrivacyConsens = DirectCast(Me.clsCSDate_PrivacyConsens.Clone, clsCSDate)

            myClone.OnlyShopVisitor = Me.OnlyShopVisitor
            myClone.clsCSDate_OpendingDate = DirectCast(Me.clsCSDate_OpendingDate.Clone, clsCSDate)

            myClone.SalesAreaCovered = Me.SalesAreaCovered
            myClone.SalesAreaOther1 = Me.SalesAreaOther1
            myClone.SalesAreaOther2 = Me.SalesAreaOther2

            myClone.JiraEpicID = Me.JiraEpicID
            myClone.KeyAccount = Me.KeyAccount

            ' clsSaveInfo may be Nothing. The copy then keeps Nothing.
            myClone.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, DirectCast(Me.clsSaveInfo.Clone, clsSaveInfo))

            Return myClone

        End Function

    End Class
#End Region


End Class
