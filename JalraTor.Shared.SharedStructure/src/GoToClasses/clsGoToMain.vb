' Holds two navigation descriptors. The first is a cloneable menu entry that pairs a main key and
' display kind with an optional sub key and sub display kind. The second is a ticket target that
' extends clsGoToMain with a ticket key and the IsSeparate flag that iGoToSeparate requires.
Namespace GoToClasses

''' <summary>
''' beinhaltet zusätzliche Menüeinträge, bspw. zum Öffnen bestimmter Formulare/Filter/etc.
''' </summary>
Public Class clsGoToMenu
    Implements ICloneable

    Property MenuID As Long?
    Property Main_IdKey As Long?
    Property Main_DisplayKey As CSStructure.enumMainDisplayKey
    Property Sub_DisplayInfo As CSStructure.enumAdditionalInfoDisplay
    Property Sub_IdKey As Long?
    ''' <summary>
    ''' Starts with every id unset and both display kinds at None, so an untouched entry carries no
    ''' target keys.
    ''' </summary>
    Public Sub New()
        MenuID = Nothing
        Main_IdKey = Nothing
        Main_DisplayKey = CSStructure.enumMainDisplayKey.None
        Sub_DisplayInfo = CSStructure.enumAdditionalInfoDisplay.None
        Sub_IdKey = Nothing
    End Sub

    ''' <summary>
    ''' Copies field by field; all fields are Long? or enum values, so the copy shares no objects
    ''' with the original.
    ''' </summary>
    Public Function Clone() As Object Implements ICloneable.Clone
        Dim NewClass As New clsGoToMenu
        NewClass.MenuID = Me.MenuID
        NewClass.Main_IdKey = Me.Main_IdKey
        NewClass.Main_DisplayKey = Me.Main_DisplayKey
        NewClass.Sub_IdKey = Me.Sub_IdKey
        NewClass.Sub_DisplayInfo = Me.Sub_DisplayInfo
        Return NewClass
    End Function
End Class


Public Class clsGoToTicket
Inherits clsGoToMain
Implements iGoToSeparate

    Public Property Ticket_IdKey As Long
    Public Property IsSeparate As Boolean Implements iGoToSeparate.IsSeparate


    Public Sub New()

    End Sub

    ''' <summary>
    ''' Main_IdKey is inherited from clsGoToMain; IsSeparate stays False here.
    ''' </summary>
    Public Sub New(Main_IdKey As Long, Ticket_IdKey As Long)
        Me.Main_IdKey = Main_IdKey
        Me.Ticket_IdKey = Ticket_IdKey
    End Sub

End Class

End Namespace
