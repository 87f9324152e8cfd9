' Provides an abstract, serializable column definition for tabular output. Each column is
' identified by a TEnum value and carries a title and a default style. Derived classes compute the
' cell value, the footer value over a sequence of items, and the per-cell style for a TClass item
' at an optional target date. The Boolean and method flags default to False and the true/false
' texts default to "Ja"/"Nein"; all of these can be overridden per column.
Namespace Excel
    <Serializable>
    Public MustInherit Class clsColumnInfo(Of TEnum, TClass)
        Implements iColumnInfo(Of TEnum, TClass)

        Public Property ColumnType As TEnum Implements iColumnInfo(Of TEnum, TClass).ColumnType
        Public Property Title As String = "" Implements iColumnInfo(Of TEnum, TClass).Title
        Public Property Style As clsRangeFormatBase = Nothing Implements iColumnInfo(Of TEnum, TClass).Style
        Public Overridable ReadOnly Property IsMethode As Boolean Implements iColumnInfo.IsMethode
            Get
                Return False
            End Get
        End Property
        Public Overridable ReadOnly Property IsBoolean As Boolean Implements iColumnInfo.IsBoolean
            Get
                Return False
            End Get
        End Property
        Public Overridable ReadOnly Property TrueValue As String Implements iColumnInfo.TrueValue
            Get
                Return "Ja"
            End Get
        End Property
        Public Overridable ReadOnly Property FalseValue As String Implements iColumnInfo.FalseValue
            Get
                Return "Nein"
            End Get
        End Property
        Public Property DisplayInFooter As Boolean Implements iColumnInfo.DisplayInFooter
        Public Property IsEditable As Boolean = False Implements iColumnInfo.IsEditable

        Public MustOverride Function GetValue(ByVal Item As TClass, ByVal TargetDate As Date?) As Object Implements iColumnInfo(Of TEnum, TClass).GetValue
        Public MustOverride Function GetFooterValue(ByVal Items As IEnumerable(Of TClass), ByVal TargetDate As Date?) As Object Implements iColumnInfo(Of TEnum, TClass).GetFooterValue
        Public MustOverride Function GetValueStyle(ByVal Item As TClass, ByVal TargetDate As Date?) As clsRangeFormatBase Implements iColumnInfo(Of TEnum, TClass).GetValueStyle
        Public Overridable Function GetBindingName() As String Implements iColumnInfo.GetBindingName
            ' TEnum is unconstrained, so the enum check happens at run time. For a ColumnType that
            ' is an enum member named Total this returns "Total", and for a non-enum TEnum it
            ' returns Nothing. Enum.GetName also yields Nothing for a numeric value that matches
            ' no member.
            If TypeOf Me.ColumnType Is [Enum] Then
                Return [Enum].GetName(Me.ColumnType.GetType, Me.ColumnType)
            Else
                Return Nothing
            End If
        End Function

        ''' <summary>
        ''' Leaves ColumnType at TEnum's default value, Title empty and Style Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal ColumnType As TEnum, ByVal Title As String, Optional ByVal Style As clsRangeFormatBase = Nothing)
            MyBase.New()
            Me.ColumnType = ColumnType
            Me.Title = Title
            Me.Style = Style
        End Sub

    End Class
End Namespace
