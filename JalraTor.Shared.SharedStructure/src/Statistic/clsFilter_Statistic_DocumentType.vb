' Pairs a document type with a document source as one value that can be copied and compared. Both
' constructors start each enum at None. Clone copies the two values into a new instance. Equals
' counts two instances as equal only when both values match, so a clone compares equal to its
' original.
Imports CSStructure

Namespace Statistic
    Public Class clsFilter_Statistic_DocumentType
        Implements ICloneable
        Public Sub New()
            Me.DocumentType = enumDocumentType.None
            Me.DocumentSource = enumDocumentSource.None
        End Sub
        Public Sub New(DocumentType As enumDocumentType, DocumentSource As enumDocumentSource)
            ' Both properties are first reset to None and then overwritten by the arguments, so
            ' the new instance holds exactly the pair that was passed in.
            Me.DocumentType = enumDocumentType.None
            Me.DocumentSource = enumDocumentSource.None
            Me.DocumentType = DocumentType
            Me.DocumentSource = DocumentSource
        End Sub
        Public Property DocumentType As enumDocumentType

        Public Property DocumentSource As enumDocumentSource

        Public Function Clone() As Object Implements ICloneable.Clone
            Return New clsFilter_Statistic_DocumentType With {.DocumentType = Me.DocumentType, .DocumentSource = Me.DocumentSource}
        End Function

        Public Overrides Function Equals(obj As Object) As Boolean
            Dim blnReturn As Boolean = True

            If Not obj Is Nothing AndAlso TypeOf (obj) Is clsFilter_Statistic_DocumentType Then
                Dim itmModel As clsFilter_Statistic_DocumentType = CType(obj, clsFilter_Statistic_DocumentType)

                If itmModel.DocumentSource <> Me.DocumentSource Then blnReturn = False
                If itmModel.DocumentType <> Me.DocumentType Then blnReturn = False

            Else
                ' This branch runs for Nothing or for any other type, and the base reference
                ' comparison then returns False.
                blnReturn = MyBase.Equals(obj)
            End If

            Return blnReturn
        End Function

    End Class
End Namespace
