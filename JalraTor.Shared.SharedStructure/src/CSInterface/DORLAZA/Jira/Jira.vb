' Plain property bags for field metadata: whether a field is required, its schema, allowed
' operations and values, and an optional default. clsSchema gives the type; customId is nullable,
' so a field without a custom id leaves it empty.
Namespace CSInterface.DORLAZA.Jira

    ''' <summary>
    ''' stellt die einzelnen Werte dar
    ''' </summary>
    Public Class clsIssuetypeCreateMetaValue

#Region "Properties"

        Public Property required As Boolean
        Public Property schema As clsSchema
        Public Property name As String
        Public Property fieldId As String
        Public Property hasDefaultValue As Boolean
        Public Property operations As String()
        Public Property allowedValues As clsAllowedValue()
        Public Property defaultValue As clsAllowedValue

#End Region

    End Class

    Public Class clsSchema

#Region "Properties"

        Public Property type As String
        Public Property system As String
        Public Property custom As String
        Public Property customId As Integer?

#End Region

    End Class

End Namespace
