' Holds the data shapes for server updates, publish change sets, server and license state, and
' login. Version checks compare a local and an online version string. They also weigh whether
' extra files are required and whether those files match. A change set groups software files into
' insert, update, delete and identical lists. Its static IsEqual walks those lists in order and
' delegates each pair to CSSoftwareFile.IsEqual, passing the same exception slot down so a failure
' at either level reaches the caller.
Option Explicit On
Option Infer Off
Option Strict On

Partial Public Class CSStructure

    Partial Public Class clsRemoteServerUpdateVersions
        Public ReadOnly Property VersionAvailable As Boolean
            Get
                ' A local version of exactly "-" counts as not available. Any other value,
                ' including Nothing, counts as available.
                Return VersionLocal <> "-"
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Value type, so a default instance has Nothing for both version strings and False for both
    ''' flags.
    ''' </summary>
    Public Structure RemoteServerUpdateVersions
        Public Property VersionLocal As String
        Public Property VersionOnline As String
        Public Property AdditionalFilesRequired As Boolean
        Public Property AdditionalFilesEqual As Boolean

        Public ReadOnly Property VersionEqual As Boolean
            Get
                ' And binds tighter than Or, so the test reads (Required And Equal) Or Not
                ' Required. That means the extra files only matter when they are required.
                ' Example: versions "2.1" and "2.1", Required True, Equal False gives False; with
                ' Required False the same versions give True.
                Return VersionLocal = VersionOnline And (AdditionalFilesRequired And AdditionalFilesEqual Or Not AdditionalFilesRequired)
            End Get
        End Property

        Public ReadOnly Property VersionAvailable As Boolean
            Get
                ' A default structure has VersionLocal as Nothing, which is not "-", so it reports
                ' a version as available.
                Return VersionLocal <> "-"
            End Get
        End Property
    End Structure

    Public Class clsCSUpdatePublishChangeSet
        ''' <summary>
        ''' Each list starts empty rather than Nothing, so IsEqual can read Count directly; a list
        ''' later set to Nothing makes Count throw inside the Try.
        ''' </summary>
        Public Property Inserts As List(Of CSSoftwareFile) = New List(Of CSSoftwareFile)
        Public Property Updates As List(Of CSSoftwareFile) = New List(Of CSSoftwareFile)
        Public Property Deletes As List(Of CSSoftwareFile) = New List(Of CSSoftwareFile)
        Public Property Identicals As List(Of CSSoftwareFile) = New List(Of CSSoftwareFile)
        Public Property UploadFileSize As Long = 0

        ''' <summary>
        ''' Compares by position, not by content as sets. Equal files in a different order give
        ''' False. Two Nothing change sets are equal; one Nothing gives False.
        ''' </summary>
        Public Shared Function IsEqual(Item1 As clsCSUpdatePublishChangeSet, Item2 As clsCSUpdatePublishChangeSet, Optional ByRef retEx As Exception = Nothing) As Boolean
            Dim result As Boolean = True
            If Item1 IsNot Nothing AndAlso Item2 IsNot Nothing Then
                Try
                    ' Size is checked first; once result is False, each later block skips its loop
                    ' and falls to its Else.
                    If Not Item1.UploadFileSize = Item2.UploadFileSize Then result = False
                    If result AndAlso Item1.Inserts.Count = Item2.Inserts.Count Then
                        For idx As Integer = 0 To Item1.Inserts.Count - 1
                            ' retEx is handed down, so an exception caught while comparing files
                            ' is reported to this method's caller.
                            If Not CSSoftwareFile.IsEqual(Item1.Inserts(idx), Item2.Inserts(idx), retEx) Then
                                result = False
                                Exit For
                            End If
                        Next
                    Else
                        ' Reached both on a count mismatch and when an earlier check already
                        ' failed.
                        result = False
                    End If
                    If result AndAlso Item1.Updates.Count = Item2.Updates.Count Then
                        For idx As Integer = 0 To Item1.Updates.Count - 1
                            If Not CSSoftwareFile.IsEqual(Item1.Updates(idx), Item2.Updates(idx), retEx) Then
                                result = False
                                Exit For
                            End If
                        Next
                    Else
                        result = False
                    End If
                    If result AndAlso Item1.Deletes.Count = Item2.Deletes.Count Then
                        For idx As Integer = 0 To Item1.Deletes.Count - 1
                            If Not CSSoftwareFile.IsEqual(Item1.Deletes(idx), Item2.Deletes(idx), retEx) Then
                                result = False
                                Exit For
                            End If
                        Next
                    Else
                        result = False
                    End If
                    If result AndAlso Item1.Identicals.Count = Item2.Identicals.Count Then
                        For idx As Integer = 0 To Item1.Identicals.Count - 1
                            If Not CSSoftwareFile.IsEqual(Item1.Identicals(idx), Item2.Identicals(idx), retEx) Then
                                result = False
                                Exit For
                            End If
                        Next
                    Else
                        result = False
                    End If
                Catch ex As Exception
                    result = False
                    ' Any exception here, such as a list set to Nothing, ends as False with the
                    ' exception stored in retEx.
                    retEx = ex
                End Try
            ElseIf Item1 Is Nothing AndAlso Item2 Is Nothing Then
                result = True
            Else
                result = False
            End If
            Return result
        End Function
    End Class

    Public Class CSSoftwareFile
        Public FileName As String
        Public Version As String
        Public HashValue As String
        Public LocalPath As String
        Public LocalFileSize As Long

        ''' <summary>
        ''' Reads the whole file at LocalPath on every call; a missing or locked file raises the IO
        ''' exception to the caller.
        ''' </summary>
        Public Function GetFileBytes() As Byte()
            Return IO.File.ReadAllBytes(LocalPath)
        End Function

        ''' <summary>
        ''' All five fields must match. String.Equals is ordinal and case-sensitive, and two Nothing
        ''' strings count as equal.
        ''' </summary>
        Public Shared Function IsEqual(Item1 As CSSoftwareFile, Item2 As CSSoftwareFile, Optional ByRef retEx As Exception = Nothing) As Boolean
            Dim result As Boolean = True
            If Item1 IsNot Nothing AndAlso Item2 IsNot Nothing Then
                Try
                    If Not String.Equals(Item1.FileName, Item2.FileName) Then result = False
                    If Not String.Equals(Item1.Version, Item2.Version) Then result = False
                    If Not String.Equals(Item1.HashValue, Item2.HashValue) Then result = False
                    If Not String.Equals(Item1.LocalPath, Item2.LocalPath) Then result = False
                    ' Object.Equals boxes both Long values and compares them by value.
                    If Not Object.Equals(Item1.LocalFileSize, Item2.LocalFileSize) Then result = False
                Catch ex As Exception
                    result = False
                    retEx = ex
                End Try
            ElseIf Item1 Is Nothing AndAlso Item2 Is Nothing Then
                result = True
            Else
                result = False
            End If
            Return result
        End Function
    End Class

    ''' <summary>
    ''' Marked Serializable so instances can pass through .NET serialization.
    ''' </summary>
    <Serializable>
    Public Class clsServerState
        Public Property State As enumCsServerState = enumCsServerState.Unknown
        Public Property PointInTime As Date
        Public Property RemainingSeconds As Long
        Public Property RestRemainingSeconds As Long
        Public Property Reason As String
        Public Property UserName As String
        Public Property UserIdKey As Long

        ''' <summary>
        ''' Until a caller fills these in, the instance describes an unknown, unavailable state with
        ''' the German text "Unbekannt".
        ''' </summary>
        Public Property IsAvailable As Boolean = False
        Public Property StateText As String = "Unbekannt"
        Public Property StateColor As String = "FFD3D3D3"
    End Class
    <Serializable>
    Public Class clsLicenseState
        ''' <summary>
        ''' Same layout as clsServerState plus the License string; defaults likewise describe an
        ''' unknown state.
        ''' </summary>
        Public Property State As enumCsLicenseState = enumCsLicenseState.Unknown
        Public Property License As String
        Public Property PointInTime As Date
        Public Property RemainingSeconds As Long
        Public Property RestRemainingSeconds As Long
        Public Property Reason As String
        Public Property UserName As String
        Public Property UserIdKey As Long

        Public Property IsAvailable As Boolean = False
        Public Property StateText As String = "Unbekannt"
        Public Property StateColor As String = "FFD3D3D3"
    End Class

    Public Class clsLoginData
        ''' <summary>
        ''' -1 marks an id that has not been set; strings start empty rather than Nothing.
        ''' </summary>
        Public Property Main_IdKey As Long = -1
        Public Property Main_MatchCode As String = String.Empty
        Public Property Group_IdKey As Long = -1
        Public Property Group_Name As String = String.Empty
        Public Property IsUser As Boolean = False
        Public Property User_IsSoftwareUser As Boolean = False
        Public Property User_ExternalName As String = String.Empty
        Public Property User_PasswordToUpdate As Boolean = False
        Public Property IsAgent As Boolean = False
        ''' <summary>
        ''' The one flag that defaults to True, so a new instance treats an agent as without limited
        ''' login until told otherwise.
        ''' </summary>
        Public Property Agent_IsWithoutLimited As Boolean = True
        Public Property Agent_PasswordToUpdate As Boolean = False
        Public Property IsAdmin As Boolean = False


        ''' <summary>
        ''' Anything that shows the object through ToString displays the match code.
        ''' </summary>
        Public Overrides Function ToString() As String
            Return Me.Main_MatchCode
        End Function
    End Class

    <Serializable>
    Partial Public Class clsUserLogin
        Implements ICloneable
        Implements KanBan.iKanbanMainInfo

        ''' <summary>
        ''' Backing fields for the two interface members below. The id is stored as the main id key.
        ''' </summary>
        Private _MainIdKey As Long
        Private _Username As String

        Public Property IdKey As Long Implements KanBan.iKanbanMainInfo.IdKey
            Get
                Return Me._MainIdKey
            End Get
            Set(value As Long)
                Me._MainIdKey = value
            End Set
        End Property

        ''' <summary>
        ''' MatchCode reads and writes the _Username field, so for this class the KanBan match code
        ''' is the user name.
        ''' </summary>
        Public Property MatchCode As String Implements KanBan.iKanbanMainInfo.MatchCode
            Get
                Return Me._Username
            End Get
            Set(value As String)
                Me._Username = value
            End Set
        End Property
        Public Property GroupIdKey As Long
        Public Property GroupName As String


        ''' <summary>
        ''' Role flags are independent Booleans; nothing here stops contradictory combinations, such
        ''' as agent and software user both True.
        ''' </summary>
        Public Property IsSoftwareUser As Boolean
        Public Property IsSoftwareUserBackoffice As Boolean
        Public Property IsSoftwareUserBackofficeAdmin As Boolean
        Public Property SoftwareUser_ExternUserName As String
        Public Property IsAgent As Boolean
        Public Property IsAgentWithoutLimitedLogin As Boolean
        Public Property IsSoftwareAgentBackoffice As Boolean
        Public Property IsSoftwareAgentBackofficeAdmin As Boolean
        Public Property IsAdmin As Boolean
#If False Then ' A repeat of members that this class holds elsewhere: left out of the build.
        Public Property UserPasswordToUpdate As Boolean
        Public Property AgentPasswordToUpdate As Boolean
#End If

    End Class

End Class
