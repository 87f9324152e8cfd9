' Builds SQL fragments and holds data records for reminders, reminder templates, sub-comments,
' history entries and document list entries, and turns number-format strings into generated
' numbers. The static builders return plain text: aliased field lists (each entry ends with ", ")
' and LEFT JOIN chains in which every joined table gets an alias made from the caller's prefix
' plus a fixed suffix. Field builders and join builders must be called with the same prefix so
' that the aliases match. For numbering, ConvertNumberFormatStringToList splits a pattern into
' segments whose Index values are rewritten as positions in the generated number.
' GenerateNumberByNumberFormat, GetLikeStringByNumberFormat and GetCounterByNumberFormat all take
' that list as input.
Option Explicit On
Option Strict On

Imports System.ComponentModel
Imports System.Drawing
Imports System.Text
Imports JalraTor.[Shared].SharedStructure.KanBan

Partial Public Class CSStructure

    Partial Public Class clsReminderData

        ''' <summary>
        ''' Joins F_SubWiedervorlage under the alias prefix, picking its key column from the source:
        ''' Ticket uses SubWv_TckIdKey, Document uses SubWv_BelIdKey, and every other value, None
        ''' included, uses SubWv_EIdKey. prefix and tmpSourceIdField go into the SQL text unchanged,
        ''' so they must be a valid alias and column expression. The LoeschDat test sits in the ON
        ''' clause, so deleted reminders come back as NULL columns and the outer row is kept.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(enumReminderSource As enumReminderSource, prefix As String, tmpSourceIdField As String, getMainAdmin As Boolean, getReminderEventType As Boolean, getSaveInfo As Boolean) As String
            Dim strSql As New StringBuilder

            If enumReminderSource = CSStructure.enumReminderSource.Ticket Then
                strSql.Append("LEFT JOIN F_SubWiedervorlage AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".SubWv_TckIdKey AND " & prefix & ".LoeschDat IS NULL ")
            ElseIf enumReminderSource = CSStructure.enumReminderSource.Document Then
                strSql.Append("LEFT JOIN F_SubWiedervorlage AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".SubWv_BelIdKey AND " & prefix & ".LoeschDat IS NULL ")
            Else
                strSql.Append("LEFT JOIN F_SubWiedervorlage AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".SubWv_EIdKey AND " & prefix & ".LoeschDat IS NULL ")
            End If

            ' The dependent joins refer to prefix columns, so they must come after the
            ' F_SubWiedervorlage join above.
            strSql.Append(getSqlBlockJoinString(prefix, tmpSourceIdField, getMainAdmin, getReminderEventType, getSaveInfo))
            Return strSql.ToString
        End Function

        ''' <summary>
        ''' Expects a table already aliased as prefix and adds joins whose aliases extend it. With
        ''' prefix "Wv" these are WvHpt (always), WvHptAdmin, WvEArt, WvNeu and WvAe. A False flag
        ''' contributes an empty string.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(prefix As String, tmpSourceIdField As String, getMainAdmin As Boolean, getReminderEventType As Boolean, getSaveInfo As Boolean) As String
            Dim strSql As New StringBuilder

            strSql.Append(CSStructure.clsMain.getSqlBlockCompleteJoinString(prefix & "Hpt", prefix & ".SubWv_HptIdKey", enumAddressIdentifier.None, False, False, False, False, False, False, False))
            strSql.Append(If(getMainAdmin, CSStructure.clsMain.getSqlBlockCompleteJoinString(prefix & "HptAdmin", prefix & ".SubWv_AdminHptIdKey", enumAddressIdentifier.None, False, False, False, False, False, False, False), ""))
            strSql.Append(If(getReminderEventType, CSStructure.clsEventType.getSqlBlockCompleteJoinString(prefix & "EArt", prefix & ".SubWv_EArtIdKey", False), ""))
            ' Joins A_Haupt twice, once on NeuHptUserIdKey as prefix&"Neu" and once on
            ' AeHptUserIdKey as prefix&"Ae". Matching save-info field lists must use these same
            ' aliases.
            strSql.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))

            Return strSql.ToString
        End Function

        ''' <summary>
        ''' Table and key names that let table-independent code reach F_SubWiedervorlage through
        ''' iTableSettings.
        ''' </summary>
        Public ReadOnly Property TableName As String Implements iTableSettings.TableName
            Get
                Return "F_SubWiedervorlage"
            End Get
        End Property

        Public ReadOnly Property PrimaryFieldName As String Implements iTableSettings.PrimaryFieldName
            Get
                Return "SubWv_IdKey"
            End Get
        End Property
    End Class

    ''' <summary>
    ''' In-memory row of B_WiedervorlageVorlage. clsSaveInfo has no initializer and may be Nothing.
    ''' </summary>
    Public Class clsReminderTemplate
        Implements ICloneable

        Public IdKey As Long = -1
        Public clsEventType As New CSStructure.clsEventType
        Public Matchcode As String = ""
        Public Title As String = ""
        Public Text As String = ""
        Public Icon As Byte() = Nothing
        Public clsSaveInfo As CSStructure.clsSaveInfo

        ''' <summary>
        ''' Event type and save info are cloned. Icon is an array, so the assignment below copies
        ''' only the reference, and both objects share the same bytes.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmp As New CSStructure.clsReminderTemplate
            tmp.IdKey = Me.IdKey
            tmp.clsEventType = CType(Me.clsEventType.Clone, CSStructure.clsEventType)
            tmp.Matchcode = Me.Matchcode
            tmp.Title = Me.Title
            tmp.Text = Me.Text
            tmp.Icon = Me.Icon
            tmp.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, CType(Me.clsSaveInfo.Clone, CSStructure.clsSaveInfo))

            Return tmp
        End Function

        ''' <summary>
        ''' Each column is aliased as "[prefix.column]", so a reader can tell apart columns of
        ''' several joined tables by their prefix-qualified name. The trailing ", " after the last
        ''' field means the caller must append more fields or trim it.
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim strSql As New StringBuilder
            strSql.Append(prefix & ".WvV_IdKey AS [" & prefix & ".WvV_IdKey], ")
            strSql.Append(prefix & ".WvV_Matchcode AS [" & prefix & ".WvV_Matchcode], ")
            strSql.Append(prefix & ".WvV_EArtIdKey AS [" & prefix & ".WvV_EArtIdKey], ")
            strSql.Append(prefix & ".WvV_Titel AS [" & prefix & ".WvV_Titel], ")
            strSql.Append(prefix & ".WvV_Text AS [" & prefix & ".WvV_Text], ")
            strSql.Append(prefix & ".WvV_Icon AS [" & prefix & ".WvV_Icon], ")
            Return strSql.ToString
        End Function

        ''' <summary>
        ''' Event-type fields are read under prefix&amp;"EArt", the alias that getSqlBlockJoinString
        ''' creates. Save-info fields come from the template alias itself.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String
            Dim strSql As New StringBuilder
            strSql.Append(getSqlFieldsString(prefix))
            strSql.Append(CSStructure.clsEventType.getSqlBlockFieldsString(prefix & "EArt", False))
            strSql.Append(If(getSaveInfo, CSStructure.clsSaveInfo.getSqlFieldsString(prefix), ""))
            Return strSql.ToString
        End Function

        Public Shared Function getSqlBlockCompleteJoinString(prefix As String, tmpSourceIdField As String, getSaveInfo As Boolean) As String
            Dim strSql As New StringBuilder

            ' Links the caller's key column to WvV_IdKey. Deleted templates are filtered in the ON
            ' clause, so a missing template yields NULLs and does not drop the row.
            strSql.Append("LEFT JOIN B_WiedervorlageVorlage AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".WvV_IdKey AND " & prefix & ".LoeschDat IS NULL ")
            strSql.Append(getSqlBlockJoinString(prefix, getSaveInfo))

            Return strSql.ToString
        End Function

        ''' <summary>
        ''' Always joins the event type on WvV_EArtIdKey. Save-info user joins are added only on
        ''' request and follow the same Neu/Ae alias scheme as the reminder joins.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(prefix As String, getSaveInfo As Boolean) As String
            Dim strSql As New StringBuilder
            strSql.Append(CSStructure.clsEventType.getSqlBlockCompleteJoinString(prefix & "EArt", prefix & ".WvV_EArtIdKey", False))
            strSql.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))
            Return strSql.ToString
        End Function

        ''' <summary>
        ''' The values are strings, but both properties are typed Object, so callers must convert
        ''' them.
        ''' </summary>
        Public ReadOnly Property dbTableName As Object
            Get
                Return "B_WiedervorlageVorlage"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName As Object
            Get
                Return "WvV_IdKey"
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Comment row of G_SubKommentar. It is serializable and exposed to kanban code through
    ''' iKanbanComment.
    ''' </summary>
    <Serializable>
    Public Class clsSubComment
        Implements iKanbanComment
        Implements ICloneable

        Public Property IdKey As Long = -1 Implements iKanbanComment.IdKey
        Public Property MainIdKey As Long = -1
        Public Property KanbanStep_IdKey As Long = -1 Implements iKanbanComment.KanbanStep_IdKey
        Public Property Commentar As String = "" Implements iKanbanComment.Commentar
        Public Property clsSaveInfo As CSStructure.clsSaveInfo

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmp As New CSStructure.clsSubComment
            tmp.IdKey = Me.IdKey
            tmp.MainIdKey = Me.MainIdKey
            tmp.KanbanStep_IdKey = Me.KanbanStep_IdKey
            tmp.Commentar = Me.Commentar
            tmp.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, CType(Me.clsSaveInfo.Clone, CSStructure.clsSaveInfo))

            Return tmp
        End Function

        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim strSql As New StringBuilder
            strSql.Append(prefix & ".SubKom_IdKey AS [" & prefix & ".SubKom_IdKey], ")
            strSql.Append(prefix & ".SubKom_HptIdKey AS [" & prefix & ".SubKom_HptIdKey], ")
            strSql.Append(prefix & ".SubKom_KBnStepIdKey AS [" & prefix & ".SubKom_KBnStepIdKey], ")
            strSql.Append(prefix & ".SubKom_Text AS [" & prefix & ".SubKom_Text], ")
            Return strSql.ToString
        End Function

        ''' <summary>
        ''' Produces the comment fields plus optional save-info fields. Only getSaveInfo affects the
        ''' output.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(prefix As String, getMainAdmin As Boolean, getReminderEventType As Boolean, getSaveInfo As Boolean) As String
            Dim strSql As New StringBuilder
            strSql.Append(getSqlFieldsString(prefix))
            strSql.Append(If(getSaveInfo, CSStructure.clsSaveInfo.getSqlFieldsString(prefix), ""))
            Return strSql.ToString
        End Function

        ''' <summary>
        ''' Produces only the optional save-info user joins. With getSaveInfo False the result is an
        ''' empty string.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(prefix As String, tmpSourceIdField As String, getMainAdmin As Boolean, getReminderEventType As Boolean, getSaveInfo As Boolean) As String
            Dim strSql As New StringBuilder
            strSql.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))
            Return strSql.ToString
        End Function

        Public ReadOnly Property dbTableName() As String
            Get
                Return "G_SubKommentar"
            End Get
        End Property

        Public ReadOnly Property dbPrimaryFieldName() As String
            Get
                Return "SubKom_IdKey"
            End Get
        End Property

        ''' <summary>
        ''' These private members satisfy iKanbanComment by forwarding to clsSaveInfo. The getters
        ''' return Nothing while clsSaveInfo is Nothing, and the setters create clsSaveInfo on first
        ''' use, so writing through the interface never hits a null reference.
        ''' </summary>
        Private Property NewDate As String Implements iKanbanComment.NewDate
            Get
                Return Me.clsSaveInfo?.NewDate
            End Get
            Set(ByVal value As String)
                If Me.clsSaveInfo Is Nothing Then Me.clsSaveInfo = New CSStructure.clsSaveInfo
                Me.clsSaveInfo.NewDate = value
            End Set
        End Property

        Private Property NewUserMatchCode As String Implements iKanbanComment.NewUserMatchCode
            Get
                Return Me.clsSaveInfo?.NewUserMatchcode
            End Get
            Set(ByVal value As String)
                If Me.clsSaveInfo Is Nothing Then Me.clsSaveInfo = New CSStructure.clsSaveInfo
                Me.clsSaveInfo.NewUserMatchcode = value
            End Set
        End Property

        Private Property ChangeDate As String Implements iKanbanComment.ChangeDate
            Get
                Return Me.clsSaveInfo?.EditDate
            End Get
            Set(ByVal value As String)
                If Me.clsSaveInfo Is Nothing Then Me.clsSaveInfo = New CSStructure.clsSaveInfo
                Me.clsSaveInfo.EditDate = If(value IsNot Nothing, value.ToString, Nothing)
            End Set
        End Property

        Private Property ChangeMatchCode As String Implements iKanbanComment.ChangeMatchCode
            Get
                Return Me.clsSaveInfo?.EditUserMatchcode
            End Get
            Set(ByVal value As String)
                If Me.clsSaveInfo Is Nothing Then Me.clsSaveInfo = New CSStructure.clsSaveInfo
                Me.clsSaveInfo.EditUserMatchcode = If(value IsNot Nothing, value.ToString, Nothing)
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Flat record for one history line that carries both an event and a document object. Clone
    ''' copies the scalars and clones the date, event and document, so the copy shares none of them.
    ''' </summary>
    Public Class clsHistoryData
        Implements ICloneable

        Public IdKey As Long = -1
        Public MainIdKey As Long = -1
        Public MainMatchCode As String = ""
        Public clsCSDate_Date As New CSStructure.clsCSDate
        Public HistorySource As CSStructure.enumHistorySource = CSStructure.enumHistorySource.None
        Public HistoryType As Short = -1
        Public Title As String = ""

        Public IconIdKey As Long = -1

        Public EventType As String = ""
        ''' <summary>
        ''' Nullable colors: Nothing means no color was set, which is different from an actual color
        ''' value.
        ''' </summary>
        Public EventType_Backcolor As Color? = Nothing
        Public EventType_Fontcolor As Color? = Nothing
        Public EventType_ColorEventList As Boolean = False

        Public DocumentWithoutArticle As Boolean = False
        Public SubDistributor As String = String.Empty
        Public SubAgent As String = String.Empty
        Public SubCP As String = String.Empty
        Public SubProject As String = String.Empty
        Public SubObject As String = String.Empty

        Public Sum As Decimal = 0D

        Public clsEvent As New CSStructure.clsEvent
        Public clsDocument As New CSStructure.clsDocument

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmp As New CSStructure.clsHistoryData
            tmp.IdKey = Me.IdKey
            tmp.MainIdKey = Me.MainIdKey
            tmp.MainMatchCode = Me.MainMatchCode
            tmp.clsCSDate_Date = CType(Me.clsCSDate_Date.Clone, CSStructure.clsCSDate)
            tmp.HistorySource = Me.HistorySource
            tmp.HistoryType = Me.HistoryType
            tmp.Title = Me.Title
            tmp.IconIdKey = Me.IconIdKey
            tmp.EventType = Me.EventType
            tmp.EventType_Backcolor = Me.EventType_Backcolor
            tmp.EventType_Fontcolor = Me.EventType_Fontcolor
            tmp.EventType_ColorEventList = Me.EventType_ColorEventList
            tmp.DocumentWithoutArticle = Me.DocumentWithoutArticle
            tmp.SubDistributor = Me.SubDistributor
            tmp.SubAgent = Me.SubAgent
            tmp.SubCP = Me.SubCP
            tmp.SubProject = Me.SubProject
            tmp.SubObject = Me.SubObject
            tmp.Sum = Me.Sum
            tmp.clsEvent = CType(Me.clsEvent.Clone, CSStructure.clsEvent)
            tmp.clsDocument = CType(Me.clsDocument.Clone, CSStructure.clsDocument)

            Return tmp
        End Function
    End Class

    ''' <summary>
    ''' One segment of a number format: its type, its literal or parameter text in Value, its start
    ''' position in Index, and its width in Lenght.
    ''' </summary>
    Public Class clsNumberFormat
        Property FormatType As enumNumberFormatType
        Property Value As String
        Property Index As Integer
        Property Lenght As Integer

        Public Sub New()
        End Sub

        Public Sub New(FormatType As enumNumberFormatType, Index As Integer, Lenght As Integer, Optional Value As String = "")
            Me.FormatType = FormatType
            Me.Index = Index
            Me.Lenght = Lenght
            Me.Value = Value
        End Sub

        ''' <summary>
        ''' Builds a SQL LIKE pattern that matches every number of this format. Counter segments
        ''' become Lenght underscores, each matching one character, and literals are copied as they
        ''' are. For example, "AB-" followed by a four-wide counter gives "AB-____". Without a
        ''' TargetDate the year segment adds nothing, so the pattern is shorter than the numbers it
        ''' is meant to match.
        ''' </summary>
        Public Shared Function GetLikeStringByNumberFormat(Lst As List(Of clsNumberFormat), TargetDate As Date?) As String
            Dim strCodierung As New StringBuilder

            If Lst IsNot Nothing AndAlso Lst.Count > 0 Then
                For Each tmp In (From i In Lst Order By i.Index)
                    Select Case tmp.FormatType
                        Case enumNumberFormatType.Counter
                            strCodierung.Append("_"c, tmp.Lenght)
                        Case enumNumberFormatType.Year
                            If TargetDate IsNot Nothing Then
                                ' When Value is "34", only the third and fourth characters of the
                                ' year text are used. Otherwise the full year is appended.
                                If tmp.Value = "34" Then
                                    strCodierung.Append(CDate(TargetDate).Year.ToString.Substring(2, 2))
                                Else
                                    strCodierung.Append(CDate(TargetDate).Year)
                                End If
                            Else
                                strCodierung.Append("")
                            End If
                        Case Else
                            strCodierung.Append(tmp.Value)
                    End Select
                Next
            End If
            GetLikeStringByNumberFormat = strCodierung.ToString
        End Function

        ''' <summary>
        ''' Reads the counter back out of an existing number by cutting Number at the first Counter
        ''' segment's Index for Lenght characters. With format "AB-{Counter:4:Counter}" and Number
        ''' "AB-0042" this gives "0042", which becomes 42. The result is -1 for an empty list, a
        ''' blank number, a missing counter segment or non-numeric text.
        ''' </summary>
        Public Shared Function GetCounterByNumberFormat(Lst As List(Of clsNumberFormat), Number As String) As Integer
            Dim iCounter As Integer = -1

            Try
                If Lst IsNot Nothing AndAlso Lst.Count > 0 AndAlso Not String.IsNullOrWhiteSpace(Number) Then
                    Dim tmpItem = (From obj In Lst Where obj.FormatType = enumNumberFormatType.Counter).FirstOrDefault

                    If tmpItem IsNot Nothing Then
                        ' If Number is shorter than Index+Lenght, Substring throws. The Catch
                        ' below turns that into the -1 result.
                        Dim strCountNumber As String = Number.Substring(tmpItem.Index, tmpItem.Lenght)

                        If Not Integer.TryParse(strCountNumber, iCounter) Then
                            iCounter = -1
                        End If
                    End If
                End If
            Catch ex As Exception
                ' Breaks only under a debugger. Otherwise the exception is swallowed and the -1
                ' initialized above is returned.
                If Debugger.IsAttached Then Debugger.Break()
            End Try

            Return iCounter
        End Function

        ''' <summary>
        ''' Concatenates the segments in list order. The counter is left-padded with zeros to
        ''' Lenght, so 42 with width 4 gives "0042". A counter with more digits than Lenght is not
        ''' truncated, which makes the number longer than the pattern. A year segment without
        ''' TargetDate adds nothing.
        ''' </summary>
        Public Shared Function GenerateNumberByNumberFormat(Lst As List(Of clsNumberFormat), Counter As Integer, TargetDate As Date?) As String
            Dim NeueNummer As New StringBuilder

            If Lst IsNot Nothing AndAlso Lst.Count > 0 Then
                For Each tmp In Lst
                    Select Case tmp.FormatType
                        Case enumNumberFormatType.Counter
                            NeueNummer.Append(Counter.ToString.PadLeft(tmp.Lenght, "0"c))
                        Case enumNumberFormatType.Year
                            If TargetDate IsNot Nothing Then
                                If tmp.Value = "34" Then
                                    NeueNummer.Append(CDate(TargetDate).Year.ToString.Substring(2, 2))
                                Else
                                    NeueNummer.Append(CDate(TargetDate).Year.ToString)
                                End If
                            End If
                        Case Else
                            NeueNummer.Append(tmp.Value)
                    End Select
                Next
            End If

            Return NeueNummer.ToString
        End Function

        ''' <summary>
        ''' Scans for "{", emits the text before it as a None segment, then treats everything up to
        ''' the next "}" as a placeholder. FormatString must not be Nothing, because IndexOf would
        ''' then throw.
        ''' </summary>
        Public Shared Function ConvertNumberFormatStringToList(FormatString As String) As List(Of clsNumberFormat)
            Dim lstNumberFormat As New List(Of clsNumberFormat)
            Dim tmpSuchIndex As Integer = 0

            While FormatString.IndexOf("{", tmpSuchIndex) >= 0
                Dim tmpStartIndex = FormatString.IndexOf("{", tmpSuchIndex)

                ' When literal text lies before the brace, only the literal is emitted here. The
                ' search position moves to the brace, and the next pass of the loop handles the
                ' placeholder.
                If tmpStartIndex >= 0 AndAlso tmpStartIndex > tmpSuchIndex Then
                    lstNumberFormat.Add(New clsNumberFormat(enumNumberFormatType.None, tmpSuchIndex, tmpStartIndex - tmpSuchIndex, FormatString.Substring(tmpSuchIndex, tmpStartIndex - tmpSuchIndex)))
                    tmpSuchIndex = tmpStartIndex
                ElseIf tmpStartIndex >= 0 Then
                    ' IndexOf returns -1 when no "}" follows, which makes tmpEndIndex 0. The test
                    ' fails and the loop ends, and the unclosed rest is later kept as a literal.
                    Dim tmpEndIndex = FormatString.IndexOf("}", tmpStartIndex) + 1

                    If tmpEndIndex > tmpStartIndex Then
                        Dim temp = FormatString.Substring(tmpStartIndex, tmpEndIndex - tmpStartIndex)

                        If Not String.IsNullOrWhiteSpace(temp) Then
                            Dim tmpItem As New clsNumberFormat With {.Index = tmpStartIndex}

                            If temp.StartsWith("{Counter:") AndAlso temp.EndsWith(":Counter}") Then
                                tmpItem.FormatType = enumNumberFormatType.Counter
                                ' "{Counter:" and ":Counter}" are 9 characters each, so the width
                                ' sits between them. "{Counter:5:Counter}" (19 characters) gives
                                ' Substring(9, 1) = "5" and a width of 5. A width that does not
                                ' parse leaves Lenght at 0.
                                tmpItem.Value = temp.Substring(9, temp.Length - 18)
                                Integer.TryParse(tmpItem.Value, tmpItem.Lenght)
                            ElseIf temp.StartsWith("{Year:") AndAlso temp.EndsWith(":Year}") Then
                                tmpItem.FormatType = enumNumberFormatType.Year
                                ' "{Year:" and ":Year}" are 6 characters each, hence the offset 6
                                ' and the 12 removed characters. Lenght is the length of the inner
                                ' value, not the length of the year text that is generated later.
                                tmpItem.Value = temp.Substring(6, temp.Length - 12)
                                tmpItem.Lenght = tmpItem.Value.Length
                            Else
                                ' Braced text that is neither a counter nor a year placeholder
                                ' stays in the number as literal text, braces included.
                                tmpItem.FormatType = enumNumberFormatType.None
                                tmpItem.Value = temp
                                tmpItem.Lenght = temp.Length
                            End If

                            tmpSuchIndex = tmpEndIndex

                            lstNumberFormat.Add(tmpItem)
                        End If
                    Else
                        Exit While
                    End If
                End If
            End While

            ' Keeps text after the last placeholder, or after an unclosed "{", as a final literal
            ' segment.
            If tmpSuchIndex < FormatString.Length Then
                Dim temp = FormatString.Substring(tmpSuchIndex, FormatString.Length - tmpSuchIndex)

                lstNumberFormat.Add(New clsNumberFormat(enumNumberFormatType.None, tmpSuchIndex, temp.Length, temp))
            End If


            ' Rewrites each Index from a position in the format string to a running sum of Lenght,
            ' so that Index becomes a position in the generated number, which
            ' GetCounterByNumberFormat relies on. For "AB-{Counter:4:Counter}/X" the raw indexes
            ' 0, 3, 22 become 0, 3, 7. The query yields the list's own objects, so the change is
            ' made in place.
            If lstNumberFormat IsNot Nothing AndAlso lstNumberFormat.Count > 0 Then
                Dim tmpStartIndex As Integer = 0

                For Each tmp In (From i In lstNumberFormat Order By i.Index)
                    tmp.Index = tmpStartIndex
                    tmpStartIndex = tmp.Index + tmp.Lenght
                Next
            End If

            Return lstNumberFormat
        End Function


    End Class

    ''' <summary>
    ''' Lightweight document reference used as kanban main info. The match code is derived from its
    ''' fields rather than stored.
    ''' </summary>
    Public Class clsDocumentListEntry
        Implements ICloneable
        Implements iKanbanMainInfo

        Public Property IdKey As Long = -1 Implements iKanbanMainInfo.IdKey
        Public Property Main_IdKey As Long = -1
        Public Property DocumentSource As enumDocumentSource = enumDocumentSource.None
        Public Property DocumentType As enumDocumentType = enumDocumentType.None
        Public Property DocumentKeyPrefix As String = ""
        Public Property DocumentKey As Long = 0

        ''' <summary>
        ''' Returns DocumentKeyPrefix followed by DocumentKey, so prefix "RE" and key 1234 give
        ''' "RE1234". A Nothing prefix gives an empty string. The setter discards assigned values.
        ''' </summary>
        Public Property MatchCode As String Implements iKanbanMainInfo.MatchCode
            Get
                Dim res As String = String.Empty

                If Me.DocumentKeyPrefix IsNot Nothing Then
                    res = $"{Me.DocumentKeyPrefix}{Me.DocumentKey}"
                End If

                Return res
            End Get
            Set(value As String)
            End Set
        End Property

        ''' <summary>
        ''' Copies all six stored properties. MatchCode needs no copy because it is recomputed from
        ''' them.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Return New clsDocumentListEntry With {.IdKey = Me.IdKey, .Main_IdKey = Me.Main_IdKey, .DocumentKey = Me.DocumentKey, .DocumentKeyPrefix = Me.DocumentKeyPrefix, .DocumentSource = Me.DocumentSource, .DocumentType = Me.DocumentType}
        End Function
    End Class

End Class
