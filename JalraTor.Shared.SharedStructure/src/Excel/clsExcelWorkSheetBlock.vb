' Holds one block of worksheet data, its items and its column descriptions, on top of inherited
' column settings. CloneOf copies the block as the requested derived type T through Clone(Of T).
' It then replaces both collections with the results of CloneListOrNull.
Imports JalraTor.Shared.SharedStructure.CiCama

Namespace Excel
    Public Class clsExcelWorkSheetBlock(Of TEnum, TClass, TColInfo As iColumnInfo(Of TEnum, TClass))
        Inherits clsSetting_ColumnInfo
        Implements ICloneable

        Public Property Items As IEnumerable(Of TClass)
        Public Property ColumnInfos As IEnumerable(Of TColInfo)

        Public Function CloneOf(Of T As {clsExcelWorkSheetBlock(Of TEnum, TClass, TColInfo), New})() As T
            With Me.Clone(Of T)
                .Items = CSStructureExtension.CloneListOrNull(Of TClass)(Me.Items)
                .ColumnInfos = CSStructureExtension.CloneListOrNull(Of TColInfo)(Me.ColumnInfos)
                Return .Self
            End With
        End Function

        ''' <summary>
        ''' Returns the generic base type, so a derived block calls CloneOf with its own type to
        ''' keep that type in the copy.
        ''' </summary>
        Public Overloads Function Clone() As Object Implements ICloneable.Clone
            Return Me.CloneOf(Of clsExcelWorkSheetBlock(Of TEnum, TClass, TColInfo))
        End Function
    End Class
End Namespace
