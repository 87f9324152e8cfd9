' Stores the look of a time bar (fonts and colors) in a file using binary serialization, and reads
' it back. Load always returns an object: it gives a new default instance when the file is missing
' or any step fails. Save deletes the file and writes it again. During loading, every type name in
' the stream is resolved by the nested binder, which accepts only a fixed list of types. The
' Category and Description attributes group and describe the properties when they are shown in a
' property grid.
Imports System.ComponentModel

#Region "Style"

<Serializable>
Public Class CSTimeSelectionStyle

    ''' <summary>
    ''' Any exception falls through to the outer Catch and yields defaults. This includes a missing
    ''' path, an open failure, a rejected type or a root object of another type that fails the
    ''' CType. A caller cannot tell a fresh style from a loaded one.
    ''' </summary>
    Public Shared Function Load(StylePath As String) As CSTimeSelectionStyle
        Try
            If IO.File.Exists(StylePath) Then
                Try
                    Dim fileInfo = New IO.FileInfo(StylePath)
                    ' The flag is cleared first. Errors here are ignored and the open, for
                    ' reading only, is still attempted.
                    If (fileInfo.Attributes And System.IO.FileAttributes.ReadOnly) <> 0 Then
                        ' This line runs only when the ReadOnly bit is set, so the Xor always
                        ' clears it and never sets it.
                        fileInfo.Attributes = fileInfo.Attributes Xor System.IO.FileAttributes.ReadOnly
                    End If
                Catch ex As Exception
                End Try

                Dim ObjectBinaryFormatter As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter()
                ' The binder must be attached before Deserialize runs, so that each type named in
                ' the stream passes through BindToType.
                ObjectBinaryFormatter.Binder = New StyleBinder()
                Using MStream As System.IO.Stream = System.IO.File.Open(StylePath, System.IO.FileMode.Open, System.IO.FileAccess.Read)
                    Load = CType(ObjectBinaryFormatter.Deserialize(MStream), CSTimeSelectionStyle)
                    MStream.Close()
                End Using
            Else
                Load = New CSTimeSelectionStyle()
            End If
        Catch ex As Exception
            Load = New CSTimeSelectionStyle()
        End Try
    End Function

    Public Shared Sub Save(StylePath As String, Style As CSTimeSelectionStyle)
        ' Save has no Catch, so errors from deleting, creating or serializing reach the caller.
        If IO.File.Exists(StylePath) Then IO.File.Delete(StylePath)
        Dim ObjectBinaryFormatter As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter()
        Using MStream As System.IO.Stream = System.IO.File.Create(StylePath)
            ObjectBinaryFormatter.Serialize(MStream, Style)
        End Using
    End Sub

    Private NotInheritable Class StyleBinder
        Inherits System.Runtime.Serialization.SerializationBinder

        ''' <summary>
        ''' The list holds the root type plus the Font, Color and enum types the properties use. It
        ''' also holds primitive types that appear in their serialized data.
        ''' </summary>
        Private Shared ReadOnly AllowedTypes As Type() = {GetType(CSTimeSelectionStyle), GetType(Font), GetType(Color), GetType(FontStyle), GetType(GraphicsUnit), GetType(String), GetType(Single), GetType(Short), GetType(Integer), GetType(Long), GetType(Boolean)}

        ''' <summary>
        ''' Matching compares the full type name with an ordinal comparison and ignores
        ''' assemblyName. For example, "System.Drawing.Color" binds to Color whatever assembly
        ''' version the file records. Any unlisted name throws, which Load turns into a default
        ''' style.
        ''' </summary>
        Public Overrides Function BindToType(assemblyName As String, typeName As String) As Type
            For Each AllowedType As Type In AllowedTypes
                If String.Equals(AllowedType.FullName, typeName, StringComparison.Ordinal) Then Return AllowedType
            Next
            Throw New System.Runtime.Serialization.SerializationException("Unexpected type in style file: " & typeName)
        End Function
    End Class

    <Category("TimeBar"), Description("Hiermit wählen Sie die Schriftart des Zeitstrahls aus.")>
    Public Property TimeBarFont As Font = New Font("Verdana", 6.75F)

    <Category("TimeBar"), Description("Hiermit wählen Sie die Schriftfarbe innerhalb des Zeitstrahls aus.")>
    Public Property TimeBarFontForeColorEnabled As Color = Color.Black

    <Category("TimeBar"), Description("Hiermit wählen Sie die Schriftfarbe innerhalb des Zeitstrahls aus.")>
    Public Property TimeBarFontForeColorDisabled As Color = Color.FromArgb(167, 169, 188)

    <Category("TimeBar"), Description("Hiermit wählen Sie die Hintergrundfarbe (oben) des Zeitstrahls aus.")>
    Public Property TimeBarBackColorTop As Color = Color.White

    <Category("TimeBar"), Description("Hiermit wählen Sie die Hintergrundfarbe (unten) des Zeitstrahls aus.")>
    Public Property TimeBarBackColorBottom As Color = Color.FromArgb(221, 222, 231)

    <Category("TimeBar"), Description("Hiermit wählen Sie die Farbe der HauptSeperatorEnableden innerhalb des Zeitstrahls aus.")>
    Public Property TimeBarColorSeperatorEnabled As Color = Color.FromArgb(167, 169, 188)

    <Category("TimeBar"), Description("Hiermit wählen Sie die Farbe der UnterSeperatorEnableden innerhalb des Zeitstrahls aus.")>
    Public Property TimeBarColorSubSeperatorEnabled As Color = Color.White

    <Category("TimeBar"), Description("Hiermit wählen Sie die Farbe der HauptSeperatorDisableden innerhalb des Zeitstrahls aus.")>
    Public Property TimeBarColorSeperatorDisabled As Color = Color.FromArgb(221, 222, 231)

    <Category("TimeBar"), Description("Hiermit wählen Sie die Farbe der UnterSeperatorDisableden innerhalb des Zeitstrahls aus.")>
    Public Property TimeBarColorSubSeperatorDisabled As Color = Color.White

    <Category("TimeBar"), Description("Hiermit wählen Sie die Farbe der HauptSelectionAreaen innerhalb des Zeitstrahls aus.")>
    Public Property TimeBarColorSelectionArea As Color = Color.GreenYellow

    ''' <summary>
    ''' This color is the alternative to TimeBarColorSelectionArea for a selection area that has
    ''' focus.
    ''' </summary>
    <Category("TimeBar"), Description("Hiermit wählen Sie die Farbe der HauptSelectionAreaFocuseden innerhalb des Zeitstrahls aus.")>
    Public Property TimeBarColorSelectionAreaFocused As Color = Color.OrangeRed

End Class

#End Region
