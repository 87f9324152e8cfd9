''' <summary>
''' Lässt beim Laden einer Style-Datei nur die Typen zu, die Save für diesen Style schreibt. Jeder
''' andere Typ wirft eine SerializationException, und Load gibt dann die Standardwerte zurück.
''' </summary>
Friend NotInheritable Class StyleFileBinder
    Inherits System.Runtime.Serialization.SerializationBinder

    Private ReadOnly AllowedTypes As Type()

    Public Sub New(ParamArray AllowedTypes As Type())
        Me.AllowedTypes = AllowedTypes
    End Sub

    Public Overrides Function BindToType(ByVal assemblyName As String, ByVal typeName As String) As Type
        ' Nur der volle Typname wird verglichen, der Assemblyname in der Datei nicht.
        For Each allowedType As Type In AllowedTypes
            If allowedType.FullName = typeName Then Return allowedType
        Next
        Throw New System.Runtime.Serialization.SerializationException(typeName)
    End Function
End Class
