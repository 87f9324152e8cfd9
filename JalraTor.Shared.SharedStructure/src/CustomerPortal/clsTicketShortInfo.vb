' Holds a short ticket record with its identifiers, title, open and last-action dates, ticket
' type, state and master key, and hands out copies through ICloneable.
Imports CSStructure

Namespace CustomerPortal
  Public Class clsTicketShortInfo
    Implements ICloneable


#Region "Felder"

    Public Property IdKey As Long
    Public Property Title As String
    Public Property OpenDate As Date?
    Public Property LastActionDate As Date?
    Public Property TicketType_Idkey As Long
    Public Property TicketType_Type As String = Nothing
    Public Property State As enumTicketState = enumTicketState.None
    ''' <summary>
    ''' Master für das Ticket
    ''' </summary>
    ''' <returns></returns>
    Public Property Main_IdKey As Long

#End Region 'Felder

#Region "Funktionen"

    ''' <summary>
    ''' Assigns each of the eight properties in turn. They are value types, nullable dates or
    ''' immutable strings, so the copy shares nothing changeable with the original.
    ''' </summary>
    Public Function Clone() As Object Implements ICloneable.Clone

      Dim Obj As New clsTicketShortInfo

      With Me
        Obj.IdKey = .IdKey
        Obj.Title = .Title
        Obj.OpenDate = .OpenDate
        Obj.LastActionDate = .LastActionDate
        Obj.TicketType_Idkey = .TicketType_Idkey
        Obj.TicketType_Type = .TicketType_Type
        Obj.State = .State
        Obj.Main_IdKey = .Main_IdKey
      End With

      Return Obj
    End Function
#End Region 'Funktionen

  End Class
End Namespace
