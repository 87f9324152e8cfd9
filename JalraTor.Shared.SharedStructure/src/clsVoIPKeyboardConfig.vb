' Describes database-backed records as cloneable data classes, each paired with shared builders
' that produce SQL text for reading that record. getSqlFieldsString lists the record's own
' columns. getSqlBlockFieldsString adds the columns of nested records. The join builders add LEFT
' JOINs for those nested tables, filtered to rows whose LoeschDat IS NULL, and can also join the
' creating and changing users from A_Haupt. A query therefore needs the field block and the join
' block built from matching prefixes and the same getSaveInfo flag, because every column reference
' is qualified by those aliases. Clone deep-copies nested records so a copy can be edited without
' touching the original.
Partial Public Class CSStructure

#Region "Voip Keyboard Config"
    Partial Public Class clsVoIPKeyboardConfig
        Implements ICloneable

        ''' <summary>
        ''' Position is read from VTelKonT_Index, since getSqlFieldsString lists the columns in the
        ''' same order as these properties.
        ''' </summary>
        Public Property IdKey As Long = -1
        Public Property PhoneConfigIdKey As Long = -1
        Public Property Position As Integer = -1
        Public Property KeyboardShortcut As String = ""
        Public Property KeyboardDescription As String = ""
        ''' <summary>
        ''' The action defaults to Forwarding with no action type; the matching columns are
        ''' VTelKonT_Art and VTelKonT_UnterArt.
        ''' </summary>
        Public Property KeyboardConfigAction As enumVoIPKeyboardConfigAction = enumVoIPKeyboardConfigAction.Forwarding
        Public Property KeyboardConfigActionType As enumVoIPKeyboardConfigActionType = enumVoIPKeyboardConfigActionType.None
        ''' <summary>
        ''' PhoneLine starts at 1 rather than 0 and pairs with VTelKonT_Leitung, the eighth column
        ''' in the field list.
        ''' </summary>
        Public Property PhoneLine As Integer = 1
        Public Property PhoneNumber As String = ""
        Public Property PhoneNumberAdditional As String = ""

        ''' <summary>
        ''' Unlike the other fields this one has no initializer and stays Nothing until it is
        ''' assigned, which is why Clone checks it before cloning.
        ''' </summary>
        Public Property clsSaveInfo As clsSaveInfo
        ''' <summary>
        ''' Copies each value property one by one, so any property added to the class must also be
        ''' added here or copies will silently keep its default.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim tmpData As New clsVoIPKeyboardConfig

            tmpData.IdKey = Me.IdKey
            tmpData.PhoneConfigIdKey = Me.PhoneConfigIdKey
            tmpData.Position = Me.Position

            tmpData.KeyboardShortcut = Me.KeyboardShortcut
            tmpData.KeyboardDescription = Me.KeyboardDescription
            tmpData.KeyboardConfigAction = Me.KeyboardConfigAction
            tmpData.KeyboardConfigActionType = Me.KeyboardConfigActionType
            tmpData.PhoneLine = Me.PhoneLine
            tmpData.PhoneNumber = Me.PhoneNumber
            tmpData.PhoneNumberAdditional = Me.PhoneNumberAdditional

            ' clsSaveInfo may be Nothing on a fresh record, so it is cloned only when present;
            ' calling Clone on Nothing would throw.
            tmpData.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, Me.clsSaveInfo.Clone)

            Return tmpData
        End Function
        ''' <summary>
        ''' Each column is aliased to a bracketed name that includes the prefix and the dot, so a
        ''' reader looks values up as "prefix.column"; for prefix "T" the first entry is
        ''' T.VTelKonT_IdKey As [T.VTelKonT_IdKey].
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim tmpStr As New System.Text.StringBuilder
            ' Every fragment ends with a comma and a space, so several field blocks can be
            ' concatenated, and the finished text still ends with a trailing comma.
            tmpStr.Append(prefix & ".VTelKonT_IdKey As [" & prefix & ".VTelKonT_IdKey], ")
            tmpStr.Append(prefix & ".VTelKonT_VTelKonIdKey As [" & prefix & ".VTelKonT_VTelKonIdKey], ")
            tmpStr.Append(prefix & ".VTelKonT_Index As [" & prefix & ".VTelKonT_Index], ")
            tmpStr.Append(prefix & ".VTelKonT_Kuerzel As [" & prefix & ".VTelKonT_Kuerzel], ")
            tmpStr.Append(prefix & ".VTelKonT_Beschreibung As [" & prefix & ".VTelKonT_Beschreibung], ")
            tmpStr.Append(prefix & ".VTelKonT_Art As [" & prefix & ".VTelKonT_Art], ")
            tmpStr.Append(prefix & ".VTelKonT_UnterArt As [" & prefix & ".VTelKonT_UnterArt], ")
            tmpStr.Append(prefix & ".VTelKonT_Leitung As [" & prefix & ".VTelKonT_Leitung], ")
            tmpStr.Append(prefix & ".VTelKonT_Wert As [" & prefix & ".VTelKonT_Wert], ")
            tmpStr.Append(prefix & ".VTelKonT_ZusatzWert As [" & prefix & ".VTelKonT_ZusatzWert], ")

            Return tmpStr.ToString
        End Function
        ''' <summary>
        ''' The own columns come first, then the save-info columns from clsSaveInfo under the same
        ''' prefix when getSaveInfo is True; the matching A_Haupt joins come from
        ''' getSqlBlockJoinString with the same flag.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String
            Dim tmpStr As New System.Text.StringBuilder
            tmpStr.Append(getSqlFieldsString(prefix))

            ' With getSaveInfo False nothing is appended, so the result is exactly
            ' getSqlFieldsString(prefix).
            tmpStr.Append(If(getSaveInfo = True, clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return tmpStr.ToString
        End Function
        ''' <summary>
        ''' tmpSourceIdField is a fully qualified column from the calling query, such as
        ''' "X.SomeIdKey"; it is matched against this table's primary key under the alias prefix.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(prefix As String, tmpSourceIdField As String, getSaveInfo As Boolean) As String
            Dim tmpStr As New System.Text.StringBuilder

            ' The LoeschDat IS NULL test sits inside the ON clause rather than in a WHERE, so a
            ' soft-deleted target leaves NULL columns instead of removing the outer row.
            tmpStr.Append("LEFT JOIN D_VoIPTelefonKonfigurationTasten AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".VTelKonT_IdKey AND " & prefix & ".LoeschDat IS NULL ")
            tmpStr.Append(getSqlBlockJoinString(prefix, getSaveInfo))

            Return tmpStr.ToString
        End Function
        ''' <summary>
        ''' This record has no nested tables, so the only joins produced here are the optional
        ''' save-info joins.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(prefix As String, getSaveInfo As Boolean) As String
            Dim tmpStr As New System.Text.StringBuilder

            ' For prefix "T" the aliases become "TNeu" on NeuHptUserIdKey and "TAe" on
            ' AeHptUserIdKey; both are left joins, so a missing or deleted user leaves the record
            ' row intact.
            tmpStr.Append(If(getSaveInfo = True, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL " & "LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))

            Return tmpStr.ToString
        End Function

        ''' <summary>
        ''' These are instance properties that return fixed strings typed as Object, so a caller
        ''' needs an object of the class to read the table name.
        ''' </summary>
        Public ReadOnly Property dbTableName As Object
            Get
                Return "D_VoIPTelefonKonfigurationTasten"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName As Object
            Get
                Return "VTelKonT_IdKey"
            End Get
        End Property
    End Class
#End Region

#Region "Haupttyp Objekt > Schwerpunkt-Boni"
    ''' <summary>
    ''' The own columns carry validity dates and bonus values, and the nested main type and partner
    ''' records are read through fixed aliases.
    ''' </summary>
    Public Class clsMainTypeObjectFocusBoni
        Implements ICloneable

        ''' <summary>
        ''' The nested objects below are created with New, so Clone can call their Clone without a
        ''' Nothing check; only clsSaveInfo starts as Nothing.
        ''' </summary>
        Public IdKey As Long = -1
        Public clsMainType As New clsMainType
        Public clsMainTypeObjectPartner As New clsMainTypeObjectPartner
        Public clsCsDate_ValidFrom As New clsCSDate
        Public clsCsDate_ValidTo As New clsCSDate
        ''' <summary>
        ''' In column order the four bonus values sit in the same positions as
        ''' HauptArtSubFocusBoni_Vt_Boni, _Tl_Boni, _Tl_ProzAufteilung and _Tl_MVP.
        ''' </summary>
        Public Boni_Agent As Decimal = 0
        Public Boni_TeamLeader As Decimal = 0
        Public Boni_TeamLeaderDivision As Decimal = 0
        Public Boni_MinimumSellingPrice As Decimal = 0

        Public clsSaveInfo As clsSaveInfo
        ''' <summary>
        ''' The main type, partner and both date objects are replaced by their own clones, so
        ''' changing a date on the copy does not affect the source.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim tmpData As New clsMainTypeObjectFocusBoni

            tmpData.IdKey = Me.IdKey
            tmpData.clsMainType = Me.clsMainType.Clone
            tmpData.clsMainTypeObjectPartner = Me.clsMainTypeObjectPartner.Clone
            tmpData.clsCsDate_ValidFrom = Me.clsCsDate_ValidFrom.Clone
            tmpData.clsCsDate_ValidTo = Me.clsCsDate_ValidTo.Clone
            tmpData.Boni_Agent = Me.Boni_Agent
            tmpData.Boni_TeamLeader = Me.Boni_TeamLeader
            tmpData.Boni_TeamLeaderDivision = Me.Boni_TeamLeaderDivision
            tmpData.Boni_MinimumSellingPrice = Me.Boni_MinimumSellingPrice

            tmpData.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, Me.clsSaveInfo.Clone)

            Return tmpData
        End Function
        ''' <summary>
        ''' The HptArtIdKey and HptArtSubPIdKey columns are the foreign keys that
        ''' getSqlBlockJoinString uses to join the nested main type and partner.
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim tmpStr As New System.Text.StringBuilder
            tmpStr.Append(prefix & ".HauptArtSubFocusBoni_IdKey AS [" & prefix & ".HauptArtSubFocusBoni_IdKey], ")
            tmpStr.Append(prefix & ".HauptArtSubFocusBoni_HptArtIdKey AS [" & prefix & ".HauptArtSubFocusBoni_HptArtIdKey], ")
            tmpStr.Append(prefix & ".HauptArtSubFocusBoni_HptArtSubPIdKey AS [" & prefix & ".HauptArtSubFocusBoni_HptArtSubPIdKey], ")
            tmpStr.Append(prefix & ".HauptArtSubFocusBoni_GueltigVon AS [" & prefix & ".HauptArtSubFocusBoni_GueltigVon], ")
            tmpStr.Append(prefix & ".HauptArtSubFocusBoni_GueltigBis AS [" & prefix & ".HauptArtSubFocusBoni_GueltigBis], ")
            tmpStr.Append(prefix & ".HauptArtSubFocusBoni_Vt_Boni AS [" & prefix & ".HauptArtSubFocusBoni_Vt_Boni], ")
            tmpStr.Append(prefix & ".HauptArtSubFocusBoni_Tl_Boni AS [" & prefix & ".HauptArtSubFocusBoni_Tl_Boni], ")
            tmpStr.Append(prefix & ".HauptArtSubFocusBoni_Tl_ProzAufteilung AS [" & prefix & ".HauptArtSubFocusBoni_Tl_ProzAufteilung], ")
            tmpStr.Append(prefix & ".HauptArtSubFocusBoni_Tl_MVP AS [" & prefix & ".HauptArtSubFocusBoni_Tl_MVP], ")

            Return tmpStr.ToString
        End Function

        ''' <summary>
        ''' The nested blocks use the fixed aliases "HptArt" and "HptArtSubP" whatever prefix is
        ''' passed, matching the aliases in getSqlBlockJoinString; only this table's own alias
        ''' follows prefix.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String
            Dim tmpStr As New System.Text.StringBuilder
            tmpStr.Append(getSqlFieldsString(prefix))
            ' Nested save-info columns are never requested (False), so only this record's own
            ' creation and change data can appear.
            tmpStr.Append(clsMainType.getSqlBlockFieldsString("HptArt", False))
            tmpStr.Append(clsMainTypeObjectPartner.getSqlBlockFieldsString("HptArtSubP", False))

            tmpStr.Append(If(getSaveInfo = True, clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return tmpStr.ToString
        End Function

        ''' <summary>
        ''' Because the nested aliases are fixed, using this block twice in one query would declare
        ''' "HptArt" and "HptArtSubP" twice.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(prefix As String, getSaveInfo As Boolean) As String
            Dim tmpStr As New System.Text.StringBuilder
            ' This uses the same flag combination as
            ' clsMainTypeObjectPartner.getSqlBlockJoinString, with only the seventh of the nine
            ' flags set to True.
            tmpStr.Append(clsMainType.getSqlBlockCompleteJoinString("HptArt", prefix & ".HauptArtSubFocusBoni_HptArtIdKey", False, False, False, False, False, False, True, False, False))
            ' The partner's own join then adds its main type under "HptArtSubPHptArt", so it does
            ' not clash with the "HptArt" alias joined just above.
            tmpStr.Append(clsMainTypeObjectPartner.getSqlBlockCompleteJoinString("HptArtSubP", prefix & ".HauptArtSubFocusBoni_HptArtSubPIdKey", False))

            ' The save-info joins are built from prefix, so they rely on this record's table being
            ' aliased as prefix by the calling query, which this class does not join itself.
            tmpStr.Append(If(getSaveInfo = True, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL " & "LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))

            Return tmpStr.ToString
        End Function
        Public ReadOnly Property dbTableName As Object
            Get
                Return "B_HauptArtSubFocusBoni"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName As Object
            Get
                Return "HauptArtSubFocusBoni_IdKey"
            End Get
        End Property
    End Class
#End Region

#Region "Haupttyp Objekt > Partner"
    ''' <summary>
    ''' A partner belongs to one main type and holds the provision rules for new and extended
    ''' agreements plus the percentages for return billing deductions.
    ''' </summary>
    Public Class clsMainTypeObjectPartner
        Implements ICloneable

        Public IdKey As Long = -1
        Public clsMainType As New clsMainType
        Public Partner As String = ""
        Public ProvisionActive As Boolean = True ' # ist z.B. beim MVP = False

        ''' <summary>
        ''' Each agreement value is read with its Provisiontype, which by default treats the value
        ''' as a percentage; AbrArt and Wert columns hold the pair.
        ''' </summary>
        Public AgreementNew_Provisiontype As enumInputCharacter = enumInputCharacter.Percent
        Public AgreementNew_value As Decimal = 0
        Public AgreementExtension_Provisiontype As enumInputCharacter = enumInputCharacter.Percent
        Public AgreementExtension_value As Decimal = 0

        Public DeductionOfReturnBilling_Credit As Decimal = 0 ' # In % -> die eiegnen Forderungen können so hoch sein (in diesem Abrechnungsmonat) und dazu abgezogen werden. Das Unternehmen stellt dem Verkäufer eine so genannte "Rückabrechnung" zur Forderung aus.
        Public DeductionOfReturnBilling_OPOS As Decimal = 0 ' # In % -> Ist die eigene Forderung niedriger als der (die) mögliche Abzug; z.B. spielt es keine Rolle ob durch offen Abzüge eine Forderung entstehen würde.
        Public DeductionOfReturnBilling_LockAgreement As Decimal = 0 ' # In % (0 = keine Sperre) -> Sperrt den Vertrag nach einer bestimmten Anzahl von Beanstandungen (fehlerhaften Verträgen).

        Public clsSaveInfo As clsSaveInfo
        ''' <summary>
        ''' The main type is cloned deeply and every scalar rule field is copied, so the clone can
        ''' be edited in a settings form without changing the source.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim tmpData As New clsMainTypeObjectPartner

            tmpData.IdKey = Me.IdKey
            tmpData.clsMainType = Me.clsMainType.Clone
            tmpData.Partner = Me.Partner
            tmpData.ProvisionActive = Me.ProvisionActive

            tmpData.AgreementNew_Provisiontype = Me.AgreementNew_Provisiontype
            tmpData.AgreementNew_value = Me.AgreementNew_value
            tmpData.AgreementExtension_Provisiontype = Me.AgreementExtension_Provisiontype
            tmpData.AgreementExtension_value = Me.AgreementExtension_value

            tmpData.DeductionOfReturnBilling_Credit = Me.DeductionOfReturnBilling_Credit
            tmpData.DeductionOfReturnBilling_OPOS = Me.DeductionOfReturnBilling_OPOS
            tmpData.DeductionOfReturnBilling_LockAgreement = Me.DeductionOfReturnBilling_LockAgreement

            tmpData.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, Me.clsSaveInfo.Clone)

            Return tmpData
        End Function

        ''' <summary>
        ''' Returns only the partner name, so lists or combo boxes bound to these objects show the
        ''' name; an empty Partner shows as an empty entry.
        ''' </summary>
        Public Overrides Function ToString() As String
            Return Partner
        End Function

        ''' <summary>
        ''' The eleven columns keep the field order of the class, so HptArtSubP_AbrechnungAktiv
        ''' pairs with ProvisionActive and the three ProzAnteil columns with the deduction fields.
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim tmpStr As New System.Text.StringBuilder
            tmpStr.Append(prefix & ".HptArtSubP_IdKey AS [" & prefix & ".HptArtSubP_IdKey], ")
            tmpStr.Append(prefix & ".HptArtSubP_HptArtIdKey AS [" & prefix & ".HptArtSubP_HptArtIdKey], ")
            tmpStr.Append(prefix & ".HptArtSubP_Partner AS [" & prefix & ".HptArtSubP_Partner], ")
            tmpStr.Append(prefix & ".HptArtSubP_AbrechnungAktiv AS [" & prefix & ".HptArtSubP_AbrechnungAktiv], ")

            tmpStr.Append(prefix & ".HptArtSubP_NeuVertrag_AbrArt AS [" & prefix & ".HptArtSubP_NeuVertrag_AbrArt], ")
            tmpStr.Append(prefix & ".HptArtSubP_NeuVertrag_Wert AS [" & prefix & ".HptArtSubP_NeuVertrag_Wert], ")
            tmpStr.Append(prefix & ".HptArtSubP_VerlVertrag_AbrArt AS [" & prefix & ".HptArtSubP_VerlVertrag_AbrArt], ")
            tmpStr.Append(prefix & ".HptArtSubP_VerlVertrag_Wert AS [" & prefix & ".HptArtSubP_VerlVertrag_Wert], ")

            tmpStr.Append(prefix & ".HptArtSubP_ProzAnteilRueckAbr_Gut AS [" & prefix & ".HptArtSubP_ProzAnteilRueckAbr_Gut], ")
            tmpStr.Append(prefix & ".HptArtSubP_ProzAnteilRueckAbr_Opos AS [" & prefix & ".HptArtSubP_ProzAnteilRueckAbr_Opos], ")
            tmpStr.Append(prefix & ".HptArtSubP_ProzAnteilVtrSperre AS [" & prefix & ".HptArtSubP_ProzAnteilVtrSperre], ")

            Return tmpStr.ToString
        End Function

        ''' <summary>
        ''' Unlike the other classes here, the nested main type alias is derived from prefix: for
        ''' "HptArtSubP" it becomes "HptArtSubPHptArt", which keeps it distinct when a caller joins
        ''' its own "HptArt" too.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String
            Dim tmpStr As New System.Text.StringBuilder
            tmpStr.Append(getSqlFieldsString(prefix))
            ' This alias must equal the one built in getSqlBlockJoinString; both use prefix &
            ' "HptArt".
            tmpStr.Append(clsMainType.getSqlBlockFieldsString(prefix & "HptArt", False))

            tmpStr.Append(If(getSaveInfo = True, clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return tmpStr.ToString
        End Function
        ''' <summary>
        ''' Callers pass "HptArtSubP" as prefix and their own partner key column as
        ''' tmpSourceIdField; the nested joins from getSqlBlockJoinString follow the partner join
        ''' because they reference its alias.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(prefix As String, tmpSourceIdField As String, getSaveInfo As Boolean) As String
            Dim tmpStr As New System.Text.StringBuilder
            ' A deleted or missing partner yields NULL partner columns, and the nested main type
            ' join then finds nothing either, because it keys on the NULL HptArtSubP_HptArtIdKey.
            tmpStr.Append("LEFT JOIN B_HauptArtSubPartner AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".HptArtSubP_IdKey AND " & prefix & ".LoeschDat IS NULL ")
            tmpStr.Append(getSqlBlockJoinString(prefix, getSaveInfo))

            Return tmpStr.ToString
        End Function

        ''' <summary>
        ''' Joins the partner's main type through its HptArtSubP_HptArtIdKey column, then optionally
        ''' the creating and changing users.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(ByVal prefix As String, ByVal getSaveInfo As Boolean) As String
            Dim tmpStr As New System.Text.StringBuilder
            ' Nested save-info is off (the last argument False), so main type audit columns are
            ' never joined through a partner.
            tmpStr.Append(clsMainType.getSqlBlockCompleteJoinString(prefix & "HptArt", prefix & ".HptArtSubP_HptArtIdKey", False, False, False, False, False, False, True, False, False))

            tmpStr.Append(If(getSaveInfo = True, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL " & "LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))

            Return tmpStr.ToString
        End Function
        Public ReadOnly Property dbTableName As Object
            Get
                Return "B_HauptArtSubPartner"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName As Object
            Get
                Return "HptArtSubP_IdKey"
            End Get
        End Property
    End Class
#End Region

#Region "Haupttyp Objekt > Partner > MailTemplate"
    ''' <summary>
    ''' Links a partner to a mail template together with the recipient and CC addresses stored for
    ''' that pair.
    ''' </summary>
    Public Class clsMainTypeObjectPartnerMailTemplate
        Implements ICloneable

        Public IdKey As Long = -1
        ''' <summary>
        ''' Both nested objects are created with New, so the Clone calls below never meet Nothing.
        ''' </summary>
        Public clsMainTypeObjectPartner As New clsMainTypeObjectPartner
        Public clsMailTemplate As New clsMailTemplate
        Public EMailAdddress As String = ""
        Public EMailAdddressCC As String = ""

        Public clsSaveInfo As clsSaveInfo
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim tmpData As New clsMainTypeObjectPartnerMailTemplate

            tmpData.IdKey = Me.IdKey
            tmpData.clsMainTypeObjectPartner = Me.clsMainTypeObjectPartner.Clone
            tmpData.clsMailTemplate = Me.clsMailTemplate.Clone
            tmpData.EMailAdddress = Me.EMailAdddress
            tmpData.EMailAdddressCC = Me.EMailAdddressCC

            tmpData.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, Me.clsSaveInfo.Clone)

            Return tmpData
        End Function

        ''' <summary>
        ''' The two MailAdressen columns fill EMailAdddress and EMailAdddressCC in that order; they
        ''' are read as plain strings with no splitting into single addresses.
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim tmpStr As New System.Text.StringBuilder
            tmpStr.Append(prefix & ".HptArtSubPSubMailTxt_IdKey AS [" & prefix & ".HptArtSubPSubMailTxt_IdKey], ")
            tmpStr.Append(prefix & ".HptArtSubPSubMailTxt_HptArtSubPIdKey AS [" & prefix & ".HptArtSubPSubMailTxt_HptArtSubPIdKey], ")
            tmpStr.Append(prefix & ".HptArtSubPSubMailTxt_MailTxtIdKey AS [" & prefix & ".HptArtSubPSubMailTxt_MailTxtIdKey], ")
            tmpStr.Append(prefix & ".HptArtSubPSubMailTxt_MailAdressen AS [" & prefix & ".HptArtSubPSubMailTxt_MailAdressen], ")
            tmpStr.Append(prefix & ".HptArtSubPSubMailTxt_MailAdressen_CC AS [" & prefix & ".HptArtSubPSubMailTxt_MailAdressen_CC], ")

            Return tmpStr.ToString
        End Function

        ''' <summary>
        ''' The partner and template blocks use fixed aliases "HptArtSubP" and "MailTxt", which must
        ''' match the aliases used by getSqlBlockJoinString below.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String
            Dim tmpStr As New System.Text.StringBuilder
            tmpStr.Append(getSqlFieldsString(prefix))
            tmpStr.Append(clsMainTypeObjectPartner.getSqlBlockFieldsString("HptArtSubP", False))
            tmpStr.Append(clsMailTemplate.getSqlBlockFieldsString("MailTxt", False))

            tmpStr.Append(If(getSaveInfo = True, clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return tmpStr.ToString
        End Function
        ''' <summary>
        ''' Both nested joins take their source keys from this table under prefix, so the caller
        ''' must have this table aliased as prefix before these joins.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(prefix As String, getSaveInfo As Boolean) As String
            Dim tmpStr As New System.Text.StringBuilder
            ' Through the partner's own join this also brings in the partner's main type under
            ' "HptArtSubPHptArt".
            tmpStr.Append(clsMainTypeObjectPartner.getSqlBlockCompleteJoinString("HptArtSubP", prefix & ".HptArtSubPSubMailTxt_HptArtSubPIdKey", False))
            tmpStr.Append(clsMailTemplate.getSqlBlockCompleteJoinString("MailTxt", prefix & ".HptArtSubPSubMailTxt_MailTxtIdKey", False))

            tmpStr.Append(If(getSaveInfo = True, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL " & "LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))

            Return tmpStr.ToString
        End Function
        Public ReadOnly Property dbTableName As Object
            Get
                Return "C_HauptArtSubPartnerSubMailText"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName As Object
            Get
                Return "HptArtSubPSubMailTxt_IdKey"
            End Get
        End Property
    End Class
#End Region

#Region "Haupttyp Objekt > Partner > Soll-Paket"
    ''' <summary>
    ''' Each row stores one target package name for a partner, so a partner with several packages
    ''' has several rows here.
    ''' </summary>
    Public Class clsMainTypeObjectPartnerPackage
        Implements ICloneable

        Public IdKey As Long = -1
        Public clsMainTypeObjectPartner As New clsMainTypeObjectPartner
        Public Package As String = ""

        Public clsSaveInfo As clsSaveInfo
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim tmpData As New clsMainTypeObjectPartnerPackage

            tmpData.IdKey = Me.IdKey
            tmpData.clsMainTypeObjectPartner = Me.clsMainTypeObjectPartner.Clone
            tmpData.Package = Me.Package

            tmpData.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, Me.clsSaveInfo.Clone)

            Return tmpData
        End Function

        ''' <summary>
        ''' Only three columns exist; the partner details come through the nested block, not from
        ''' this table.
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim tmpStr As New System.Text.StringBuilder
            tmpStr.Append(prefix & ".HptArtSubPSubPak_IdKey AS [" & prefix & ".HptArtSubPSubPak_IdKey], ")
            tmpStr.Append(prefix & ".HptArtSubPSubPak_HptArtSubPIdKey AS [" & prefix & ".HptArtSubPSubPak_HptArtSubPIdKey], ")
            tmpStr.Append(prefix & ".HptArtSubPSubPak_Paket AS [" & prefix & ".HptArtSubPSubPak_Paket], ")
            Return tmpStr.ToString
        End Function

        ''' <summary>
        ''' The partner alias is fixed to "HptArtSubP", the same alias used in
        ''' getSqlBlockJoinString.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String
            Dim tmpStr As New System.Text.StringBuilder
            tmpStr.Append(getSqlFieldsString(prefix))
            tmpStr.Append(clsMainTypeObjectPartner.getSqlBlockFieldsString("HptArtSubP", False))

            tmpStr.Append(If(getSaveInfo = True, clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return tmpStr.ToString
        End Function
        ''' <summary>
        ''' Joins the partner by HptArtSubPSubPak_HptArtSubPIdKey and, with getSaveInfo True, the
        ''' A_Haupt users under prefix &amp; "Neu" and prefix &amp; "Ae".
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(prefix As String, getSaveInfo As Boolean) As String
            Dim tmpStr As New System.Text.StringBuilder
            ' Partner save-info is not requested, so only this package row's own audit data can be
            ' joined.
            tmpStr.Append(clsMainTypeObjectPartner.getSqlBlockCompleteJoinString("HptArtSubP", prefix & ".HptArtSubPSubPak_HptArtSubPIdKey", False))
            tmpStr.Append(If(getSaveInfo = True, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL " & "LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))

            Return tmpStr.ToString
        End Function

        ''' <summary>
        ''' Like the other records, the name is returned as Object and must be converted to String
        ''' before use in SQL text.
        ''' </summary>
        Public ReadOnly Property dbTableName As Object
            Get
                Return "C_HauptArtSubPartnerSubPakete"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName As Object
            Get
                Return "HptArtSubPSubPak_IdKey"
            End Get
        End Property
    End Class
#End Region

#Region "Admin-WorkflowProgramNumDigits"
    Partial Public Class clsWorkflowProgramNumDigits
        Implements ICloneable

        ''' <summary>
        ''' Each setting is a count of decimal places; money-like values default to 2 places, so
        ''' 12.345 shown with 2 places becomes 12.35 under the usual rounding.
        ''' </summary>
        Public Property NumDigitsAfterDecimalForCurrency As Integer = 2
        Public Property NumDigitsAfterDecimalForProvisions As Integer = 2
        Public Property NumDigitsAfterDecimalForAllowance As Integer = 2
        Public Property NumDigitsAfterDecimalForAddition As Integer = 2
        Public Property NumDigitsAfterDecimalForSalesTax As Integer = 2
        Public Property NumDigitsAfterDecimalForLot As Integer = 2
        ''' <summary>
        ''' Weight and volume default to 3 decimal places rather than 2, so a weight of 1.2345 keeps
        ''' 1.235 at the default precision.
        ''' </summary>
        Public Property NumDigitsAfterDecimalForWeight As Integer = 3
        Public Property NumDigitsAfterDecimalForVolume As Integer = 3
    End Class
#End Region

End Class
