Namespace Calendar
''' <summary>
''' Stellt innerhalb des Kalenders ein Dokument dar
''' </summary>
''' <remarks></remarks>
Public Class clsCalendarDocument
    Implements System.ICloneable
    Implements JalraTor.Shared.SharedStructure.Calendar.Date.iDateRange

    ''' <summary>
    ''' ID des Dokuments
    ''' </summary>
    ''' <remarks></remarks>
    Public Property Document_IdKey As Long

    ''' <summary>
    ''' Anzeige (Bezeichnung) des Dokuments
    ''' </summary>
    ''' <remarks></remarks>
    Public Property Document_DocumentKeyShow As String

    ''' <summary>
    ''' Quelle des Dokuments
    ''' </summary>
    ''' <remarks></remarks>
    Public Property Document_DocumentSource As CSStructure.enumDocumentSource = CSStructure.enumDocumentSource.None

    ''' <summary>
    ''' Gibt an mit welchem Lieferungstyp das Dokument ausgeliefert wird/ wurde
    ''' </summary>
    ''' <remarks></remarks>
    Public Property Document_DeliveryType As String

    ''' <summary>
    ''' Gibt an, auf welche Objekte (themen) sich der Dokumentinhalt bezieht (akt. nicht umgesetzt)
    ''' </summary>
    ''' <remarks></remarks>
    Public Property Document_ObjectInfo As String

    ''' <summary>
    ''' Liefert Infos für die Lieferung
    ''' </summary>
    ''' <remarks></remarks>
    Public Property Document_DeliveryInfo As String


    ''' <summary>
    ''' Hauptinfo IdKey
    ''' </summary>
    ''' <remarks></remarks>
    Public Property Main_IdKey As Long

    ''' <summary>
    ''' Hauptinfo Matchcode
    ''' </summary>
    ''' <remarks></remarks>
    Public Property Main_MatchCode As String
    ''' <summary>
    ''' Startdatum des Eintrags
    ''' </summary>
    ''' <remarks></remarks>
    Public Property StartDate As Date? Implements [Date].iDateRange.StartDate

    ''' <summary>
    ''' Endedatum des Eintrags
    ''' </summary>
    ''' <remarks></remarks>
    Public Property EndDate As Date? Implements [Date].iDateRange.EndDate

    ''' <summary>
    ''' Anzuegeart für die Woche
    ''' </summary>
    ''' <remarks></remarks>
    Public Property DisplayType As CSStructure.enumDeliveryShowType_CalendarWeek = CSStructure.enumDeliveryShowType_CalendarWeek.Week


    ''' <summary>
    ''' Starts as a new instance so fresh documents always carry a scheme. The setter can still
    ''' assign Nothing; Clone handles that case.
    ''' </summary>
    Public Property ColorShema As New clsColorShema

    ''' <summary>
    ''' Erzeugt eine Kopie der aktuellen Instanz
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Clone() As Object Implements System.ICloneable.Clone
        ' Every property is copied by hand, so a property added to this class must also be added
        ' here or the copy will silently hold its default. Strings, Longs, enums and Date? values
        ' are assigned directly.
        Dim tmpDoc As New clsCalendarDocument

        tmpDoc.Document_IdKey = Me.Document_IdKey
        tmpDoc.Document_DocumentKeyShow = Me.Document_DocumentKeyShow
        tmpDoc.Document_DocumentSource = Me.Document_DocumentSource
        tmpDoc.EndDate = Me.EndDate
        tmpDoc.Main_IdKey = Me.Main_IdKey
        tmpDoc.Main_MatchCode = Me.Main_MatchCode
        tmpDoc.StartDate = Me.StartDate
        tmpDoc.DisplayType = Me.DisplayType
        tmpDoc.Document_DeliveryInfo = Me.Document_DeliveryInfo
        tmpDoc.Document_DeliveryType = Me.Document_DeliveryType
        tmpDoc.Document_ObjectInfo = Me.Document_ObjectInfo
        ' A missing colour scheme becomes a new default scheme in the copy. The copy never has
        ' Nothing here, even when the original does.
        tmpDoc.ColorShema = If(Me.ColorShema IsNot Nothing, Me.ColorShema.Clone(), New clsColorShema)


        Return tmpDoc
    End Function

End Class
End Namespace
