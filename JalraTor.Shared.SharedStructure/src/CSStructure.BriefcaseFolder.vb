' Holds briefcase files in folder classes for events, agreements, bank connections, ticket
' attachments, event types, kanban steps and a general nested folder, and each class makes copies
' through ICloneable. The agreement, bank connection and ticket folders clone each file into the
' fresh list of the new instance, while the other folders pass their lists to CloneListOrNull.
' Subclasses of clsBriefcaseBaseFolder copy in two steps: CloneOfT creates the derived type and
' copies the shared fields, then the override fills in its own fields.
Imports JalraTor.Shared.SharedStructure.KanBan

Partial Public Class CSStructure

#Region "Documents"

#Region "ProjektMappe"

  Partial Public Class clsBriefcaseEventFolder
    Implements ICloneable

    Public EventTypeIcon As Byte()

    Public Function Clone() As Object Implements ICloneable.Clone
      Dim o As New clsBriefcaseEventFolder
      ' The copy gets its own list of cloned files, so adding or removing files through one
      ' folder does not affect the other.
      o.Files = Me.Files.CloneListOrNull
      o.EventIdKey = EventIdKey
      ' The start date is cloned, so changing the date on the copy leaves the original's date
      ' unchanged.
      o.clsCSDate_EventStart = DirectCast(Me.clsCSDate_EventStart.Clone, clsCSDate)
      o.Title = Me.Title
      o.EventTypeIdKey = Me.EventTypeIdKey
      o.EventType = Me.EventType
      ' Only the reference is copied here, so the clone and the original share one icon array,
      ' unlike clsBriefcaseEventTypeFolder, which copies its icon.
      o.EventTypeIcon = Me.EventTypeIcon

      Return o
    End Function
  End Class

#End Region 'ProjektMappe

#Region "Rahmenvereinbarung"

  Public Class clsBriefcaseAgreementFolder
    Implements ICloneable

    Public Files As New List(Of clsBriefcaseFile)

    Public AgreementIdKey As Long = -1
    Public clsCSDate_AgreementStart As New clsCSDate

    Public Title As String = ""

    Public Function Clone() As Object Implements ICloneable.Clone
      Dim cc As New clsBriefcaseAgreementFolder
      cc.AgreementIdKey = Me.AgreementIdKey
      cc.clsCSDate_AgreementStart = DirectCast(Me.clsCSDate_AgreementStart.Clone, clsCSDate)
      cc.Title = Me.Title
      With cc
        ' If the source list is Nothing, the copy keeps the empty list from its field initializer,
        ' so the clone's Files is never Nothing.
        If Me.Files IsNot Nothing Then
          ' Each file is cloned on its own, and AddRange runs the lazy Select exactly once while
          ' it fills the new list.
          .Files.AddRange(Me.Files.Select(Function(obj) DirectCast(obj.Clone, clsBriefcaseFile)))
        End If
      End With

      Return cc
    End Function
  End Class

#End Region 'Rahmenvereinbarung

#Region "Bankverbindung"

  Public Class clsBriefcaseBankConnectionFolder
    Implements ICloneable

    Public Files As New List(Of clsBriefcaseFile)

    Public BankConnectionIdKey As Long = -1

    Public Title As String = ""

    Public Function Clone() As Object Implements ICloneable.Clone
      Dim cc As New clsBriefcaseBankConnectionFolder
      cc.BankConnectionIdKey = Me.BankConnectionIdKey
      cc.Title = Me.Title
      With cc
        ' As in the agreement folder, a Nothing source list leaves the copy with an empty list.
        If Me.Files IsNot Nothing Then
          .Files.AddRange(Me.Files.Select(Function(obj) DirectCast(obj.Clone, clsBriefcaseFile)))
        End If
      End With

      Return cc
    End Function
  End Class

#End Region 'Bankverbindung

#Region "Ticketanhang"
  Public Class clsBriefcaseTicketSubTextFolder
    Implements ICloneable

    Public Files As New List(Of clsBriefcaseFile)

    Public TicketSubTxtIdKey As Long = -1
    Public clsCSDate_TicketStart As New clsCSDate

    Public Title As String = ""

    Public Function Clone() As Object Implements ICloneable.Clone
      Dim cc As New clsBriefcaseTicketSubTextFolder
      cc.TicketSubTxtIdKey = Me.TicketSubTxtIdKey
      cc.clsCSDate_TicketStart = DirectCast(Me.clsCSDate_TicketStart.Clone, clsCSDate)
      cc.Title = Me.Title
      With cc
        If Me.Files IsNot Nothing Then
          ' As in the agreement folder, a Nothing source list leaves the copy with an empty list.
          .Files.AddRange(Me.Files.Select(Function(obj) DirectCast(obj.Clone, clsBriefcaseFile)))
        End If
      End With

      Return cc
    End Function

  End Class

#End Region 'Ticketanhang

#End Region 'Documents

  ''' <summary>
  ''' Base for folders that share Files, FolderIdKey and Title, and the interface members map
  ''' directly onto these properties.
  ''' </summary>
  Public Class clsBriefcaseBaseFolder
    Implements ICloneable, iBriefcaseBaseFolder

    Public Property Files As New List(Of clsBriefcaseFile) Implements iBriefcaseBaseFolder.Files
    Public Property FolderIdKey As Long = -1 Implements iBriefcaseBaseFolder.FolderIdKey
    Public Property Title As String = "" Implements iBriefcaseBaseFolder.Title

    ''' <summary>
    ''' Creates T through its parameterless constructor and copies only the base fields, and callers
    ''' then set their own fields. For example, CloneOfT(Of clsBriefcaseKanBanStepFolder) returns a
    ''' kanban folder with Files, FolderIdKey and Title copied and KanBanStepIdKey still at -1 until
    ''' Clone assigns it.
    ''' </summary>
    Public Function CloneOfT(Of T As {New, clsBriefcaseBaseFolder})() As T
      Dim c As New T
      c.Files = Me.Files.CloneListOrNull
      c.FolderIdKey = Me.FolderIdKey
      c.Title = Me.Title

      Return c
    End Function

    Public Overridable Function Clone() As Object Implements ICloneable.Clone
      ' Because the base type is passed here, a subclass that does not override Clone gets back a
      ' plain clsBriefcaseBaseFolder and loses its own fields.
      Return CloneOfT(Of clsBriefcaseBaseFolder)()
    End Function
  End Class

  Public Class clsBriefcaseEventTypeFolder : Inherits clsBriefcaseBaseFolder
    Implements ICloneable

    Public Property EventType_IdKey As Long = -1
    Public Property EventType_Icon As Byte()

    Public Property Folders As New List(Of clsBriefcaseEventFolder)

    Public Overrides Function Clone() As Object Implements ICloneable.Clone
      Dim o = CloneOfT(Of clsBriefcaseEventTypeFolder)()
      o.EventType_IdKey = Me.EventType_IdKey
      ' Array.Clone copies the bytes into a new array, so the copy owns its icon, and a missing
      ' icon stays Nothing.
      o.EventType_Icon = If(Me.EventType_Icon IsNot Nothing, DirectCast(Me.EventType_Icon.Clone, Byte()), Nothing)
      ' The nested event folders go through the same list cloning as Files in CloneOfT.
      o.Folders = Folders.CloneListOrNull

      Return o
    End Function
  End Class

  Public Class clsBriefcaseKanBanStepFolder : Inherits clsBriefcaseBaseFolder
    Implements ICloneable

    Public Property KanBanStepIdKey As Long = -1
    Public Property clsCSDate_KanBanStepStart As New clsCSDate

    Public Overrides Function Clone() As Object Implements ICloneable.Clone
      Dim o As clsBriefcaseKanBanStepFolder = CloneOfT(Of clsBriefcaseKanBanStepFolder)()
      o.KanBanStepIdKey = Me.KanBanStepIdKey
      o.clsCSDate_KanBanStepStart = DirectCast(Me.clsCSDate_KanBanStepStart.Clone, clsCSDate)

      Return o
    End Function
  End Class

  ''' <summary>
  ''' A folder that can contain child folders and files, and it records its parent through
  ''' ParentFolderIdKey.
  ''' </summary>
  Public Class clsBriefcaseFolder
    Implements ICloneable

    Public Property DoUpdate As Boolean = True

    Public IdKey As Long = -1
    Public MainIdkey As Long = -1

    Public FolderName As String = ""

    Public Folders As New List(Of clsBriefcaseFolder)
    Public Files As New List(Of clsBriefcaseFile)

    Public clsSaveInfo As clsSaveInfo
    Public ParentFolderIdKey As Long?

    Public Function Clone() As Object Implements ICloneable.Clone
      Dim C As New clsBriefcaseFolder
      C.IdKey = Me.IdKey
      C.MainIdkey = Me.MainIdkey

      C.FolderName = Me.FolderName

      ' Folders and Files are copied into new lists of cloned entries, so the copy does not
      ' share them with the original.
      C.Folders = Me.Folders.CloneListOrNull
      C.Files = Me.Files.CloneListOrNull

      ' Save info is cloned only when it is present, otherwise the copy also has none.
      C.clsSaveInfo = If(Me.clsSaveInfo IsNot Nothing, DirectCast(Me.clsSaveInfo.Clone, clsSaveInfo), Nothing)
      ' Long? is a value type, so this assigns the same value, including Nothing, on both
      ' branches.
      C.ParentFolderIdKey = If(Me.ParentFolderIdKey Is Nothing, Nothing, Me.ParentFolderIdKey)
      C.DoUpdate = Me.DoUpdate

      Return C
    End Function

  End Class

  <Serializable>
  Partial Public Class clsBriefcaseFile : Implements iBriefcaseFile, ICloneable, iBriefCase, iKanbanBriefcase

    ''' <summary>
    ''' One property backs both iBriefCase.FileID and iBriefcaseFile.IdKey, so both interfaces read
    ''' and write the same value.
    ''' </summary>
    Public Property IdKey As Long = -1 Implements iBriefCase.FileID, iBriefcaseFile.IdKey
    ''' <summary>
    ''' Each of these nullable keys starts as Nothing, while IdKey and MainIdKey start at -1.
    ''' </summary>
    Public Property FolderIdKey As Long? Implements iBriefcaseFile.FolderIdKey
    Public Property EventIdKey As Long? Implements iBriefcaseFile.EventIdKey
    Public Property DocumentIdKey As Long? Implements iBriefcaseFile.DocumentIdKey

    Public Property InwardGoodsMovementIdKey As Long? Implements iBriefcaseFile.InwardGoodsMovementIdKey

    Public Property AgreementIdKey As Long? Implements iBriefcaseFile.AgreementIdKey
    Public Property BankConnectionIdKey As Long? Implements iBriefcaseFile.BankConnectionIdKey
    Public Property TicketSubTxtIdKey As Long? Implements iBriefcaseFile.TicketSubTxtIdKey

    Public Property IsDocumentCopy As Boolean = False
    Public Property MainIdKey As Long = -1
    Public Property CollectiveBillNumber As String = Nothing

    Public Property KanBanStep_IdKey As Long? Implements iKanbanBriefcase.KanBanStep_IdKey

    ''' <summary>
    ''' FileName and FileType each serve two interfaces through a single property.
    ''' </summary>
    Public Property FileName As String = "" Implements iBriefcaseFile.FileName, iBriefCase.FileName
    Public Property FileSize As Long = 0 Implements iBriefcaseFile.FileSize
    Public Property File As Byte() Implements iBriefcaseFile.File
    Public Property Preview As Byte() Implements iBriefcaseFile.Preview

    Public Property FileType As String = "" Implements iBriefcaseFile.FileType, iBriefCase.FileType
    ''' <summary>
    ''' The last-open date is kept as a string and starts empty.
    ''' </summary>
    Public Property LastOpenDate As String = "" Implements iBriefcaseFile.LastOpenDate
    Public Property LastOpenMainIdKey As Long = 0 Implements iBriefcaseFile.LastOpenMainIdKey
    Public Property LastOpenMatchcode As String = "" Implements iBriefcaseFile.LastOpenMatchcode


    Public Property AccessType As enumBriefcaseFileAccessType = enumBriefcaseFileAccessType.None Implements iBriefcaseFile.AccessType
    Public Property Access As String = Nothing Implements iBriefcaseFile.Access

    Public Property isMove As Boolean = False Implements iBriefcaseFile.isMove

    Public Property clsSaveInfo As clsSaveInfo Implements iBriefcaseFile.clsSaveInfo
  End Class

End Class
