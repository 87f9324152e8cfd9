' Holds one fast-access entry: its target and login keys, display type, last access time and save
' information, and names the table and primary key column it belongs to. The constructor always
' creates a clsSaveInfo, so a new entry never starts with Nothing there. Clone builds a new entry
' from this entry's values and clones the save information separately.
Namespace FastAccess
    Public Class clsFastAccessEntry
        Implements ICloneable,
                   iFastAccessEntry,
            CSStructure.iTableSettings

        Public Sub New()
            Me.clsSaveInfo = New CSStructure.clsSaveInfo()
        End Sub
        ''' <summary>
        ''' IdKey is not part of iFastAccessEntry, so code that sees the entry only through that
        ''' interface cannot read or set it.
        ''' </summary>
        Public Property IdKey As Long
        Public Property Target_MainIdKey As Long? Implements iFastAccessEntry.Target_MainIdKey
        Public Property Target_MainDisplayKey As CSStructure.enumMainDisplayKey Implements iFastAccessEntry.Target_MainDisplayKey
        Public Property Login_MainIdKey As Long? Implements iFastAccessEntry.Login_MainIdKey
        Public Property DisplayType As enumFastAccessType Implements iFastAccessEntry.DisplayType
        Public Property LastAccess As Date? Implements iFastAccessEntry.LastAccess
        ''' <summary>
        ''' sets or gets a value that indicates the Save Information for the entry
        ''' </summary>
        Public Property clsSaveInfo As CSStructure.clsSaveInfo

        ''' <summary>
        ''' returns the name of the table
        ''' </summary>
        Public ReadOnly Property TableName As String Implements CSStructure.iTableSettings.TableName
            Get
                ' Constant for every instance, like PrimaryFieldName; neither depends on the
                ' entry's values.
                Return "B_HauptSchnellAnzeige"
            End Get
        End Property
        ''' <summary>
        ''' returns the PrimaryFieldName of Table
        ''' </summary>
        Public ReadOnly Property PrimaryFieldName As String Implements CSStructure.iTableSettings.PrimaryFieldName
            Get
                Return "HptSA_IdKey"
            End Get
        End Property
        ''' <summary>
        ''' clones the current class
        ''' </summary>
        Public Overridable Function Clone() As Object Implements ICloneable.Clone
            Dim Args As New clsFastAccessEntry

            With Args
                ' Every property is copied by hand, so a property added to the class must also be
                ' added here or its clones will carry the default value.
                .IdKey = Me.IdKey
                .DisplayType = Me.DisplayType
                .LastAccess = Me.LastAccess
                .Login_MainIdKey = Me.Login_MainIdKey
                .Target_MainDisplayKey = Me.Target_MainDisplayKey
                .Target_MainIdKey = Me.Target_MainIdKey


                ' The null-conditional call keeps a Nothing save information as Nothing in the
                ' copy instead of throwing; otherwise the copy gets whatever clsSaveInfo.Clone
                ' returns, cast back to clsSaveInfo.
                .clsSaveInfo = CType(Me.clsSaveInfo?.Clone(),
                                     CSStructure.clsSaveInfo)


            End With

            Return Args
        End Function


    End Class
End Namespace
