Imports System.ComponentModel
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Runtime.Serialization.Formatters.Binary

<Serializable()>
Public Class CSTabPageStyle


    ''' <summary>
    ''' The initial values apply to instances made with New, including every fallback in Load. A
    ''' deserialized instance takes its values from the file, because the formatter does not run
    ''' field initializers.
    ''' </summary>
    <Category("TabControl"), Description("Hiermit wählen Sie die Hintergrundfarbe der Rahmen-Füllfarbe (Kategorie: Hintergrund Allgemein) aus.")>
    Public Property TabPage_BackGroundBackColor As Color = Color.FromArgb(221, 222, 231)

    <Category("TabControl"), Description("Hiermit wählen Sie die Rahmen-Eigenschaft (Kategorie: Hintergrund Allgemein) aus.")>
    Public Property TabPage_BackGroundBorderStyle As BorderStyle = BorderStyle.FixedSingle

    <Category("TabControl"), Description("Hiermit wählen Sie die Rahmen-Farbe (Kategorie: Hintergrund Allgemein) aus.")>
    Public Property TabPage_BackGroundBorderColor As Color = Color.White


    ''' <summary>
    ''' Restricts which type names the formatter may resolve while Load reads a style file.
    ''' </summary>
    Private Class StyleBinder
        Inherits SerializationBinder

        Public Overrides Function BindToType(assemblyName As String, typeName As String) As Type
            ' Only this class, Color and BorderStyle are let through. Returning Nothing leaves
            ' resolution to the formatter's default lookup.
            If typeName = GetType(CSTabPageStyle).FullName OrElse typeName = GetType(Color).FullName OrElse typeName = GetType(BorderStyle).FullName Then
                Return Nothing
            End If
            ' Any other type name throws, which ends Load through its outer Catch.
            Throw New SerializationException("Unerlaubter Typ: " & typeName)
        End Function
    End Class


    Public Shared Function Load(StylePath As String) As CSTabPageStyle

        ' Any failure, whether a rejected type, a corrupt file or an access error, gives a default
        ' instance, so callers cannot tell a failed load from a missing file.
        Try
            If File.Exists(StylePath) = True Then
                Try
                    ' Gegen Fehler bei .Net-Version <4.5
                    Dim FI As System.IO.FileInfo = New System.IO.FileInfo(StylePath)
                    If (FI.Attributes And IO.FileAttributes.ReadOnly) <> 0 Then
                        ' Xor clears only the ReadOnly bit. A failure here is ignored and reading
                        ' continues.
                        FI.Attributes = FI.Attributes Xor IO.FileAttributes.ReadOnly
                    End If
                Catch ex As Exception

                End Try


                Dim myStyle As CSTabPageStyle
                Dim BinaryFmt As New BinaryFormatter
                BinaryFmt.Binder = New StyleBinder
                Using reader As Stream = File.Open(StylePath, FileMode.Open, FileAccess.Read)

                    ' The result is converted implicitly. If the root object is a Color rather
                    ' than a style, the conversion throws and Load returns defaults.
                    myStyle = BinaryFmt.Deserialize(reader)
                    reader.Close()
                End Using
                Return myStyle
            Else
                Return New CSTabPageStyle
            End If

        Catch
            Return New CSTabPageStyle
        End Try

    End Function


    Public Shared Sub Save(StylePath As String, Style As CSTabPageStyle)

        If File.Exists(StylePath) = True Then File.Delete(StylePath)

        Dim BinaryFmt As New BinaryFormatter
        ' The stream is closed by Using even if Serialize throws.
        Using Writer As Stream = File.Create(StylePath)

            BinaryFmt.Serialize(Writer, Style)
        End Using

    End Sub


End Class
