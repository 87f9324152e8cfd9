' Builds the SQL select-column lists and LEFT JOIN clauses that load a main record (A_Haupt)
' together with its addresses, additional info, bank connection and save info, and holds the
' address, additional-info and bank-connection data classes those rows are read into. Each block
' has a fields method and a join method that derive table aliases from one caller-supplied prefix
' plus a fixed suffix, so a field list and a join built with the same prefix and flags refer to
' the same aliases. Column aliases are written as "[alias.Column]", which keeps columns of several
' joined copies of the same table apart in one result set. Clone methods copy nested objects and
' arrays so that edits to a copy do not reach the source.
Imports JalraTor.Shared.SharedProcedures
Imports JalraTor.Shared.SharedProcedures.clsDBInput
Imports System.Text
Imports Newtonsoft.Json
Imports JalraTor.Base64
Imports System.Net.Mail
Imports JalraTor.Shared.SharedStructure.KanBan

Partial Public Class CSStructure

    Partial Public Class clsMain
        Implements ICloneable, iKanbanMainInfo, iMainInfo

        'Neu
        Public Shared Function getSqlBlockFieldsString(ByVal prefix As String, enumAddressIdentifier As enumAddressIdentifier, getMainAdditionalInfo As Boolean, getMainBankConnection As Boolean, getMainCustomerAdditionalInfo As Boolean, getMainCustomerBillingAdditionalInfo As Boolean, getMainDistributorAdditionalInfo As Boolean, getMainObjectAdditionalInfo As Boolean, getSaveInfo As Boolean) As String
            ' Column list for a main record: first the main columns under the bare prefix, then
            ' the address blocks, then each optional block. The suffixes used here ("V", "B", "S",
            ' "C", "Adr", "Z", "Bnk", "KdZ", "KdZFkt", "LfZ", "ObjZ") must match those in
            ' getSqlBlockJoinString with the same flags, or the select list would name aliases the
            ' FROM clause never defines.
            Dim tmpStringBuilder As New StringBuilder
            tmpStringBuilder.Append(getSqlFieldsString(prefix))

            ' AddressAll is tested before the "<> 0" case because Select Case takes the first
            ' matching branch; otherwise AddressAll would fall into the single-address branch
            ' under the "Adr" alias.
            Select Case enumAddressIdentifier
                Case enumAddressIdentifier.AddressAll
                    ' With prefix "H", AddressAll yields the four address aliases "HV", "HB", "HS"
                    ' and "HC"; only the "C" block asks for contact-person additional columns, and
                    ' all four include save-info columns.
                    tmpStringBuilder.Append(clsAddress.getSqlBlockFieldsString(prefix & "V", enumAddressIdentifier.AddressVisitor, False, True))
                    tmpStringBuilder.Append(clsAddress.getSqlBlockFieldsString(prefix & "B", enumAddressIdentifier.AddressBilling, False, True))
                    tmpStringBuilder.Append(clsAddress.getSqlBlockFieldsString(prefix & "S", enumAddressIdentifier.AddressShipping, False, True))
                    tmpStringBuilder.Append(clsAddress.getSqlBlockFieldsString(prefix & "C", enumAddressIdentifier.AddressContactPerson, True, True))
                ' Any other non-zero identifier loads one address under the alias prefix & "Adr",
                ' while a zero value adds no address columns at all.
                Case Is <> 0
                    tmpStringBuilder.Append(clsAddress.getSqlBlockFieldsString(prefix & "Adr", enumAddressIdentifier, False, True))
            End Select
            ' Each optional block adds an empty string when its flag is False, so flags can be
            ' combined freely without leaving a dangling fragment.
            tmpStringBuilder.Append(If(getMainAdditionalInfo, clsMainAdditionalInfo.getSqlBlockFieldsString(prefix & "Z", True), ""))
            tmpStringBuilder.Append(If(getMainBankConnection, clsMainBankConnection.getSqlBlockFieldsString(prefix & "Bnk", True), ""))
            tmpStringBuilder.Append(If(getMainCustomerAdditionalInfo, clsMainCustomerAdditionalInfo.getSqlBlockFieldsString(prefix & "KdZ", True), ""))
            tmpStringBuilder.Append(If(getMainCustomerBillingAdditionalInfo, clsMainCustomerBillingAdditionalInfo.getSqlBlockFieldsString(prefix & "KdZFkt", True), ""))
            tmpStringBuilder.Append(If(getMainDistributorAdditionalInfo, clsMainDistributorAdditionalInfo.getSqlBlockFieldsString(prefix & "LfZ", True), ""))
            tmpStringBuilder.Append(If(getMainObjectAdditionalInfo, clsMainObjectAdditionalInfo.getSqlBlockFieldsString(prefix & "ObjZ", True), ""))
            ' Save-info columns are read from the main table alias itself, using the bare prefix.
            tmpStringBuilder.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return tmpStringBuilder.ToString
        End Function

        'Neu
        Public Shared Function getSqlBlockCompleteJoinString(ByVal prefix As String, tmpSourceIdField As String, enumAddressIdentifier As enumAddressIdentifier, getMainAdditionalInfo As Boolean, getMainBankConnection As Boolean, getMainCustomerAdditionalInfo As Boolean, getMainCustomerBillingAdditionalInfo As Boolean, getMainDistributorAdditionalInfo As Boolean, getMainObjectAdditionalInfo As Boolean, getSaveInfo As Boolean) As String
            ' Starts from A_Haupt aliased as the prefix, matched to the caller's source key
            ' column, then appends every related join. Because onlyStandardAddress is not passed
            ' on, a single address is always limited to the standard one here.
            Dim tmpStringBuilder As New StringBuilder
            ' The LoeschDat filter sits in the ON clause rather than in a WHERE clause, so a
            ' deleted main row only leaves its columns NULL instead of dropping the outer row.
            tmpStringBuilder.Append("LEFT JOIN A_Haupt AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".Hpt_IdKey AND " & prefix & ".LoeschDat IS NULL ")

            tmpStringBuilder.Append(clsMain.getSqlBlockJoinString(prefix, tmpSourceIdField, enumAddressIdentifier, getMainAdditionalInfo, getMainBankConnection, getMainCustomerAdditionalInfo, getMainCustomerBillingAdditionalInfo, getMainDistributorAdditionalInfo, getMainObjectAdditionalInfo, getSaveInfo))

            Return tmpStringBuilder.ToString
        End Function

        'Neu
        Public Shared Function getSqlBlockJoinString(ByVal prefix As String, tmpSourceIdField As String, enumAddressIdentifier As enumAddressIdentifier, getMainAdditionalInfo As Boolean, getMainBankConnection As Boolean, getMainCustomerAdditionalInfo As Boolean, getMainCustomerBillingAdditionalInfo As Boolean, getMainDistributorAdditionalInfo As Boolean, getMainObjectAdditionalInfo As Boolean, getSaveInfo As Boolean, Optional onlyStandardAddress As Boolean = True) As String
            ' Emits only the joins for tables related to a main record, not A_Haupt itself, so a
            ' caller that already has the main table in its FROM clause can add the rest. Every
            ' sub-table is matched directly on tmpSourceIdField, not on the main alias's
            ' Hpt_IdKey.
            Dim tmpStringBuilder As New StringBuilder

            Select Case enumAddressIdentifier
                Case enumAddressIdentifier.AddressAll
                    ' The empty address-id argument makes clsAddress join by Adr_HptIdKey, so each
                    ' of the four rows is picked by main key plus identifier. In this branch the
                    ' restriction to standard addresses is always applied, whatever
                    ' onlyStandardAddress holds.
                    tmpStringBuilder.Append(clsAddress.getSqlBlockCompleteJoinString(prefix & "V", tmpSourceIdField, "", enumAddressIdentifier.AddressVisitor, False, True, True))
                    tmpStringBuilder.Append(clsAddress.getSqlBlockCompleteJoinString(prefix & "B", tmpSourceIdField, "", enumAddressIdentifier.AddressBilling, False, True, True))
                    tmpStringBuilder.Append(clsAddress.getSqlBlockCompleteJoinString(prefix & "S", tmpSourceIdField, "", enumAddressIdentifier.AddressShipping, False, True, True))
                    tmpStringBuilder.Append(clsAddress.getSqlBlockCompleteJoinString(prefix & "C", tmpSourceIdField, "", enumAddressIdentifier.AddressContactPerson, True, True, True))
                Case Is <> 0
                    ' Only the single-address branch honours onlyStandardAddress; passing False
                    ' can return one output row per matching address of that identifier.
                    tmpStringBuilder.Append(clsAddress.getSqlBlockCompleteJoinString(prefix & "Adr", tmpSourceIdField, "", enumAddressIdentifier, False, True, onlyStandardAddress))
            End Select
            tmpStringBuilder.Append(If(getMainAdditionalInfo, clsMainAdditionalInfo.getSqlBlockCompleteJoinString(prefix & "Z", tmpSourceIdField, True), ""))
            ' The bank block calls the _Main variant of the join method, unlike the other
            ' sub-tables, which use getSqlBlockCompleteJoinString.
            tmpStringBuilder.Append(If(getMainBankConnection, clsMainBankConnection.getSqlBlockCompleteJoinString_Main(prefix & "Bnk", tmpSourceIdField, True), ""))
            tmpStringBuilder.Append(If(getMainCustomerAdditionalInfo, clsMainCustomerAdditionalInfo.getSqlBlockCompleteJoinString(prefix & "KdZ", tmpSourceIdField, True), ""))
            tmpStringBuilder.Append(If(getMainCustomerBillingAdditionalInfo, clsMainCustomerBillingAdditionalInfo.getSqlBlockCompleteJoinString(prefix & "KdZFkt", tmpSourceIdField, True), ""))
            tmpStringBuilder.Append(If(getMainDistributorAdditionalInfo, clsMainDistributorAdditionalInfo.getSqlBlockCompleteJoinString(prefix & "LfZ", tmpSourceIdField, True), ""))
            tmpStringBuilder.Append(If(getMainObjectAdditionalInfo, clsMainObjectAdditionalInfo.getSqlBlockCompleteJoinString(prefix & "ObjZ", tmpSourceIdField, True), ""))

            ' Save info adds two more A_Haupt joins, prefix & "Neu" and prefix & "Ae", resolving
            ' the NeuHptUserIdKey and AeHptUserIdKey columns of the main row to their own main
            ' records.
            tmpStringBuilder.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL " & "LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))

            Return tmpStringBuilder.ToString
        End Function

        ''' <summary>
        ''' Table name that matches the A_Haupt table used in the joins above; it is returned as
        ''' Object.
        ''' </summary>
        Public ReadOnly Property dbTableName As Object
            Get
                Return "A_Haupt"
            End Get
        End Property

        ''' <summary>
        ''' Key column that getSqlBlockCompleteJoinString compares with the source id field.
        ''' </summary>
        Public ReadOnly Property dbPrimaryFieldName As Object
            Get
                Return "Hpt_IdKey"
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Holds one B_Adresse row with its lookups (state, salutation, language, city), communication
    ''' entries, record selections and sub-distributor links, plus static builders for the matching
    ''' SQL.
    ''' </summary>
    Public Class clsAddress
        Implements ICloneable

        ''' <summary>
        ''' -1 stands for an address that has no database key yet.
        ''' </summary>
        Public IdKey As Int64 = -1
        Public AddressIdentifier As enumAddressIdentifier = CSStructure.enumAddressIdentifier.None
        Public Company1 As String = ""
        Public Company2 As String = ""
        Public Company3 As String = ""
        Public clsState As New CSStructure.clsState
        Public clsSalutation As New CSStructure.clsSalutation
        Public clsLanguage As New CSStructure.clsLanguage
        Public clsCity As New CSStructure.clsCity
        Public Availability As String = ""
        Public GLN As String = ""
        Public Standard As Boolean = False
        Public DocumentDelivery As CSStructure.enumDocumentDelivery = CSStructure.enumDocumentDelivery.None
        Public Marking As Boolean = False
        ''' <summary>
        ''' These arrays start as Nothing, and Clone keeps Nothing rather than turning it into an
        ''' empty array.
        ''' </summary>
        Public clsAddressCommunication As clsAddressCommunication()
        ''' <summary>
        ''' Key list kept next to clsAddressCommunication; as an Int64 array it is cloned through
        ''' CloneList like the object arrays.
        ''' </summary>
        Public AddressCommunication_KilledIdkey As Int64()
        Public clsRecordSelection As clsRecordSelection() = Nothing
        Public clsMainCustomerSubDistributor As clsMainCustomerSubDistributor()
        ''' <summary>
        ''' Stays Nothing until assigned, so code that reads it must test for Nothing first, as
        ''' Clone does.
        ''' </summary>
        Public clsSaveInfo As clsSaveInfo
        Public IdKeyExtern As String = ""
        ''' <summary>
        ''' None of the columns in getSqlFieldsString feeds these two colour properties.
        ''' </summary>
        Public Property NotInDB_Map_TourEntryBackgroundColor As System.Drawing.Color
        Public Property NotInDB_Map_TourEntryForegroundColor As System.Drawing.Color

        Public ContactPersonExtern As Boolean = False
        Public clsMainBankConnection As New CSStructure.clsMainBankConnection

        Public Function Clone() As Object Implements ICloneable.Clone
            ' Builds a fresh clsAddress: scalar fields are assigned, and nested objects are copied
            ' by calling their own Clone. The lookup objects and clsMainBankConnection are called
            ' without a Nothing check, so they must never be set to Nothing on an instance that
            ' gets cloned.
            Dim tmpClass As New clsAddress

            tmpClass.IdKey = IdKey
            tmpClass.AddressIdentifier = AddressIdentifier
            tmpClass.Company1 = Company1
            tmpClass.Company2 = Company2
            tmpClass.Company3 = Company3
            tmpClass.clsState = clsState.Clone
            tmpClass.clsSalutation = clsSalutation.Clone
            tmpClass.clsLanguage = clsLanguage.Clone
            tmpClass.clsCity = clsCity.Clone
            tmpClass.Availability = Availability
            tmpClass.GLN = GLN
            tmpClass.Standard = Standard
            tmpClass.DocumentDelivery = DocumentDelivery
            tmpClass.Marking = Marking
            ' Each array goes through CloneList and back to an array, so the copy gets its own
            ' array rather than sharing the source's.
            tmpClass.clsAddressCommunication = If(clsAddressCommunication IsNot Nothing,
                                                  CSStructure.CloneList(Of clsAddressCommunication)(clsAddressCommunication).ToArray,
                                                  Nothing)
            tmpClass.AddressCommunication_KilledIdkey = If(AddressCommunication_KilledIdkey IsNot Nothing,
                                                           CSStructure.CloneList(Of Int64)(AddressCommunication_KilledIdkey).ToArray,
                                                           Nothing)
            tmpClass.clsRecordSelection = If(clsRecordSelection IsNot Nothing,
                                             CSStructure.CloneList(Of clsRecordSelection)(clsRecordSelection).ToArray,
                                             Nothing)
            tmpClass.clsMainCustomerSubDistributor = If(clsMainCustomerSubDistributor IsNot Nothing,
                                                        CSStructure.CloneList(Of clsMainCustomerSubDistributor)(clsMainCustomerSubDistributor).ToArray,
                                                        Nothing)
            tmpClass.IdKeyExtern = IdKeyExtern
            ' System.Drawing.Color is a structure, so plain assignment already gives an
            ' independent copy.
            tmpClass.NotInDB_Map_TourEntryBackgroundColor = NotInDB_Map_TourEntryBackgroundColor
            tmpClass.NotInDB_Map_TourEntryForegroundColor = NotInDB_Map_TourEntryForegroundColor
            tmpClass.ContactPersonExtern = ContactPersonExtern
            tmpClass.clsMainBankConnection = clsMainBankConnection.Clone
            ' Unlike the other nested objects, save info is optional and is copied only when
            ' present.
            tmpClass.clsSaveInfo = If(clsSaveInfo Is Nothing, Nothing, clsSaveInfo.Clone)

            Return tmpClass
        End Function

        'Neu
        Public Shared Function getSqlFieldsString(prefix As String) As String
            ' Lists the B_Adresse columns under the given alias. With prefix "HV" each entry reads
            ' like "HV.Adr_IdKey AS [HV.Adr_IdKey], ". Every entry ends in a comma and space, so
            ' the joined list also ends with one, and the caller must follow it with another
            ' column or remove it before FROM.
            Dim tmpStringBuilder As New StringBuilder
            tmpStringBuilder.Append(prefix & ".Adr_IdKey AS [" & prefix & ".Adr_IdKey], ")
            tmpStringBuilder.Append(prefix & ".Adr_HptIdKey AS [" & prefix & ".Adr_HptIdKey], ")
            tmpStringBuilder.Append(prefix & ".Adr_Kng AS [" & prefix & ".Adr_Kng], ")
            tmpStringBuilder.Append(prefix & ".Adr_AnrIdKey AS [" & prefix & ".Adr_AnrIdKey], ")
            tmpStringBuilder.Append(prefix & ".Adr_Bezeichnung1 AS [" & prefix & ".Adr_Bezeichnung1], ")
            tmpStringBuilder.Append(prefix & ".Adr_Bezeichnung2 AS [" & prefix & ".Adr_Bezeichnung2], ")
            tmpStringBuilder.Append(prefix & ".Adr_Bezeichnung3 AS [" & prefix & ".Adr_Bezeichnung3], ")
            tmpStringBuilder.Append(prefix & ".Adr_Ort AS [" & prefix & ".Adr_Ort], ")
            tmpStringBuilder.Append(prefix & ".Adr_Alort AS [" & prefix & ".Adr_Alort], ")
            tmpStringBuilder.Append(prefix & ".Adr_AGS AS [" & prefix & ".Adr_AGS], ")
            tmpStringBuilder.Append(prefix & ".Adr_Strasse AS [" & prefix & ".Adr_Strasse], ")
            tmpStringBuilder.Append(prefix & ".Adr_HausNr AS [" & prefix & ".Adr_HausNr], ")
            tmpStringBuilder.Append(prefix & ".Adr_HausNrZusatz AS [" & prefix & ".Adr_HausNrZusatz], ")
            tmpStringBuilder.Append(prefix & ".Adr_LndIdKey AS [" & prefix & ".Adr_LndIdKey], ")
            tmpStringBuilder.Append(prefix & ".Adr_SprachIdKey AS [" & prefix & ".Adr_SprachIdKey], ")
            tmpStringBuilder.Append(prefix & ".Adr_PLZ AS [" & prefix & ".Adr_PLZ], ")
            tmpStringBuilder.Append(prefix & ".Adr_OrtsTeil AS [" & prefix & ".Adr_OrtsTeil], ")
            tmpStringBuilder.Append(prefix & ".Adr_BlIdKey AS [" & prefix & ".Adr_BlIdKey], ")
            tmpStringBuilder.Append(prefix & ".Adr_Erreichbarkeit AS [" & prefix & ".Adr_Erreichbarkeit], ")
            tmpStringBuilder.Append(prefix & ".Adr_Standard AS [" & prefix & ".Adr_Standard], ")
            tmpStringBuilder.Append(prefix & ".Adr_Markierung AS [" & prefix & ".Adr_Markierung], ")
            tmpStringBuilder.Append(prefix & ".Adr_AutoRgVersandArt AS [" & prefix & ".Adr_AutoRgVersandArt], ")
            tmpStringBuilder.Append(prefix & ".Adr_IdKey_Extern AS [" & prefix & ".Adr_IdKey_Extern], ")
            tmpStringBuilder.Append(prefix & ".Adr_GLN AS [" & prefix & ".Adr_GLN], ")
            tmpStringBuilder.Append(prefix & ".Adr_AP_Kundenbetreuer AS [" & prefix & ".Adr_AP_Kundenbetreuer], ")
            tmpStringBuilder.Append(prefix & ".Adr_Rg_BnkIdKey AS [" & prefix & ".Adr_Rg_BnkIdKey], ")
            Return tmpStringBuilder.ToString
        End Function

        'Neu
        Public Shared Function getSqlBlockFieldsString(ByVal prefix As String, tmpAddressIdetifier As enumAddressIdentifier, getContactPersonAdditionalInfo As Boolean, getSaveInfo As Boolean) As String
            ' Address columns followed by the lookup blocks for country ("Lnd"), federal state
            ' ("Bl"), the two AGS-based tables ("PlzLK", "PlzRB"), language ("Sprach") and
            ' salutation ("Anr"). These suffixes match the aliases created in
            ' getSqlBlockCompleteJoinString.
            Dim tmpStringBuilder As New StringBuilder

            tmpStringBuilder.Append(getSqlFieldsString(prefix))
            tmpStringBuilder.Append(clsState.getSqlFieldsString(prefix & "Lnd"))
            tmpStringBuilder.Append(clsFederalState.getSqlFieldsString(prefix & "Bl"))
            tmpStringBuilder.Append(clsPostCodeCounties.getSqlFieldsString(prefix & "PlzLK"))
            tmpStringBuilder.Append(clsPostCodeGovernmentDistrict.getSqlFieldsString(prefix & "PlzRB"))
            tmpStringBuilder.Append(clsLanguage.getSqlFieldsString(prefix & "Sprach"))
            tmpStringBuilder.Append(clsSalutation.getSqlFieldsString(prefix & "Anr"))

            ' Contact-person extra columns come only for the contact-person identifier or None,
            ' and only when the flag is set; this test must stay identical to the one in the join
            ' method so the "AdrApZ" alias exists whenever its columns are selected.
            tmpStringBuilder.Append(If(tmpAddressIdetifier = enumAddressIdentifier.AddressContactPerson Or tmpAddressIdetifier = enumAddressIdentifier.None,
                                       If(getContactPersonAdditionalInfo, clsCPAdditionalInfo.getSqlBlockFieldsString(prefix & "AdrApZ", False), ""),
                                       ""))
            ' The billing bank block is always part of the list, so the join method always adds
            ' the "RgBnk" join as well.
            tmpStringBuilder.Append(clsMainBankConnection.getSqlBlockFieldsString(prefix & "RgBnk", False))
            tmpStringBuilder.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return tmpStringBuilder.ToString
        End Function

        'Neu
        Public Shared Function getSqlBlockCompleteJoinString(ByVal prefix As String, tmpSourceMainIdField As String, ByVal tmpSourceAddressIdField As String, tmpAddressIdetifier As enumAddressIdentifier, getContactPersonAdditionalInfo As Boolean, getSaveInfo As Boolean, onlyStandardAddress As Boolean) As String
            ' Joins B_Adresse either by its own key or by the owning main key, then adds the
            ' lookup tables. tmpSourceAddressIdField must not be Nothing, because Trim is called
            ' on it; pass an empty string to join by main key.
            Dim tmpStringBuilder As New StringBuilder
            If tmpSourceAddressIdField.Trim <> "" Then
                ' Joining by address key still adds the identifier and standard filters unless the
                ' identifier is None. With prefix "HB", source "X.Id" and onlyStandardAddress True
                ' this gives "... ON X.Id = HB.Adr_IdKey AND HB.Adr_Standard = 1 AND HB.Adr_Kng =
                ' " followed by the identifier written as its numeric value, then "AND
                ' HB.LoeschDat IS NULL ".
                tmpStringBuilder.Append("LEFT JOIN B_Adresse AS " & prefix & " ON " & tmpSourceAddressIdField & " = " & prefix & ".Adr_IdKey AND " & If(tmpAddressIdetifier = enumAddressIdentifier.None, "", If(onlyStandardAddress, prefix & ".Adr_Standard = 1 AND ", "") & prefix & ".Adr_Kng = " & tmpAddressIdetifier & " AND ") & prefix & ".LoeschDat IS NULL ")
            Else
                ' Joining by Adr_HptIdKey can match several addresses of one main record; the
                ' Adr_Kng and Adr_Standard filters narrow this down, and with None both are left
                ' out, so every non-deleted address of that main record joins.
                tmpStringBuilder.Append("LEFT JOIN B_Adresse AS " & prefix & " ON " & tmpSourceMainIdField & " = " & prefix & ".Adr_HptIdKey AND " & If(tmpAddressIdetifier = enumAddressIdentifier.None, "", If(onlyStandardAddress, prefix & ".Adr_Standard = 1 AND ", "") & prefix & ".Adr_Kng = " & tmpAddressIdetifier & " AND ") & prefix & ".LoeschDat IS NULL ")
            End If
            ' Every lookup join keys off the address alias and ends with a space, so fragments can
            ' be chained without extra separators.
            tmpStringBuilder.Append("LEFT JOIN A_Land AS " & prefix & "Lnd ON " & prefix & ".Adr_LndIdKey = " & prefix & "Lnd.Lnd_IdKey AND " & prefix & "Lnd.LoeschDat IS NULL ")
            tmpStringBuilder.Append("LEFT JOIN B_Bundesland AS " & prefix & "Bl ON " & prefix & ".Adr_BlIdKey = " & prefix & "Bl.Bl_IdKey AND " & prefix & "Bl.LoeschDat IS NULL ")
            ' Both AGS lookups compare a leading slice of Adr_AGS: the first 5 characters for
            ' PlzLK and the first 3 for PlzRB.
            tmpStringBuilder.Append("LEFT JOIN B_PLZLandkreis AS " & prefix & "PlzLK ON LEFT(" & prefix & ".Adr_AGS, 5) = " & prefix & "PlzLK.PlzLK_AGS AND " & prefix & "PlzLK.LoeschDat IS NULL ")
            tmpStringBuilder.Append("LEFT JOIN B_PLZRegierungsbezirk AS " & prefix & "PlzRB ON LEFT(" & prefix & ".Adr_AGS, 3) = " & prefix & "PlzRB.PlzRB_AGS AND " & prefix & "PlzRB.LoeschDat IS NULL ")
            tmpStringBuilder.Append("LEFT JOIN A_Sprache AS " & prefix & "Sprach ON " & prefix & ".Adr_SprachIdKey = " & prefix & "Sprach.Sprach_IdKey AND " & prefix & "Sprach.LoeschDat IS NULL ")
            tmpStringBuilder.Append("LEFT JOIN A_Anrede AS " & prefix & "Anr ON " & prefix & ".Adr_AnrIdKey = " & prefix & "Anr.Anr_IdKey AND " & prefix & "Anr.LoeschDat IS NULL ")

            ' Contact-person additional info is joined on this address's own key (prefix &
            ' ".Adr_IdKey").
            tmpStringBuilder.Append(If(tmpAddressIdetifier = enumAddressIdentifier.AddressContactPerson Or tmpAddressIdetifier = enumAddressIdentifier.None,
                                       If(getContactPersonAdditionalInfo, clsCPAdditionalInfo.getSqlBlockCompleteJoinString(prefix & "AdrApZ", prefix & ".Adr_IdKey", False), ""),
                                       ""))

            ' The billing bank connection is resolved through Adr_Rg_BnkIdKey, without save-info
            ' joins.
            tmpStringBuilder.Append(clsMainBankConnection.getSqlBlockCompleteJoinString(prefix & "RgBnk", prefix & ".Adr_Rg_BnkIdKey", False))

            ' Same pair of creator and changer joins as for the main record, resolved here from
            ' the address row's user key columns.
            tmpStringBuilder.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL " & "LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))

            Return tmpStringBuilder.ToString
        End Function

        ''' <summary>
        ''' Matches the B_Adresse table used in the join above.
        ''' </summary>
        Public ReadOnly Property dbTableName As Object
            Get
                Return "B_Adresse"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName As Object
            Get
                Return "Adr_IdKey"
            End Get
        End Property
    End Class

#Region "add. Info"
    ''' <summary>
    ''' Holds one C_HauptZusatz row (corporation form, owners, register and tax identifiers, GLN,
    ''' EORI number, user count, country), linked to its main record by MainIdKey.
    ''' </summary>
    Public Class clsMainAdditionalInfo
        Implements ICloneable

        Public IdKey As Int64 = -1
        Public MainIdKey As Int64 = -1

        Public clsCorporationForm As New clsCorporationForm
        Public Owner1 As String = ""
        Public Owner2 As String = ""
        Public RegisterJustice As String = ""
        Public RegisterNumber As String = ""
        Public SalesTaxIdentificationNumber As String = ""
        Public TaxNumber As String = ""
        Public GLN As String = ""
        Public EORINumber As String = ""
        Public CountUser As Int64 = 0

        Public clsState As New clsState

        Public clsSaveInfo As clsSaveInfo


        '--------------- ICloneable Members ----------------------------------

        Public Function Clone() As Object Implements System.ICloneable.Clone
            ' Copies every field. clsCorporationForm and clsState are cloned without a Nothing
            ' check, while clsSaveInfo may be Nothing.
            Dim tmpClass As New clsMainAdditionalInfo

            tmpClass.IdKey = IdKey
            tmpClass.MainIdKey = MainIdKey

            tmpClass.clsCorporationForm = clsCorporationForm.Clone
            tmpClass.Owner1 = Owner1
            tmpClass.Owner2 = Owner2
            tmpClass.RegisterJustice = RegisterJustice
            tmpClass.RegisterNumber = RegisterNumber
            tmpClass.SalesTaxIdentificationNumber = SalesTaxIdentificationNumber
            tmpClass.TaxNumber = TaxNumber
            tmpClass.GLN = GLN
            tmpClass.EORINumber = EORINumber
            tmpClass.CountUser = CountUser
            tmpClass.clsState = clsState.Clone
            tmpClass.clsSaveInfo = If(clsSaveInfo Is Nothing, Nothing, clsSaveInfo.Clone)

            Return tmpClass
        End Function

        'Neu
        Public Shared Function getSqlFieldsString(prefix As String) As String
            ' Column list for C_HauptZusatz under the given alias; like the address list, each
            ' entry ends with ", ".
            Dim tmpStringBuilder As New StringBuilder
            tmpStringBuilder.Append(prefix & ".HptZ_IdKey AS [" & prefix & ".HptZ_IdKey], ")
            tmpStringBuilder.Append(prefix & ".HptZ_HptIdKey AS [" & prefix & ".HptZ_HptIdKey], ")
            tmpStringBuilder.Append(prefix & ".HptZ_GesArtIdKey AS [" & prefix & ".HptZ_GesArtIdKey], ")
            tmpStringBuilder.Append(prefix & ".HptZ_Inhaber1 AS [" & prefix & ".HptZ_Inhaber1], ")
            tmpStringBuilder.Append(prefix & ".HptZ_Inhaber2 AS [" & prefix & ".HptZ_Inhaber2], ")
            tmpStringBuilder.Append(prefix & ".HptZ_GesRegisterGericht AS [" & prefix & ".HptZ_GesRegisterGericht], ")
            tmpStringBuilder.Append(prefix & ".HptZ_GesRegisterNr AS [" & prefix & ".HptZ_GesRegisterNr], ")
            tmpStringBuilder.Append(prefix & ".HptZ_UStIdNr AS [" & prefix & ".HptZ_UStIdNr], ")
            tmpStringBuilder.Append(prefix & ".HptZ_SteuerNr AS [" & prefix & ".HptZ_SteuerNr], ")
            tmpStringBuilder.Append(prefix & ".HptZ_GLN AS [" & prefix & ".HptZ_GLN], ")
            tmpStringBuilder.Append(prefix & ".HptZ_EORINummer AS [" & prefix & ".HptZ_EORINummer], ")
            tmpStringBuilder.Append(prefix & ".HptZ_AnzMa AS [" & prefix & ".HptZ_AnzMa], ")
            tmpStringBuilder.Append(prefix & ".HptZ_LndIdKey AS [" & prefix & ".HptZ_LndIdKey], ")
            Return tmpStringBuilder.ToString
        End Function

        'Neu
        Public Shared Function getSqlBlockFieldsString(ByVal prefix As String, getSaveInfo As Boolean) As String
            ' Adds the corporation-form ("GesArt") and country ("Lnd") lookup columns after the
            ' base columns; both aliases are created in getSqlBlockJoinString.
            Dim tmpStringBuilder As New StringBuilder

            tmpStringBuilder.Append(getSqlFieldsString(prefix))
            tmpStringBuilder.Append(clsCorporationForm.getSqlFieldsString(prefix & "GesArt"))
            tmpStringBuilder.Append(clsState.getSqlFieldsString(prefix & "Lnd"))

            tmpStringBuilder.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return tmpStringBuilder.ToString
        End Function

        'Neu
        Public Shared Function getSqlBlockCompleteJoinString(ByVal prefix As String, tmpSourceIdField As String, getSaveInfo As Boolean) As String
            ' Joins C_HauptZusatz on HptZ_HptIdKey, so the source field must hold a main-record
            ' key, then appends the lookup joins.
            Dim tmpStringBuilder As New StringBuilder
            tmpStringBuilder.Append("LEFT JOIN C_HauptZusatz AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".HptZ_HptIdKey AND " & prefix & ".LoeschDat IS NULL ")
            tmpStringBuilder.Append(clsMainAdditionalInfo.getSqlBlockJoinString(prefix, getSaveInfo))

            Return tmpStringBuilder.ToString
        End Function

        'Neu
        Public Shared Function getSqlBlockJoinString(ByVal prefix As String, getSaveInfo As Boolean) As String
            ' Lookup joins only, keyed off the prefix alias, for callers that already have
            ' C_HauptZusatz in the FROM clause under that alias.
            Dim tmpStringBuilder As New StringBuilder

            tmpStringBuilder.Append("LEFT JOIN A_GesellschaftArt AS " & prefix & "GesArt ON " & prefix & ".HptZ_GesArtIdKey = " & prefix & "GesArt.GesArt_IdKey AND " & prefix & "GesArt.LoeschDat IS NULL ")
            tmpStringBuilder.Append("LEFT JOIN A_Land AS " & prefix & "Lnd ON " & prefix & ".HptZ_LndIdKey = " & prefix & "Lnd.Lnd_IdKey AND " & prefix & "Lnd.LoeschDat IS NULL ")

            tmpStringBuilder.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL " & "LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))

            Return tmpStringBuilder.ToString
        End Function

        ''' <summary>
        ''' Matches the table name used in getSqlBlockCompleteJoinString.
        ''' </summary>
        Public ReadOnly Property dbTableName As Object
            Get
                Return "C_HauptZusatz"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName As Object
            Get
                Return "HptZ_IdKey"
            End Get
        End Property

    End Class
#End Region


#Region "Bank"
    Partial Public Class clsMainBankConnection
        Implements ICloneable

        ''' <summary>
        ''' Holds one bank connection: account data, FAS accounts for three regions, SEPA mandate,
        ''' CORE, B2B and revocation dates, a briefcase and check information, with normalising
        ''' properties for the account fields.
        ''' </summary>
        Public IdKey As Int64 = -1
        Public MainIdKey As Int64 = -1
        Public clsState As New clsState
        Public clsBank As New clsBank
        ''' <summary>
        ''' Private backing fields let the properties below trim on write and normalise on read.
        ''' </summary>
        Private _AccountHolder As String = ""
        Private _AccountNumber As String = ""
        Private _IBAN As String = ""
        Private _BicCode As String = ""
        Public SwiftCode As String = ""
        Public Current As Boolean = False
        Public SEPA_Licence_BatchProcessing As Boolean = False
        Public clsFASAccountInland As New clsFASAccount
        Public clsFASAccountOverseas As New clsFASAccount
        Public clsFASAccountEurope As New clsFASAccount
        Public SEPA_MandateExist As Boolean = False
        Public SEPA_MandateNumber As String = ""
        Public SEPA_MandateDate As New clsCSDate
        Public SEPA_COREDate_First As New clsCSDate
        Public SEPA_COREDate_Last As New clsCSDate
        Public SEPA_B2BDate_First As New clsCSDate
        Public SEPA_B2BDate_Last As New clsCSDate
        Public CountBriefCase As Int64 = 0
        Public clsBriefcase As New clsBriefcase
        Public SEPA_Revocation As Boolean = False
        Public SEPA_Revocation_Date As New clsCSDate
        Public SEPA_Revocation_Info As String = ""
        Public SEPA_Info As String = ""
        Public clsCsDate_Checked As New clsCSDate
        ''' <summary>
        ''' A full clsMain instance is created for every bank connection, even one that has never
        ''' been checked.
        ''' </summary>
        Public clsMain_UserChecked As New clsMain

        Public clsSaveInfo As clsSaveInfo

        ' HELP
        Public Overrides Function ToString() As String
            ' Combines bank name and the normalised IBAN; with bank name "X" and IBAN "DE12 34" it
            ' returns "X, DE1234".
            Return clsBank.BankName & ", " & IBAN
        End Function

        Public Property AccountHolder As String
            Get
                ' Hyphens are shown as spaces on read: a stored "A-B" is returned as "A B", while
                ' the backing field keeps the hyphen.
                Return _AccountHolder.Trim.Replace("-", " ")
            End Get
            Set(ByVal value As String)
                ' The setter calls Trim on the value, so assigning Nothing throws; assign an empty
                ' string instead.
                _AccountHolder = value.Trim
            End Set
        End Property

        Public Property AccountNumber As String
            Get
                Return _AccountNumber.Trim
            End Get
            Set(ByVal value As String)
                _AccountNumber = value.Trim
            End Set
        End Property

        Public Property IBAN As String
            Get
                ' The setter only trims, so inner spaces and hyphens stay stored; the getter
                ' removes them, turning a stored "DE12 3456-78" into "DE12345678".
                Return _IBAN.Replace(" ", "").Replace("-", "")
            End Get
            Set(ByVal value As String)
                ' Only outer whitespace is removed here; compaction happens on every read.
                _IBAN = value.Trim
            End Set
        End Property

        Public Property BICCode As String
            Get
                ' Spaces are removed on read, but hyphens are kept, unlike IBAN.
                Return _BicCode.Replace(" ", "")
            End Get
            Set(ByVal value As String)
                _BicCode = value.Trim
            End Set
        End Property

    End Class
#End Region

End Class
