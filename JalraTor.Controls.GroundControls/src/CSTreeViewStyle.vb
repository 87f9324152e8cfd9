' Stores a set of tree-view display styles in a binary file and reads it back. Load deserializes
' through StyleBinder, which limits the types a style file may name. Load falls back to a default
' instance when the file is missing or cannot be read. Save writes a whole instance with
' BinaryFormatter. Scale resizes the three text-style fonts in place. The property initializers
' supply the defaults that every new instance starts with.
Imports System.Runtime.Serialization
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.ComponentModel
Imports System.IO

<Serializable()> _
Public Class CSTreeViewStyle
    ''' <summary>
    ''' Kept empty on purpose: the defaults of a new instance come from the property initializers
    ''' below, and Load uses this constructor for its fallback.
    ''' </summary>
    Sub New()

    End Sub

    ''' <summary>
    ''' Checks every type name that appears in the stream during Load, before that type is resolved.
    ''' </summary>
    Private NotInheritable Class StyleBinder
        Inherits SerializationBinder

        Public Overrides Function BindToType(ByVal assemblyName As String, ByVal typeName As String) As Type
            ' Passing False means an unknown name yields Nothing instead of an error, and the
            ' check below then turns that into a SerializationException.
            Dim t As Type = Type.GetType(typeName & ", " & assemblyName, False)
            Dim e As Type = t
            ' Strips array wrappers so the element type is checked; for example, Font()() becomes
            ' Font.
            While e IsNot Nothing AndAlso e.HasElementType
                e = e.GetElementType()
            End While
            ' The type passes only if it is a primitive, an enum, String, Decimal, DateTime, Font
            ' or Color, or if it is declared in this assembly or in the assembly that defines
            ' TextStyle.
            If e Is Nothing OrElse Not (e.IsPrimitive OrElse e.IsEnum OrElse e Is GetType(String) OrElse e Is GetType(Decimal) OrElse e Is GetType(DateTime) OrElse e Is GetType(Font) OrElse e Is GetType(Color) OrElse e.Assembly Is GetType(CSTreeViewStyle).Assembly OrElse e.Assembly Is GetType(JalraTor.Style.TextStyle).Assembly) Then
                Throw New SerializationException("Type not allowed in style file: " & typeName)
            End If
            Return t
        End Function
    End Class


    Public Shared Function Load(ByVal StylePath As String) As CSTreeViewStyle
        ' Every path returns an instance and never Nothing: a missing file or any exception leads
        ' to a default style.
        Load = Nothing
        Try
            If File.Exists(StylePath) Then
                Try
                    Dim fi As New IO.FileInfo(StylePath)
                    ' Clears only the read-only flag and leaves the other attributes alone; any
                    ' failure here is ignored so reading still goes ahead.
                    If (fi.Attributes And IO.FileAttributes.ReadOnly) <> 0 Then
                        fi.Attributes = fi.Attributes Xor IO.FileAttributes.ReadOnly
                    End If
                Catch ex As Exception

                End Try

                Dim myStyle As CSTreeViewStyle
                Dim binFormat As New BinaryFormatter
                binFormat.Binder = New StyleBinder()
                ' Opened for read access only, and the stream is closed before the result is
                ' returned.
                Using fStream As System.IO.Stream = File.Open(StylePath, FileMode.Open, FileAccess.Read)
                    myStyle = CType(binFormat.Deserialize(fStream), CSTreeViewStyle)
                End Using

                Load = myStyle
            Else
                Load = New CSTreeViewStyle
            End If
        Catch ex As Exception
            ' This also covers a binder rejection or a stream that does not hold a
            ' CSTreeViewStyle, because the CType cast fails in that case.
            Load = New CSTreeViewStyle
        End Try
    End Function

    Public Shared Sub Save(ByVal StylePath As String, ByVal Style As CSTreeViewStyle)
        ' The existing file is removed first, so a failed serialization can leave no file at all.
        If File.Exists(StylePath) Then
            File.Delete(StylePath)
        End If

        Dim binFormat As New BinaryFormatter
        Using fStream As System.IO.Stream = File.Create(StylePath)
            binFormat.Serialize(fStream, Style)
        End Using
    End Sub


    Public Shared Function Scale(ByVal Style As CSTreeViewStyle, ByVal value As Decimal) As CSTreeViewStyle
        ' 0 and 1 leave the style unchanged. Any other factor multiplies the sizes; for example,
        ' 1.5 turns the default 8 pt into 12 pt. The same instance that was passed in is changed
        ' and returned.
        If value <> 0 And value <> 1 Then
            Dim actFont As Font
            ' A Font cannot be changed after it is created, so a new one is built with the same
            ' name and style. The TreeViewNode_* fonts are not scaled.
            actFont = New Font(Style.TreeView_Enabled.Font.Name, CType(Style.TreeView_Enabled.Font.Size * value, Single), Style.TreeView_Enabled.Font.Style)
            Style.TreeView_Enabled.Font = actFont
            actFont = New Font(Style.TreeView_Disabled.Font.Name, CType(Style.TreeView_Disabled.Font.Size * value, Single), Style.TreeView_Disabled.Font.Style)
            Style.TreeView_Disabled.Font = actFont
            actFont = New Font(Style.TreeView_Focused.Font.Name, CType(Style.TreeView_Focused.Font.Size * value, Single), Style.TreeView_Focused.Font.Style)
            Style.TreeView_Focused.Font = actFont
        End If

        Scale = Style
    End Function

#Region "Styles"

    ''' <summary>
    ''' TextStyle default for the active state. The light yellow background separates it from the
    ''' white inactive style.
    ''' </summary>
    <Category("TreeView"),
    Description("Hiermit wählen Sie den Style des TreeView für Kategorie: Aktiv aus.")>
    Public Property TreeView_Enabled As JalraTor.Style.TextStyle = New JalraTor.Style.TextStyle() With {.Font = New Font("Verdana", 8), .BackColor = Color.FromArgb(255, 246, 219), .ForeColor = Color.Black, .BorderStyle = BorderStyle.None}

    <Category("TreeView"),
    Description("Hiermit wählen Sie den Style des TreeView für Kategorie: Inaktiv aus.")>
    Public Property TreeView_Disabled As JalraTor.Style.TextStyle = New JalraTor.Style.TextStyle() With {.Font = New Font("Verdana", 8), .BackColor = Color.White, .ForeColor = Color.Black, .BorderStyle = BorderStyle.None}

    <Category("TreeView"),
    Description("Hiermit wählen Sie den Style des TreeView für Kategorie: Fokusiert aus.")>
    Public Property TreeView_Focused As JalraTor.Style.TextStyle = New JalraTor.Style.TextStyle() With {.Font = New Font("Verdana", 8), .BackColor = Color.FromArgb(255, 255, 192), .ForeColor = Color.Black, .BorderStyle = BorderStyle.None}


    <Category("TreeViewNode"),
    Description("Hiermit wählen Sie die Hintergrundfarbe des gewählten Items im TreeView aus.")>
    Public Property TreeViewNode_SelectedItem_BackgroundColor As Color = Color.Green


    ''' <summary>
    ''' The node fonts are plain Font properties, so they are written out and read back as Font,
    ''' which is one of the types the binder allows.
    ''' </summary>
    <Category("TreeViewNode"),
    Description("Hiermit wählen Sie die Schriftart des TreeView-Node für Kategorie: Beleg-Herkunft aus.")>
    Public Property TreeViewNode_DocumentSource_Font As Font = New Font("Verdana", 8, FontStyle.Bold, GraphicsUnit.Point)

    <Category("TreeViewNodes"),
    Description("Hiermit wählen Sie die Schriftart des TreeView-Node für Kategorie: Beleg-Type aus.")>
    Public Property TreeViewNode_DocumentType_Font As Font = New Font("Verdana", 8, FontStyle.Bold, GraphicsUnit.Point)

    <Category("TreeViewNodes"),
    Description("Hiermit wählen Sie die Schriftart des TreeView-Node für Kategorie: Beleg-Type Item aus.")>
    Public Property TreeViewNode_DocumentType_ItemFont As Font = New Font("Verdana", 8, FontStyle.Regular, GraphicsUnit.Point)


    <Category("TreeViewNode"),
    Description("Hiermit wählen Sie die Schriftart des TreeView-Node für Kategorie: Haupt-Artikel unter Set-Abhängigkeiten aus.")>
    Public Property TreeViewNode_ArticleSetDependencies_ArticleMain_Font As Font = New Font("Verdana", 8, FontStyle.Bold, GraphicsUnit.Point)

    <Category("TreeViewNodes"),
    Description("Hiermit wählen Sie die Schriftart des TreeView-Node für Kategorie: Abhängiger Set-Artikel unter Set-Abhängigkeiten aus.")>
    Public Property TreeViewNode_ArticleSetDependencies_ArticleSet_Font As Font = New Font("Verdana", 8, FontStyle.Bold, GraphicsUnit.Point)

#End Region

End Class
