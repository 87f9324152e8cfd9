' Builds SQL column lists and LEFT JOIN text for per-customer discount and provision tables, and
' holds in-memory models for customer provisions and article conditions that can be deep-copied.
' For each table, getSqlBlockFieldsString gives the table's own columns plus those of the
' customer, type and note rows under the fixed aliases Hpt, HptArt and Mrk.
' getSqlBlockCompleteJoinString attaches the table to an outer query and then calls
' getSqlBlockJoinString to join those same three aliases. A caller must use the field list and the
' join string together, with the same prefix and the same getSaveInfo value, or the selected
' aliases will not exist. The model classes fill their scale arrays in the constructor, and Clone
' copies each nested object.
Imports JalraTor.[Shared].SharedStructure
Imports System.Text
Imports Newtonsoft.Json
Imports CSStyle

Partial Public Class CSStructure

    Partial Public Class clsMainCustomerSpecialDiscount
        Implements ICloneable


        ''' <summary>
        ''' Returns the discount table's own select list: three foreign keys, an info text, the base
        ''' discount and ten scale levels. Each column is aliased as its qualified name in brackets,
        ''' so prefix "R" yields "R.HptSubHptArtSubRab_Rabatt AS [R.HptSubHptArtSubRab_Rabatt], ".
        ''' Every entry, the last one included, ends with ", ". The caller must therefore follow it
        ''' with more columns or trim it. The prefix is concatenated into SQL text as is.
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim sb As New System.Text.StringBuilder


            sb.Append(prefix & ".HptSubHptArtSubRab_IdKey AS [" & prefix & ".HptSubHptArtSubRab_IdKey], ")
            ' The HptIdKey, HptArtIdKey and MrkIdKey columns are the ones getSqlBlockJoinString
            ' joins on to reach Hpt, HptArt and Mrk.
            sb.Append(prefix & ".HptSubHptArtSubRab_HptIdKey AS [" & prefix & ".HptSubHptArtSubRab_HptIdKey], ")
            sb.Append(prefix & ".HptSubHptArtSubRab_HptArtIdKey AS [" & prefix & ".HptSubHptArtSubRab_HptArtIdKey], ")
            sb.Append(prefix & ".HptSubHptArtSubRab_MrkIdKey AS [" & prefix & ".HptSubHptArtSubRab_MrkIdKey], ")
            sb.Append(prefix & ".HptSubHptArtSubRab_RabattInfo AS [" & prefix & ".HptSubHptArtSubRab_RabattInfo], ")
            sb.Append(prefix & ".HptSubHptArtSubRab_Rabatt AS [" & prefix & ".HptSubHptArtSubRab_Rabatt], ")
            ' Each of the ten scale levels adds three columns in the fixed order Ab, Rabatt, Ok. A
            ' reader of the result sees them in that order.
            sb.Append(prefix & ".HptSubHptArtSubRab_Staffel1Ab AS [" & prefix & ".HptSubHptArtSubRab_Staffel1Ab], ")
            sb.Append(prefix & ".HptSubHptArtSubRab_Staffel1Rabatt AS [" & prefix & ".HptSubHptArtSubRab_Staffel1Rabatt], ")
            sb.Append(prefix & ".HptSubHptArtSubRab_Staffel1Ok AS [" & prefix & ".HptSubHptArtSubRab_Staffel1Ok], ")
            sb.Append(prefix & ".HptSubHptArtSubRab_Staffel2Ab AS [" & prefix & ".HptSubHptArtSubRab_Staffel2Ab], ")
            sb.Append(prefix & ".HptSubHptArtSubRab_Staffel2Rabatt AS [" & prefix & ".HptSubHptArtSubRab_Staffel2Rabatt], ")
            sb.Append(prefix & ".HptSubHptArtSubRab_Staffel2Ok AS [" & prefix & ".HptSubHptArtSubRab_Staffel2Ok], ")
            sb.Append(prefix & ".HptSubHptArtSubRab_Staffel3Ab AS [" & prefix & ".HptSubHptArtSubRab_Staffel3Ab], ")
            sb.Append(prefix & ".HptSubHptArtSubRab_Staffel3Rabatt AS [" & prefix & ".HptSubHptArtSubRab_Staffel3Rabatt], ")
            sb.Append(prefix & ".HptSubHptArtSubRab_Staffel3Ok AS [" & prefix & ".HptSubHptArtSubRab_Staffel3Ok], ")
            sb.Append(prefix & ".HptSubHptArtSubRab_Staffel4Ab AS [" & prefix & ".HptSubHptArtSubRab_Staffel4Ab], ")
            sb.Append(prefix & ".HptSubHptArtSubRab_Staffel4Rabatt AS [" & prefix & ".HptSubHptArtSubRab_Staffel4Rabatt], ")
            sb.Append(prefix & ".HptSubHptArtSubRab_Staffel4Ok AS [" & prefix & ".HptSubHptArtSubRab_Staffel4Ok], ")
            sb.Append(prefix & ".HptSubHptArtSubRab_Staffel5Ab AS [" & prefix & ".HptSubHptArtSubRab_Staffel5Ab], ")
            sb.Append(prefix & ".HptSubHptArtSubRab_Staffel5Rabatt AS [" & prefix & ".HptSubHptArtSubRab_Staffel5Rabatt], ")
            sb.Append(prefix & ".HptSubHptArtSubRab_Staffel5Ok AS [" & prefix & ".HptSubHptArtSubRab_Staffel5Ok], ")
            sb.Append(prefix & ".HptSubHptArtSubRab_Staffel6Ab AS [" & prefix & ".HptSubHptArtSubRab_Staffel6Ab], ")
            sb.Append(prefix & ".HptSubHptArtSubRab_Staffel6Rabatt AS [" & prefix & ".HptSubHptArtSubRab_Staffel6Rabatt], ")
            sb.Append(prefix & ".HptSubHptArtSubRab_Staffel6Ok AS [" & prefix & ".HptSubHptArtSubRab_Staffel6Ok], ")
            sb.Append(prefix & ".HptSubHptArtSubRab_Staffel7Ab AS [" & prefix & ".HptSubHptArtSubRab_Staffel7Ab], ")
            sb.Append(prefix & ".HptSubHptArtSubRab_Staffel7Rabatt AS [" & prefix & ".HptSubHptArtSubRab_Staffel7Rabatt], ")
            sb.Append(prefix & ".HptSubHptArtSubRab_Staffel7Ok AS [" & prefix & ".HptSubHptArtSubRab_Staffel7Ok], ")
            sb.Append(prefix & ".HptSubHptArtSubRab_Staffel8Ab AS [" & prefix & ".HptSubHptArtSubRab_Staffel8Ab], ")
            sb.Append(prefix & ".HptSubHptArtSubRab_Staffel8Rabatt AS [" & prefix & ".HptSubHptArtSubRab_Staffel8Rabatt], ")
            sb.Append(prefix & ".HptSubHptArtSubRab_Staffel8Ok AS [" & prefix & ".HptSubHptArtSubRab_Staffel8Ok], ")
            sb.Append(prefix & ".HptSubHptArtSubRab_Staffel9Ab AS [" & prefix & ".HptSubHptArtSubRab_Staffel9Ab], ")
            sb.Append(prefix & ".HptSubHptArtSubRab_Staffel9Rabatt AS [" & prefix & ".HptSubHptArtSubRab_Staffel9Rabatt], ")
            sb.Append(prefix & ".HptSubHptArtSubRab_Staffel9Ok AS [" & prefix & ".HptSubHptArtSubRab_Staffel9Ok], ")
            sb.Append(prefix & ".HptSubHptArtSubRab_Staffel10Ab AS [" & prefix & ".HptSubHptArtSubRab_Staffel10Ab], ")
            sb.Append(prefix & ".HptSubHptArtSubRab_Staffel10Rabatt AS [" & prefix & ".HptSubHptArtSubRab_Staffel10Rabatt], ")
            sb.Append(prefix & ".HptSubHptArtSubRab_Staffel10Ok AS [" & prefix & ".HptSubHptArtSubRab_Staffel10Ok], ")

            Return sb.ToString
        End Function

        ''' <summary>
        ''' Appends the related customer, type and note columns under the hard-coded aliases Hpt,
        ''' HptArt and Mrk, which match the aliases getSqlBlockJoinString creates. These aliases do
        ''' not depend on prefix, so only one such block can appear in a single query without alias
        ''' clashes.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String
            Dim sb As New System.Text.StringBuilder

            sb.Append(getSqlFieldsString(prefix))
            sb.Append(clsMain.getSqlFieldsString("Hpt"))
            sb.Append(clsMainType.getSqlBlockFieldsString("HptArt", False))
            sb.Append(clsDocumentNote.getSqlBlockFieldsString("Mrk", False))
            ' Save info columns are requested under prefix, the alias of the discount table
            ' itself. With the same flag, getSqlBlockJoinString also joins the user rows prefix
            ' Neu and prefix Ae.
            sb.Append(If(getSaveInfo = True, clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return sb.ToString
        End Function

        ''' <summary>
        ''' Attaches discount rows to an outer query by matching tmpSourceIdField against HptIdKey,
        ''' then appends the related joins. For example, prefix "R" and field "Kd.Hpt_IdKey" give
        ''' "LEFT JOIN B_HauptSubHauptArtSubRabatt AS R ON Kd.Hpt_IdKey =
        ''' R.HptSubHptArtSubRab_HptIdKey AND R.LoeschDat IS NULL ". A source row with no discount
        ''' rows still appears once, with null discount columns. A source row with three discount
        ''' rows appears three times.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(prefix As String,
                                                             tmpSourceIdField As String,
                                                             getSaveInfo As Boolean) As String
            Dim sb As New System.Text.StringBuilder

            ' The LoeschDat test sits in the ON clause rather than a WHERE clause. An outer row
            ' whose discounts all have LoeschDat set is therefore kept with null columns instead
            ' of being dropped.
            sb.Append("LEFT JOIN B_HauptSubHauptArtSubRabatt AS " & prefix & " " &
            "ON " & tmpSourceIdField & " = " & prefix & ".HptSubHptArtSubRab_HptIdKey " &
            "AND " & prefix & ".LoeschDat IS NULL ")
            sb.Append(getSqlBlockJoinString(prefix, getSaveInfo))

            Return sb.ToString
        End Function

        ''' <summary>
        ''' Joins the rows named by the discount row's three foreign keys. This text refers to
        ''' prefix columns, so it must come after the join that defines prefix. The flag arguments
        ''' are handed to the clsMain and clsMainType join builders exactly as written.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(prefix As String,
                                                     getSaveInfo As Boolean) As String
            Dim sb As New System.Text.StringBuilder

            ' The customer join uses HptIdKey, the same column the outer join matched. So Hpt
            ' resolves to the customer the discount row belongs to.
            sb.Append(clsMain.getSqlBlockCompleteJoinString("Hpt", prefix & ".HptSubHptArtSubRab_HptIdKey", enumAddressIdentifier.None, False, False, False, False, False, False, False))
            sb.Append(clsMainType.getSqlBlockCompleteJoinString("HptArt", prefix & ".HptSubHptArtSubRab_HptArtIdKey", False, False, False, False, False, False, False, True, False))
            sb.Append(clsDocumentNote.getSqlBlockCompleteJoinString("Mrk", prefix & ".HptSubHptArtSubRab_MrkIdKey", False))
            ' With getSaveInfo, A_Haupt is joined twice, on NeuHptUserIdKey and on AeHptUserIdKey,
            ' skipping deleted rows. Prefix "R" gives the aliases RNeu and RAe. When the flag is
            ' False, nothing is appended.
            sb.Append(If(getSaveInfo = True, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL " &
                 "LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))

            Return sb.ToString
        End Function

        ''' <summary>
        ''' Names the same table that getSqlBlockCompleteJoinString joins. The property has no
        ''' declared type, so callers receive it as Object.
        ''' </summary>
        ReadOnly Property dbTableName
            Get
                Return "B_HauptSubHauptArtSubRabatt"
            End Get
        End Property
        ''' <summary>
        ''' This is the key column that getSqlFieldsString selects first.
        ''' </summary>
        ReadOnly Property dbPrimaryFieldName
            Get
                Return "HptSubHptArtSubRab_IdKey"
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Holds one provision rule for a customer, limited by a type and a note. It carries base
    ''' provision values for a first and a second agent, plus a scale array. Its SQL helpers mirror
    ''' those of the discount class, but for the provision table.
    ''' </summary>
    Public Class clsMainCustomerSpecialProvision
        Implements ICloneable

        Public IdKey As Long = -1
        Public clsMain_Customer As New clsMain 'Kunde, der bei den Vorgängen erkannt wurde

        Public clsMainType As New clsMainType 'z.B. ArtikelTyp "Bordüre"
        Public clsDocumentNote As New clsDocumentNote 'z.B. ArtikelHersteller "Wanda"

        Public Info As String = ""

        ''' <summary>
        ''' New instances start with the Agency source until a caller sets another one.
        ''' </summary>
        Public enumProvisionSource As enumProvisionSource = enumProvisionSource.Agency
        Public Provision0 As Decimal = 0
        Public Provision0_Agent2 As Decimal = 0

        ''' <summary>
        ''' The declaration clsScale(10) gives indices 0 to 10, which is eleven elements. The
        ''' constructor fills every one of them.
        ''' </summary>
        Public clsScale(10) As clsScale

        ''' <summary>
        ''' This field is Nothing until a caller assigns it. Clone keeps that null instead of
        ''' creating an object.
        ''' </summary>
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Puts a fresh clsScale into every slot, so callers can write to clsScale(n) directly.
        ''' With Length 11, n runs from 0 to 10.
        ''' </summary>
        Public Sub New()
            For n As Int16 = 0 To clsScale.Length - 1
                clsScale(n) = New clsScale
            Next
        End Sub

        ''' <summary>
        ''' Produces a copy whose nested objects come from their own Clone calls, so changing the
        ''' copy's customer, type or note leaves the original untouched. Clone returns Object, and
        ''' these assignments rely on implicit narrowing conversion.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim x As New clsMainCustomerSpecialProvision

            x.IdKey = Me.IdKey
            ' These three Clone calls require the fields not to be Nothing. Only clsScale and
            ' clsSaveInfo are checked for null.
            x.clsMain_Customer = Me.clsMain_Customer.Clone
            x.clsMainType = Me.clsMainType.Clone
            x.clsDocumentNote = Me.clsDocumentNote.Clone
            x.Info = Me.Info
            x.enumProvisionSource = Me.enumProvisionSource
            x.Provision0 = Me.Provision0
            x.Provision0_Agent2 = Me.Provision0_Agent2
            ' The scale array is passed through CloneList and rebuilt with ToArray, so the copy
            ' gets its own array instance. This replaces the array the constructor of x had
            ' already filled.
            x.clsScale = If(Me.clsScale Is Nothing, Nothing, CloneList(Of clsScale)(Me.clsScale).ToArray)
            x.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, Me.clsSaveInfo.Clone)

            Return x
        End Function

        ''' <summary>
        ''' Returns the provision table's select list. It holds the keys, ProvisionArt, the info
        ''' text, the base provision and ten scale triples, followed by a second block of Vt2
        ''' columns. As with the discount list, every entry ends with ", ".
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim sb As New System.Text.StringBuilder

            sb.Append(prefix & ".HptSubHptArtSubProv_IdKey AS [" & prefix & ".HptSubHptArtSubProv_IdKey], ")
            sb.Append(prefix & ".HptSubHptArtSubProv_HptIdKey AS [" & prefix & ".HptSubHptArtSubProv_HptIdKey], ")
            sb.Append(prefix & ".HptSubHptArtSubProv_HptArtIdKey AS [" & prefix & ".HptSubHptArtSubProv_HptArtIdKey], ")
            sb.Append(prefix & ".HptSubHptArtSubProv_MrkIdKey AS [" & prefix & ".HptSubHptArtSubProv_MrkIdKey], ")
            sb.Append(prefix & ".HptSubHptArtSubProv_ProvisionArt AS [" & prefix & ".HptSubHptArtSubProv_ProvisionArt], ")
            sb.Append(prefix & ".HptSubHptArtSubProv_ProvisionInfo AS [" & prefix & ".HptSubHptArtSubProv_ProvisionInfo], ")
            sb.Append(prefix & ".HptSubHptArtSubProv_Provision AS [" & prefix & ".HptSubHptArtSubProv_Provision], ")
            sb.Append(prefix & ".HptSubHptArtSubProv_Staffel1Ab AS [" & prefix & ".HptSubHptArtSubProv_Staffel1Ab], ")
            sb.Append(prefix & ".HptSubHptArtSubProv_Staffel1Provision AS [" & prefix & ".HptSubHptArtSubProv_Staffel1Provision], ")
            sb.Append(prefix & ".HptSubHptArtSubProv_Staffel1Ok AS [" & prefix & ".HptSubHptArtSubProv_Staffel1Ok], ")
            sb.Append(prefix & ".HptSubHptArtSubProv_Staffel2Ab AS [" & prefix & ".HptSubHptArtSubProv_Staffel2Ab], ")
            sb.Append(prefix & ".HptSubHptArtSubProv_Staffel2Provision AS [" & prefix & ".HptSubHptArtSubProv_Staffel2Provision], ")
            sb.Append(prefix & ".HptSubHptArtSubProv_Staffel2Ok AS [" & prefix & ".HptSubHptArtSubProv_Staffel2Ok], ")
            sb.Append(prefix & ".HptSubHptArtSubProv_Staffel3Ab AS [" & prefix & ".HptSubHptArtSubProv_Staffel3Ab], ")
            sb.Append(prefix & ".HptSubHptArtSubProv_Staffel3Provision AS [" & prefix & ".HptSubHptArtSubProv_Staffel3Provision], ")
            sb.Append(prefix & ".HptSubHptArtSubProv_Staffel3Ok AS [" & prefix & ".HptSubHptArtSubProv_Staffel3Ok], ")
            sb.Append(prefix & ".HptSubHptArtSubProv_Staffel4Ab AS [" & prefix & ".HptSubHptArtSubProv_Staffel4Ab], ")
            sb.Append(prefix & ".HptSubHptArtSubProv_Staffel4Provision AS [" & prefix & ".HptSubHptArtSubProv_Staffel4Provision], ")
            sb.Append(prefix & ".HptSubHptArtSubProv_Staffel4Ok AS [" & prefix & ".HptSubHptArtSubProv_Staffel4Ok], ")
            sb.Append(prefix & ".HptSubHptArtSubProv_Staffel5Ab AS [" & prefix & ".HptSubHptArtSubProv_Staffel5Ab], ")
            sb.Append(prefix & ".HptSubHptArtSubProv_Staffel5Provision AS [" & prefix & ".HptSubHptArtSubProv_Staffel5Provision], ")
            sb.Append(prefix & ".HptSubHptArtSubProv_Staffel5Ok AS [" & prefix & ".HptSubHptArtSubProv_Staffel5Ok], ")
            sb.Append(prefix & ".HptSubHptArtSubProv_Staffel6Ab AS [" & prefix & ".HptSubHptArtSubProv_Staffel6Ab], ")
            sb.Append(prefix & ".HptSubHptArtSubProv_Staffel6Provision AS [" & prefix & ".HptSubHptArtSubProv_Staffel6Provision], ")
            sb.Append(prefix & ".HptSubHptArtSubProv_Staffel6Ok AS [" & prefix & ".HptSubHptArtSubProv_Staffel6Ok], ")
            sb.Append(prefix & ".HptSubHptArtSubProv_Staffel7Ab AS [" & prefix & ".HptSubHptArtSubProv_Staffel7Ab], ")
            sb.Append(prefix & ".HptSubHptArtSubProv_Staffel7Provision AS [" & prefix & ".HptSubHptArtSubProv_Staffel7Provision], ")
            sb.Append(prefix & ".HptSubHptArtSubProv_Staffel7Ok AS [" & prefix & ".HptSubHptArtSubProv_Staffel7Ok], ")
            sb.Append(prefix & ".HptSubHptArtSubProv_Staffel8Ab AS [" & prefix & ".HptSubHptArtSubProv_Staffel8Ab], ")
            sb.Append(prefix & ".HptSubHptArtSubProv_Staffel8Provision AS [" & prefix & ".HptSubHptArtSubProv_Staffel8Provision], ")
            sb.Append(prefix & ".HptSubHptArtSubProv_Staffel8Ok AS [" & prefix & ".HptSubHptArtSubProv_Staffel8Ok], ")
            sb.Append(prefix & ".HptSubHptArtSubProv_Staffel9Ab AS [" & prefix & ".HptSubHptArtSubProv_Staffel9Ab], ")
            sb.Append(prefix & ".HptSubHptArtSubProv_Staffel9Provision AS [" & prefix & ".HptSubHptArtSubProv_Staffel9Provision], ")
            sb.Append(prefix & ".HptSubHptArtSubProv_Staffel9Ok AS [" & prefix & ".HptSubHptArtSubProv_Staffel9Ok], ")
            sb.Append(prefix & ".HptSubHptArtSubProv_Staffel10Ab AS [" & prefix & ".HptSubHptArtSubProv_Staffel10Ab], ")
            sb.Append(prefix & ".HptSubHptArtSubProv_Staffel10Provision AS [" & prefix & ".HptSubHptArtSubProv_Staffel10Provision], ")
            sb.Append(prefix & ".HptSubHptArtSubProv_Staffel10Ok AS [" & prefix & ".HptSubHptArtSubProv_Staffel10Ok], ")

            ' The Vt2 block has one base column and one column per scale level. There are no
            ' separate Ab or Ok columns for it.
            sb.Append(prefix & ".HptSubHptArtSubProv_ProvisionVt2 AS [" & prefix & ".HptSubHptArtSubProv_ProvisionVt2], ")
            sb.Append(prefix & ".HptSubHptArtSubProv_Staffel1ProvisionVt2 AS [" & prefix & ".HptSubHptArtSubProv_Staffel1ProvisionVt2], ")
            sb.Append(prefix & ".HptSubHptArtSubProv_Staffel2ProvisionVt2 AS [" & prefix & ".HptSubHptArtSubProv_Staffel2ProvisionVt2], ")
            sb.Append(prefix & ".HptSubHptArtSubProv_Staffel3ProvisionVt2 AS [" & prefix & ".HptSubHptArtSubProv_Staffel3ProvisionVt2], ")
            sb.Append(prefix & ".HptSubHptArtSubProv_Staffel4ProvisionVt2 AS [" & prefix & ".HptSubHptArtSubProv_Staffel4ProvisionVt2], ")
            sb.Append(prefix & ".HptSubHptArtSubProv_Staffel5ProvisionVt2 AS [" & prefix & ".HptSubHptArtSubProv_Staffel5ProvisionVt2], ")
            sb.Append(prefix & ".HptSubHptArtSubProv_Staffel6ProvisionVt2 AS [" & prefix & ".HptSubHptArtSubProv_Staffel6ProvisionVt2], ")
            sb.Append(prefix & ".HptSubHptArtSubProv_Staffel7ProvisionVt2 AS [" & prefix & ".HptSubHptArtSubProv_Staffel7ProvisionVt2], ")
            sb.Append(prefix & ".HptSubHptArtSubProv_Staffel8ProvisionVt2 AS [" & prefix & ".HptSubHptArtSubProv_Staffel8ProvisionVt2], ")
            sb.Append(prefix & ".HptSubHptArtSubProv_Staffel9ProvisionVt2 AS [" & prefix & ".HptSubHptArtSubProv_Staffel9ProvisionVt2], ")
            sb.Append(prefix & ".HptSubHptArtSubProv_Staffel10ProvisionVt2 AS [" & prefix & ".HptSubHptArtSubProv_Staffel10ProvisionVt2], ")


            Return sb.ToString
        End Function

        ''' <summary>
        ''' Works like the discount version. It uses the provision columns plus the same Hpt, HptArt
        ''' and Mrk aliases, so it carries the same one-block-per-query limit.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String
            Dim sb As New System.Text.StringBuilder

            sb.Append(getSqlFieldsString(prefix))
            sb.Append(clsMain.getSqlFieldsString("Hpt"))
            sb.Append(clsMainType.getSqlBlockFieldsString("HptArt", False))
            sb.Append(clsDocumentNote.getSqlBlockFieldsString("Mrk", False))
            sb.Append(If(getSaveInfo = True, clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return sb.ToString
        End Function

        ''' <summary>
        ''' Matches tmpSourceIdField against the provision table's HptIdKey. Rows with LoeschDat set
        ''' are excluded inside the ON clause, so the outer row survives even when it has no active
        ''' provision.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(prefix As String,
                                                             tmpSourceIdField As String,
                                                             getSaveInfo As Boolean) As String
            Dim sb As New System.Text.StringBuilder

            sb.Append("LEFT JOIN B_HauptSubHauptArtSubProvision AS " & prefix & " " &
            "ON " & tmpSourceIdField & " = " & prefix & ".HptSubHptArtSubProv_HptIdKey " &
            "AND " & prefix & ".LoeschDat IS NULL ")
            sb.Append(getSqlBlockJoinString(prefix, getSaveInfo))

            Return sb.ToString
        End Function

        Public Shared Function getSqlBlockJoinString(prefix As String,
                                                     getSaveInfo As Boolean) As String
            Dim sb As New System.Text.StringBuilder

            ' Each join reads a foreign key of the provision row under prefix, so it is only valid
            ' after the provision table join.
            sb.Append(clsMain.getSqlBlockCompleteJoinString("Hpt", prefix & ".HptSubHptArtSubProv_HptIdKey", enumAddressIdentifier.None, False, False, False, False, False, False, False))
            sb.Append(clsMainType.getSqlBlockCompleteJoinString("HptArt", prefix & ".HptSubHptArtSubProv_HptArtIdKey", False, False, False, False, False, False, False, True, False))
            sb.Append(clsDocumentNote.getSqlBlockCompleteJoinString("Mrk", prefix & ".HptSubHptArtSubProv_MrkIdKey", False))
            ' With getSaveInfo, the user rows are joined under prefix Neu and prefix Ae, the same
            ' way the discount class does it.
            sb.Append(If(getSaveInfo = True, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL " &
                 "LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))

            Return sb.ToString
        End Function

        ''' <summary>
        ''' Names the table that getSqlBlockCompleteJoinString joins. It is returned as Object.
        ''' </summary>
        ReadOnly Property dbTableName
            Get
                Return "B_HauptSubHauptArtSubProvision"
            End Get
        End Property
        ''' <summary>
        ''' This is the first column getSqlFieldsString selects.
        ''' </summary>
        ReadOnly Property dbPrimaryFieldName
            Get
                Return "HptSubHptArtSubProv_IdKey"
            End Get
        End Property

    End Class

    Partial Public Class clsMainCustomerSpecialCondition
        Implements ICloneable

        Public IdKey As Long = -1
        Public clsMain_Customer As New clsMain 'Kunde, der bei den Vorgängen erkannt wurde
        ''' <summary>
        ''' A condition is tied to a single article, not to the type and note scoping the other two
        ''' classes use.
        ''' </summary>
        Public clsArticle As New clsArticle 'z.B. ArtNr "753"

        'Kunde-Artikel-Zusatzfelder
        Public CustomerArtDescription1 As String = ""
        Public CustomerArtDescription2 As String = ""
        Public CustomerArtDescription3 As String = ""
        Public CustomerArtDescription4 As String = ""
        Public CustomerArtDescription5 As String = ""
        Public CustomerArtNumber As String = ""
        Public CustomerArtCode As String = ""
        ''' <summary>
        ''' New instances start with the type None.
        ''' </summary>
        Public enumSpecialConditionType As enumSpecialConditionType = enumSpecialConditionType.None
        ''' <summary>
        ''' This array also has eleven elements, indices 0 to 10, and the constructor fills every
        ''' one.
        ''' </summary>
        Public clsScale(10) As clsScale
        ''' <summary>
        ''' This field is created with the instance. Clone calls its Clone without a null check, so
        ''' it must not be set to Nothing.
        ''' </summary>
        Public clsDateOfExpiry As New clsCSDate

        Public Info As String = ""

        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Fills each of the eleven scale slots with a new clsScale.
        ''' </summary>
        Public Sub New()
            For n As Int16 = 0 To clsScale.Length - 1
                clsScale(n) = New clsScale
            Next
        End Sub

        ''' <summary>
        ''' Copies the strings, the enum value and the key directly, and produces the nested objects
        ''' through their own Clone calls. Assigning those Object results relies on implicit
        ''' conversion.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim x As New clsMainCustomerSpecialCondition

            x.IdKey = IdKey
            x.clsMain_Customer = Me.clsMain_Customer.Clone
            x.clsArticle = Me.clsArticle.Clone
            x.CustomerArtDescription1 = Me.CustomerArtDescription1
            x.CustomerArtDescription2 = Me.CustomerArtDescription2
            x.CustomerArtDescription3 = Me.CustomerArtDescription3
            x.CustomerArtDescription4 = Me.CustomerArtDescription4
            x.CustomerArtDescription5 = Me.CustomerArtDescription5
            x.CustomerArtNumber = Me.CustomerArtNumber
            x.CustomerArtCode = Me.CustomerArtCode
            x.enumSpecialConditionType = Me.enumSpecialConditionType
            ' The copy gets a new array built from CloneList, replacing the one its constructor
            ' created. If the source array is Nothing, the copy's array becomes Nothing as well.
            x.clsScale = If(Me.clsScale Is Nothing, Nothing, CloneList(Of clsScale)(Me.clsScale).ToArray)
            x.Info = Me.Info
            x.clsDateOfExpiry = Me.clsDateOfExpiry.Clone
            ' A missing save info stays Nothing in the copy.
            x.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, Me.clsSaveInfo.Clone)

            Return x
        End Function

    End Class
End Class
