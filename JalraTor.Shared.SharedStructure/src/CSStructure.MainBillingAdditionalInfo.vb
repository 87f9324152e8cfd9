' Builds SQL fragments and deep copies for the extra data attached to contact partners, address
' memos, customer and distributor billing settings, sub-distributor memos and special customer
' discounts, each held in a nested class of CSStructure. In the billing classes,
' getSqlBlockCompleteJoinString left-joins the outer row to its detail table under a caller-chosen
' alias. getSqlBlockJoinString then hangs the lookup tables off that alias using fixed suffixes.
' getSqlBlockFieldsString selects the matching columns under the same suffixed aliases, so field
' and join fragments fit together only when both are built from one prefix. Clone methods copy
' plain fields and clone nested objects, so a copy can be edited independently.
Imports System.Data.SqlClient
Imports System.Math
Imports System.Text
Imports System.Xml.Serialization
Imports System.Security.Cryptography


Partial Public Class CSStructure
#Region "Klasse clsCPAdditionalInfo"
        'Kontaktpersonen dimmen
        Partial Public Class clsCPAdditionalInfo
            Implements ICloneable

            ''' <summary>
            ''' Returns only LEFT JOIN clauses, each ending in a space so they can be concatenated.
            ''' tmpSourceIdField is inserted verbatim and must be a column expression valid in the
            ''' outer query. For example, prefix "apz" with source "adr.Adr_IdKey" gives "LEFT JOIN
            ''' C_PartnerZusatz AS apz ON adr.Adr_IdKey = apz.AdrApZ_AdrIdKey ...", followed by the
            ''' apzApArt, apzAbt and apzFkt lookups.
            ''' </summary>
            Public Shared Function getSqlBlockCompleteJoinString(prefix As String, tmpSourceIdField As String, getSaveInfo As Boolean) As String
                ' Partnerart, Abteilung und Funktion werden bereits in der Datenbank mit dem Partner gesichert.
                Dim sql As New StringBuilder
                ' LoeschDat IS NULL sits in the ON clause rather than in a WHERE, so the outer row
                ' survives when the detail row is missing or soft-deleted. Its columns then come
                ' back NULL instead of the whole row dropping out.
                sql.Append("LEFT JOIN C_PartnerZusatz AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".AdrApZ_AdrIdKey AND " & prefix & ".LoeschDat IS NULL ")
                ' Each lookup join refers to the alias introduced by the first join, so these
                ' clauses must stay after it; SQL only lets an ON clause see tables joined
                ' earlier.
                sql.Append("LEFT JOIN A_PartnerArt AS " & prefix & "ApArt ON " & prefix & ".AdrApZ_ApArtIdKey = " & prefix & "ApArt.ApArt_IdKey AND " & prefix & "ApArt.LoeschDat IS NULL ")
                sql.Append("LEFT JOIN A_Abteilung AS " & prefix & "Abt ON " & prefix & ".AdrApZ_AbtIdKey = " & prefix & "Abt.Abt_IdKey AND " & prefix & "Abt.LoeschDat IS NULL ")
                sql.Append("LEFT JOIN A_Funktion AS " & prefix & "Fkt ON " & prefix & ".AdrApZ_FktIdKey = " & prefix & "Fkt.Fkt_IdKey AND " & prefix & "Fkt.LoeschDat IS NULL ")
                ' When getSaveInfo is true, A_Haupt is joined twice, under the suffixes Neu and
                ' Ae, for the keys NeuHptUserIdKey and AeHptUserIdKey. When it is false, an empty
                ' string is appended and the result is unchanged.
                sql.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL " &
                                   "LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))
                Return sql.ToString
            End Function

            ' bewirkt, dass die Table in SqlExpress aufscheint
            Public ReadOnly Property dbTableName
                Get
                    ' The literal must match the table joined in getSqlBlockCompleteJoinString
                    ' above.
                    Return "C_PartnerZusatz"
                End Get
            End Property
            ''' <summary>
            ''' This is the key column of C_PartnerZusatz; the join above matches on AdrApZ_AdrIdKey
            ''' instead, not on this key.
            ''' </summary>
            Public ReadOnly Property dbPrimaryFieldName
                Get
                    Return "AdrApZ_IdKey"
                End Get
            End Property
        End Class
#End Region

#Region "Klasse clsAddressMemo"
        ''' <summary>
        ''' Holds one row of C_AdresseMemo, carrying its own key plus keys to a main record and an
        ''' address. Only copying and table metadata are defined for it.
        ''' </summary>
        Public Class clsAddressMemo
            Implements ICloneable
            Public IdKey As Long = -1
            Public MainIdKey As Long = -1
            Public AddressIdKey As Long = -1
            Public MemoCharacter As enumMemoCharacter
            Public Memo As String = ""

            ''' <summary>
            ''' Declared without New, unlike the nested objects of the billing classes, so it stays
            ''' Nothing until assigned.
            ''' </summary>
            Public clsSaveInfo As clsSaveInfo

            ''' <summary>
            ''' Copies field by field. Memo is a String, which .NET treats as immutable, so sharing
            ''' the reference is harmless; only clsSaveInfo needs its own Clone.
            ''' </summary>
            Public Function Clone() As Object Implements ICloneable.Clone
                Dim myClone As New clsAddressMemo

                With Me
                    myClone.IdKey = .IdKey
                    myClone.MainIdKey = .MainIdKey
                    myClone.AddressIdKey = .AddressIdKey
                    myClone.MemoCharacter = .MemoCharacter
                    myClone.Memo = .Memo

                    ' The guard lets memos that never received save information be cloned without
                    ' a NullReferenceException.
                    myClone.clsSaveInfo = If(.clsSaveInfo Is Nothing, Nothing, .clsSaveInfo.Clone)
                End With

                Return myClone
            End Function
            ' bewirkt, dass die Table in SqlExpress aufscheint
            Public ReadOnly Property dbTableName
                Get
                    Return "C_AdresseMemo"
                End Get
            End Property
            Public ReadOnly Property dbPrimaryFieldName
                Get
                    Return "AdrMemo_IdKey"
                End Get
            End Property
        End Class
#End Region

#Region "Klasse clsMainCustomerBillingAdditionalInfo"
        ''' <summary>
        ''' Holds a customer's billing defaults from C_HauptKundeZusatzFkt. Each nested lookup
        ''' object corresponds to one suffixed alias (ZArt, LfArt, VsArt, Mrk, Wae, Lag) produced by
        ''' the SQL builders below, and the sales plan corresponds to the fixed alias LzUP.
        ''' </summary>
        Public Class clsMainCustomerBillingAdditionalInfo
            Implements ICloneable

            Public IdKey As Long = -1
            Public MainIdKey As Long = -1
            ''' <summary>
            ''' The nested objects are created with New so Clone can call their Clone without a null
            ''' check. Assigning Nothing to any of them would make Clone throw.
            ''' </summary>
            Public clsPaymentPractice As New clsPaymentPractice
            Public ValutaDays As Long = 0
            Public CashDiscount As Decimal = 0
            Public clsDeliveryCondition As New clsDeliveryCondition
            Public clsDispatch As New clsDispatch
            Public clsDocumentNote As New clsDocumentNote
            Public clsCurrency As New clsCurrency
            Public CalculateSalesTax As Boolean = True
            Public ToDun As Boolean = True
            Public AllowancePercent As Decimal = 0
            Public AllowancePercentPosition As Decimal = 0
            Public PreisKat As Long = 0
            Public Limit As Double = 0
            Public LimitVergabe As String = ""
            Public AssortmentLimit As Boolean = False

            Public Commission As Boolean = False
            ''' <summary>
            ''' Its columns come from the Lag alias, which is joined on HptKdZFkt_Komm_LagIdKey.
            ''' </summary>
            Public clsStock_Commission As New clsStock

            Public SalesPlan As Decimal = 0
            Public clsMainLicenceSalesPlan As New clsMainLicenceSalesPlan
            ''' <summary>
            ''' Stays Nothing until assigned; Clone is the only code here that handles it, and it
            ''' guards for Nothing.
            ''' </summary>
            Public clsSaveInfo As clsSaveInfo

            Public Function Clone() As Object Implements ICloneable.Clone
                Dim myClone As New clsMainCustomerBillingAdditionalInfo

                With Me
                    myClone.IdKey = .IdKey
                    myClone.MainIdKey = .MainIdKey
                    ' DirectCast needs each nested Clone to return that class or a subclass at
                    ' runtime; any other result raises InvalidCastException.
                    myClone.clsPaymentPractice = DirectCast(.clsPaymentPractice.Clone, clsPaymentPractice)
                    myClone.ValutaDays = .ValutaDays
                    myClone.CashDiscount = .CashDiscount
                    myClone.clsDeliveryCondition = DirectCast(.clsDeliveryCondition.Clone, clsDeliveryCondition)
                    myClone.clsDispatch = DirectCast(.clsDispatch.Clone, clsDispatch)
                    myClone.clsDocumentNote = DirectCast(.clsDocumentNote.Clone, clsDocumentNote)
                    myClone.clsCurrency = DirectCast(.clsCurrency.Clone, clsCurrency)
                    myClone.CalculateSalesTax = .CalculateSalesTax
                    myClone.ToDun = .ToDun
                    myClone.AllowancePercent = .AllowancePercent
                    myClone.AllowancePercentPosition = .AllowancePercentPosition
                    myClone.PreisKat = .PreisKat
                    myClone.Limit = .Limit
                    myClone.LimitVergabe = .LimitVergabe
                    myClone.AssortmentLimit = .AssortmentLimit
                    myClone.Commission = .Commission
                    myClone.clsStock_Commission = DirectCast(.clsStock_Commission.Clone, clsStock)
                    myClone.SalesPlan = .SalesPlan
                    myClone.clsMainLicenceSalesPlan = DirectCast(.clsMainLicenceSalesPlan.Clone, clsMainLicenceSalesPlan)

                    ' Only the save information may be Nothing, so only it is guarded; every other
                    ' nested object is assumed to exist.
                    myClone.clsSaveInfo = If(.clsSaveInfo Is Nothing, Nothing, .clsSaveInfo.Clone)
                End With

                Return myClone
            End Function
            ''' <summary>
            ''' Lists the 20 columns of the customer detail table. Each one is aliased as
            ''' "prefix.Column" in brackets, so the result set keeps the alias and the dot in the
            ''' column name. For example, prefix "kz" yields kz.HptKdZFkt_Limit AS
            ''' [kz.HptKdZFkt_Limit]. Every entry, including the last, ends with ", ", so a combined
            ''' list still has a trailing separator that must be dealt with before FROM.
            ''' </summary>
            Public Shared Function getSqlFieldsString(tmpPrefixNoPoint As String) As String
                Dim sql As New StringBuilder

                sql.Append(tmpPrefixNoPoint & ".HptKdZFkt_IdKey AS [" & tmpPrefixNoPoint & ".HptKdZFkt_IdKey], ")
                sql.Append(tmpPrefixNoPoint & ".HptKdZFkt_HptIdKey AS [" & tmpPrefixNoPoint & ".HptKdZFkt_HptIdKey], ")
                sql.Append(tmpPrefixNoPoint & ".HptKdZFkt_ZArtIdKey AS [" & tmpPrefixNoPoint & ".HptKdZFkt_ZArtIdKey], ")
                sql.Append(tmpPrefixNoPoint & ".HptKdZFkt_ValutaTage AS [" & tmpPrefixNoPoint & ".HptKdZFkt_ValutaTage], ")
                sql.Append(tmpPrefixNoPoint & ".HptKdZFkt_ZArtSkonto AS [" & tmpPrefixNoPoint & ".HptKdZFkt_ZArtSkonto], ")
                sql.Append(tmpPrefixNoPoint & ".HptKdZFkt_LfArtIdKey AS [" & tmpPrefixNoPoint & ".HptKdZFkt_LfArtIdKey], ")
                sql.Append(tmpPrefixNoPoint & ".HptKdZFkt_VsArtIdKey AS [" & tmpPrefixNoPoint & ".HptKdZFkt_VsArtIdKey], ")
                sql.Append(tmpPrefixNoPoint & ".HptKdZFkt_MrkIdKey AS [" & tmpPrefixNoPoint & ".HptKdZFkt_MrkIdKey], ")
                sql.Append(tmpPrefixNoPoint & ".HptKdZFkt_WaeIdKey AS [" & tmpPrefixNoPoint & ".HptKdZFkt_WaeIdKey], ")
                sql.Append(tmpPrefixNoPoint & ".HptKdZFkt_MwStBerechnen AS [" & tmpPrefixNoPoint & ".HptKdZFkt_MwStBerechnen], ")
                sql.Append(tmpPrefixNoPoint & ".HptKdZFkt_Mahnen AS [" & tmpPrefixNoPoint & ".HptKdZFkt_Mahnen], ")
                sql.Append(tmpPrefixNoPoint & ".HptKdZFkt_RabProz AS [" & tmpPrefixNoPoint & ".HptKdZFkt_RabProz], ")
                sql.Append(tmpPrefixNoPoint & ".HptKdZFkt_RabProzArtikel AS [" & tmpPrefixNoPoint & ".HptKdZFkt_RabProzArtikel], ")
                sql.Append(tmpPrefixNoPoint & ".HptKdZFkt_PreisKat AS [" & tmpPrefixNoPoint & ".HptKdZFkt_PreisKat], ")
                sql.Append(tmpPrefixNoPoint & ".HptKdZFkt_Limit AS [" & tmpPrefixNoPoint & ".HptKdZFkt_Limit], ")
                sql.Append(tmpPrefixNoPoint & ".HptKdZFkt_LimitVergabe AS [" & tmpPrefixNoPoint & ".HptKdZFkt_LimitVergabe], ")
                sql.Append(tmpPrefixNoPoint & ".HptKdZFkt_SortBegrenzt AS [" & tmpPrefixNoPoint & ".HptKdZFkt_SortBegrenzt], ")
                sql.Append(tmpPrefixNoPoint & ".HptKdZFkt_Kommission AS [" & tmpPrefixNoPoint & ".HptKdZFkt_Kommission], ")
                sql.Append(tmpPrefixNoPoint & ".HptKdZFkt_Komm_LagIdKey AS [" & tmpPrefixNoPoint & ".HptKdZFkt_Komm_LagIdKey], ")
                sql.Append(tmpPrefixNoPoint & ".HptKdZFkt_UmsatzPlan AS [" & tmpPrefixNoPoint & ".HptKdZFkt_UmsatzPlan], ")

                Return sql.ToString
            End Function
            ''' <summary>
            ''' Concatenates the detail columns with each lookup's columns. The lookup aliases are
            ''' built by appending the same suffixes that getSqlBlockJoinString uses: with prefix
            ''' "kz", payment practice columns come from kzZArt and currency columns from kzWae.
            ''' Changing a suffix in one method but not the other leaves the select list pointing at
            ''' an alias the joins never define.
            ''' </summary>
            Public Shared Function getSqlBlockFieldsString(tmpPrefixNoPoint As String, getSaveInfo As Boolean) As String
                Dim sql As New StringBuilder
                Dim addSql As String

                addSql = getSqlFieldsString(tmpPrefixNoPoint)
                sql.Append(addSql)

                addSql = clsPaymentPractice.getSqlFieldsString(tmpPrefixNoPoint & "ZArt")
                sql.Append(addSql)

                addSql = clsDeliveryCondition.getSqlFieldsString(tmpPrefixNoPoint & "LfArt")
                sql.Append(addSql)

                addSql = clsDispatch.getSqlFieldsString(tmpPrefixNoPoint & "VsArt")
                sql.Append(addSql)

                addSql = clsDocumentNote.getSqlFieldsString(tmpPrefixNoPoint & "Mrk")
                sql.Append(addSql)

                addSql = clsCurrency.getSqlFieldsString(tmpPrefixNoPoint & "Wae")
                sql.Append(addSql)

                ' The Lag suffix here pairs with the A_Lager join on HptKdZFkt_Komm_LagIdKey.
                addSql = clsStock.getSqlFieldsString(tmpPrefixNoPoint & "Lag")
                sql.Append(addSql)

                ' The sales plan uses the fixed alias LzUP regardless of tmpPrefixNoPoint. It must
                ' stay identical to the alias passed to
                ' clsMainLicenceSalesPlan.getSqlBlockCompleteJoinString in getSqlBlockJoinString.
                addSql = clsMainLicenceSalesPlan.getSqlBlockFieldsString("LzUP", False)
                sql.Append(addSql)

                ' The save-info columns are requested with the bare prefix. When the flag is
                ' false, an empty string is appended and the list ends after the sales-plan
                ' columns.
                If getSaveInfo Then
                    addSql = clsSaveInfo.getSqlFieldsString(tmpPrefixNoPoint)
                Else
                    addSql = ""
                End If

                sql.Append(addSql)

                Return sql.ToString
            End Function
            ''' <summary>
            ''' Joins the detail table to the outer query on tmpSourceIdField =
            ''' prefix.HptKdZFkt_HptIdKey, then appends the lookups. Each matching non-deleted
            ''' detail row yields one output row, so several such rows for one main key would repeat
            ''' the outer row.
            ''' </summary>
            Public Shared Function getSqlBlockCompleteJoinString(tmpPrefixNoPoint As String, tmpSourceIdField As String, getSaveInfo As Boolean) As String
                Dim sql As New StringBuilder
                Dim addSql As String

                addSql = "LEFT JOIN C_HauptKundeZusatzFkt AS " & tmpPrefixNoPoint & " ON " & tmpSourceIdField & " = " & tmpPrefixNoPoint & ".HptKdZFkt_HptIdKey AND " & tmpPrefixNoPoint & ".LoeschDat IS NULL "
                sql.Append(addSql)

                addSql = getSqlBlockJoinString(tmpPrefixNoPoint, getSaveInfo)
                sql.Append(addSql)

                Return sql.ToString
            End Function
            ''' <summary>
            ''' Emits only the lookups that hang off the detail alias, so that alias must already be
            ''' in scope before this text in the FROM clause. The aliases are the prefix plus ZArt,
            ''' LfArt, VsArt, Mrk, Wae and Lag, plus the fixed LzUP.
            ''' </summary>
            Public Shared Function getSqlBlockJoinString(tmpPrefixNoPoint As String, getSaveInfo As Boolean) As String
                Dim sql As New StringBuilder
                Dim addSql As String

                ' Each lookup also excludes soft-deleted rows in its ON clause. A reference to a
                ' deleted payment practice therefore leaves the kzZArt columns NULL while keeping
                ' the customer row.
                addSql = "LEFT JOIN A_ZahlungArt AS " & tmpPrefixNoPoint & "ZArt ON " & tmpPrefixNoPoint & ".HptKdZFkt_ZArtIdKey = " & tmpPrefixNoPoint & "ZArt.ZArt_IdKey AND " & tmpPrefixNoPoint & "ZArt.LoeschDat IS NULL "
                sql.Append(addSql)

                addSql = "LEFT JOIN A_LieferArt AS " & tmpPrefixNoPoint & "LfArt ON " & tmpPrefixNoPoint & ".HptKdZFkt_LfArtIdKey = " & tmpPrefixNoPoint & "LfArt.LfArt_IdKey AND " & tmpPrefixNoPoint & "LfArt.LoeschDat IS NULL "
                sql.Append(addSql)

                addSql = "LEFT JOIN A_VersandArt AS " & tmpPrefixNoPoint & "VsArt ON " & tmpPrefixNoPoint & ".HptKdZFkt_VsArtIdKey = " & tmpPrefixNoPoint & "VsArt.VsArt_IdKey AND " & tmpPrefixNoPoint & "VsArt.LoeschDat IS NULL "
                sql.Append(addSql)

                addSql = "LEFT JOIN A_BelegMerkmal AS " & tmpPrefixNoPoint & "Mrk ON " & tmpPrefixNoPoint & ".HptKdZFkt_MrkIdKey = " & tmpPrefixNoPoint & "Mrk.Mrk_IdKey AND " & tmpPrefixNoPoint & "Mrk.LoeschDat IS NULL "
                sql.Append(addSql)

                addSql = "LEFT JOIN A_Waehrung AS " & tmpPrefixNoPoint & "Wae ON " & tmpPrefixNoPoint & ".HptKdZFkt_WaeIdKey = " & tmpPrefixNoPoint & "Wae.Wae_IdKey AND " & tmpPrefixNoPoint & "Wae.LoeschDat IS NULL "
                sql.Append(addSql)

                ' When HptKdZFkt_Komm_LagIdKey is NULL or matches no live stock row, every Lag
                ' column comes back NULL.
                addSql = "LEFT JOIN A_Lager AS " & tmpPrefixNoPoint & "Lag ON " & tmpPrefixNoPoint & ".HptKdZFkt_Komm_LagIdKey = " & tmpPrefixNoPoint & "Lag.Lag_IdKey AND " & tmpPrefixNoPoint & "Lag.LoeschDat IS NULL "
                sql.Append(addSql)

                ' Passes Billing as the document source, and builds the sales-plan block without
                ' its own save information whatever getSaveInfo says.
                addSql = clsMainLicenceSalesPlan.getSqlBlockCompleteJoinString("LzUP", enumDocumentSource.Billing, False)
                sql.Append(addSql)

                If getSaveInfo Then
                    ' Adds the two A_Haupt joins, for NeuHptUserIdKey and AeHptUserIdKey, under
                    ' the suffixes Neu and Ae. These are the same two joins the contact-partner
                    ' builder emits.
                    addSql = "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Neu ON " & tmpPrefixNoPoint & ".NeuHptUserIdKey = " & tmpPrefixNoPoint & "Neu.Hpt_IdKey AND " & tmpPrefixNoPoint & "Neu.LoeschDat IS NULL " &
                                   "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Ae ON " & tmpPrefixNoPoint & ".AeHptUserIdKey = " & tmpPrefixNoPoint & "Ae.Hpt_IdKey AND " & tmpPrefixNoPoint & "Ae.LoeschDat IS NULL "
                Else
                    addSql = ""
                End If

                sql.Append(addSql)

                Return sql.ToString
            End Function
            ' bewirkt, dass die Table in SqlExpress aufscheint
            Public ReadOnly Property dbTableName
                Get
                    ' The literal must match the table joined in getSqlBlockCompleteJoinString.
                    Return "C_HauptKundeZusatzFkt"
                End Get
            End Property
            Public ReadOnly Property dbPrimaryFieldName
                Get
                    Return "HptKdZFkt_IdKey"
                End Get
            End Property
        End Class
#End Region

#Region "Klasse clsMainDistributorBillingAdditionalInfo"
        ''' <summary>
        ''' The distributor counterpart of the customer class, reading C_HauptLieferantZusatzFkt
        ''' through columns prefixed HptLfZFkt_. It has no note, stock or sales plan, so its
        ''' builders emit no Mrk, Lag or LzUP blocks.
        ''' </summary>
        Public Class clsMainDistributorBillingAdditionalInfo
            Implements ICloneable

            Public IdKey As Long = -1
            Public MainIdKey As Long = -1
            Public clsPaymentPractice As New clsPaymentPractice
            Public clsDeliveryCondition As New clsDeliveryCondition
            Public clsDispatch As New clsDispatch
            Public clsCurrency As New clsCurrency
            ''' <summary>
            ''' Defaults to False here, whereas the customer class's CalculateSalesTax defaults to
            ''' True.
            ''' </summary>
            Public MwStBerechnen As Boolean = False
            Public RabProz As Double = 0
            Public PreisKat As Long = 0
            Public Limit As Double = 0
            Public LimitVergabe As String = ""
            Public clsSaveInfo As clsSaveInfo

            ''' <summary>
            ''' Copies plain fields and clones the four nested lookups. Those lookups must not be
            ''' Nothing; only clsSaveInfo is checked.
            ''' </summary>
            Public Function Clone() As Object Implements ICloneable.Clone
                Dim myClone As New clsMainDistributorBillingAdditionalInfo

                With Me
                    myClone.IdKey = .IdKey
                    myClone.MainIdKey = .MainIdKey
                    myClone.clsPaymentPractice = DirectCast(.clsPaymentPractice.Clone, clsPaymentPractice)
                    myClone.clsDeliveryCondition = DirectCast(.clsDeliveryCondition.Clone, clsDeliveryCondition)
                    myClone.clsDispatch = DirectCast(.clsDispatch.Clone, clsDispatch)
                    myClone.clsCurrency = DirectCast(.clsCurrency.Clone, clsCurrency)
                    myClone.MwStBerechnen = .MwStBerechnen
                    myClone.RabProz = .RabProz
                    myClone.PreisKat = .PreisKat
                    myClone.Limit = .Limit
                    myClone.LimitVergabe = .LimitVergabe

                    myClone.clsSaveInfo = If(.clsSaveInfo Is Nothing, Nothing, .clsSaveInfo.Clone)
                End With

                Return myClone
            End Function
            ''' <summary>
            ''' Lists 11 distributor columns in the same "prefix.Column" bracket form as the
            ''' customer version. Each entry ends with ", ".
            ''' </summary>
            Public Shared Function getSqlFieldsString(tmpPrefixNoPoint As String) As String
                Dim sql As New StringBuilder

                sql.Append(tmpPrefixNoPoint & ".HptLfZFkt_IdKey AS [" & tmpPrefixNoPoint & ".HptLfZFkt_IdKey], ")
                sql.Append(tmpPrefixNoPoint & ".HptLfZFkt_HptIdKey AS [" & tmpPrefixNoPoint & ".HptLfZFkt_HptIdKey], ")
                sql.Append(tmpPrefixNoPoint & ".HptLfZFkt_ZArtIdKey AS [" & tmpPrefixNoPoint & ".HptLfZFkt_ZArtIdKey], ")
                sql.Append(tmpPrefixNoPoint & ".HptLfZFkt_LfArtIdKey AS [" & tmpPrefixNoPoint & ".HptLfZFkt_LfArtIdKey], ")
                sql.Append(tmpPrefixNoPoint & ".HptLfZFkt_VsArtIdKey AS [" & tmpPrefixNoPoint & ".HptLfZFkt_VsArtIdKey], ")
                sql.Append(tmpPrefixNoPoint & ".HptLfZFkt_WaeIdKey AS [" & tmpPrefixNoPoint & ".HptLfZFkt_WaeIdKey], ")
                sql.Append(tmpPrefixNoPoint & ".HptLfZFkt_MwStBerechnen AS [" & tmpPrefixNoPoint & ".HptLfZFkt_MwStBerechnen], ")
                sql.Append(tmpPrefixNoPoint & ".HptLfZFkt_RabProz AS [" & tmpPrefixNoPoint & ".HptLfZFkt_RabProz], ")
                sql.Append(tmpPrefixNoPoint & ".HptLfZFkt_PreisKat AS [" & tmpPrefixNoPoint & ".HptLfZFkt_PreisKat], ")
                sql.Append(tmpPrefixNoPoint & ".HptLfZFkt_Limit AS [" & tmpPrefixNoPoint & ".HptLfZFkt_Limit], ")
                sql.Append(tmpPrefixNoPoint & ".HptLfZFkt_LimitVergabe AS [" & tmpPrefixNoPoint & ".HptLfZFkt_LimitVergabe], ")

                Return sql.ToString
            End Function
            ''' <summary>
            ''' Combines the detail columns with the ZArt, LfArt, VsArt and Wae lookup columns.
            ''' These four suffixes must stay in step with getSqlBlockJoinString below, or the
            ''' select list names aliases that are never joined.
            ''' </summary>
            Public Shared Function getSqlBlockFieldsString(tmpPrefixNoPoint As String, getSaveInfo As Boolean) As String
                Dim sql As New StringBuilder
                Dim addSql As String

                addSql = getSqlFieldsString(tmpPrefixNoPoint)
                sql.Append(addSql)

                addSql = clsPaymentPractice.getSqlFieldsString(tmpPrefixNoPoint & "ZArt")
                sql.Append(addSql)

                addSql = clsDeliveryCondition.getSqlFieldsString(tmpPrefixNoPoint & "LfArt")
                sql.Append(addSql)

                addSql = clsDispatch.getSqlFieldsString(tmpPrefixNoPoint & "VsArt")
                sql.Append(addSql)

                addSql = clsCurrency.getSqlFieldsString(tmpPrefixNoPoint & "Wae")
                sql.Append(addSql)

                If getSaveInfo Then
                    addSql = clsSaveInfo.getSqlFieldsString(tmpPrefixNoPoint)
                Else
                    addSql = ""
                End If

                sql.Append(addSql)

                Return sql.ToString
            End Function
            ''' <summary>
            ''' Joins on tmpSourceIdField = prefix.HptLfZFkt_HptIdKey with the same ON-clause
            ''' soft-delete filter as the customer version, then appends the lookups.
            ''' </summary>
            Public Shared Function getSqlBlockCompleteJoinString(tmpPrefixNoPoint As String, tmpSourceIdField As String, getSaveInfo As Boolean) As String
                Dim sql As New StringBuilder
                Dim addSql As String

                addSql = "LEFT JOIN C_HauptLieferantZusatzFkt AS " & tmpPrefixNoPoint & " ON " & tmpSourceIdField & " = " & tmpPrefixNoPoint & ".HptLfZFkt_HptIdKey AND " & tmpPrefixNoPoint & ".LoeschDat IS NULL "
                sql.Append(addSql)

                addSql = getSqlBlockJoinString(tmpPrefixNoPoint, getSaveInfo)
                sql.Append(addSql)

                Return sql.ToString
            End Function
            ''' <summary>
            ''' Emits the four lookup joins that hang off the distributor alias, plus the optional
            ''' Neu and Ae user joins when getSaveInfo is true.
            ''' </summary>
            Public Shared Function getSqlBlockJoinString(tmpPrefixNoPoint As String, getSaveInfo As Boolean) As String
                Dim sql As New StringBuilder
                Dim addSql As String

                addSql = "LEFT JOIN A_ZahlungArt AS " & tmpPrefixNoPoint & "ZArt ON " & tmpPrefixNoPoint & ".HptLfZFkt_ZArtIdKey = " & tmpPrefixNoPoint & "ZArt.ZArt_IdKey AND " & tmpPrefixNoPoint & "ZArt.LoeschDat IS NULL "
                sql.Append(addSql)

                addSql = "LEFT JOIN A_LieferArt AS " & tmpPrefixNoPoint & "LfArt ON " & tmpPrefixNoPoint & ".HptLfZFkt_LfArtIdKey = " & tmpPrefixNoPoint & "LfArt.LfArt_IdKey AND " & tmpPrefixNoPoint & "LfArt.LoeschDat IS NULL "
                sql.Append(addSql)

                addSql = "LEFT JOIN A_VersandArt AS " & tmpPrefixNoPoint & "VsArt ON " & tmpPrefixNoPoint & ".HptLfZFkt_VsArtIdKey = " & tmpPrefixNoPoint & "VsArt.VsArt_IdKey AND " & tmpPrefixNoPoint & "VsArt.LoeschDat IS NULL "
                sql.Append(addSql)

                addSql = "LEFT JOIN A_Waehrung AS " & tmpPrefixNoPoint & "Wae ON " & tmpPrefixNoPoint & ".HptLfZFkt_WaeIdKey = " & tmpPrefixNoPoint & "Wae.Wae_IdKey AND " & tmpPrefixNoPoint & "Wae.LoeschDat IS NULL "
                sql.Append(addSql)

                If getSaveInfo Then
                    ' Uses the same Neu and Ae suffixes as the other builders in this file, so the
                    ' user joins read the same way for every detail table.
                    addSql = "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Neu ON " & tmpPrefixNoPoint & ".NeuHptUserIdKey = " & tmpPrefixNoPoint & "Neu.Hpt_IdKey AND " & tmpPrefixNoPoint & "Neu.LoeschDat IS NULL " &
                                    "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Ae ON " & tmpPrefixNoPoint & ".AeHptUserIdKey = " & tmpPrefixNoPoint & "Ae.Hpt_IdKey AND " & tmpPrefixNoPoint & "Ae.LoeschDat IS NULL "
                Else
                    addSql = ""
                End If

                sql.Append(addSql)

                Return sql.ToString
            End Function
            ' bewirkt, dass die Table in SqlExpress aufscheint
            Public ReadOnly Property dbTableName
                Get
                    ' The literal must match the table joined in getSqlBlockCompleteJoinString.
                    Return "C_HauptLieferantZusatzFkt"
                End Get
            End Property
            Public ReadOnly Property dbPrimaryFieldName
                Get
                    Return "HptLfZFkt_IdKey"
                End Get
            End Property
        End Class
#End Region

#Region "Klasse clsCustomerSubDistributorMemo"
        ''' <summary>
        ''' Holds one row of D_HauptKundeSubLieferantMemo, keyed to a main record and to a
        ''' customer's sub-distributor entry. It mirrors clsAddressMemo field for field, apart from
        ''' the link key.
        ''' </summary>
        Public Class clsCustomerSubDistributorMemo
            Implements ICloneable
            Public IdKey As Long = -1
            Public MainIdKey As Long = -1
            Public CustomerSubDistributorIdKey As Long = -1
            Public MemoCharacter As enumMemoCharacter
            Public Memo As String = ""

            Public clsSaveInfo As clsSaveInfo

            Public Function Clone() As Object Implements ICloneable.Clone
                Dim myClone As New clsCustomerSubDistributorMemo

                With Me
                    myClone.IdKey = .IdKey
                    myClone.MainIdKey = .MainIdKey
                    myClone.CustomerSubDistributorIdKey = .CustomerSubDistributorIdKey
                    myClone.MemoCharacter = .MemoCharacter
                    myClone.Memo = .Memo

                    ' The guard keeps a Nothing save information as Nothing in the copy instead of
                    ' throwing.
                    myClone.clsSaveInfo = If(.clsSaveInfo Is Nothing, Nothing, .clsSaveInfo.Clone)
                End With

                Return myClone
            End Function
            ' bewirkt, dass die Table in SqlExpress aufscheint
            Public ReadOnly Property dbTableName
                Get
                    ' This table name starts with D_, while the other tables in this file start
                    ' with C_.
                    Return "D_HauptKundeSubLieferantMemo"
                End Get
            End Property
            Public ReadOnly Property dbPrimaryFieldName
                Get
                    Return "HptKdSubLfMemo_IdKey"
                End Get
            End Property
        End Class
#End Region

#Region "Klasse clsMainCustomerSpecialDiscount"
        Partial Public Class clsMainCustomerSpecialDiscount
            Implements ICloneable

            ''' <summary>
            ''' IdKey has no initializer, so it starts at 0, whereas the other classes here start
            ''' their keys at -1.
            ''' </summary>
            Public IdKey As Long                'Key der Daten aus Datenbank (Key der tbl C_Haupt oder C_Haupt_Archive)
            Public clsMain_Customer As New clsMain
            Public clsMainType As New clsMainType
            Public clsDocumentNote As New clsDocumentNote
            Public Info As String = ""
            Public Allowance0 As Decimal = 0
            ''' <summary>
            ''' clsScale(10) declares eleven slots, indexes 0 to 10. The constructor fills all of
            ''' them.
            ''' </summary>
            Public clsScale(10) As clsScale
            Public clsSaveInfo As clsSaveInfo

            ''' <summary>
            ''' Fills every slot so code can read clsScale(i) without a null check. The bound comes
            ''' from Length, so 11 gives i = 0 To 10, and resizing the declaration needs no change
            ''' here.
            ''' </summary>
            Public Sub New()
                For i As Short = 0 To CShort(clsScale.Length - 1)
                    clsScale(i) = New clsScale
                Next
            End Sub

            Public Function Clone() As Object Implements ICloneable.Clone
                Dim myClone As New clsMainCustomerSpecialDiscount

                With Me
                    myClone.IdKey = .IdKey
                    ' Each nested object is cloned and cast back to its own class. Like the
                    ' billing classes, this assumes none of them has been set to Nothing.
                    myClone.clsMain_Customer = DirectCast(.clsMain_Customer.Clone, clsMain)
                    myClone.clsMainType = DirectCast(.clsMainType.Clone, clsMainType)
                    myClone.clsDocumentNote = DirectCast(.clsDocumentNote.Clone, clsDocumentNote)
                    myClone.Info = .Info
                    myClone.Allowance0 = .Allowance0
                    ' The array is rebuilt through CSStructure.CloneList and ToArray, so the clone
                    ' gets its own array rather than the original reference, with the same length
                    ' as the source. A Nothing array stays Nothing.
                    myClone.clsScale = If(IsNothing(.clsScale), Nothing, CSStructure.CloneList(.clsScale).ToArray)
                    myClone.clsSaveInfo = If(.clsSaveInfo Is Nothing, Nothing, .clsSaveInfo.Clone)
                End With

                Return myClone
            End Function
        End Class
#End Region

End Class
