' Stores one user's calendar filter entry: whether a referenced target is selected, plus where the
' entry is saved. Its constructors set the table and key names, and the second also copies target
' data from any iReferences item. The reference interface reads the target id with -1 when none is
' set.
Namespace Calendar
Public Class clsUserFilter
    Implements ICloneable
    Implements CSStructure.iDatabaseItem
    Implements iReferences

    Public Property IdKey As Long = -1 Implements CSStructure.iDatabaseItem.IdKey
    Public Property Main_IdKey As Long? = Nothing
    Public Property IsSelected As Boolean = False
    Public Property Target_IdKey As Long? = Nothing
    Public Property Target_Name As String = Nothing Implements iReferences.Target_Name
    Public Property Type As enumMeetingReferences = enumMeetingReferences.None Implements iReferences.Type

    Public Sub New()
        ' These names are reachable only through the iDatabaseItem interface, since the backing
        ' properties are private.
        dbTableName = "C_HauptUserKonstantenKalenderFilter"
        dbPrimaryFieldName = "HptUserKonKalFil_IdKey"
    End Sub

    Public Sub New(Item As iReferences, IsSelected As Boolean)
        ' Chaining here makes this overload set the database names as well.
        Me.New

        If Not Item Is Nothing Then

            Target_IdKey = Item.Target_IdKey
            Target_Name = Item.Target_Name
            Type = Item.Type
        End If

        ' Set even when Item is Nothing, which leaves the target fields at their defaults.
        Me.IsSelected = IsSelected
    End Sub

    Private Property dbTableName As String Implements CSStructure.iDatabaseItem.dbTableName
    Private Property dbPrimaryFieldName As String Implements CSStructure.iDatabaseItem.dbPrimaryFieldName

    ''' <summary>
    ''' Gives the interface a non-nullable id. An unset Target_IdKey reads as -1, but writing -1
    ''' through the interface stores a value, so HasValue becomes True afterwards.
    ''' </summary>
    Private Property TargetId As Long Implements iReferences.Target_IdKey
        Get
            If Target_IdKey.HasValue Then Return Target_IdKey.Value
            Return -1
        End Get
        Set(value As Long)
            Target_IdKey = value
        End Set
    End Property

    Public Function Clone() As Object Implements ICloneable.Clone
        ' The database names are not copied here, because the parameterless constructor already
        ' sets the same constants in the copy.
        Dim tmp As New clsUserFilter
        With tmp
            .IdKey = IdKey
            .IsSelected = IsSelected
            .Type = Type
            .Target_IdKey = Target_IdKey
            .Target_Name = Target_Name
            .Main_IdKey = Main_IdKey

        End With
        Return tmp
    End Function
End Class
End Namespace
