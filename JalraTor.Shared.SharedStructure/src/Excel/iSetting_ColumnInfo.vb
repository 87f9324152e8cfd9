' Table settings: an optional title (WithTitle, spanning Title_ColumnSpan columns), nullable
' colors for the title, header and footer, an autofilter flag, and two progress callbacks that
' each take a String and two Longs.
Imports System.Drawing

Namespace Excel
    Public Interface iSetting_ColumnInfo
        Property WithTitle As Boolean
        Property Title As String
        Property Title_ColumnSpan As Integer
        Property Title_Backgroundcolor As Nullable(Of Color)
        Property Title_Fontcolor As Nullable(Of Color)
        Property Header_Backgroundcolor As Nullable(Of Color)
        Property Header_Fontcolor As Nullable(Of Color)

        Property Footer_Backgroundcolor As Nullable(Of Color)
        Property Footer_Fontcolor As Nullable(Of Color)

        Property WithAutoFilter As Boolean


        Property ProgressMinChange As Action(Of String, Long, Long)
        Property ProgressMaxChange As Action(Of String, Long, Long)

    End Interface

End Namespace
