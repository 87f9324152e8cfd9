Namespace Calendar
''' <summary>
''' Beschreibt ein Meeting
''' </summary>
''' <remarks></remarks>
Public Class clsMeeting
    Implements System.ICloneable
    Implements [Date].iDateRange
    Implements iCalEvent

    Public Property ExternalData As New clsMeetingExternalData

    Public Property AddInfos As New List(Of clsMeetingAddInfo)

    ''' <summary>
    ''' Aktiviert das Meeting
    ''' </summary>
    ''' <remarks></remarks>
    Public Property Enable As Boolean = True

    ''' <summary>
    ''' Bild welches bei Anzeige des Meetings eingeblendet wird
    ''' </summary>
    ''' <remarks></remarks>
    Public Property Icon As Byte() = Nothing

    ''' <summary>
    ''' Zuletzt geladener Eintrag in die tbl_SaveData
    ''' </summary>
    ''' <remarks></remarks>
    Public Property IdKey As Long = -1


#Region "..:: Timing ::.."
    ''' <summary>
    ''' Gibt an ob ein ganztägiger Eintrag vorliegt
    ''' </summary>
    ''' <remarks></remarks>
    Public Property FullTime As Boolean = False

    ''' <summary>
    ''' Startzeitpunkt
    ''' </summary>
    ''' <remarks></remarks>
    Public Property StartDate As Date? = Nothing Implements [Date].iDateRange.StartDate

    ''' <summary>
    ''' Endzeitpunkt
    ''' </summary>
    ''' <remarks></remarks>
    Public Property EndDate As Date? = Nothing Implements [Date].iDateRange.EndDate

    ''' <summary>
    ''' Startzeipunkt des Ursprungseintrags
    ''' </summary>
    ''' <remarks></remarks>
    Public Property SourceStartDate As Date? = Nothing


    ''' <summary>
    ''' Gibt an ob ein Meeting mehrfach angezeigt wird (Serie und 
    ''' der Eintrag des Meetings wurde verändert
    ''' </summary>
    ''' <remarks></remarks>
    Public Property DidSingleChange As Boolean = False

    ''' <summary>
    ''' Zeitpunkt wann zuletzt an das Meeting erinnert wurde
    ''' </summary>
    ''' <remarks></remarks>
    Public Property Reminder_IsSeenAt As Date? = Nothing

    ''' <summary>
    ''' User welche zuletzt eine entsprechende Erinnerung angezeigt bekommen hat
    ''' </summary>
    ''' <remarks></remarks>
    Public Property Reminder_IsSeenFrom_IdKey As Long?

    ''' <summary>
    ''' Gibt die Anzahl an Minuten an, wie lange vor einem Meeting an dieses erinnert werden soll
    ''' </summary>
    ''' <remarks></remarks>
    Public Property Reminder_DoRemindBefor As Integer?

    ''' <summary>
    ''' Verzögerung zur erneuten Erinnerung
    ''' </summary>
    ''' <remarks></remarks>
    Public Property Reminder_Delay As Integer?

    ''' <summary>
    ''' Gibt an ob ein Eintrag manuell geändert wurde
    ''' </summary>
    ''' <remarks></remarks>
    Public Property IsManualChanged As Boolean = False
#End Region

    ''' <summary>
    ''' Gibt die Art des Termins an
    ''' </summary>
    ''' <remarks></remarks>
    Public Property MeetingType As clsGroupType = New clsGroupType With {.IdKey = -1, .GroupName = ""}

    ''' <summary>
    ''' Gibt eine Zugehörigkeit an (bspw. für Übereinstimmung von Titel und Inhalt von Mails und Meetings)
    ''' </summary>
    ''' <remarks></remarks>
    Public Property Association As clsGroupType = Nothing

#Region "..:: Content ::.."
    ''' <summary>
    ''' Betreff/Titel/Thema des Termins
    ''' </summary>
    ''' <remarks></remarks>
    Public Property Title As String = ""

    ''' <summary>
    ''' Quelle für Objekt gefunden in der Mail/dem Dokument
    ''' </summary>
    ''' <remarks></remarks>
    Public Property Note As String = ""
#End Region

    ''' <summary>
    ''' Gibt den Ort des Termins an
    ''' </summary>
    ''' <remarks></remarks>
    Public Property Location As String = ""

#Region "..:: Execution ::.."
    ''' <summary>
    ''' Gibt an wann der Termin erledigt wurde
    ''' </summary>
    ''' <remarks></remarks>
    Public Property ExecuteDate As Date? = Nothing

    ''' <summary>
    ''' Gibt an durch wen der Termin erledigt wurde
    ''' </summary>
    ''' <remarks></remarks>
    Public Property ExecuteByIdKey As Long? = Nothing

    ''' <summary>
    ''' Gibt an durch welche Person der Termin erledigt wurde
    ''' </summary>
    ''' <remarks></remarks>
    Public Property ExecuteByName As String = ""

    ''' <summary>
    ''' Empty when the meeting has no ExecuteDate. "G" uses the current culture's short date plus
    ''' long time. A Nothing ExecuteByName is printed as an empty name.
    ''' </summary>
    Public ReadOnly Property ExecutedString As String
        Get
            If ExecuteDate.HasValue Then
                Return String.Format("Erledigt am {0:G} von: {1}", ExecuteDate.Value, If(ExecuteByName IsNot Nothing, ExecuteByName, ""))
            Else
                Return ""
            End If
        End Get
    End Property
#End Region

    ''' <summary>
    ''' Gibt an wie wichtig ein Meeting ist
    ''' </summary>
    ''' <remarks></remarks>
    Public Property Priority As enumPriority = enumPriority.None

    ''' <summary>
    ''' Gibt an welche Adressen einen Verweiß für den Eintrag besitzen
    ''' </summary>
    ''' <remarks></remarks>
    Public Property References As New List(Of clsMeetingReferences)

    ''' <summary>
    ''' Aktuelle Farbgebung
    ''' </summary>
    ''' <remarks></remarks>
    Public Property ColorShema As New clsColorShema

#Region "..:: Self Binding ::.."
    ''' <summary>
    ''' Gibt an ob das Meeting sich selbst bindet
    ''' </summary>
    ''' <remarks></remarks>
    Public Property SeriesInfos As clsMeetingSeries = Nothing

    ''' <summary>
    ''' Wenn Der Eintrag ein Bindungs-Spiegel ist (Meeting bindet) enthält dieses Feld die IDKey des Ursprungseintrags
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Property SeriesBindingIdKey As Long = -1
#End Region

    ''' <summary>
    ''' Throws InvalidOperationException when StartDate is Nothing. Meetings handed on as iCalEvent
    ''' need a start date.
    ''' </summary>
    Public ReadOnly Property StartTime As Date Implements iCalEvent.StartTime
        Get
            Return Me.StartDate.Value
        End Get
    End Property

    ''' <summary>
    ''' Throws InvalidOperationException when EndDate is Nothing, the same rule as StartTime.
    ''' </summary>
    Public ReadOnly Property EndTime As Date Implements iCalEvent.EndTime
        Get
            Return Me.EndDate.Value
        End Get
    End Property

    ''' <summary>
    ''' Not marked Implements, so this belongs to the class only, not to iCalEvent.
    ''' </summary>
    ReadOnly Property Description As String
        Get
            Return Me.Note
        End Get
    End Property

    ''' <summary>
    ''' Always False, whatever the Reminder_ properties hold.
    ''' </summary>
    ReadOnly Property UseAlarm As Boolean Implements iCalEvent.UseAlarm
        Get
            Return False
        End Get
    End Property

    ''' <summary>
    ''' Falls back to an empty category when MeetingType is Nothing.
    ''' </summary>
    ReadOnly Property Category As String Implements iCalEvent.Category
        Get
            Return If(Me.MeetingType IsNot Nothing, Me.MeetingType.GroupName, "")
        End Get
    End Property

    ''' <summary>
    ''' Erzeugt eine Kopie
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Clone() As Object Implements System.ICloneable.Clone
        ' Every property is copied by hand, so a property added to this class must also be added
        ' here or the copy will hold its default.
        Dim tmpMeeting As New clsMeeting
        tmpMeeting.FullTime = Me.FullTime
        tmpMeeting.EndDate = Me.EndDate

        ' ExternalData can be set to Nothing. The extension call is legal on a Nothing receiver,
        ' so no null check is needed here.
        tmpMeeting.ExternalData = Me.ExternalData.CloneOrNull()

        tmpMeeting.ExecuteByName = Me.ExecuteByName
        tmpMeeting.ExecuteByIdKey = Me.ExecuteByIdKey
        tmpMeeting.ExecuteDate = Me.ExecuteDate

        tmpMeeting.IdKey = Me.IdKey
        tmpMeeting.Note = Me.Note

        tmpMeeting.Location = Me.Location
        tmpMeeting.Priority = Me.Priority
        tmpMeeting.ColorShema = If(Me.ColorShema IsNot Nothing, Me.ColorShema.Clone(), New clsColorShema)

        ' Each reference is copied through its own _Clone. A Nothing or empty source yields a new
        ' empty list, so the copy's References is never Nothing.
        tmpMeeting.References = If(Me.References IsNot Nothing AndAlso Me.References.Count > 0,
                                   (From tmpItem In Me.References Select tmpItem._Clone()).ToList,
                                   New List(Of clsMeetingReferences))

        tmpMeeting.StartDate = Me.StartDate

        ' Unlike ColorShema, a missing MeetingType stays Nothing in the copy rather than getting a
        ' default.
        tmpMeeting.MeetingType = If(Me.MeetingType IsNot Nothing, Me.MeetingType.Clone(), Nothing)
        tmpMeeting.Association = If(Me.Association IsNot Nothing, Me.Association.Clone(), Nothing)

        tmpMeeting.Title = Me.Title

#Region "   ..:: Self Binding ::.."
        ' A meeting without series information stays without it. Only SeriesBindingIdKey carries
        ' the link to an original entry.
        tmpMeeting.SeriesInfos = If(Me.SeriesInfos IsNot Nothing, Me.SeriesInfos.Clone(), Nothing)
        tmpMeeting.SeriesBindingIdKey = Me.SeriesBindingIdKey
#End Region

        ' Same rule as References: the copy always gets a list, empty when the source has none.
        tmpMeeting.AddInfos = If(Me.AddInfos IsNot Nothing AndAlso Me.AddInfos.Count > 0, (From tmpItem In Me.AddInfos Select tmpItem._Clone).ToList, New List(Of clsMeetingAddInfo))

        tmpMeeting.Enable = Me.Enable
        ' The byte array is copied so changing the copy's icon bytes leaves the original
        ' untouched. An empty array becomes Nothing in the copy.
        tmpMeeting.Icon = If(Me.Icon IsNot Nothing AndAlso Me.Icon.Length > 0, Me.Icon.Clone, Nothing)
        tmpMeeting.IsManualChanged = Me.IsManualChanged
        tmpMeeting.Reminder_Delay = Me.Reminder_Delay
        tmpMeeting.Reminder_DoRemindBefor = Me.Reminder_DoRemindBefor
        tmpMeeting.Reminder_IsSeenAt = Me.Reminder_IsSeenAt
        tmpMeeting.Reminder_IsSeenFrom_IdKey = Me.Reminder_IsSeenFrom_IdKey
        tmpMeeting.SourceStartDate = Me.SourceStartDate
        tmpMeeting.DidSingleChange = Me.DidSingleChange
        Return tmpMeeting
    End Function

    ''' <summary>
    ''' With a start time this shows, for example, "14:30: Weekly meeting" (time format follows the
    ''' current culture). Full-day entries and entries without StartDate show the title alone.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return String.Format("{0}{1}",
                             If(Me.FullTime OrElse Not Me.StartDate.HasValue, "", Me.StartDate.Value.ToShortTimeString & ": "),
                             Me.Title)
    End Function

End Class
End Namespace
