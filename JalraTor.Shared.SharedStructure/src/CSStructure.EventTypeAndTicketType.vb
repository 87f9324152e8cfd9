' Defines row classes for event types, ticket types, means of production, work steps and kanban
' boards, and has each class build the SQL text that loads its own table. Each class pairs a Clone
' that copies its values with shared functions that return column-list and LEFT JOIN fragments for
' a caller-supplied table alias. The column list and the joins must be built with the same alias,
' because every selected column is renamed to "alias.Column". Several classes also expose their
' data through KanBan or table-settings interfaces so other code can use them without knowing the
' concrete type.
Imports System.Text
Imports System.Drawing.Image
Imports System.Drawing
Imports Newtonsoft.Json.Converters
Imports Newtonsoft.Json
Imports System.ComponentModel

Partial Public Class CSStructure

#Region "Detailed structures"

    Partial Public Class clsEventType
        Implements ICloneable
        Implements KanBan.iKanbanCategory

        ''' <summary>
        ''' Backing fields for the interface properties below; none has an initial value, so a new
        ''' instance reports IdKey 0 and Nothing for the strings until they are set.
        ''' </summary>
        Private _IdKey As Long
        Private _EventType As String
        Private _BackgroundColor As String
        Private _ForegroundColor As String

        ''' <summary>
        ''' Reads and writes _IdKey directly, so setting it through iKanbanCategory and through this
        ''' class changes the same value.
        ''' </summary>
        Property IdKey As Long Implements KanBan.iKanbanCategory.IdKey
            Get
                Return _IdKey
            End Get
            Set(value As Long)
                _IdKey = value
            End Set
        End Property
        ''' <summary>
        ''' The KanBan match code is kept in _EventType, so MatchCode and the event-type text are
        ''' one value.
        ''' </summary>
        Property MatchCode As String Implements KanBan.iKanbanCategory.MatchCode
            Get
                Return _EventType
            End Get
            Set(value As String)
                _EventType = value
            End Set
        End Property

        ''' <summary>
        ''' Typed view over BackgroundColor: the getter parses the stored text on every read and
        ''' keeps no separate colour state.
        ''' </summary>
        Public Property Backcolor As Color?
            Get
                ' Nothing, empty or whitespace text yields Nothing rather than a parse error; any
                ' other text goes to ColorConverter, which accepts forms such as "Red" or
                ' "#FF0000" and throws if it cannot parse the text.
                If Not String.IsNullOrWhiteSpace(BackgroundColor) Then
                    Dim tmpConverter As ColorConverter = New ColorConverter()
                    Return CType(tmpConverter.ConvertFromString(BackgroundColor), Color)
                End If
                Return Nothing
            End Get
            Set(value As Color?)
                ' The setter only rewrites the string, so Backcolor and BackgroundColor never
                ' drift apart.
                BackgroundColor = ColorToHexString(value)
            End Set
        End Property
        ''' <summary>
        ''' Text form of the background colour; the iKanbanCategory interface and the Backcolor
        ''' property both read and write this same string.
        ''' </summary>
        Property BackgroundColor As String Implements KanBan.iKanbanCategory.BackgroundColor
            Get
                Return _BackgroundColor
            End Get
            Set(value As String)
                _BackgroundColor = value
            End Set
        End Property
        ''' <summary>
        ''' Same pattern as Backcolor, parsed from ForegroundColor on each read.
        ''' </summary>
        Public Property Fontcolor As Color?
            Get
                If Not String.IsNullOrWhiteSpace(ForegroundColor) Then
                    Dim tmpConverter As ColorConverter = New ColorConverter()
                    Return CType(tmpConverter.ConvertFromString(ForegroundColor), Color)
                End If
                Return Nothing
            End Get
            Set(value As Color?)
                ' Writes back through ForegroundColor so the interface sees the change.
                ForegroundColor = ColorToHexString(value)
            End Set
        End Property
        ''' <summary>
        ''' Text form of the font colour, shared with Fontcolor the same way BackgroundColor is
        ''' shared with Backcolor.
        ''' </summary>
        Property ForegroundColor As String Implements KanBan.iKanbanCategory.ForegroundColor
            Get
                Return _ForegroundColor
            End Get
            Set(value As String)
                _ForegroundColor = value
            End Set
        End Property

        ''' <summary>
        ''' Text rendering shows only the match code, which is Nothing until MatchCode is set.
        ''' </summary>
        Public Overrides Function ToString() As String
            Return MatchCode
        End Function

        ''' <summary>
        ''' Builds a new instance and copies each value one by one; value types and strings behave
        ''' as independent copies, while Icon is an array, so the clone and the original share one
        ''' byte array.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpClone As New clsEventType()

            tmpClone.IdKey = IdKey
            tmpClone.MatchCode = MatchCode
            tmpClone.ExpenditureOfTime = ExpenditureOfTime
            tmpClone.EventCosts = EventCosts
            tmpClone.ContactEvaluation = ContactEvaluation
            tmpClone.NormalDisplayInBriefCase = NormalDisplayInBriefCase
            tmpClone.SeparateDisplayInBriefCase = SeparateDisplayInBriefCase
            tmpClone.BackgroundColor = BackgroundColor
            tmpClone.ForegroundColor = ForegroundColor
            tmpClone.ColorEventTypeList = ColorEventTypeList
            tmpClone.ColorEventList = ColorEventList
            tmpClone.ColorMeeting = ColorMeeting
            tmpClone.ColorMailTemplate = ColorMailTemplate
            tmpClone.VisitForMORE = VisitForMORE
            tmpClone.ConfirmationMailaddressMORE = ConfirmationMailaddressMORE
            tmpClone.CRMActive = CRMActive
            tmpClone.CRMEditable = CRMEditable
            tmpClone.Icon = Icon
            ' Save info is the only member cloned deeply; a missing one stays Nothing instead of
            ' throwing.
            tmpClone.clsSaveInfo = If(clsSaveInfo Is Nothing, Nothing, CType(clsSaveInfo.Clone(), clsSaveInfo))

            Return tmpClone
        End Function


        ''' <summary>
        ''' Returns the column list for A_EreignisArt under the alias prefix; with prefix "EA" the
        ''' first entry is "EA.EArt_IdKey As [EA.EArt_IdKey], ".
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim tmpStringBuilder As New System.Text.StringBuilder
            ' Each entry ends in ", ", including the last one, so the caller must follow with more
            ' columns or trim the final comma before FROM.
            tmpStringBuilder.Append(prefix & ".EArt_IdKey As [" & prefix & ".EArt_IdKey], ")
            tmpStringBuilder.Append(prefix & ".EArt_Art As [" & prefix & ".EArt_Art], ")
            tmpStringBuilder.Append(prefix & ".EArt_ZeitaufwandPauschal As [" & prefix & ".EArt_ZeitaufwandPauschal], ")
            tmpStringBuilder.Append(prefix & ".EArt_FinanzAufwandPauschal As [" & prefix & ".EArt_FinanzAufwandPauschal], ")
            tmpStringBuilder.Append(prefix & ".EArt_KontaktWertung As [" & prefix & ".EArt_KontaktWertung], ")
            tmpStringBuilder.Append(prefix & ".EArt_HintergrundFarbe As [" & prefix & ".EArt_HintergrundFarbe], ")
            tmpStringBuilder.Append(prefix & ".EArt_SchriftFarbe As [" & prefix & ".EArt_SchriftFarbe], ")
            tmpStringBuilder.Append(prefix & ".EArt_FarbeVerwendenBeiTermin As [" & prefix & ".EArt_FarbeVerwendenBeiTermin], ")
            tmpStringBuilder.Append(prefix & ".EArt_FarbeVerwendenBeiEreignis As [" & prefix & ".EArt_FarbeVerwendenBeiEreignis], ")
            tmpStringBuilder.Append(prefix & ".EArt_FarbeVerwendenBeiEreignisArt As [" & prefix & ".EArt_FarbeVerwendenBeiEreignisArt], ")
            tmpStringBuilder.Append(prefix & ".EArt_FarbeVerwendenBeiMailText As [" & prefix & ".EArt_FarbeVerwendenBeiMailText], ")
            tmpStringBuilder.Append(prefix & ".EArt_Icon As [" & prefix & ".EArt_Icon], ")
            tmpStringBuilder.Append(prefix & ".EArt_BesuchTerminMORE As [" & prefix & ".EArt_BesuchTerminMORE], ")
            tmpStringBuilder.Append(prefix & ".EArt_BenachrichtigungMailMORE As [" & prefix & ".EArt_BenachrichtigungMailMORE], ")
            tmpStringBuilder.Append(prefix & ".EArt_NormalAnzeigeInAktenkoffer As [" & prefix & ".EArt_NormalAnzeigeInAktenkoffer], ")
            tmpStringBuilder.Append(prefix & ".EArt_GesondertAnzeigeInAktenkoffer As [" & prefix & ".EArt_GesondertAnzeigeInAktenkoffer], ")
            tmpStringBuilder.Append(prefix & ".EArt_CRM_Aktiv As [" & prefix & ".EArt_CRM_Aktiv], ")
            tmpStringBuilder.Append(prefix & ".EArt_CRM_Bearbeitung As [" & prefix & ".EArt_CRM_Bearbeitung], ")

            Return tmpStringBuilder.ToString
        End Function

        ''' <summary>
        ''' Combines the event-type columns with the save-info columns under the same prefix when
        ''' getSaveInfo is True.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String
            Dim tmpStringBuilder As New System.Text.StringBuilder
            tmpStringBuilder.Append(getSqlFieldsString(prefix))
            ' With getSaveInfo False nothing is appended, so the result is exactly
            ' getSqlFieldsString(prefix).
            tmpStringBuilder.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))
            Return tmpStringBuilder.ToString
        End Function

        ''' <summary>
        ''' Produces the FROM-clause part that matches getSqlBlockFieldsString: the event-type table
        ''' joined on tmpSourceIdField and, optionally, the two user lookups.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(prefix As String, tmpSourceIdField As String, getSaveInfo As Boolean) As String
            Dim tmpStringBuilder As New System.Text.StringBuilder
            ' LEFT JOIN keeps the source row when no event type matches, and the LoeschDat test in
            ' the ON clause skips rows whose LoeschDat is set; with prefix "EA" and source field
            ' "E.Ev_EArtId" it reads "LEFT JOIN A_EreignisArt As EA On E.Ev_EArtId = EA.EArt_IdKey
            ' And EA.LoeschDat Is NULL ".
            tmpStringBuilder.Append("LEFT JOIN A_EreignisArt As " & prefix & " On " & tmpSourceIdField & " = " & prefix & ".EArt_IdKey And " & prefix & ".LoeschDat Is NULL ")
            ' Joins A_Haupt twice under the aliases prefix+"Neu" and prefix+"Ae", on
            ' NeuHptUserIdKey and AeHptUserIdKey, so with prefix "EA" the aliases EANeu and EAAe
            ' must not already be used in the query.
            tmpStringBuilder.Append(If(getSaveInfo, "LEFT JOIN A_Haupt As " & prefix & "Neu On " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey And " & prefix & "Neu.LoeschDat Is NULL LEFT JOIN A_Haupt As " & prefix & "Ae On " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey And " & prefix & "Ae.LoeschDat Is NULL ", ""))
            Return tmpStringBuilder.ToString
        End Function

        ''' <summary>
        ''' Returns the table name as Object rather than String, so callers have to convert it.
        ''' </summary>
        Public ReadOnly Property dbTableName As Object
            Get
                Return "A_EreignisArt"
            End Get
        End Property
        ''' <summary>
        ''' Primary key column of A_EreignisArt, the same column used in the join condition above.
        ''' </summary>
        Public ReadOnly Property dbPrimaryFieldName As Object
            Get
                Return "EArt_IdKey"
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Serializable ticket-type row; its seven mail-template fields are created with the instance
    ''' and are cloned and joined as one group.
    ''' </summary>
    <Serializable>
    Public Class clsTicketType
        Implements ICloneable

        ''' <summary>
        ''' New instances start with IdKey -1, an empty match code, no priority and zero reaction
        ''' period and auto-close days.
        ''' </summary>
        Public IdKey As Long = -1
        Public Matchcode As String = ""
        Public enumPriority As enumPriority = enumPriority.None
        Public ReactionPeriod As Long = 0
        Public DaysToAutoClose As Integer = 0
        Public Info As String = ""
        ''' <summary> Mailtext zur Information bei Ticket eröffnung - nur Intern </summary>
        Public clsMailTemplate_OpenIntern As New clsMailTemplate
        ''' <summary> Mailtext zur Information bei Ticket eröffnung - extern</summary>
        Public clsMailTemplate_OpenExtern As New clsMailTemplate
        ''' <summary> Mailtext zur Information bei Ticket bearbeiten - intern</summary>
        Public clsMailTemplate_Work As New clsMailTemplate
        ''' <summary> Mailtext zur Information bei Ticket bearbeiten mit Kommentar - Intern</summary>
        Public clsMailTemplate_WorkWithTextIntern As New clsMailTemplate
        ''' <summary> Mailtext zur Information bei Ticket bearbeiten mit Kommentar - Extern</summary>
        Public clsMailTemplate_WorkWithTextExtern As New clsMailTemplate
        ''' <summary> Mailtext zur Information bei Ticket schließen - Intern un Extern</summary>
        Public clsMailTemplate_Close As New clsMailTemplate
        ''' <summary> Mailtext zur Information bei Ticket auf Closed (Automatich/Maschinell)</summary>
        Public clsMailTemplate_AutoClose As New clsMailTemplate
        ''' <summary>
        ''' Claim and UploadRequired map to TckArt_Reklamation and TckArt_UploadPflicht in the
        ''' column list below.
        ''' </summary>
        Public Claim As Boolean = False
        Public UploadRequired As Boolean = False
        ''' <summary>
        ''' Icon bytes have no initial value and stay Nothing until assigned.
        ''' </summary>
        Public Icon As Byte()
        Public clsSaveInfo As clsSaveInfo

        Public Overrides Function ToString() As String
            Return Matchcode
        End Function

        ''' <summary>
        ''' Copies scalar values and deep-clones every mail template, so each template field must be
        ''' non-Nothing or this throws a NullReferenceException.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpClone As New clsTicketType()

            tmpClone.IdKey = IdKey
            tmpClone.Matchcode = Matchcode
            tmpClone.enumPriority = enumPriority
            tmpClone.ReactionPeriod = ReactionPeriod
            tmpClone.DaysToAutoClose = DaysToAutoClose
            tmpClone.Info = Info
            ' Cloning the templates means edits to a template on the clone leave the original
            ' ticket type unchanged.
            tmpClone.clsMailTemplate_OpenIntern = CType(clsMailTemplate_OpenIntern.Clone, clsMailTemplate)
            tmpClone.clsMailTemplate_OpenExtern = CType(clsMailTemplate_OpenExtern.Clone, clsMailTemplate)
            tmpClone.clsMailTemplate_Work = CType(clsMailTemplate_Work.Clone, clsMailTemplate)
            tmpClone.clsMailTemplate_WorkWithTextIntern = CType(clsMailTemplate_WorkWithTextIntern.Clone, clsMailTemplate)
            tmpClone.clsMailTemplate_WorkWithTextExtern = CType(clsMailTemplate_WorkWithTextExtern.Clone, clsMailTemplate)
            tmpClone.clsMailTemplate_Close = CType(clsMailTemplate_Close.Clone, clsMailTemplate)
            tmpClone.clsMailTemplate_AutoClose = CType(clsMailTemplate_AutoClose.Clone, clsMailTemplate)
            tmpClone.Claim = Claim
            tmpClone.UploadRequired = UploadRequired
            ' Icon is copied by reference, so both instances point at the same array.
            tmpClone.Icon = Icon
            ' Save info is cloned only when present.
            tmpClone.clsSaveInfo = If(clsSaveInfo Is Nothing, Nothing, CType(clsSaveInfo.Clone(), clsSaveInfo))

            Return tmpClone
        End Function

        ''' <summary>
        ''' Column list for A_TicketArt under the alias prefix, ending with a trailing ", " like the
        ''' other column builders.
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim tmpStringBuilder As New System.Text.StringBuilder
            tmpStringBuilder.Append(prefix & ".TckArt_IdKey As [" & prefix & ".TckArt_IdKey], ")
            tmpStringBuilder.Append(prefix & ".TckArt_Matchcode As [" & prefix & ".TckArt_Matchcode], ")
            tmpStringBuilder.Append(prefix & ".TckArt_Prioritaet As [" & prefix & ".TckArt_Prioritaet], ")
            tmpStringBuilder.Append(prefix & ".TckArt_ReaktionStd As [" & prefix & ".TckArt_ReaktionStd], ")
            tmpStringBuilder.Append(prefix & ".TckArt_TgAutoClose As [" & prefix & ".TckArt_TgAutoClose], ")
            tmpStringBuilder.Append(prefix & ".TckArt_Information As [" & prefix & ".TckArt_Information], ")
            ' The seven *_MailTxtIdKey columns hold the keys that getSqlBlockJoinString uses to
            ' join the mail-text rows.
            tmpStringBuilder.Append(prefix & ".TckArt_EroeffnetIntern_MailTxtIdKey As [" & prefix & ".TckArt_EroeffnetIntern_MailTxtIdKey], ")
            tmpStringBuilder.Append(prefix & ".TckArt_EroeffnetExtern_MailTxtIdKey As [" & prefix & ".TckArt_EroeffnetExtern_MailTxtIdKey], ")
            tmpStringBuilder.Append(prefix & ".TckArt_InBearbeitung_MailTxtIdKey As [" & prefix & ".TckArt_InBearbeitung_MailTxtIdKey], ")
            tmpStringBuilder.Append(prefix & ".TckArt_InBearbeitungMitText_MailTxtIdKey As [" & prefix & ".TckArt_InBearbeitungMitText_MailTxtIdKey], ")
            tmpStringBuilder.Append(prefix & ".TckArt_InBearbeitungMitTextExtern_MailTxtIdKey As [" & prefix & ".TckArt_InBearbeitungMitTextExtern_MailTxtIdKey], ")
            tmpStringBuilder.Append(prefix & ".TckArt_AutoClose_MailTxtIdKey As [" & prefix & ".TckArt_AutoClose_MailTxtIdKey], ")
            tmpStringBuilder.Append(prefix & ".TckArt_Close_MailTxtIdKey As [" & prefix & ".TckArt_Close_MailTxtIdKey], ")
            tmpStringBuilder.Append(prefix & ".TckArt_Reklamation As [" & prefix & ".TckArt_Reklamation], ")
            tmpStringBuilder.Append(prefix & ".TckArt_UploadPflicht As [" & prefix & ".TckArt_UploadPflicht], ")
            tmpStringBuilder.Append(prefix & ".TckArt_Icon As [" & prefix & ".TckArt_Icon], ")

            Return tmpStringBuilder.ToString
        End Function

        ''' <summary>
        ''' Adds the mail-template columns and then the save-info columns to the ticket-type
        ''' columns, in that order.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(prefix As String, getMailTxt As Boolean, getSaveInfo As Boolean) As String
            Dim tmpStringBuilder As New System.Text.StringBuilder
            tmpStringBuilder.Append(getSqlFieldsString(prefix))
            ' The template aliases are fixed names and do not depend on prefix, so they only
            ' resolve when the query also contains the joins from getSqlBlockJoinString with
            ' getMailTxt True.
            If getMailTxt Then
                ' Passing False skips each template's own save-info columns.
                tmpStringBuilder.Append(clsMailTemplate.getSqlBlockFieldsString("MailTxt_OpenIntern", False))
                tmpStringBuilder.Append(clsMailTemplate.getSqlBlockFieldsString("MailTxt_OpenExtern", False))
                tmpStringBuilder.Append(clsMailTemplate.getSqlBlockFieldsString("MailTxt_Work", False))
                ' MailTxt_Wait and MailTxt_Retur are the aliases that getSqlBlockJoinString binds
                ' to the InBearbeitungMitText and InBearbeitungMitTextExtern keys.
                tmpStringBuilder.Append(clsMailTemplate.getSqlBlockFieldsString("MailTxt_Wait", False))
                tmpStringBuilder.Append(clsMailTemplate.getSqlBlockFieldsString("MailTxt_Retur", False))
                tmpStringBuilder.Append(clsMailTemplate.getSqlBlockFieldsString("MailTxt_Close", False))
                tmpStringBuilder.Append(clsMailTemplate.getSqlBlockFieldsString("MailTxt_AutoClose", False))
            End If
            ' Save-info columns use the ticket-type prefix, not a template alias.
            tmpStringBuilder.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))
            Return tmpStringBuilder.ToString
        End Function
        ''' <summary>
        ''' Joins A_TicketArt to tmpSourceIdField with the same soft-delete filter and then appends
        ''' the dependent joins.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(prefix As String, tmpSourceIdField As String, getMailTxt As Boolean, getSaveInfo As Boolean) As String
            Dim tmpStringBuilder As New System.Text.StringBuilder
            tmpStringBuilder.Append("LEFT JOIN A_TicketArt As " & prefix & " On " & tmpSourceIdField & " = " & prefix & ".TckArt_IdKey And " & prefix & ".LoeschDat Is NULL ")
            ' The dependent joins refer to prefix.TckArt_* columns, so they must follow the
            ' A_TicketArt join in the SQL text.
            tmpStringBuilder.Append(getSqlBlockJoinString(prefix, getMailTxt, getSaveInfo))
            Return tmpStringBuilder.ToString
        End Function

        ''' <summary>
        ''' Builds only the joins that hang off an already-joined ticket-type alias, so a query that
        ''' takes A_TicketArt as its main table can call this directly.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(prefix As String, getMailTxt As Boolean, getSaveInfo As Boolean) As String
            Dim tmpStringBuilder As New System.Text.StringBuilder
            If getMailTxt Then
                ' Each template is joined through its key column on the ticket type; for example
                ' prefix "TA" links MailTxt_OpenIntern through
                ' TA.TckArt_EroeffnetIntern_MailTxtIdKey.
                tmpStringBuilder.Append(clsMailTemplate.getSqlBlockCompleteJoinString("MailTxt_OpenIntern", prefix & ".TckArt_EroeffnetIntern_MailTxtIdKey", False))
                tmpStringBuilder.Append(clsMailTemplate.getSqlBlockCompleteJoinString("MailTxt_OpenExtern", prefix & ".TckArt_EroeffnetExtern_MailTxtIdKey", False))
                tmpStringBuilder.Append(clsMailTemplate.getSqlBlockCompleteJoinString("MailTxt_Work", prefix & ".TckArt_InBearbeitung_MailTxtIdKey", False))
                ' Wait and Retur are the aliases for the two "with text" keys, internal and
                ' external; renaming one here needs the same change in getSqlBlockFieldsString.
                tmpStringBuilder.Append(clsMailTemplate.getSqlBlockCompleteJoinString("MailTxt_Wait", prefix & ".TckArt_InBearbeitungMitText_MailTxtIdKey", False))
                tmpStringBuilder.Append(clsMailTemplate.getSqlBlockCompleteJoinString("MailTxt_Retur", prefix & ".TckArt_InBearbeitungMitTextExtern_MailTxtIdKey", False))
                tmpStringBuilder.Append(clsMailTemplate.getSqlBlockCompleteJoinString("MailTxt_Close", prefix & ".TckArt_Close_MailTxtIdKey", False))
                tmpStringBuilder.Append(clsMailTemplate.getSqlBlockCompleteJoinString("MailTxt_AutoClose", prefix & ".TckArt_AutoClose_MailTxtIdKey", False))
            End If
            ' Same pair of user joins as elsewhere, aliased prefix+"Neu" and prefix+"Ae".
            tmpStringBuilder.Append(If(getSaveInfo, "LEFT JOIN A_Haupt As " & prefix & "Neu On " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey And " & prefix & "Neu.LoeschDat Is NULL LEFT JOIN A_Haupt As " & prefix & "Ae On " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey And " & prefix & "Ae.LoeschDat Is NULL ", ""))
            Return tmpStringBuilder.ToString
        End Function

        ''' <summary>
        ''' Declared without a type, so it is Object and returns the table name as a string.
        ''' </summary>
        Public ReadOnly Property dbTableName
            Get
                Return "A_TicketArt"
            End Get
        End Property
        ''' <summary>
        ''' Declared without a type like dbTableName.
        ''' </summary>
        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "TckArt_IdKey"
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Means-of-production row with only key, name, info, icon and save info; it follows the same
    ''' clone and SQL-builder pattern.
    ''' </summary>
    Public Class clsMeansOfProduction
        Implements ICloneable

        ''' <summary>
        ''' IdKey starts at -1 and text fields start empty; Icon and clsSaveInfo start as Nothing.
        ''' </summary>
        Public IdKey As Long = -1
        Public Matchcode As String = ""
        Public Info As String = ""
        Public Icon As Byte()
        Public clsSaveInfo As clsSaveInfo

        Public Overrides Function ToString() As String
            Return Matchcode
        End Function

        ''' <summary>
        ''' Copies the values and shares the Icon array; only save info is cloned deeply.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpClone As New clsMeansOfProduction()

            tmpClone.IdKey = IdKey
            tmpClone.Matchcode = Matchcode
            tmpClone.Info = Info
            tmpClone.Icon = Icon
            tmpClone.clsSaveInfo = If(clsSaveInfo Is Nothing, Nothing, CType(clsSaveInfo.Clone(), clsSaveInfo))

            Return tmpClone
        End Function


        ''' <summary>
        ''' Matchcode is read from the ProdMit_Bezeichnung column, and every entry ends with ", ".
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim tmpStringBuilder As New System.Text.StringBuilder
            tmpStringBuilder.Append(prefix & ".ProdMit_IdKey As [" & prefix & ".ProdMit_IdKey], ")
            tmpStringBuilder.Append(prefix & ".ProdMit_Bezeichnung As [" & prefix & ".ProdMit_Bezeichnung], ")
            tmpStringBuilder.Append(prefix & ".ProdMit_Info As [" & prefix & ".ProdMit_Info], ")
            tmpStringBuilder.Append(prefix & ".ProdMit_Icon As [" & prefix & ".ProdMit_Icon], ")
            Return tmpStringBuilder.ToString
        End Function

        ''' <summary>
        ''' Adds save-info columns under the same prefix when requested.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String
            Dim tmpStringBuilder As New System.Text.StringBuilder
            tmpStringBuilder.Append(getSqlFieldsString(prefix))
            tmpStringBuilder.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))
            Return tmpStringBuilder.ToString
        End Function

        ''' <summary>
        ''' Joins A_Produktion_Mittel on tmpSourceIdField with the LoeschDat filter, then adds the
        ''' optional user joins.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(prefix As String, tmpSourceIdField As String, getSaveInfo As Boolean) As String
            Dim tmpStringBuilder As New System.Text.StringBuilder
            tmpStringBuilder.Append("LEFT JOIN A_Produktion_Mittel As " & prefix & " On " & tmpSourceIdField & " = " & prefix & ".ProdMit_IdKey And " & prefix & ".LoeschDat Is NULL ")
            tmpStringBuilder.Append(getSqlBlockJoinString(prefix, getSaveInfo))
            Return tmpStringBuilder.ToString
        End Function

        ''' <summary>
        ''' Returns an empty string when getSaveInfo is False, otherwise the two A_Haupt joins on
        ''' this prefix.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(prefix As String, getSaveInfo As Boolean) As String
            Dim tmpStringBuilder As New System.Text.StringBuilder
            tmpStringBuilder.Append(If(getSaveInfo, "LEFT JOIN A_Haupt As " & prefix & "Neu On " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey And " & prefix & "Neu.LoeschDat Is NULL LEFT JOIN A_Haupt As " & prefix & "Ae On " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey And " & prefix & "Ae.LoeschDat Is NULL ", ""))
            Return tmpStringBuilder.ToString
        End Function

        ''' <summary>
        ''' Untyped, so it is Object.
        ''' </summary>
        Public ReadOnly Property dbTableName
            Get
                Return "A_Produktion_Mittel"
            End Get
        End Property
        ''' <summary>
        ''' Untyped, so it is Object; it names the key used in the join.
        ''' </summary>
        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "ProdMit_IdKey"
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Work-step row exposed to KanBan code through iWorkstep; the two Show_ flags are not part of
    ''' that interface.
    ''' </summary>
    Public Class clsWorkSteps
        Implements ICloneable
        Implements KanBan.iWorkstep

        ''' <summary>
        ''' Auto-implemented properties with initial values, so a new step has IdKey -1 and empty
        ''' Name and Info.
        ''' </summary>
        Public Property IdKey As Long = -1 Implements KanBan.iWorkstep.IdKey
        Public Property Name As String = "" Implements KanBan.iWorkstep.Name
        ''' <summary>
        ''' Stored in ArbSrt_Produktion and ArbSrt_KanBan according to the column list below.
        ''' </summary>
        Public Property Show_Production As Boolean = False
        Public Property Show_KanBan As Boolean = False
        Public Property Info As String = "" Implements KanBan.iWorkstep.Info
        Public Property Icon As Byte() Implements KanBan.iWorkstep.Icon
        Public Property clsSaveInfo As clsSaveInfo

        Public Overrides Function ToString() As String
            Return Name
        End Function

        ''' <summary>
        ''' Copies every property; Icon shares the array and save info is cloned when present.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpClone As New clsWorkSteps()

            tmpClone.IdKey = IdKey
            tmpClone.Name = Name
            tmpClone.Info = Info
            tmpClone.Show_Production = Show_Production
            tmpClone.Show_KanBan = Show_KanBan
            tmpClone.Icon = Icon
            tmpClone.clsSaveInfo = If(clsSaveInfo Is Nothing, Nothing, CType(clsSaveInfo.Clone(), clsSaveInfo))

            Return tmpClone
        End Function

        ''' <summary>
        ''' Name is read from ArbSrt_Bezeichnung; the column order does not have to match the
        ''' property order because each column is aliased by name.
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim tmpStringBuilder As New System.Text.StringBuilder
            tmpStringBuilder.Append(prefix & ".ArbSrt_IdKey As [" & prefix & ".ArbSrt_IdKey], ")
            tmpStringBuilder.Append(prefix & ".ArbSrt_Bezeichnung As [" & prefix & ".ArbSrt_Bezeichnung], ")
            tmpStringBuilder.Append(prefix & ".ArbSrt_Produktion As [" & prefix & ".ArbSrt_Produktion], ")
            tmpStringBuilder.Append(prefix & ".ArbSrt_KanBan As [" & prefix & ".ArbSrt_KanBan], ")
            tmpStringBuilder.Append(prefix & ".ArbSrt_Info As [" & prefix & ".ArbSrt_Info], ")
            tmpStringBuilder.Append(prefix & ".ArbSrt_Icon As [" & prefix & ".ArbSrt_Icon], ")
            Return tmpStringBuilder.ToString
        End Function

        ''' <summary>
        ''' Adds save-info columns under the same prefix when requested.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String
            Dim tmpStringBuilder As New System.Text.StringBuilder
            tmpStringBuilder.Append(getSqlFieldsString(prefix))
            tmpStringBuilder.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))
            Return tmpStringBuilder.ToString
        End Function

        ''' <summary>
        ''' Joins A_ArbeitsSchritte on the caller's id field, skipping rows whose LoeschDat is set.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(prefix As String, tmpSourceIdField As String, getSaveInfo As Boolean) As String
            Dim tmpStringBuilder As New System.Text.StringBuilder
            tmpStringBuilder.Append("LEFT JOIN A_ArbeitsSchritte As " & prefix & " On " & tmpSourceIdField & " = " & prefix & ".ArbSrt_IdKey And " & prefix & ".LoeschDat Is NULL ")
            tmpStringBuilder.Append(getSqlBlockJoinString(prefix, getSaveInfo))
            Return tmpStringBuilder.ToString
        End Function

        ''' <summary>
        ''' Optional user joins aliased prefix+"Neu" and prefix+"Ae".
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(prefix As String, getSaveInfo As Boolean) As String
            Dim tmpStringBuilder As New System.Text.StringBuilder
            tmpStringBuilder.Append(If(getSaveInfo, "LEFT JOIN A_Haupt As " & prefix & "Neu On " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey And " & prefix & "Neu.LoeschDat Is NULL LEFT JOIN A_Haupt As " & prefix & "Ae On " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey And " & prefix & "Ae.LoeschDat Is NULL ", ""))
            Return tmpStringBuilder.ToString
        End Function

        ''' <summary>
        ''' Untyped, so it is Object.
        ''' </summary>
        Public ReadOnly Property dbTableName
            Get
                Return "A_ArbeitsSchritte"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "ArbSrt_IdKey"
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Kanban board row; unlike the other classes it reports its table through iTableSettings with
    ''' String properties.
    ''' </summary>
    Public Class clsKanBanBoard
        Implements ICloneable
        Implements KanBan.iKanBan
        Implements iTableSettings

        ''' <summary>
        ''' IdKey is not part of iKanBan, so code that sees only the interface cannot read the key.
        ''' </summary>
        Public Property IdKey As Long = -1
        Public Property Name As String = "" Implements KanBan.iKanBan.Name
        Public Property Info As String = "" Implements KanBan.iKanBan.Info
        Public Property Icon As Byte() Implements KanBan.iKanBan.Icon
        Public Property clsSaveInfo As clsSaveInfo

        Public Overrides Function ToString() As String
            Return Name
        End Function

        ''' <summary>
        ''' Overridable, but it always creates a clsKanBanBoard, so a derived class must override it
        ''' to keep its own type and fields in the copy.
        ''' </summary>
        Public Overridable Function Clone() As Object Implements ICloneable.Clone
            Dim tmpClone As New clsKanBanBoard()

            tmpClone.IdKey = IdKey
            tmpClone.Name = Name
            tmpClone.Info = Info
            tmpClone.Icon = Icon
            tmpClone.clsSaveInfo = If(clsSaveInfo Is Nothing, Nothing, CType(clsSaveInfo.Clone(), clsSaveInfo))

            Return tmpClone
        End Function


        ''' <summary>
        ''' Name is read from KBn_Bezeichnung; every entry ends with ", ".
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim tmpStringBuilder As New System.Text.StringBuilder
            tmpStringBuilder.Append(prefix & ".KBn_IdKey As [" & prefix & ".KBn_IdKey], ")
            tmpStringBuilder.Append(prefix & ".KBn_Bezeichnung As [" & prefix & ".KBn_Bezeichnung], ")
            tmpStringBuilder.Append(prefix & ".KBn_Info As [" & prefix & ".KBn_Info], ")
            tmpStringBuilder.Append(prefix & ".KBn_Icon As [" & prefix & ".KBn_Icon], ")
            Return tmpStringBuilder.ToString
        End Function

        ''' <summary>
        ''' Adds save-info columns under the same prefix when requested.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String
            Dim tmpStringBuilder As New System.Text.StringBuilder
            tmpStringBuilder.Append(getSqlFieldsString(prefix))
            tmpStringBuilder.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))
            Return tmpStringBuilder.ToString
        End Function

        ''' <summary>
        ''' Joins A_KanBan on tmpSourceIdField with the LoeschDat filter, then adds the optional
        ''' user joins.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(prefix As String, tmpSourceIdField As String, getSaveInfo As Boolean) As String
            Dim tmpStringBuilder As New System.Text.StringBuilder
            tmpStringBuilder.Append("LEFT JOIN A_KanBan As " & prefix & " On " & tmpSourceIdField & " = " & prefix & ".KBn_IdKey And " & prefix & ".LoeschDat Is NULL ")
            tmpStringBuilder.Append(getSqlBlockJoinString(prefix, getSaveInfo))
            Return tmpStringBuilder.ToString
        End Function

        ''' <summary>
        ''' Empty when getSaveInfo is False, otherwise two A_Haupt joins under prefix+"Neu" and
        ''' prefix+"Ae".
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(prefix As String, getSaveInfo As Boolean) As String
            Dim tmpStringBuilder As New System.Text.StringBuilder
            tmpStringBuilder.Append(If(getSaveInfo, "LEFT JOIN A_Haupt As " & prefix & "Neu On " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey And " & prefix & "Neu.LoeschDat Is NULL LEFT JOIN A_Haupt As " & prefix & "Ae On " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey And " & prefix & "Ae.LoeschDat Is NULL ", ""))
            Return tmpStringBuilder.ToString
        End Function

        ''' <summary>
        ''' Typed String implementation for iTableSettings; it names the same table used in the join
        ''' above.
        ''' </summary>
        Public ReadOnly Property TableName As String Implements iTableSettings.TableName
            Get
                Return "A_KanBan"
            End Get
        End Property
        ''' <summary>
        ''' Key column for A_KanBan, the same one the join condition matches on.
        ''' </summary>
        Public ReadOnly Property PrimaryFieldName As String Implements iTableSettings.PrimaryFieldName
            Get
                Return "KBn_IdKey"
            End Get
        End Property
    End Class

#End Region

End Class
