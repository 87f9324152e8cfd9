' Plain data holders for mail and memo templates, selections with their address and article links,
' holiday groups, special days, and newsletter black list, white list and depot entries, all
' nested in CSStructure. Every class implements ICloneable by copying its fields into a new
' instance, cloning nested class-typed members, and cloning clsSaveInfo only when it is set. Six
' of the classes also offer shared helpers that build SQL text from a caller-chosen table alias:
' getSqlFieldsString and getSqlBlockFieldsString produce SELECT column lists, and
' getSqlBlockCompleteJoinString or getSqlBlockJoinString produce matching LEFT JOIN clauses. A
' query stays consistent only when a class's column and join helpers get the same alias and the
' same getSaveInfo flag, because the columns refer to the aliases that the joins introduce. The
' dbTableName and dbPrimaryFieldName properties report each class's table and key column.
Option Strict Off
Option Explicit On

Imports System.Drawing

Partial Public Class CSStructure

    Partial Public Class clsMailTemplate
        Implements ICloneable

        Public IdKey As Int64 = -1
        ''' <summary>
        ''' Created with New so that Clone can call clsEventType.Clone without a null check. If a
        ''' caller sets this field to Nothing, Clone throws. Its columns and join use the alias
        ''' prefix followed by "EArt".
        ''' </summary>
        Public clsEventType As New clsEventType
        Public Property MatchCode As String = ""
        Public Subject As String = ""
        Public LongText_html As String = ""
        Public LongText_txt As String = ""
        ''' <summary>
        ''' There is no initializer, so a new template holds the enum's zero value.
        ''' clsNewsletterDepot, by contrast, starts at Normal explicitly.
        ''' </summary>
        Public Priority As enumMailPriority

        Public Type As enumMailType = enumMailType.None
        Public onlyText As Boolean = False
        Public Receipt As Boolean = False
        Public Description As String = ""
        ''' <summary>
        ''' Left as Nothing until assigned. Clone assigns the same array reference, so the copy and
        ''' the original share one byte buffer.
        ''' </summary>
        Public Icon As Byte()
        Public clsBriefcase As New clsBriefcase
        ''' <summary>
        ''' Unlike the other nested members this one starts as Nothing, which is why Clone checks it
        ''' before cloning.
        ''' </summary>
        Public clsSaveInfo As clsSaveInfo

        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim tmpObj As New clsMailTemplate
            tmpObj.IdKey = IdKey
            ' Clone returns Object. Assigning it to the typed field needs the implicit narrowing
            ' that Option Strict Off allows.
            tmpObj.clsEventType = clsEventType.Clone
            tmpObj.MatchCode = MatchCode
            tmpObj.Subject = Subject
            tmpObj.LongText_html = LongText_html
            tmpObj.LongText_txt = LongText_txt
            tmpObj.Priority = Priority
            tmpObj.Type = Type
            tmpObj.onlyText = onlyText
            tmpObj.Receipt = Receipt
            tmpObj.Description = Description
            ' Arrays are reference types, so this shares the icon bytes. Writing into the copy's
            ' array also changes the original's, but assigning a new array to either one does not.
            tmpObj.Icon = Icon
            tmpObj.clsBriefcase = Me.clsBriefcase.Clone
            ' A Nothing save info stays Nothing in the copy, so no NullReferenceException is
            ' raised for templates that were never saved.
            tmpObj.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, Me.clsSaveInfo.Clone)
            Return tmpObj
        End Function


        ''' <summary>
        ''' Each column is aliased with a bracketed name that keeps the table alias and the dot, so
        ''' columns from several joined tables stay distinct in the result. With prefix "MT", the
        ''' first entry reads "MT.MailTxt_IdKey AS [MT.MailTxt_IdKey], ". The string ends with ", ",
        ''' so the caller must append more columns or trim it before FROM.
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal tmpPrefixNoPoint As String) As String
            Dim str As New System.Text.StringBuilder
            str.Append(tmpPrefixNoPoint & ".MailTxt_IdKey AS [" & tmpPrefixNoPoint & ".MailTxt_IdKey], ")
            str.Append(tmpPrefixNoPoint & ".MailTxt_EArtIdKey AS [" & tmpPrefixNoPoint & ".MailTxt_EArtIdKey], ")
            str.Append(tmpPrefixNoPoint & ".MailTxt_MatchCode AS [" & tmpPrefixNoPoint & ".MailTxt_MatchCode], ")
            str.Append(tmpPrefixNoPoint & ".MailTxt_Betreff AS [" & tmpPrefixNoPoint & ".MailTxt_Betreff], ")
            str.Append(tmpPrefixNoPoint & ".MailTxt_HtmlText AS [" & tmpPrefixNoPoint & ".MailTxt_HtmlText], ")
            str.Append(tmpPrefixNoPoint & ".MailTxt_Text AS [" & tmpPrefixNoPoint & ".MailTxt_Text], ")
            str.Append(tmpPrefixNoPoint & ".MailTxt_Prioritaet AS [" & tmpPrefixNoPoint & ".MailTxt_Prioritaet], ")
            str.Append(tmpPrefixNoPoint & ".MailTxt_Type AS [" & tmpPrefixNoPoint & ".MailTxt_Type], ")
            str.Append(tmpPrefixNoPoint & ".MailTxt_Beschreibung AS [" & tmpPrefixNoPoint & ".MailTxt_Beschreibung], ")
            str.Append(tmpPrefixNoPoint & ".MailTxt_NurText AS [" & tmpPrefixNoPoint & ".MailTxt_NurText], ")
            str.Append(tmpPrefixNoPoint & ".MailTxt_Empfangsbestaetigung AS [" & tmpPrefixNoPoint & ".MailTxt_Empfangsbestaetigung], ")
            str.Append(tmpPrefixNoPoint & ".MailTxt_Icon AS [" & tmpPrefixNoPoint & ".MailTxt_Icon], ")
            Return str.ToString
        End Function

        ''' <summary>
        ''' The columns come in this order: the template columns, the event type columns under alias
        ''' prefix &amp; "EArt" (without their save info), and then the save-info columns when
        ''' requested. With prefix "MT", the event type columns use alias "MTEArt", which is the
        ''' alias getSqlBlockJoinString creates, so the same prefix must go to both.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(ByVal tmpPrefixNoPoint As String, ByVal getSaveInfo As Boolean) As String
            Dim str As New System.Text.StringBuilder
            str.Append(getSqlFieldsString(tmpPrefixNoPoint))
            str.Append(clsEventType.getSqlBlockFieldsString(tmpPrefixNoPoint & "EArt", False))
            ' The save-info columns are qualified with the template's own prefix. Pass the same
            ' getSaveInfo to the join helper so the joined aliases match.
            str.Append((If(getSaveInfo, clsSaveInfo.getSqlFieldsString(tmpPrefixNoPoint), "")))
            Return str.ToString()
        End Function

        ''' <summary>
        ''' tmpSourceIdField is a fully qualified column of the outer query that holds a template
        ''' key, e.g. "S.MailId". With prefix "MT" this yields "LEFT JOIN A_MailText AS MT ON
        ''' S.MailId = MT.MailTxt_IdKey AND MT.LoeschDat IS NULL ", followed by the block joins.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(ByVal tmpPrefixNoPoint As String, ByVal tmpSourceIdField As String, ByVal getSaveInfo As Boolean) As String
            Dim str As New System.Text.StringBuilder
            ' The LoeschDat test sits in the ON clause rather than in WHERE. A template with
            ' LoeschDat set therefore leaves the outer row in place with NULL template columns
            ' instead of removing that row.
            str.Append("LEFT JOIN A_MailText AS " & tmpPrefixNoPoint & " ON " & tmpSourceIdField & " = " & tmpPrefixNoPoint & ".MailTxt_IdKey AND " & tmpPrefixNoPoint & ".LoeschDat IS NULL ")
            str.Append(clsMailTemplate.getSqlBlockJoinString(tmpPrefixNoPoint, getSaveInfo))
            Return str.ToString()
        End Function
        ''' <summary>
        ''' Adds the joins that hang off an already-joined template alias. The event type join is
        ''' added whatever getSaveInfo says, which matches getSqlBlockFieldsString adding the event
        ''' type columns unconditionally.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(ByVal tmpPrefixNoPoint As String, ByVal getSaveInfo As Boolean) As String
            Dim str As New System.Text.StringBuilder
            ' The alias is prefix & "EArt", joined on the template's event type key column. False
            ' keeps the event type's save-info joins out, mirroring the False passed in
            ' getSqlBlockFieldsString.
            str.Append(clsEventType.getSqlBlockCompleteJoinString(tmpPrefixNoPoint & "EArt", tmpPrefixNoPoint & ".MailTxT_EArtIdKey", False))
            If getSaveInfo = True Then
                ' Joins A_Haupt twice, under aliases prefix & "Neu" and prefix & "Ae", through the
                ' row's NeuHptUserIdKey and AeHptUserIdKey columns. Each fragment ends with a
                ' space so that the next fragment can be appended directly.
                str.Append((If(getSaveInfo, "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Neu ON " & tmpPrefixNoPoint & ".NeuHptUserIdKey = " & tmpPrefixNoPoint & "Neu.Hpt_IdKey AND " & tmpPrefixNoPoint & "Neu.LoeschDat IS NULL " & "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Ae ON " & tmpPrefixNoPoint & ".AeHptUserIdKey = " & tmpPrefixNoPoint & "Ae.Hpt_IdKey AND " & tmpPrefixNoPoint & "Ae.LoeschDat IS NULL ", "")))
            End If
            Return str.ToString()
        End Function

        ''' <summary>
        ''' Declared without an As clause, so the property is typed Object, which Option Strict Off
        ''' permits. It is an instance member even though the value is constant.
        ''' </summary>
        Public ReadOnly Property dbTableName
            Get
                Return "A_MailText"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "MailTxt_IdKey"
            End Get
        End Property

    End Class


    ''' <summary>
    ''' The memo template counterpart of clsMailTemplate, with no nested event type, so its SQL
    ''' helpers involve only its own table and the optional save-info joins.
    ''' </summary>
    Public Class clsMemoTemplate
        Implements ICloneable

        Public IdKey As Int64 = -1
        Public MatchCode As String = ""
        Public Text As String = ""
        ''' <summary>
        ''' Shared by reference between a memo template and its clone, as in the other classes.
        ''' </summary>
        Public Icon As Byte()
        Public clsSaveInfo As clsSaveInfo

        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim tmpObj As New clsMemoTemplate
            tmpObj.IdKey = IdKey
            tmpObj.MatchCode = MatchCode
            tmpObj.Text = Text
            tmpObj.Icon = Icon
            ' Same guard as in the mail template: the copy's clsSaveInfo stays Nothing when the
            ' original has none.
            tmpObj.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, Me.clsSaveInfo.Clone)
            Return tmpObj
        End Function


        ''' <summary>
        ''' Produces four aliased columns, each ending in ", ". With prefix "MV" the text begins
        ''' "MV.MemoV_IdKey AS [MV.MemoV_IdKey], ".
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal tmpPrefixNoPoint As String) As String
            Dim str As New System.Text.StringBuilder
            str.Append(tmpPrefixNoPoint & ".MemoV_IdKey AS [" & tmpPrefixNoPoint & ".MemoV_IdKey], ")
            str.Append(tmpPrefixNoPoint & ".MemoV_Matchcode AS [" & tmpPrefixNoPoint & ".MemoV_Matchcode], ")
            str.Append(tmpPrefixNoPoint & ".MemoV_Text AS [" & tmpPrefixNoPoint & ".MemoV_Text], ")
            str.Append(tmpPrefixNoPoint & ".MemoV_Icon AS [" & tmpPrefixNoPoint & ".MemoV_Icon], ")
            Return str.ToString
        End Function

        Public Shared Function getSqlBlockFieldsString(ByVal tmpPrefixNoPoint As String, ByVal getSaveInfo As Boolean) As String
            Dim str As New System.Text.StringBuilder
            str.Append(getSqlFieldsString(tmpPrefixNoPoint))
            ' When getSaveInfo is False nothing is appended, and the column list ends after
            ' MemoV_Icon.
            str.Append((If(getSaveInfo, clsSaveInfo.getSqlFieldsString(tmpPrefixNoPoint), "")))
            Return str.ToString()
        End Function

        Public Shared Function getSqlBlockCompleteJoinString(ByVal tmpPrefixNoPoint As String, ByVal tmpSourceIdField As String, ByVal getSaveInfo As Boolean) As String
            Dim str As New System.Text.StringBuilder
            ' Joins A_MemoVorlage on the caller's source key. Rows with LoeschDat set fail the ON
            ' condition and yield NULL columns rather than dropping the outer row.
            str.Append("LEFT JOIN A_MemoVorlage AS " & tmpPrefixNoPoint & " ON " & tmpSourceIdField & " = " & tmpPrefixNoPoint & ".MemoV_IdKey AND " & tmpPrefixNoPoint & ".LoeschDat IS NULL ")
            ' getSqlBlockJoinString returns an empty string when getSaveInfo is False, so the
            ' output with and without this check is the same.
            If getSaveInfo = True Then
                str.Append(clsMemoTemplate.getSqlBlockJoinString(tmpPrefixNoPoint, getSaveInfo))
            End If
            Return str.ToString()
        End Function
        Public Shared Function getSqlBlockJoinString(ByVal tmpPrefixNoPoint As String, ByVal getSaveInfo As Boolean) As String
            Dim str As New System.Text.StringBuilder
            ' Creates aliases prefix & "Neu" and prefix & "Ae" over A_Haupt, or returns "" when
            ' getSaveInfo is False.
            str.Append((If(getSaveInfo, "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Neu ON " & tmpPrefixNoPoint & ".NeuHptUserIdKey = " & tmpPrefixNoPoint & "Neu.Hpt_IdKey AND " & tmpPrefixNoPoint & "Neu.LoeschDat IS NULL " & "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Ae ON " & tmpPrefixNoPoint & ".AeHptUserIdKey = " & tmpPrefixNoPoint & "Ae.Hpt_IdKey AND " & tmpPrefixNoPoint & "Ae.LoeschDat IS NULL ", "")))
            Return str.ToString()
        End Function

        Public ReadOnly Property dbTableName
            Get
                Return "A_MemoVorlage"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "MemoV_IdKey"
            End Get
        End Property

    End Class

    ''' <summary>
    ''' 28.01.2010 new Sel_KngVb, Sel_KngObj
    ''' </summary>
    Public Class clsSelection
        Implements ICloneable

        Public IdKey As Int64 = -1
        Public Matchcode As String = ""
        Public Icon As Byte()
        ''' <summary>
        ''' Created with New so that Clone can clone it directly. Setting it to Nothing makes Clone
        ''' throw.
        ''' </summary>
        Public clsMainDisplayKeyActive As New clsMainDisplayKeyActive
        Public Selected As Boolean
        Public clsSaveInfo As clsSaveInfo
        ''' <summary>
        ''' Returns Matchcode, so anything that renders a selection through ToString shows its match
        ''' code, and Nothing if Matchcode was set to Nothing.
        ''' </summary>
        Public Overrides Function ToString() As String
            Return Matchcode
        End Function
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpObj As New clsSelection
            tmpObj.IdKey = IdKey
            tmpObj.Matchcode = Matchcode
            tmpObj.Icon = Icon
            ' Cloned, so flag changes on the copy do not reach the original. Selected is a value
            ' type and is copied by assignment.
            tmpObj.clsMainDisplayKeyActive = clsMainDisplayKeyActive.Clone
            tmpObj.Selected = Selected
            tmpObj.clsSaveInfo = (If(clsSaveInfo Is Nothing, Nothing, clsSaveInfo.Clone))
            Return tmpObj
        End Function

        ''' <summary>
        ''' Same contract as the other column builders, but the parameter is named prefix. It lists
        ''' the key, Sel_Selektion, the Sel_Kng* columns and the icon, each aliased with the prefix
        ''' and ending in ", ".
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal prefix As String) As String
            Dim str As New System.Text.StringBuilder
            str.Append(prefix & ".Sel_IdKey AS [" & prefix & ".Sel_IdKey], ")
            str.Append(prefix & ".Sel_Selektion AS [" & prefix & ".Sel_Selektion], ")
            str.Append(prefix & ".Sel_KngKd AS [" & prefix & ".Sel_KngKd], ")
            str.Append(prefix & ".Sel_KngLf AS [" & prefix & ".Sel_KngLf], ")
            str.Append(prefix & ".Sel_KngVt AS [" & prefix & ".Sel_KngVt], ")
            str.Append(prefix & ".Sel_KngVb AS [" & prefix & ".Sel_KngVb], ")
            str.Append(prefix & ".Sel_KngUser AS [" & prefix & ".Sel_KngUser], ")
            str.Append(prefix & ".Sel_KngHst AS [" & prefix & ".Sel_KngHst], ")
            str.Append(prefix & ".Sel_KngObj AS [" & prefix & ".Sel_KngObj], ")
            str.Append(prefix & ".Sel_KngArt AS [" & prefix & ".Sel_KngArt], ")
            str.Append(prefix & ".Sel_Icon AS [" & prefix & ".Sel_Icon], ")
            Return str.ToString
        End Function

        Public Shared Function getSqlBlockFieldsString(ByVal tmpPrefixNoPoint As String, ByVal getSaveInfo As Boolean) As String
            Dim str As New System.Text.StringBuilder
            str.Append(getSqlFieldsString(tmpPrefixNoPoint))
            str.Append((If(getSaveInfo, clsSaveInfo.getSqlFieldsString(tmpPrefixNoPoint), "")))
            Return str.ToString()
        End Function

        Public Shared Function getSqlBlockCompleteJoinString(ByVal tmpPrefixNoPoint As String, ByVal tmpSourceIdField As String, ByVal getSaveInfo As Boolean) As String
            Dim str As New System.Text.StringBuilder
            ' Joins A_Selektion under the given alias. The soft-delete test in ON keeps the outer
            ' row when the selection has LoeschDat set.
            str.Append("LEFT JOIN A_Selektion AS " & tmpPrefixNoPoint & " ON " & tmpSourceIdField & " = " & tmpPrefixNoPoint & ".Sel_IdKey AND " & tmpPrefixNoPoint & ".LoeschDat IS NULL ")
            If getSaveInfo = True Then
                str.Append(clsSelection.getSqlBlockJoinString(tmpPrefixNoPoint, getSaveInfo))
            End If
            Return str.ToString()
        End Function
        Public Shared Function getSqlBlockJoinString(ByVal tmpPrefixNoPoint As String, ByVal getSaveInfo As Boolean) As String
            Dim str As New System.Text.StringBuilder
            ' Adds the two A_Haupt joins for save info only when getSaveInfo is True; otherwise
            ' the result is "".
            str.Append((If(getSaveInfo, "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Neu ON " & tmpPrefixNoPoint & ".NeuHptUserIdKey = " & tmpPrefixNoPoint & "Neu.Hpt_IdKey AND " & tmpPrefixNoPoint & "Neu.LoeschDat IS NULL " & "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Ae ON " & tmpPrefixNoPoint & ".AeHptUserIdKey = " & tmpPrefixNoPoint & "Ae.Hpt_IdKey AND " & tmpPrefixNoPoint & "Ae.LoeschDat IS NULL ", "")))
            Return str.ToString()
        End Function

        Public ReadOnly Property dbTableName
            Get
                Return "A_Selektion"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "Sel_IdKey"
            End Get
        End Property

    End Class


    ''' <summary>
    ''' Pairs an address key with a full clsSelection object and maps to C_AdresseSubSelektion. It
    ''' has no SQL helpers here.
    ''' </summary>
    Public Class clsAddressSelection
        Implements ICloneable

        Public IdKey As Int64 = -1
        Public AddressIdKey As Int64 = -1
        ''' <summary>
        ''' Created with New so that Clone can clone it without a check. Clone throws if a caller
        ''' sets it to Nothing.
        ''' </summary>
        Public clsSelection As New clsSelection
        Public clsSaveInfo As clsSaveInfo

        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim tmpObj As New clsAddressSelection
            tmpObj.IdKey = IdKey
            tmpObj.AddressIdKey = AddressIdKey
            ' Cloning the selection gives the copy its own selection object, so edits to one do
            ' not show in the other.
            tmpObj.clsSelection = clsSelection.Clone
            tmpObj.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, Me.clsSaveInfo.Clone)
            Return tmpObj
        End Function


        Public ReadOnly Property dbTableName
            Get
                Return "C_AdresseSubSelektion"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "AdrSubSel_IdKey"
            End Get
        End Property

    End Class


    ''' <summary>
    ''' The article counterpart of clsAddressSelection, pairing ArticleIdKey with a cloned
    ''' clsSelection and mapping to C_ArtikelSubSelektion.
    ''' </summary>
    Public Class clsArticleSelection
        Implements ICloneable

        Public IdKey As Int64 = -1
        Public ArticleIdKey As Int64 = -1
        Public clsSelection As New clsSelection
        Public clsSaveInfo As clsSaveInfo

        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim tmpObj As New clsArticleSelection
            tmpObj.IdKey = IdKey
            tmpObj.ArticleIdKey = ArticleIdKey
            ' Deep-copies the selection. As in the address variant, clsSelection must not be
            ' Nothing here.
            tmpObj.clsSelection = clsSelection.Clone
            tmpObj.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, Me.clsSaveInfo.Clone)
            Return tmpObj
        End Function


        Public ReadOnly Property dbTableName
            Get
                Return "C_ArtikelSubSelektion"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "ArtSubSel_IdKey"
            End Get
        End Property

    End Class


    Public Class clsHolidayGroup
        Implements ICloneable

        Public IdKey As Int64 = -1
        Public Matchcode As String = ""
        Public HolidayType As enumSpecialDayType = enumSpecialDayType.None
        Public ConfirmationAdmin As Boolean = False
        Public InputAdmin As Boolean = False
        Public HolidayCalculation As Boolean = False
        ''' <summary>
        ''' Nullable, so Nothing can mean that no background colour is set. Color is a structure, so
        ''' Clone copies the value itself.
        ''' </summary>
        Public Backcolor As Color? = Nothing
        Public Fontcolor As Color? = Nothing
        Public ColorList As Boolean = False
        Public ColorMeeting As Boolean = False
        Public Icon As Byte()
        Public clsSaveInfo As clsSaveInfo

        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim tmpObj As New clsHolidayGroup
            tmpObj.IdKey = IdKey
            tmpObj.Matchcode = Matchcode
            tmpObj.HolidayType = HolidayType
            tmpObj.ConfirmationAdmin = ConfirmationAdmin
            tmpObj.InputAdmin = InputAdmin
            tmpObj.HolidayCalculation = HolidayCalculation
            tmpObj.Backcolor = Backcolor
            tmpObj.Fontcolor = Fontcolor
            tmpObj.ColorList = ColorList
            tmpObj.ColorMeeting = ColorMeeting
            tmpObj.Icon = Icon
            tmpObj.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, Me.clsSaveInfo.Clone)
            Return tmpObj
        End Function


        ''' <summary>
        ''' Lists eleven aliased SonGrp_ columns, each ending in ", ". With prefix "SG" the first is
        ''' "SG.SonGrp_IdKey AS [SG.SonGrp_IdKey], ".
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal tmpPrefixNoPoint As String) As String
            Dim str As New System.Text.StringBuilder
            str.Append(tmpPrefixNoPoint & ".SonGrp_IdKey AS [" & tmpPrefixNoPoint & ".SonGrp_IdKey], ")
            str.Append(tmpPrefixNoPoint & ".SonGrp_SondertagGruppe AS [" & tmpPrefixNoPoint & ".SonGrp_SondertagGruppe], ")
            str.Append(tmpPrefixNoPoint & ".SonGrp_Art AS [" & tmpPrefixNoPoint & ".SonGrp_Art], ")
            str.Append(tmpPrefixNoPoint & ".SonGrp_GenehmigungsPflichtig AS [" & tmpPrefixNoPoint & ".SonGrp_GenehmigungsPflichtig], ")
            str.Append(tmpPrefixNoPoint & ".SonGrp_AdminPflichtig AS [" & tmpPrefixNoPoint & ".SonGrp_AdminPflichtig], ")
            str.Append(tmpPrefixNoPoint & ".SonGrp_UrlaubBerechnung AS [" & tmpPrefixNoPoint & ".SonGrp_UrlaubBerechnung], ")
            str.Append(tmpPrefixNoPoint & ".SonGrp_HintergrundFarbe AS [" & tmpPrefixNoPoint & ".SonGrp_HintergrundFarbe], ")
            str.Append(tmpPrefixNoPoint & ".SonGrp_SchriftFarbe AS [" & tmpPrefixNoPoint & ".SonGrp_SchriftFarbe], ")
            str.Append(tmpPrefixNoPoint & ".SonGrp_FarbeVerwendenBeiTermin AS [" & tmpPrefixNoPoint & ".SonGrp_FarbeVerwendenBeiTermin], ")
            str.Append(tmpPrefixNoPoint & ".SonGrp_FarbeVerwendenBeiAuflistung AS [" & tmpPrefixNoPoint & ".SonGrp_FarbeVerwendenBeiAuflistung], ")
            str.Append(tmpPrefixNoPoint & ".SonGrp_Icon AS [" & tmpPrefixNoPoint & ".SonGrp_Icon], ")
            Return str.ToString
        End Function

        Public Shared Function getSqlBlockFieldsString(ByVal tmpPrefixNoPoint As String, ByVal getSaveInfo As Boolean) As String
            Dim str As New System.Text.StringBuilder
            str.Append(getSqlFieldsString(tmpPrefixNoPoint))
            str.Append((If(getSaveInfo, clsSaveInfo.getSqlFieldsString(tmpPrefixNoPoint), "")))
            Return str.ToString()
        End Function

        ''' <summary>
        ''' Unlike the memo and selection variants, this always appends getSqlBlockJoinString, which
        ''' contributes nothing when getSaveInfo is False. The output is the same either way.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(ByVal prefix As String, ByVal tmpSourceIdField As String, ByVal getSaveInfo As Boolean) As String
            Dim str As New System.Text.StringBuilder
            ' Joins A_SondertagGruppe on tmpSourceIdField. The LoeschDat test in ON keeps the
            ' outer row with NULL group columns when the group row has LoeschDat set.
            str.Append("LEFT JOIN A_SondertagGruppe AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".SonGrp_IdKey AND " & prefix & ".LoeschDat IS NULL ")
            str.Append(clsHolidayGroup.getSqlBlockJoinString(prefix, getSaveInfo))
            Return str.ToString()
        End Function
        Public Shared Function getSqlBlockJoinString(ByVal tmpPrefixNoPoint As String, ByVal getSaveInfo As Boolean) As String
            Dim str As New System.Text.StringBuilder
            ' Adds the A_Haupt joins under aliases prefix & "Neu" and prefix & "Ae" only when
            ' getSaveInfo is True.
            str.Append((If(getSaveInfo, "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Neu ON " & tmpPrefixNoPoint & ".NeuHptUserIdKey = " & tmpPrefixNoPoint & "Neu.Hpt_IdKey AND " & tmpPrefixNoPoint & "Neu.LoeschDat IS NULL " & "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Ae ON " & tmpPrefixNoPoint & ".AeHptUserIdKey = " & tmpPrefixNoPoint & "Ae.Hpt_IdKey AND " & tmpPrefixNoPoint & "Ae.LoeschDat IS NULL ", "")))
            Return str.ToString()
        End Function

        Public ReadOnly Property dbTableName
            Get
                Return "A_SondertagGruppe"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "SonGrp_IdKey"
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Holds a named special day with its holiday group and a from/till period, and maps to
    ''' B_Sondertag. It offers no SQL helpers here.
    ''' </summary>
    Public Class clsSpecialDay
        Implements ICloneable

        Public IdKey As Int64 = -1
        ''' <summary>
        ''' Created with New and deep-copied by Clone, so a special day's group can be changed on a
        ''' clone without touching the original.
        ''' </summary>
        Public clsHolidayGroup As New clsHolidayGroup
        Public Holiday As String = ""
        ''' <summary>
        ''' Both period dates are created with New and cloned by Clone, so neither may be Nothing
        ''' when Clone runs.
        ''' </summary>
        Public clsCSDate_PeriodFrom As New clsCSDate
        Public clsCSDate_PeriodTill As New clsCSDate
        ''' <summary>
        ''' Stored as Int64 starting at 0, unlike the nullable Color fields of clsHolidayGroup.
        ''' </summary>
        Public Color As Int64 = 0
        Public Icon As Byte()
        Public clsSaveInfo As clsSaveInfo

        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim tmpObj As New clsSpecialDay
            tmpObj.IdKey = IdKey
            tmpObj.clsHolidayGroup = clsHolidayGroup.Clone
            tmpObj.Holiday = Holiday
            ' Cloned rather than shared, so changing a date on the copy leaves the original's
            ' period as it was.
            tmpObj.clsCSDate_PeriodFrom = clsCSDate_PeriodFrom.Clone
            tmpObj.clsCSDate_PeriodTill = clsCSDate_PeriodTill.Clone
            tmpObj.Color = Color
            tmpObj.Icon = Icon
            tmpObj.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, Me.clsSaveInfo.Clone)
            Return tmpObj
        End Function


        Public ReadOnly Property dbTableName
            Get
                Return "B_Sondertag"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "Son_IdKey"
            End Get
        End Property

    End Class


    ''' <summary>
    ''' Holds a mail address with info text and maps to A_NewsletterBlackListe. There is no
    ''' CompleteJoin helper, so callers write the join to this table themselves and append
    ''' getSqlBlockJoinString under the same alias.
    ''' </summary>
    Public Class clsNewsletterBlackList
        Implements ICloneable

        Public IdKey As Int64 = -1
        Public MailAddress As String = ""
        Public Info As String = ""
        Public clsSaveInfo As clsSaveInfo

        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim tmpObj As New clsNewsletterBlackList
            tmpObj.IdKey = IdKey
            tmpObj.MailAddress = MailAddress
            tmpObj.Info = Info
            tmpObj.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, Me.clsSaveInfo.Clone)
            Return tmpObj
        End Function


        ''' <summary>
        ''' Returns three aliased columns ending in ", ". With prefix "BL" the first is
        ''' "BL.NltBckLst_IdKey AS [BL.NltBckLst_IdKey], ".
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal tmpPrefixNoPoint As String) As String
            Dim str As New System.Text.StringBuilder
            str.Append(tmpPrefixNoPoint & ".NltBckLst_IdKey AS [" & tmpPrefixNoPoint & ".NltBckLst_IdKey], ")
            str.Append(tmpPrefixNoPoint & ".NltBckLst_Email AS [" & tmpPrefixNoPoint & ".NltBckLst_Email], ")
            str.Append(tmpPrefixNoPoint & ".NltBckLst_Info AS [" & tmpPrefixNoPoint & ".NltBckLst_Info], ")
            Return str.ToString
        End Function

        Public Shared Function getSqlBlockFieldsString(ByVal tmpPrefixNoPoint As String, ByVal getSaveInfo As Boolean) As String
            Dim str As New System.Text.StringBuilder
            str.Append(getSqlFieldsString(tmpPrefixNoPoint))
            str.Append((If(getSaveInfo, clsSaveInfo.getSqlFieldsString(tmpPrefixNoPoint), "")))
            Return str.ToString()
        End Function

        Public Shared Function getSqlBlockJoinString(ByVal tmpPrefixNoPoint As String, ByVal getSaveInfo As Boolean) As String
            Dim str As New System.Text.StringBuilder
            ' Adds the two A_Haupt save-info joins under aliases prefix & "Neu" and prefix & "Ae"
            ' only when getSaveInfo is True; otherwise it returns "".
            str.Append((If(getSaveInfo, "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Neu ON " & tmpPrefixNoPoint & ".NeuHptUserIdKey = " & tmpPrefixNoPoint & "Neu.Hpt_IdKey AND " & tmpPrefixNoPoint & "Neu.LoeschDat IS NULL " & "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Ae ON " & tmpPrefixNoPoint & ".AeHptUserIdKey = " & tmpPrefixNoPoint & "Ae.Hpt_IdKey AND " & tmpPrefixNoPoint & "Ae.LoeschDat IS NULL ", "")))
            Return str.ToString()
        End Function

        Public ReadOnly Property dbTableName
            Get
                Return "A_NewsletterBlackListe"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "NltBckLst_IdKey"
            End Get
        End Property

    End Class


    ''' <summary>
    ''' Same shape as clsNewsletterBlackList but mapped to A_NewsletterWhiteListe with NltWhtLst_
    ''' columns. Callers again join the table itself before appending getSqlBlockJoinString.
    ''' </summary>
    Public Class clsNewsletterWhiteList
        Implements ICloneable

        Public IdKey As Int64 = -1
        Public MailAddress As String = ""
        Public Info As String = ""
        Public clsSaveInfo As clsSaveInfo

        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim tmpObj As New clsNewsletterWhiteList
            tmpObj.IdKey = IdKey
            tmpObj.MailAddress = MailAddress
            tmpObj.Info = Info
            tmpObj.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, Me.clsSaveInfo.Clone)
            Return tmpObj
        End Function


        ''' <summary>
        ''' Three aliased columns, each ending in ", ", so the caller must follow them with more
        ''' columns or trim the final comma.
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal tmpPrefixNoPoint As String) As String
            Dim str As New System.Text.StringBuilder
            str.Append(tmpPrefixNoPoint & ".NltWhtLst_IdKey AS [" & tmpPrefixNoPoint & ".NltWhtLst_IdKey], ")
            str.Append(tmpPrefixNoPoint & ".NltWhtLst_Email AS [" & tmpPrefixNoPoint & ".NltWhtLst_Email], ")
            str.Append(tmpPrefixNoPoint & ".NltWhtLst_Info AS [" & tmpPrefixNoPoint & ".NltWhtLst_Info], ")
            Return str.ToString
        End Function

        Public Shared Function getSqlBlockFieldsString(ByVal tmpPrefixNoPoint As String, ByVal getSaveInfo As Boolean) As String
            Dim str As New System.Text.StringBuilder
            str.Append(getSqlFieldsString(tmpPrefixNoPoint))
            str.Append((If(getSaveInfo, clsSaveInfo.getSqlFieldsString(tmpPrefixNoPoint), "")))
            Return str.ToString()
        End Function

        Public Shared Function getSqlBlockJoinString(ByVal tmpPrefixNoPoint As String, ByVal getSaveInfo As Boolean) As String
            Dim str As New System.Text.StringBuilder
            ' Returns the A_Haupt save-info joins when getSaveInfo is True, and "" otherwise.
            str.Append((If(getSaveInfo, "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Neu ON " & tmpPrefixNoPoint & ".NeuHptUserIdKey = " & tmpPrefixNoPoint & "Neu.Hpt_IdKey AND " & tmpPrefixNoPoint & "Neu.LoeschDat IS NULL " & "LEFT JOIN A_Haupt AS " & tmpPrefixNoPoint & "Ae ON " & tmpPrefixNoPoint & ".AeHptUserIdKey = " & tmpPrefixNoPoint & "Ae.Hpt_IdKey AND " & tmpPrefixNoPoint & "Ae.LoeschDat IS NULL ", "")))
            Return str.ToString()
        End Function

        Public ReadOnly Property dbTableName
            Get
                Return "A_NewsletterWhiteListe"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "NltWhtLst_IdKey"
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Holds a stored newsletter with its text, dates, a user and that user's contact and signature
    ''' strings, and maps to A_NewsletterAblage. It has no clsSaveInfo and no SQL helpers.
    ''' </summary>
    Public Class clsNewsletterDepot
        Implements ICloneable
        Public IdKey As Int64 = -1
        ''' <summary>
        ''' Created with New and cloned by Clone, which therefore throws if a caller sets it to
        ''' Nothing.
        ''' </summary>
        Public clsMain_User As New clsMain
        Public Title As String = ""
        Public IsHtmlText As Boolean = False
        Public Text As String = ""
        ''' <summary>
        ''' Both dates start as new clsCSDate objects and are cloned, so the copy's dates can change
        ''' independently.
        ''' </summary>
        Public clsCSDate_AdjustedAt As New clsCSDate
        Public clsCSDate_StartFrom As New clsCSDate
        Public User_Salutation As String = ""
        Public User_Title As String = ""
        Public User_Firstname As String = ""
        Public User_Lastname As String = ""
        Public User_Phone As String = ""
        Public User_Fax As String = ""
        Public User_Mail As String = ""
        Public User_SignatureTag As String = ""
        Public TestMail As Boolean = False
        Public Priority As enumMailPriority = enumMailPriority.Normal
        Public Filter As enumMailFilter = enumMailFilter.None
        ''' <summary>
        ''' SubjectCount is an Integer while AddressCount is Int64. Clone copies both as plain
        ''' values.
        ''' </summary>
        Public SubjectCount As Integer = 0
        Public AddressCount As Int64 = 0
        ''' <summary>
        ''' Copies every field of the depot entry. Nested objects are cloned, and strings, Booleans,
        ''' enums and counts are assigned directly.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpObj As New clsNewsletterDepot
            tmpObj.IdKey = Me.IdKey
            tmpObj.clsMain_User = Me.clsMain_User.Clone
            tmpObj.Title = Me.Title
            tmpObj.IsHtmlText = Me.IsHtmlText
            tmpObj.Text = Me.Text
            tmpObj.clsCSDate_AdjustedAt = Me.clsCSDate_AdjustedAt.Clone
            tmpObj.clsCSDate_StartFrom = Me.clsCSDate_StartFrom.Clone
            tmpObj.User_Salutation = Me.User_Salutation
            tmpObj.User_Title = Me.User_Title
            tmpObj.User_Firstname = Me.User_Firstname
            tmpObj.User_Lastname = Me.User_Lastname
            tmpObj.User_Phone = Me.User_Phone
            tmpObj.User_Fax = Me.User_Fax
            tmpObj.User_Mail = Me.User_Mail
            tmpObj.User_SignatureTag = Me.User_SignatureTag
            tmpObj.TestMail = Me.TestMail
            tmpObj.Priority = Me.Priority
            tmpObj.Filter = Me.Filter
            tmpObj.SubjectCount = Me.SubjectCount
            tmpObj.AddressCount = Me.AddressCount
            Return tmpObj
        End Function

        Public ReadOnly Property dbTableName
            Get
                Return "A_NewsletterAblage"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "NltAblg_IdKey"
            End Get
        End Property
    End Class

End Class
