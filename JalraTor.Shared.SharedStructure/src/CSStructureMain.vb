' Holds in-memory records for main-record papers, events and event templates, plus filter and
' search containers, each record class paired with shared builders for SQL text that loads it.
' Each record's Clone builds a new instance and fills nested members from their own Clone, keeping
' Nothing as Nothing. getSqlFieldsString emits the table's own aliased columns,
' getSqlBlockFieldsString adds the columns of optional related blocks, and
' getSqlBlockCompleteJoinString emits the LEFT JOIN for the table followed by
' getSqlBlockJoinString's joins for those blocks. A field builder and its join builder must get
' the same prefix and flags so every alias the SELECT names is joined. dbTableName and
' dbPrimaryFieldName give each record's table and key column.
Partial Public Class CSStructure

#Region "Handling Main Paper"
    Partial Public Class clsMainPaper
        Implements ICloneable

        Public ReadOnly Property InputOk As Boolean
            Get
                Dim blnReturn As Boolean = False

                ' True only when PaperOriginal exists and has at least one element; a Nothing or
                ' zero-length PaperOriginal both yield False.
                If PaperOriginal IsNot Nothing AndAlso
                PaperOriginal.Length > 0 Then
                    blnReturn = True
                End If

                Return blnReturn
            End Get
        End Property

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim NewClone As New clsMainPaper

            NewClone.IdKey = Me.IdKey
            NewClone.MainIdKey = Me.MainIdKey
            NewClone.PaperName = Me.PaperName
            NewClone.PaperDescription = Me.PaperDescription
            ' PaperOriginal goes through its own Clone only when present, since calling Clone on
            ' Nothing would throw; a missing paper stays Nothing in the copy.
            NewClone.PaperOriginal = If(Me.PaperOriginal Is Nothing, Nothing, Me.PaperOriginal.Clone)
            NewClone.URL = Me.URL


            ' Save info is optional on this record, so a Nothing value is carried over as Nothing
            ' instead of being cloned.
            NewClone.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, Me.clsSaveInfo.Clone)


            Return NewClone
        End Function

        ''' <summary>
        ''' Each column is aliased with its table prefix included, e.g. prefix "D" yields
        ''' "D.HptDok_IdKey AS [D.HptDok_IdKey], ", so columns from several joined blocks keep
        ''' distinct names in one result set. Every entry ends with a comma and space, leaving the
        ''' final trailing comma for the caller to handle when closing the SELECT list.
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String, getPaper As Boolean) As String
            Dim sbdSql As New Text.StringBuilder

            sbdSql.Append(prefix & ".HptDok_IdKey AS [" & prefix & ".HptDok_IdKey], ")
            sbdSql.Append(prefix & ".HptDok_HptIdKey AS [" & prefix & ".HptDok_HptIdKey], ")
            sbdSql.Append(prefix & ".HptDok_DokumentName AS [" & prefix & ".HptDok_DokumentName], ")
            sbdSql.Append(prefix & ".HptDok_DokumenBeschreibung AS [" & prefix & ".HptDok_DokumenBeschreibung], ")
            sbdSql.Append(prefix & ".HptDok_URL AS [" & prefix & ".HptDok_URL], ")

            ' The HptDok_Dokument column is only selected on request, so lists can load the names,
            ' descriptions and URLs without that column.
            If getPaper = True Then
                sbdSql.Append(prefix & ".HptDok_Dokument AS [" & prefix & ".HptDok_Dokument], ")
            End If

            Return sbdSql.ToString

        End Function
        ''' <summary>
        ''' Chains the paper columns with the save-info columns under the same prefix; pass
        ''' getSaveInfo here exactly as to getSqlBlockJoinString, because the two builders together
        ''' must match.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(prefix As String,
                                                       tmpGetStandardPapers As Boolean,
                                                       getSaveInfo As Boolean) As String
            Dim sbdSql As New Text.StringBuilder

            sbdSql.Append(getSqlFieldsString(prefix, tmpGetStandardPapers))

            sbdSql.Append(If(getSaveInfo = True, clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return sbdSql.ToString

        End Function
        Public Shared Function getSqlBlockCompleteJoinString(prefix As String, tmpSourceIdField As String, getSaveInfo As Boolean) As String
            Dim sbdSql As New Text.StringBuilder

            ' LEFT JOIN keeps the outer row when no paper matches; putting the LoeschDat IS NULL
            ' test inside ON means rows with LoeschDat set produce NULL columns instead of
            ' removing the outer row.
            sbdSql.Append("LEFT JOIN B_HauptDokument AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".HptDok_HptIdKey AND " & prefix & ".LoeschDat IS NULL ")

            sbdSql.Append(getSqlBlockJoinString(prefix, getSaveInfo))

            Return sbdSql.ToString

        End Function
        ''' <summary>
        ''' With save info requested, joins A_Haupt twice under the aliases prefix &amp; "Neu" and
        ''' prefix &amp; "Ae", matched on NeuHptUserIdKey and AeHptUserIdKey; with prefix "D" this
        ''' reads "LEFT JOIN A_Haupt AS DNeu ON D.NeuHptUserIdKey = DNeu.Hpt_IdKey ...". Without it
        ''' the result is an empty string.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(prefix As String, getSaveInfo As Boolean) As String
            Dim sbdSql As New Text.StringBuilder

            sbdSql.Append(If(getSaveInfo = True, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))

            Return sbdSql.ToString

        End Function

        ''' <summary>
        ''' Declared without an As clause, so both of these properties are typed Object even though
        ''' they return fixed strings.
        ''' </summary>
        Public ReadOnly Property dbTableName
            Get
                Return "B_HauptDokument"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "HptDok_IdKey"
            End Get
        End Property

    End Class
#End Region

#Region "Handling Events"
    ''' <summary>
    ''' Event record marked Serializable; it also implements iKanbanMainInfo, with IdKey and
    ''' MatchCode serving as that interface's members.
    ''' </summary>
    <Serializable> Public Class clsEvent
        Implements ICloneable
        Implements KanBan.iKanbanMainInfo

        ''' <summary>
        ''' Starts at -1 instead of 0 until a key is assigned.
        ''' </summary>
        Public Property IdKey As Long = -1 Implements KanBan.iKanbanMainInfo.IdKey

        Public clsMain As New clsMain
        Public clsEventType As New clsEventType
        Public clsMainAddress_Event As New clsMainAddress
        Public clsCSDate_EventStart As New clsCSDate
        Public clsCSDate_EventEnd As New clsCSDate
        Public EventCosts As Decimal = 0
        Public clsEventReminder As New clsReminderData


        Public Property MatchCode As String = "" Implements KanBan.iKanbanMainInfo.MatchCode


        Public Text As String = ""
        Private _SearchText As String = ""

        Public EventLinkingEventIdKey As Long = -1

        Public CountBriefCase As Long = 0
        Public clsBriefcase As New clsBriefcase
        Public ComHookUp As String = ""
        Public ComArt As enumCti_TypeOfCall
        Public CommunicationGroup As enumCommunicationGroup = enumCommunicationGroup.None

        'Zuordnungen
        Public clsRecordSelection_Distributor() As clsRecordSelection
        ''' <summary>
        ''' Each assignment list may be Nothing; Clone checks each one for Nothing before copying
        ''' it.
        ''' </summary>
        Public clsRecordSelection_CP() As clsRecordSelection
        Public clsRecordSelection_Agent() As clsRecordSelection

        Public clsRecordSelection_Project() As clsRecordSelection
        Public clsRecordSelection_Object() As clsRecordSelection

        Public blnMarked As Boolean = False

        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Turns Text into plain text for searching: whitespace-only text gives "", text starting
        ''' with the "{\rtf1\" header is loaded into a temporary RichTextBox and its trimmed plain
        ''' text returned, and any other text is returned unchanged and untrimmed.
        ''' </summary>
        Public ReadOnly Property SearchText As String
            Get
                Dim strReturn As String = ""

                If Me.Text.Trim.Length = 0 Then
                    strReturn = ""
                Else
                    If Me.Text.StartsWith("{\rtf1\") Then
                        Dim tmpRichTextBox As New System.Windows.Forms.RichTextBox

                        Try
                            ' Assigning malformed RTF can throw; the catch then falls back to the
                            ' raw Text so the getter still returns a value.
                            tmpRichTextBox.Rtf = Me.Text

                            strReturn = tmpRichTextBox.Text.Trim
                        Catch ex As Exception
                            strReturn = Me.Text

                        End Try

                        ' The RichTextBox is disposed after the Try block, so it is released on
                        ' both the success and the failure path.
                        tmpRichTextBox.Dispose()
                        tmpRichTextBox = Nothing
                    Else
                        strReturn = Me.Text

                    End If
                End If

                Return strReturn
            End Get

        End Property

        ''' <summary>
        ''' SearchText1 to SearchText3 split the plain text into fixed 900-character slices,
        ''' together covering at most the first 2700 characters; anything beyond is not exposed.
        ''' Each getter evaluates SearchText again, so RTF text is parsed once per call.
        ''' </summary>
        Public ReadOnly Property SearchText1 As String
            Get
                Dim strSearchText1 As String = ""


                If Me.SearchText.Length = 0 Then
                    strSearchText1 = ""
                Else
                    ' First slice: the first 900 characters, or the whole text when it is shorter.
                    ' For a 2000-character text this is characters 0 to 899.
                    strSearchText1 = If(Me.SearchText.Length > 900, Me.SearchText.Substring(0, 900), Me.SearchText)
                End If

                Return strSearchText1
            End Get

        End Property
        Public ReadOnly Property SearchText2 As String
            Get
                Dim strSearchText2 As String = ""

                If Me.SearchText.Length = 0 Then
                    strSearchText2 = ""
                Else
                    ' Second slice: characters 900 to 1799 when the text is longer than 1800, the
                    ' remainder after 900 when it is between 901 and 1800, otherwise "". For 2000
                    ' characters this is Substring(900, 900); for exactly 900 characters it is
                    ' empty.
                    strSearchText2 = If(Me.SearchText.Length > 1800, Me.SearchText.Substring(900, 900), If(Me.SearchText.Length > 900, Me.SearchText.Substring(900, Me.SearchText.Length - 900), ""))
                End If

                Return strSearchText2
            End Get
        End Property
        Public ReadOnly Property SearchText3 As String
            Get
                Dim strSearchText3 As String = ""

                If Me.SearchText.Length = 0 Then
                    strSearchText3 = ""
                Else
                    ' Third slice follows the same pattern from index 1800: for 2000 characters
                    ' the text is longer than 1800 but not 2700, so this is Substring(1800, 200);
                    ' for 1800 or fewer it is "".
                    strSearchText3 = If(Me.SearchText.Length > 2700, Me.SearchText.Substring(1800, 900), If(Me.SearchText.Length > 1800, Me.SearchText.Substring(1800, Me.SearchText.Length - 1800), ""))
                End If

                Return strSearchText3
            End Get
        End Property


        Public Function Clone() As Object Implements ICloneable.Clone
            Dim NewClone As New clsEvent

            NewClone.IdKey = Me.IdKey

            ' Nested objects are replaced by the results of their own Clone, cast back to their
            ' types; these fields are assumed non-Nothing here, since they start as New instances
            ' and are not checked.
            NewClone.clsMain = CType(Me.clsMain.Clone, clsMain)
            NewClone.clsEventType = CType(Me.clsEventType.Clone, clsEventType)
            NewClone.clsMainAddress_Event = CType(Me.clsMainAddress_Event.Clone, clsMainAddress)
            NewClone.clsCSDate_EventStart = CType(Me.clsCSDate_EventStart.Clone, clsCSDate)
            NewClone.clsCSDate_EventEnd = CType(Me.clsCSDate_EventEnd.Clone, clsCSDate)
            NewClone.EventCosts = Me.EventCosts
            NewClone.clsEventReminder = CType(Me.clsEventReminder.Clone, clsReminderData)

            NewClone.MatchCode = Me.MatchCode
            NewClone.Text = Me.Text

            NewClone.EventLinkingEventIdKey = Me.EventLinkingEventIdKey

            NewClone.CountBriefCase = Me.CountBriefCase
            NewClone.clsBriefcase = CType(Me.clsBriefcase.Clone, clsBriefcase)

            NewClone.ComHookUp = Me.ComHookUp
            NewClone.ComArt = Me.ComArt

            NewClone.CommunicationGroup = Me.CommunicationGroup

            ' Each assignment array goes through CloneList and back to an array; a Nothing array
            ' stays Nothing instead of becoming an empty one.
            NewClone.clsRecordSelection_Distributor = If(Me.clsRecordSelection_Distributor Is Nothing, Nothing, CloneList(Of clsRecordSelection)(Me.clsRecordSelection_Distributor).ToArray)
            NewClone.clsRecordSelection_CP = If(Me.clsRecordSelection_CP Is Nothing, Nothing, CloneList(Of clsRecordSelection)(Me.clsRecordSelection_CP).ToArray)
            NewClone.clsRecordSelection_Agent = If(Me.clsRecordSelection_Agent Is Nothing, Nothing, CloneList(Of clsRecordSelection)(Me.clsRecordSelection_Agent).ToArray)
            NewClone.clsRecordSelection_Project = If(Me.clsRecordSelection_Project Is Nothing, Nothing, CloneList(Of clsRecordSelection)(Me.clsRecordSelection_Project).ToArray)
            NewClone.clsRecordSelection_Object = If(Me.clsRecordSelection_Object Is Nothing, Nothing, CloneList(Of clsRecordSelection)(Me.clsRecordSelection_Object).ToArray)

            NewClone.blnMarked = Me.blnMarked

            NewClone.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, Me.clsSaveInfo.Clone)

            Return NewClone
        End Function

        ''' <summary>
        ''' Lists the event's own columns, each aliased as "[prefix.column]" and followed by a comma
        ''' and space, in the same pattern as the paper block.
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim sbdSql As New Text.StringBuilder

            sbdSql.Append(prefix & ".E_IdKey AS [" & prefix & ".E_IdKey], ")
            sbdSql.Append(prefix & ".E_LinkEIdKey AS [" & prefix & ".E_LinkEIdKey], ")
            sbdSql.Append(prefix & ".E_HptIdKey AS [" & prefix & ".E_HptIdKey], ")
            sbdSql.Append(prefix & ".E_AdrIdKey AS [" & prefix & ".E_AdrIdKey], ")

            sbdSql.Append(prefix & ".E_EArtIdKey AS [" & prefix & ".E_EArtIdKey], ")
            sbdSql.Append(prefix & ".E_Start AS [" & prefix & ".E_Start], ")
            sbdSql.Append(prefix & ".E_Ende AS [" & prefix & ".E_Ende], ")
            sbdSql.Append(prefix & ".E_Titel AS [" & prefix & ".E_Titel], ")
            sbdSql.Append(prefix & ".E_Text AS [" & prefix & ".E_Text], ")


            sbdSql.Append(prefix & ".E_Aufwand AS [" & prefix & ".E_Aufwand], ")

            sbdSql.Append(prefix & ".E_Markierung AS [" & prefix & ".E_Markierung], ")

            sbdSql.Append(prefix & ".E_AutoAnschlussGegenseite AS [" & prefix & ".E_AutoAnschlussGegenseite], ")
            sbdSql.Append(prefix & ".E_AutoArt AS [" & prefix & ".E_AutoArt], ")
            sbdSql.Append(prefix & ".E_AutoKommGrp AS [" & prefix & ".E_AutoKommGrp], ")

            Return sbdSql.ToString

        End Function
        Public Shared Function getSqlBlockFieldsString(prefix As String,
                                                       getMain As Boolean,
                                                       getMainAdditional As Boolean,
                                                       getAddress As Boolean,
                                                       getEventType As Boolean,
                                                       getReminder As Boolean,
                                                       getSaveInfo As Boolean
                                     ) As String
            Dim sbdSql As New Text.StringBuilder

            sbdSql.Append(getSqlFieldsString(prefix))

            ' Adds a correlated count of C_HauptAktenkofferDatei rows linked by HptAktDat_EIdKey
            ' to this event, counting only rows whose LoeschDat is NULL. Its alias CountDocument
            ' carries no prefix, so it has the same name whatever prefix is passed.
            sbdSql.Append("( SELECT COUNT(HptAktDat_IdKey) FROM C_HauptAktenkofferDatei WHERE HptAktDat_EIdKey = " & prefix & ".E_IdKey AND LoeschDat IS NULL ) AS CountDocument, ")

            ' The main block is aliased prefix & "Hpt" (prefix "E" gives "EHpt"), and the single
            ' getMainAdditional flag is passed for all five of its optional parts.
            sbdSql.Append(If(getMain = True, clsMain.getSqlBlockFieldsString(prefix & "Hpt",
                                                                             enumAddressIdentifier.AddressAll,
                                                                             getMainAdditional,
                                                                             getMainAdditional,
                                                                             getMainAdditional,
                                                                             getMainAdditional,
                                                                             getMainAdditional,
                                                                             False,
                                                                             True), ""))

            ' The reminder block uses the fixed alias "SubWv" rather than one derived from prefix,
            ' matching the alias used in getSqlBlockJoinString.
            sbdSql.Append(If(getReminder = True, clsReminderData.getSqlBlockFieldsString("SubWv", True, True, True), ""))

            sbdSql.Append(If(getAddress = True, clsAddress.getSqlBlockFieldsString(prefix & "Adr", enumAddressIdentifier.None, False, False), ""))

            sbdSql.Append(If(getEventType = True, clsEventType.getSqlBlockFieldsString(prefix & "EArt", False), ""))

            sbdSql.Append(If(getSaveInfo = True, clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return sbdSql.ToString

        End Function
        ''' <summary>
        ''' Joins E_Ereignis on tmpSourceIdField = prefix.E_IdKey, then appends the related joins;
        ''' the flags must equal those given to getSqlBlockFieldsString or the SELECT would name
        ''' aliases that were never joined.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(prefix As String,
                                                             tmpSourceIdField As String,
                                                             getMain As Boolean,
                                                             getMainAdditional As Boolean,
                                                             getAddress As Boolean,
                                                             getEventType As Boolean,
                                                             getReminder As Boolean,
                                                             getSaveInfo As Boolean) As String
            Dim sbdSql As New Text.StringBuilder

            sbdSql.Append("LEFT JOIN E_Ereignis AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".E_IdKey AND " & prefix & ".LoeschDat IS NULL ")

            sbdSql.Append(getSqlBlockJoinString(prefix, tmpSourceIdField, getMain, getMainAdditional, getAddress, getEventType, getReminder, getSaveInfo))

            Return sbdSql.ToString

        End Function
        Public Shared Function getSqlBlockJoinString(prefix As String,
                                                     tmpSourceIdField As String,
                                                     getMain As Boolean,
                                                     getMainAdditional As Boolean,
                                                     getAddress As Boolean,
                                                     getEventType As Boolean,
                                                     getReminder As Boolean,
                                                     getSaveInfo As Boolean) As String
            Dim sbdSql As New Text.StringBuilder

            ' Joins the main record through this event's E_HptIdKey, with the same alias and flag
            ' layout used in getSqlBlockFieldsString.
            sbdSql.Append(If(getMain = True, clsMain.getSqlBlockCompleteJoinString(prefix & "Hpt",
                                                                                   prefix & ".E_HptIdKey",
                                                                                   enumAddressIdentifier.AddressAll,
                                                                                   getMainAdditional,
                                                                                   getMainAdditional,
                                                                                   getMainAdditional,
                                                                                   getMainAdditional,
                                                                                   getMainAdditional,
                                                                                   False,
                                                                                   True), ""))

            ' The reminder join receives tmpSourceIdField, the caller's source column, rather than
            ' a column of this event block, together with enumReminderSource.Event.
            sbdSql.Append(If(getReminder = True, clsReminderData.getSqlBlockCompleteJoinString(enumReminderSource.Event, "SubWv", tmpSourceIdField, True, True, True), ""))

            ' The address join is linked through prefix.E_AdrIdKey and aliased prefix & "Adr",
            ' matching the field block.
            sbdSql.Append(If(getAddress = True, clsAddress.getSqlBlockCompleteJoinString(prefix & "Adr", "", prefix & ".E_AdrIdKey", enumAddressIdentifier.None, False, False, True), ""))

            sbdSql.Append(If(getEventType = True, clsEventType.getSqlBlockCompleteJoinString(prefix & "EArt", prefix & ".E_EArtIdKey", False), ""))

            ' Same pair of A_Haupt joins for save info as in the paper block, aliased prefix &
            ' "Neu" and prefix & "Ae".
            sbdSql.Append(If(getSaveInfo = True, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))

            Return sbdSql.ToString

        End Function

        Public ReadOnly Property dbTableName
            Get
                Return "E_Ereignis"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "E_IdKey"
            End Get
        End Property


    End Class
#End Region
#Region "Handling EventTemplate"
    ''' <summary>
    ''' Template for new events, holding a title, text, icon bytes and an event type.
    ''' </summary>
    Public Class clsEventTemplate
        Implements ICloneable

        Public IdKey As Long = -1

        Public clsEventType As New clsEventType

        Public Matchcode As String = ""
        Public Title As String = ""
        Public Text As String = ""
        Public Icon() As Byte = Nothing
        Public clsSaveInfo As clsSaveInfo

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim NewClone As New clsEventTemplate

            NewClone.IdKey = Me.IdKey
            NewClone.clsEventType = CType(Me.clsEventType.Clone, clsEventType)

            NewClone.Matchcode = Me.Matchcode
            NewClone.Title = Me.Title
            NewClone.Text = Me.Text
            ' Icon is assigned by reference, so the clone and the source share one byte array;
            ' changing its bytes through either changes both.
            NewClone.Icon = Me.Icon

            ' Unlike clsEvent, the cloned save info is cast back to clsSaveInfo explicitly.
            NewClone.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, CType(Me.clsSaveInfo.Clone, clsSaveInfo))

            Return NewClone
        End Function

#Region "dbFunctions"

        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim sbdSql As New Text.StringBuilder

            sbdSql.Append(prefix & ".EV_IdKey AS [" & prefix & ".EV_IdKey], ")
            sbdSql.Append(prefix & ".EV_Matchcode AS [" & prefix & ".EV_Matchcode], ")
            sbdSql.Append(prefix & ".EV_EArtIdKey AS [" & prefix & ".EV_EArtIdKey], ")

            sbdSql.Append(prefix & ".EV_Titel AS [" & prefix & ".EV_Titel], ")
            sbdSql.Append(prefix & ".EV_Text AS [" & prefix & ".EV_Text], ")
            sbdSql.Append(prefix & ".EV_Icon AS [" & prefix & ".EV_Icon], ")

            Return sbdSql.ToString

        End Function
        Public Shared Function getSqlBlockFieldsString(prefix As String,
                                                       getSaveInfo As Boolean) As String
            Dim sbdSql As New Text.StringBuilder

            sbdSql.Append(getSqlFieldsString(prefix))

            ' The event type columns are always included here, not behind a flag, so
            ' getSqlBlockJoinString must always supply the prefix & "EArt" join.
            sbdSql.Append(clsEventType.getSqlBlockFieldsString(prefix & "EArt", False))

            sbdSql.Append(If(getSaveInfo = True, clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return sbdSql.ToString

        End Function
        Public Shared Function getSqlBlockCompleteJoinString(prefix As String, tmpSourceIdField As String, getSaveInfo As Boolean) As String
            Dim sbdSql As New Text.StringBuilder

            ' LEFT JOIN on EV_IdKey, with the LoeschDat IS NULL test inside ON, so rows with
            ' LoeschDat set yield NULL template columns instead of removing the outer row.
            sbdSql.Append("LEFT JOIN B_EreignisVorlage AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".EV_IdKey AND " & prefix & ".LoeschDat IS NULL ")

            sbdSql.Append(getSqlBlockJoinString(prefix, getSaveInfo))

            Return sbdSql.ToString

        End Function
        Public Shared Function getSqlBlockJoinString(prefix As String, getSaveInfo As Boolean) As String
            Dim sbdSql As New Text.StringBuilder

            ' Always joins the event type through prefix.EV_EArtIdKey under alias prefix & "EArt",
            ' pairing with the unconditional columns in getSqlBlockFieldsString.
            sbdSql.Append(clsEventType.getSqlBlockCompleteJoinString(prefix & "EArt", prefix & ".EV_EArtIdKey", False))

            sbdSql.Append(If(getSaveInfo = True, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))

            Return sbdSql.ToString

        End Function

        Public ReadOnly Property dbTableName
            Get
                Return "B_EreignisVorlage"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "EV_IdKey"
            End Get
        End Property

#End Region


    End Class
#End Region

#Region "Handling Newsletter Depot + Other"

    ''' <summary>
    ''' Filter settings for the newsletter depot: user and test selections plus a start-date range
    ''' that QueryStartDate switches on.
    ''' </summary>
    Public Class clsSearchFilter_NewsletterDepot
        Public clsSelection_User As New clsSQLSelectDefinition

        Public clsSelection_NewsletterTest As New clsSQLSelectDefinition

        Public QueryStartDate As Boolean = False
        Public clsCSDate_StartDateFrom As New clsCSDate
        Public clsCSDate_StartDateTo As New clsCSDate

    End Class
    ''' <summary>
    ''' Same shape as the newsletter depot filter, with an added SMTPSource that starts as None.
    ''' </summary>
    Public Class clsSearchFilter_MailDepot

        Public SMTPSource As enumMailSource = enumMailSource.None

        Public clsSelection_User As New clsSQLSelectDefinition

        Public clsSelection_MailTest As New clsSQLSelectDefinition

        Public QueryStartDate As Boolean = False
        Public clsCSDate_StartDateFrom As New clsCSDate
        Public clsCSDate_StartDateTo As New clsCSDate

    End Class
    ''' <summary>
    ''' Filter for the document import table: an imported flag, three separate error-state flags,
    ''' and two optional date ranges, each switched on by its own Query flag.
    ''' </summary>
    Public Class clsSearchFilter_IntermediateTableDocumentImport

        Public Imported As Boolean = False

        Public Error_Yes As Boolean = False
        Public Error_No As Boolean = False
        Public Error_Skip As Boolean = False

        Public QueryDocumentStartDate As Boolean = False
        Public clsCSDate_DocumentStartDateFrom As New clsCSDate
        Public clsCSDate_DocumentStartDateTo As New clsCSDate

        Public QueryEditedStartDate As Boolean = False
        Public clsCSDate_EditedStartDateFrom As New clsCSDate
        Public clsCSDate_EditedStartDateTo As New clsCSDate
    End Class


#End Region
#Region "Handling Search"

    ''' <summary>
    ''' Search request built around a term and a main key that starts at -1, with flags for which
    ''' address kinds may match and a workflow filter.
    ''' </summary>
    Public Class clsSearch
        Implements ICloneable

        Public MainIdkey As Long = -1
        Public SearchTerm As String = ""
        Public AllowedVisitorAddress As Boolean = False
        Public AllowedBillingAddress As Boolean = False
        Public AllowedShippingAddress As Boolean = False
        Public AllowedContactPersonAddress As Boolean = False

        Public clsWorkflowUserSearchFilter As New clsWorkflowUserSearchFilter


        Public Function Clone() As Object Implements ICloneable.Clone
            Dim NewClone As New clsSearch

            NewClone.MainIdkey = Me.MainIdkey
            NewClone.SearchTerm = Me.SearchTerm
            NewClone.AllowedVisitorAddress = Me.AllowedVisitorAddress
            NewClone.AllowedBillingAddress = Me.AllowedBillingAddress
            NewClone.AllowedShippingAddress = Me.AllowedShippingAddress

            NewClone.AllowedContactPersonAddress = Me.AllowedContactPersonAddress


            ' The workflow filter is copied through its own Clone, so later changes to the copy's
            ' filter object do not reach this instance.
            NewClone.clsWorkflowUserSearchFilter = CType(Me.clsWorkflowUserSearchFilter.Clone, clsWorkflowUserSearchFilter)

            Return NewClone

        End Function

    End Class
    Partial Public Class clsWorkflowUserSearchFilter
        Implements ICloneable

        ''' <summary>
        ''' Every sub-filter field below starts as a New instance, so none is Nothing on a fresh
        ''' object.
        ''' </summary>
        Public IdKey As Long = -1
        Public MainDisplayKey As enumMainDisplayKey = enumMainDisplayKey.None

        Public SearchGroup As SearchGroup_Enum = SearchGroup_Enum.None

        Public clsWorkflowUserSearchFilterAddress As New clsWorkflowUserSearchFilterAddress
        Public clsWorkflowUserSearchFilterAdditionalInfo As New clsWorkflowUserSearchFilterAdditionalInfo
        Public clsWorkflowUserSearchFilterCustomerAdditionalInfo As New clsWorkflowUserSearchFilterCustomerAdditionalInfo
        Public clsWorkflowUserSearchFilterDistributorAdditionalInfo As New clsWorkflowUserSearchFilterDistributorAdditionalInfo
        Public clsWorkflowUserSearchFilterObjectAdditionalInfo As New clsWorkflowUserSearchFilterObjectAdditionalInfo
        Public clsWorkflowUserSearchFilterBillingAdditionalInfo As New clsWorkflowUserSearchFilterBillingAdditionalInfo
        Public clsWorkflowUserSearchFilterCommunication As New clsWorkflowUserSearchFilterCommunication
        Public clsWorkflowUserSearchFilterEvent As New clsWorkflowUserSearchFilterEvent
        Public clsWorkflowUserSearchFilterReminder As New clsWorkflowUserSearchFilterReminder
        Public clsWorkflowUserSearchFilterDocument As New clsWorkflowUserSearchFilterDocument
        Public clsWorkflowUserSearchFilterCustomerDistributorInfo As New clsWorkflowUserSearchFilterCustomerDistributorInfo
        Public clsWorkflowUserSearchFilterCustomerAgentInfo As New clsWorkflowUserSearchFilterCustomerAgentInfo
        Public clsWorkflowUserSearchFilterCustomerAssociationInfo As New clsWorkflowUserSearchFilterCustomerAssociationInfo
        Public clsWorkflowUserSearchFilterMainAgreement As New clsWorkflowUserSearchFilterMainAgreement
        Public clsWorkflowUserSearchFilterTicket As New clsWorkflowUserSearchFilterTicket
        Public clsWorkflowUserSearchFilterArticle As New clsWorkflowUserSearchFilterArticle
        Public clsWorkflowUserSearchFilterArticleSerialNumber As New clsWorkflowUserSearchFilterArticleSerialNumber

        Public Changed As Boolean = False

    End Class

#End Region


End Class
