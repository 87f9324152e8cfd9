Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary

<Serializable()> Public Class CSHtmlControlStyle

    ''' <summary>
    ''' Any exception from clearing the attribute, opening the file or deserializing ends in a fresh
    ''' default instance, so a caller of Load gets no exception from it. A missing file gives the
    ''' same default.
    ''' </summary>
    Shared Function Load(ByVal StylePath As String) As CSHtmlControlStyle
        Try
            If System.IO.File.Exists(StylePath) Then
                Try
                    Dim info As FileInfo = New FileInfo(StylePath)
                    ' Xor toggles the flag, so it runs only when ReadOnly is set, and then clears
                    ' it. A failure here is swallowed and the read still goes ahead.
                    If CBool(info.Attributes And FileAttributes.ReadOnly) Then
                        info.Attributes = info.Attributes Xor FileAttributes.ReadOnly
                    End If
                Catch ex As Exception

                End Try

                ' Zu deserialisierendes Objekt deklarieren
                Dim formatter As New BinaryFormatter
                ' The binder gets the style class plus Bitmap and Metafile, the concrete Image
                ' types that the image properties below can hold in a stored graph.
                formatter.Binder = New StyleFileBinder(GetType(CSHtmlControlStyle), GetType(Bitmap), GetType(System.Drawing.Imaging.Metafile))

                ' Dateistream erzeugen
                Using stream As Stream = File.Open(StylePath, FileMode.Open, FileAccess.Read)

                    ' Datei deserialisieren
                    Dim St = DirectCast(formatter.Deserialize(stream), CSHtmlControlStyle)

                    ' Stream schließen
                    stream.Close()

                    Return St
                End Using
            Else
                Return New CSHtmlControlStyle

            End If
        Catch ex As Exception
            Return New CSHtmlControlStyle
        End Try
    End Function

    ''' <summary>
    ''' Save deletes any existing file first, then writes the whole object graph with
    ''' BinaryFormatter. Unlike Load, it catches nothing, so IO or serialization errors reach the
    ''' caller.
    ''' </summary>
    Shared Sub Save(ByVal StylePath As String, ByVal Style As CSHtmlControlStyle)
        If System.IO.File.Exists(StylePath) Then System.IO.File.Delete(StylePath)

        ' Klasseninstanz erzeugen
        Dim formatter As New BinaryFormatter ' erzeugeeinen neuen BinaryFormatter
        Using stream As Stream = File.Create(StylePath) ' erzeugt eine Datei mit dem angegebenen Pfad

            formatter.Serialize(stream, Style) ' Serialisiert die Klasse/das Objekt

            ' Stream schließen
            stream.Close() 'schließt die Datei
        End Using
    End Sub

    ''' <summary>
    ''' Each image defaults to a blank 16x16 bitmap, so a new or fallback style still has an image
    ''' to draw. Category and Description group and explain the property in a property grid.
    ''' </summary>
    <System.ComponentModel.Category("TextProperty"),
    System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Fettschrift' aus.")>
    Public Property img_TextProperty_Bold As System.Drawing.Image = New System.Drawing.Bitmap(16, 16)
    <System.ComponentModel.Category("TextProperty"),
    System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Kursiv' aus.")>
    Public Property img_TextProperty_Italic As System.Drawing.Image = New System.Drawing.Bitmap(16, 16)
    <System.ComponentModel.Category("TextProperty"),
    System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Unterstrichen' aus.")>
    Public Property img_TextProperty_Underline As System.Drawing.Image = New System.Drawing.Bitmap(16, 16)
    <System.ComponentModel.Category("TextProperty"),
    System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Durchgestrichen' aus.")>
    Public Property img_TextProperty_StrikeThrough As System.Drawing.Image = New System.Drawing.Bitmap(16, 16)

End Class
