'''<Summary>
''' Design für das Menü
''' </Summary>
<Serializable>
Public Class CSMenueStyle
    Public Sub New()
    End Sub
    ''' <summary>
    ''' Returns the stored style when the file can be read as one, and a new default style in every
    ''' other case: a missing file, an unreadable file, a rejected type or a root object that cannot
    ''' be converted to CSMenueStyle.
    ''' </summary>
    Public Shared Function Load(StylePath As String) As CSMenueStyle
        Try
            If System.IO.File.Exists(StylePath) Then
                Try
                    Dim FI As New IO.FileInfo(StylePath)
                    ' The file is opened for reading only. Failing to clear the flag is
                    ' ignored here, and the outer Catch handles the open.
                    If (FI.Attributes And IO.FileAttributes.ReadOnly) Then FI.Attributes = FI.Attributes Xor IO.FileAttributes.ReadOnly
                Catch ex As Exception
                End Try

                Dim bf As New Runtime.Serialization.Formatters.Binary.BinaryFormatter()
                ' The binder resolves only the type names it lists. Any other type name in the
                ' stream throws, and the Catch below turns that into a default style.
                bf.Binder = New StyleBinder()
                Using fs As System.IO.Stream = System.IO.File.Open(StylePath, IO.FileMode.Open, IO.FileAccess.Read)
                    ' Deserialize returns Object. The assignment converts it to CSMenueStyle, so a
                    ' different root type throws here and also ends in a default style.
                    Dim Style As CSMenueStyle = bf.Deserialize(fs)
                    fs.Close()
                    Return Style
                End Using
            Else
                Return New CSMenueStyle
            End If
        Catch ex As Exception
            Return New CSMenueStyle
        End Try
    End Function
    ''' <summary>
    ''' Overwrites any existing file with the binary form of Style. Unlike Load, exceptions from
    ''' delete, create or serialize are not caught, so they reach the caller.
    ''' </summary>
    Public Shared Sub Save(StylePath As String, Style As CSMenueStyle)
        If System.IO.File.Exists(StylePath) Then System.IO.File.Delete(StylePath)

        Dim bf As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter()
        Using fs As System.IO.Stream = System.IO.File.Create(StylePath)
            bf.Serialize(fs, Style)
        End Using
    End Sub


    ''' <summary>
    ''' Changes the passed instance in place and returns that same reference. For example, a value
    ''' of 1.5 turns the 9-point fonts into 13.5 points and keeps their style. Values 0 and 1 leave
    ''' both fonts untouched. A negative value gives a negative size, which the Font constructor
    ''' rejects.
    ''' </summary>
    Public Shared Function Scale(Style As CSMenueStyle, value As Decimal) As CSMenueStyle
        If value <> 0D And value <> 1D Then
            Style.menu_Main_Font = New Font(Style.menu_Main_Font.Name, Style.menu_Main_Font.Size * Convert.ToSingle(value), Style.menu_Main_Font.Style)
            Style.menu_Font = New Font(Style.menu_Font.Name, Style.menu_Font.Size * Convert.ToSingle(value), Style.menu_Font.Style)
        End If
        Return Style
    End Function

    ''' <Summary>
    ''' Lässt beim Laden nur die Typen zu, aus denen ein Menüdesign besteht.
    ''' </Summary>
    Private NotInheritable Class StyleBinder
        Inherits Runtime.Serialization.SerializationBinder

        ''' <summary>
        ''' Matching uses only the full type name; assemblyName is ignored, so a listed type is
        ''' accepted whatever assembly the stream names.
        ''' </summary>
        Public Overrides Function BindToType(assemblyName As String, typeName As String) As Type
            Select Case typeName
                Case GetType(CSMenueStyle).FullName
                    Return GetType(CSMenueStyle)
                Case GetType(Font).FullName
                    Return GetType(Font)
                Case GetType(Color).FullName
                    Return GetType(Color)
                Case GetType(FontStyle).FullName
                    Return GetType(FontStyle)
                Case GetType(GraphicsUnit).FullName
                    Return GetType(GraphicsUnit)
            End Select
            Throw New Runtime.Serialization.SerializationException("Typ nicht erlaubt: " & typeName)
        End Function
    End Class


    ''' <summary>
    ''' Category and Description group and describe these properties in a PropertyGrid. The
    ''' main-item default is bold 9-point Verdana, with the unit given explicitly.
    ''' </summary>
    <System.ComponentModel.Category("Menu")>
    <System.ComponentModel.Description("Hiermit wählen Sie die Schriftart der Hauptmenüpunkte aus.")>
    Public Property menu_Main_Font As Font = New Font("Verdana", CSng("9"), Drawing.FontStyle.Bold, Drawing.GraphicsUnit.Point)

    <System.ComponentModel.Category("Menu")>
    <System.ComponentModel.Description("Hiermit wählen Sie die Hintergrundfarbe der Hauptmenüpunkte aus.")>
    Public Property menu_Main_BackColor As Color = Color.Transparent

    <System.ComponentModel.Category("Menu")>
    <System.ComponentModel.Description("Hiermit wählen Sie die Vordergrundfarbe (Schriftfarbe) der Hauptmenüpunkte aus.")>
    Public Property menu_Main_ForeColor As Color = Color.Black

    <System.ComponentModel.Category("Menu")>
    <System.ComponentModel.Description("Hiermit wählen Sie die Hintergrundfarbe der deaktiven Hauptmenüpunkte aus.")>
    Public Property menu_Main_InactivBackColor As Color = Color.Transparent

    ''' <summary>
    ''' Only name and size are given here, so the default is regular Verdana at 9 in the
    ''' constructor's default unit.
    ''' </summary>
    <System.ComponentModel.Category("Menu")>
    <System.ComponentModel.Description("Hiermit wählen Sie die Schriftart der Menüpunkte aus.")>
    Public Property menu_Font As Font = New Font("Verdana", CSng("9"))

    ''' <summary>
    ''' Background colours default to Transparent and text colours to Black, for both main items and
    ''' items.
    ''' </summary>
    <System.ComponentModel.Category("Menu")>
    <System.ComponentModel.Description("Hiermit wählen Sie die Hintergrundfarbe der Menüpunkte aus.")>
    Public Property menu_BackColor As Color = Color.Transparent

    <System.ComponentModel.Category("Menu")>
    <System.ComponentModel.Description("Hiermit wählen Sie die Vordergrundfarbe (Schriftfarbe) der Menüpunkte aus.")>
    Public Property menu_ForeColor As Color = Color.Black

    <System.ComponentModel.Category("Menu")>
    <System.ComponentModel.Description("Hiermit wählen Sie die Hintergrundfarbe der deaktiven Menüpunkte aus.")>
    Public Property menu_InactivBackColor As Color = Color.Transparent

End Class
