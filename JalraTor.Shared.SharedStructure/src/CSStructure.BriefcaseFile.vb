' Defines the briefcase-file record and the WinForms items that show briefcase folders and files.
' clsBriefcaseFile copies itself through the generic CloneOfT, and clsBriefcaseFile_Temp reuses
' that copy logic while naming a different table with the same key field.
' MainBriefCaseFileListViewItemBasic opens a file in an external program, tracks the started
' process and raises events when it opens and exits. MainBriefCaseFileListViewItem adds column
' sub-items that each property setter keeps in step. clsHelpClass_BriefCase carries the three
' iBriefCase values apart from any list item, and clsSearchFilter_ExportDownload holds filter
' settings as public fields.
Option Explicit On
Option Strict On

Imports Microsoft.VisualBasic
Imports System.IO
Imports System.ComponentModel
Imports Microsoft.Win32


Partial Public Class CSStructure


    Partial Public Class clsBriefcaseFile
        Implements System.ICloneable

        ''' <summary>
        ''' Builds a new T through its parameterless constructor, which the New constraint allows,
        ''' and copies the fields below onto it, so subclasses reuse one copy routine yet get an
        ''' instance of their own type. A field added to the class but not here keeps its default
        ''' value in every clone.
        ''' </summary>
        Public Function CloneOfT(Of T As {New, clsBriefcaseFile})() As T
            Dim newClass As T = Activator.CreateInstance(Of T)

            newClass.IdKey = IdKey

            newClass.FolderIdKey = If(FolderIdKey = Nothing, CType(Nothing, Nullable(Of Long)), FolderIdKey)

            newClass.EventIdKey = If(EventIdKey = Nothing, CType(Nothing, Nullable(Of Long)), EventIdKey)

            newClass.DocumentIdKey = If(DocumentIdKey = Nothing, CType(Nothing, Nullable(Of Long)), DocumentIdKey)

            newClass.InwardGoodsMovementIdKey = If(InwardGoodsMovementIdKey = Nothing, CType(Nothing, Nullable(Of Long)), InwardGoodsMovementIdKey)

            newClass.AgreementIdKey = If(AgreementIdKey = Nothing, CType(Nothing, Nullable(Of Long)), AgreementIdKey)

            newClass.BankConnectionIdKey = If(BankConnectionIdKey = Nothing, CType(Nothing, Nullable(Of Long)), BankConnectionIdKey)

            newClass.TicketSubTxtIdKey = If(TicketSubTxtIdKey = Nothing, CType(Nothing, Nullable(Of Long)), TicketSubTxtIdKey)

            newClass.IsDocumentCopy = IsDocumentCopy

            newClass.MainIdKey = MainIdKey

            newClass.CollectiveBillNumber = If(CollectiveBillNumber Is Nothing, Nothing, CType(CollectiveBillNumber, String))

            newClass.KanBanStep_IdKey = KanBanStep_IdKey


            newClass.FileName = FileName
            newClass.FileSize = FileSize
            newClass.File = File
            newClass.Preview = Preview

            newClass.FileType = FileType
            newClass.LastOpenDate = LastOpenDate
            newClass.LastOpenMainIdKey = LastOpenMainIdKey
            newClass.LastOpenMatchcode = LastOpenMatchcode

            newClass.AccessType = AccessType
            newClass.Access = Access
            newClass.isMove = isMove

            ' clsSaveInfo alone goes through its own Clone, so the copy receives what that Clone
            ' returns rather than the same reference; a missing clsSaveInfo stays Nothing instead
            ' of throwing.
            newClass.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, CType(Me.clsSaveInfo.Clone(), clsSaveInfo))
            Return newClass
        End Function


        ''' <summary>
        ''' Overridable so a subclass can return a copy of its own type; a subclass that does not
        ''' override it gets a plain clsBriefcaseFile back.
        ''' </summary>
        Public Overridable Function Clone() As Object Implements System.ICloneable.Clone
            Return Me.CloneOfT(Of clsBriefcaseFile)
        End Function

        Public Overridable ReadOnly Property dbPrimaryFieldName As String
            Get
                Return "HptAktDat_IdKey"
            End Get
        End Property


        Public Overridable ReadOnly Property dbTableName As String
            Get
                Return "C_HauptAktenkofferDatei"
            End Get
        End Property

    End Class


    ''' <summary>
    ''' Same record kept in another table: it keeps the base key field name, changes only
    ''' dbTableName, and overrides Clone so copies stay of this type.
    ''' </summary>
    Public Class clsBriefcaseFile_Temp
        Inherits clsBriefcaseFile
        Implements System.ICloneable

        Public Overrides ReadOnly Property dbPrimaryFieldName As String
            Get
                Return MyBase.dbPrimaryFieldName
            End Get
        End Property


        Public Overrides ReadOnly Property dbTableName As String
            Get
                Return "ZW_C_HauptAktenkofferDatei"
            End Get
        End Property


        ''' <summary>
        ''' Without this override a copy would be a base clsBriefcaseFile and would report the base
        ''' table name.
        ''' </summary>
        Public Overrides Function Clone() As Object
            Return Me.CloneOfT(Of clsBriefcaseFile_Temp)
        End Function

    End Class


    ''' <summary>
    ''' Tree node for one briefcase folder; T fixes which list-item type its Files list holds.
    ''' </summary>
    Public Class MainBriefCaseFolderTreeNode(Of T As MainBriefCaseFileListViewItemBasic)
        Inherits TreeNode

        Public Property DoUpdate As Boolean = True
        Public Property ParentFolderIdKey As Nullable(Of Long) = Nothing
        Public Property FolderID As Long
        ''' <summary>
        ''' -1 marks an id key that is not set, while ParentFolderIdKey uses Nothing for the same
        ''' purpose.
        ''' </summary>
        Public Property EventIdkey As Long = -1
        Public Property DocumentIdkey As Long = -1
        Public Property InwardGoodsMovementIdkey As Long = -1
        Public Property AgreementIdkey As Long = -1
        Public Property BankConnectionIdKey As Long = -1
        Public Property TicketSubTxtIdKey As Long = -1
        Public Property KanBanStepIdKey As Long = -1
        Public Property EventTypeIdkey As Long = -1
        Public Property IsNew As Boolean
        Public Property Files As New List(Of T)
        Public Property RelatedEventIdKey As Long = -1
        Private _FolderName As String

        Public Sub New()
            MyBase.New()

            Me.ImageIndex = 0
        End Sub

        Public Property FolderName As String
            Get
                Return _FolderName
            End Get

            Set(value As String)
                _FolderName = value

                ' Keeps the node label equal to FolderName; setting Text directly would let the
                ' two drift apart.
                Me.Text = value
            End Set
        End Property

    End Class

    <Serializable()>
    Public Class MainBriefCaseFileListViewItemBasic
        Inherits ListViewItem
        Implements iBriefCase

        ''' <summary>
        ''' The process last started by OpenFile; WithEvents wires its Exited event to
        ''' ProcessOpen_Exited.
        ''' </summary>
        Private WithEvents ProcessOpen As Process = Nothing

        Public Event OpenMainBriefCaseFiles(sender As Object)
        Public Event ExitedMainBriefCAseFiles(sender As MainBriefCaseFileListViewItem)

        Public Sub New()
            MyBase.New()

        End Sub

        Public Property MainDisplayKey As enumMainDisplayKey
        Public Property ProcessID As Nullable(Of Integer)
        Public Property ProcessFileName As String

        Public Property FileID As Long Implements iBriefCase.FileID

        Protected _FileName As String
        Public Overridable Property FileName As String Implements iBriefCase.FileName
            Get
                Return _FileName
            End Get
            Set(value As String)
                _FileName = value

                Me.Text = value
            End Set
        End Property

        Protected _FileType As String
        Public Overridable Property FileType As String Implements iBriefCase.FileType
            Get
                Return _FileType
            End Get
            Set(value As String)
                _FileType = value

            End Set
        End Property

        Public Property FileIcon As Bitmap
        Protected _FileSize As Long

        Public Overridable Property FileSize As Long
            Get
                Return _FileSize
            End Get
            Set(value As Long)
                _FileSize = value

            End Set
        End Property
        Public Property FileBytes As Byte()

        Public Property AccessType As enumBriefcaseFileAccessType = enumBriefcaseFileAccessType.None
        Public Property Access As String = Nothing
        Public Property isMove As Boolean = False
        Public FolderChanged As Boolean = False

        ''' <summary>
        ''' Reads the extension key's default value under HKEY_CLASSES_ROOT as a ProgId, then splits
        ''' that ProgId's shell\open\command default value on double quotes. For "C:\App\app.exe"
        ''' "%1" the pieces are empty, C:\App\app.exe, a space, %1 and empty, so piece 1 is
        ''' returned; for unquoted C:\App\app.exe %1, piece 0 without %1 is returned, trailing space
        ''' included. Blank input or any exception gives an empty string.
        ''' </summary>
        Public Function GetAssociatedProgram(FileExtension As String) As String
            GetAssociatedProgram = String.Empty

            If Not String.IsNullOrWhiteSpace(FileExtension) Then
                Dim BaseKey As RegistryKey = Registry.ClassesRoot
                Dim CommandKey As RegistryKey = Registry.ClassesRoot

                Try
                    ' Extension keys start with a dot, so one is added when the caller passes, for
                    ' example, xlsx.
                    If FileExtension.Substring(0, 1) <> "." Then FileExtension = "." & FileExtension
                    BaseKey = BaseKey.OpenSubKey(FileExtension.Trim)
                    ' If the extension key is missing, BaseKey is now Nothing and this call
                    ' throws, which the Catch turns into an empty result.
                    Dim ProgId As String = CStr(BaseKey.GetValue(""))

                    CommandKey = CommandKey.OpenSubKey(ProgId & "\shell\open\command")

                    If CommandKey IsNot Nothing Then
                        Dim strOut() As String = Split(CStr(CommandKey.GetValue(Nothing)), Chr(34))

                        If strOut(0).Trim.Length > 0 Then
                            GetAssociatedProgram = strOut(0).Replace("%1", "")
                        Else
                            GetAssociatedProgram = strOut(1).Replace("%1", "")
                        End If
                    End If
                Catch ex As Exception
                    GetAssociatedProgram = String.Empty
                Finally
                    ' Only subkeys opened above are closed; the shared ClassesRoot key itself
                    ' stays open.
                    If BaseKey IsNot Nothing AndAlso BaseKey IsNot Registry.ClassesRoot Then BaseKey.Close()
                    If CommandKey IsNot Nothing AndAlso CommandKey IsNot Registry.ClassesRoot Then CommandKey.Close()
                End Try
            End If
        End Function

        ''' <summary>
        ''' Opens tmpFileName in an external program and records the started process so
        ''' ProcessOpen_Exited can report when it closes; any earlier tracked process object is
        ''' disposed first.
        ''' </summary>
        Public Sub OpenFile(tmpFileName As String)
            ProcessOpen?.Dispose()

            Dim fi As New FileInfo(tmpFileName)

            If fi.Exists Then
                Dim ExcelPath As String = GetAssociatedProgram(fi.Extension)

                ' When the association points to EXCEL.EXE, Excel is started directly with the /x
                ' switch and the quoted path; every other case, including a file that does not
                ' exist, passes the path itself to Process.Start.
                If Not String.IsNullOrWhiteSpace(ExcelPath) AndAlso ExcelPath.Contains("EXCEL.EXE") Then

                    ProcessOpen = Process.Start(ExcelPath, "/x """ & tmpFileName & """")

                Else
                    ProcessOpen = Process.Start(tmpFileName, "")

                End If
            Else
                ProcessOpen = Process.Start(tmpFileName, "")

            End If

            ' Process.Start can return Nothing when no new process is started; then no ID is
            ' stored, no open event is raised and no exit is reported.
            If ProcessOpen IsNot Nothing Then
                ProcessID = ProcessOpen?.Id

                ProcessFileName = tmpFileName

                RaiseEvent OpenMainBriefCaseFiles(Me)

                ProcessOpen.EnableRaisingEvents = True
            End If
        End Sub

        ''' <summary>
        ''' Runs when the tracked process ends, usually on a thread-pool thread, so handlers of
        ''' ExitedMainBriefCAseFiles must marshal before touching controls. The item must really be
        ''' a MainBriefCaseFileListViewItem, since the event argument is cast to that type.
        ''' ProcessOpen is cleared only if it is still this process, so a file opened again
        ''' meanwhile stays tracked.
        ''' </summary>
        Private Sub ProcessOpen_Exited(sender As Object, e As EventArgs) Handles ProcessOpen.Exited
            Dim tmpProcess As Process = DirectCast(sender, Process)

            ProcessID = Nothing

            Threading.Thread.Sleep(1000)
            RaiseEvent ExitedMainBriefCAseFiles(CType(Me, MainBriefCaseFileListViewItem))

            If ProcessOpen Is tmpProcess Then ProcessOpen = Nothing
            tmpProcess.Dispose()
        End Sub
    End Class


    <Serializable>
    Public Class clsHelpClass_BriefCase
        Implements iBriefCase

        Public Sub New()

        End Sub
        ''' <summary>
        ''' Copies the three iBriefCase values from any implementer, such as a list item, into a
        ''' plain object; a Nothing item leaves FileID at 0 and both strings Nothing.
        ''' </summary>
        Public Sub New(Item As iBriefCase)

            If Item IsNot Nothing Then
                FileID = Item.FileID
                FileName = Item.FileName
                FileType = Item.FileType
            End If
        End Sub
        Public Property FileID As Long Implements iBriefCase.FileID
        Public Property FileName As String Implements iBriefCase.FileName
        Public Property FileType As String Implements iBriefCase.FileType
    End Class

    <Serializable>
    Public Class MainBriefCaseFileListViewItem
        Inherits MainBriefCaseFileListViewItemBasic


        Private _OpenDate As String = ""
        Private _OpenUserName As String = ""
        Private _NewDate As String = ""
        Private _NewUserName As String = ""
        Private _EditDate As String = ""
        Private _EditUserName As String = ""

        ''' <summary>
        ''' A ListViewItem already holds sub-item 0 for its Text, so these nine Adds create columns
        ''' 1 to 9 for the setters below; changing their count or order moves values into other
        ''' columns.
        ''' </summary>
        Public Sub New()
            Me.Text = ""
            With SubItems
                .Add("")
                .Add("")
                .Add("")
                .Add("")
                .Add("")
                .Add("")
                .Add("")
                .Add("")
                .Add("")
            End With
        End Sub

        ''' <summary>
        ''' Unlike the base setter, which writes Text, this one writes column 1 and leaves column 0
        ''' empty.
        ''' </summary>
        Public Overrides Property FileName As String
            Get
                Return _FileName
            End Get

            Set(value As String)
                _FileName = value
                Me.SubItems(1).Text = value
            End Set
        End Property

        Public Overrides Property FileType As String
            Get
                Return _FileType
            End Get
            Set(value As String)
                _FileType = value

                Me.SubItems(2).Text = value
            End Set
        End Property

        Public Overrides Property FileSize As Long
            Get
                Return _FileSize
            End Get
            Set(value As Long)
                _FileSize = value

                ' Keeps the raw byte count but shows the text from
                ' CSStructureExtension.ByteSizeToString.
                Me.SubItems(3).Text = CSStructureExtension.ByteSizeToString(value)
            End Set
        End Property

        ''' <summary>
        ''' Dates are kept as strings and shown unchanged in columns 4, 6 and 8, with the matching
        ''' user names in 5, 7 and 9.
        ''' </summary>
        Public Property OpenDate As String
            Get
                Return _OpenDate
            End Get
            Set(value As String)
                _OpenDate = value

                Me.SubItems(4).Text = value
            End Set
        End Property
        Public Property OpenUserName As String
            Get
                Return _OpenUserName
            End Get
            Set(value As String)
                _OpenUserName = value
                Me.SubItems(5).Text = value
            End Set
        End Property
        Public Property NewDate As String
            Get
                Return _NewDate
            End Get
            Set(value As String)
                _NewDate = value
                Me.SubItems(6).Text = value
            End Set
        End Property
        Public Property NewUsername As String
            Get
                Return _NewUserName
            End Get
            Set(value As String)
                _NewUserName = value
                Me.SubItems(7).Text = value
            End Set
        End Property
        Public Property EditDate As String
            Get
                Return _EditDate
            End Get
            Set(value As String)
                _EditDate = value
                Me.SubItems(8).Text = value
            End Set
        End Property
        Public Property EditUserName As String
            Get
                Return _EditUserName
            End Get
            Set(value As String)
                _EditUserName = value
                Me.SubItems(9).Text = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Filter settings for export downloads, held as public fields; a new instance has an empty
    ''' Description and every Boolean flag False.
    ''' </summary>
    Public Class clsSearchFilter_ExportDownload

        Public clsSelection_User As New clsSQLSelectDefinition
        Public Description As String = ""

        Public QueryStartDate As Boolean = False
        Public clsCSDate_StartDateFrom As New clsCSDate
        Public clsCSDate_StartDateTo As New clsCSDate


        Public onlyQuitExport As Boolean = False
        ''' <summary>
        ''' Declared as Object though it starts as False, so under Option Strict readers must
        ''' convert it before testing it.
        ''' </summary>
        Public onlyRepeatPeriodically As Object = False

        Public WithErrror As Boolean = False
        Public WithoutErrror As Boolean = False
    End Class

End Class
