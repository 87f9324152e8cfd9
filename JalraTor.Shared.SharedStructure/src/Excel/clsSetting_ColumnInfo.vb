' Holds the title, header and footer styling, the auto filter switch and two progress callbacks
' for writing a set of columns. The generic Clone lets a derived settings type get a new instance
' of its own type with these values filled in. ICloneable.Clone hands the work to the generic
' Clone for the base type.
Imports System.Drawing

Namespace Excel
    Public Class clsSetting_ColumnInfo
        Implements iSetting_ColumnInfo
        Implements ICloneable


        ''' <summary>
        ''' WithTitle
        ''' </summary>
        ''' <returns></returns>
        Public Property WithTitle As Boolean Implements iSetting_ColumnInfo.WithTitle
        Public Property Title_ColumnSpan As Integer Implements iSetting_ColumnInfo.Title_ColumnSpan
        ''' <summary>
        ''' Title
        ''' </summary>
        ''' <returns></returns>
        Public Property Title As String Implements iSetting_ColumnInfo.Title
        Public Property Title_Backgroundcolor As Color? Implements iSetting_ColumnInfo.Title_Backgroundcolor
        Public Property Title_Fontcolor As Color? Implements iSetting_ColumnInfo.Title_Fontcolor
        ''' <summary>
        ''' Header and footer backgrounds default to gray, while the title colours and all font
        ''' colours start as Nothing.
        ''' </summary>
        Public Property Header_Backgroundcolor As Color? = Color.Gray Implements iSetting_ColumnInfo.Header_Backgroundcolor
        Public Property Header_Fontcolor As Color? Implements iSetting_ColumnInfo.Header_Fontcolor
        Public Property Footer_Backgroundcolor As Color? = Color.Gray Implements iSetting_ColumnInfo.Footer_Backgroundcolor
        Public Property Footer_Fontcolor As Color? Implements iSetting_ColumnInfo.Footer_Fontcolor
        ''' <summary>
        ''' Option for AutoFilter for Column Headers
        ''' </summary>
        ''' <returns></returns>
        Public Property WithAutoFilter As Boolean = False Implements iSetting_ColumnInfo.WithAutoFilter
        ''' <summary>
        ''' Callbacks taking a String and two Long values; both are Nothing unless a caller assigns
        ''' them.
        ''' </summary>
        Public Property ProgressMinChange As Action(Of String, Long, Long) = Nothing Implements iSetting_ColumnInfo.ProgressMinChange
        Public Property ProgressMaxChange As Action(Of String, Long, Long) = Nothing Implements iSetting_ColumnInfo.ProgressMaxChange

        ''' <summary>
        ''' Copies each of the twelve properties declared in this class onto a new T; any property a
        ''' derived T adds keeps its default. The callback delegates are copied by reference, so the
        ''' clone and the source call the same handlers.
        ''' </summary>
        Public Function Clone(Of T As {clsSetting_ColumnInfo, New})() As T
            Dim tmp As New T
            tmp.Footer_Backgroundcolor = Footer_Backgroundcolor
            tmp.Footer_Fontcolor = Footer_Fontcolor
            tmp.Header_Backgroundcolor = Header_Backgroundcolor
            tmp.Header_Fontcolor = Header_Fontcolor
            tmp.ProgressMaxChange = ProgressMaxChange
            tmp.ProgressMinChange = ProgressMinChange
            tmp.Title = Title
            tmp.Title_Backgroundcolor = Title_Backgroundcolor
            tmp.Title_ColumnSpan = Title_ColumnSpan
            tmp.Title_Fontcolor = Title_Fontcolor
            tmp.WithAutoFilter = WithAutoFilter
            tmp.WithTitle = WithTitle


            Return tmp
        End Function

        Public Function Clone() As Object Implements ICloneable.Clone
            ' Fixes the type argument, so the result is a plain clsSetting_ColumnInfo even when
            ' called on a derived instance.
            Return Clone(Of clsSetting_ColumnInfo)()
        End Function
    End Class

End Namespace
