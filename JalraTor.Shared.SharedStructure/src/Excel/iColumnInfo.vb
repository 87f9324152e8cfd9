' Column contract. The non-generic part carries the title, style, Boolean text (TrueValue and
' FalseValue), footer flag, binding name and editability. The generic part adds the TEnum column
' identifier and per-item values for TClass.
Namespace Excel
    Public Interface iColumnInfo

        Property Title As String
        Property Style As clsRangeFormatBase
        ReadOnly Property IsBoolean As Boolean
        ReadOnly Property TrueValue As String
        ReadOnly Property FalseValue As String

        ReadOnly Property IsMethode As Boolean

        Property DisplayInFooter As Boolean

        Function GetBindingName() As String

        Property IsEditable As Boolean
    End Interface

    Public Interface iColumnInfo(Of TEnum, TClass)
        Inherits iColumnInfo

        Property ColumnType As TEnum

        ''' <summary>
        ''' TargetDate may be Nothing on any call. GetFooterValue receives every item, so a footer
        ''' value can depend on the whole set.
        ''' </summary>
        Function GetValue(Item As TClass, TargetDate As Date?) As Object
        Function GetFooterValue(Items As IEnumerable(Of TClass), TargetDate As Date?) As Object

        Function GetValueStyle(Item As TClass, TargetDate As Date?) As clsRangeFormatBase

    End Interface

End Namespace
