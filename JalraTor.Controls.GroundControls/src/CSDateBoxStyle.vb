Imports System.Drawing.Design
Imports System.ComponentModel

<Serializable()> Public Class CSDateBoxStyle

    Public Sub New()
        ' The three default styles are Verdana 8 with black text, differing only in back colour
        ' for the enabled, disabled and focused states; the string "8" is converted to the font
        ' size.
        MyClass.TextBox_Enabled = New JalraTor.Style.TextStyle With {
            .Font = New Drawing.Font("Verdana", "8"),
            .BackColor = Color.FromArgb(255, 246, 219),
            .ForeColor = Color.Black,
            .BorderStyle = BorderStyle.None
        }

        MyClass.TextBox_Disabled = New JalraTor.Style.TextStyle With {
            .Font = New Drawing.Font("Verdana", "8"),
            .BackColor = Color.White,
            .ForeColor = Color.Black,
            .BorderStyle = BorderStyle.None
        }

        MyClass.TextBox_Focused = New JalraTor.Style.TextStyle With {
            .Font = New Drawing.Font("Verdana", "8"),
            .BackColor = Color.FromArgb(255, 255, 192),
            .ForeColor = Color.Black,
            .BorderStyle = BorderStyle.None
        }

        ' Blank 16x16 bitmaps mean the three image properties hold an Image rather than Nothing on
        ' a fresh style.
        MyClass.img_TextBox_IsEmptyNotAllowed = New Drawing.Bitmap(16, 16)
        MyClass.img_TextBox_ShowCalendar = New Drawing.Bitmap(16, 16)
        MyClass.img_TextBox_Error = New Drawing.Bitmap(16, 16)
    End Sub

    ''' <summary>
    ''' Returns the style read from StylePath, or a new default instance when the file is missing or
    ''' any step throws, including when the result cannot be converted to CSDateBoxStyle.
    ''' </summary>
    Public Shared Function Load(ByVal StylePath As String) As CSDateBoxStyle
        Try
            If System.IO.File.Exists(StylePath) = True Then
                Try
                    Dim fi_Style As New System.IO.FileInfo(StylePath)
                    ' Clears the read-only flag before reading; Xor only removes it because the
                    ' bit was just checked as set, and a failure here is ignored so loading still
                    ' goes ahead.
                    If (fi_Style.Attributes And System.IO.FileAttributes.ReadOnly) <> 0 Then
                        fi_Style.Attributes = fi_Style.Attributes Xor System.IO.FileAttributes.ReadOnly
                    End If
                Catch ex As Exception
                End Try

                Dim bfStyle As New Runtime.Serialization.Formatters.Binary.BinaryFormatter
                ' The binder is constructed with the style class and the text style, image,
                ' colour, font and enum types its properties use.
                bfStyle.Binder = New StyleFileBinder(GetType(CSDateBoxStyle), GetType(JalraTor.Style.TextStyle), GetType(Bitmap), GetType(System.Drawing.Imaging.Metafile), GetType(Color), GetType(Font), GetType(FontStyle), GetType(GraphicsUnit), GetType(BorderStyle))
                Using stStyle As System.IO.Stream = System.IO.File.Open(StylePath, IO.FileMode.Open, IO.FileAccess.Read)
                    ' Deserialize returns Object, which is converted to CSDateBoxStyle on return;
                    ' the Using block closes the stream as control leaves.
                    Return bfStyle.Deserialize(stStyle)
                End Using
            Else
                Return New CSDateBoxStyle
            End If
        Catch ex As Exception
            Return New CSDateBoxStyle
        End Try
    End Function

    ''' <summary>
    ''' Writes Style as a binary file, replacing any existing one; unlike Load it has no handler, so
    ''' I/O or serialization errors reach the caller.
    ''' </summary>
    Public Shared Sub Save(ByVal StylePath As String, ByVal Style As CSDateBoxStyle)
        If System.IO.File.Exists(StylePath) = True Then
            System.IO.File.Delete(StylePath)
        End If
        Dim bfStyle As New Runtime.Serialization.Formatters.Binary.BinaryFormatter
        Using stStyle As System.IO.Stream = System.IO.File.Create(StylePath)
            bfStyle.Serialize(stStyle, Style)
        End Using
    End Sub

    ''' <summary>
    ''' Multiplies the font size of each of the three text styles by value, changing the passed
    ''' instance in place and returning that same instance; e.g. 8 pt at 1.5 becomes 12 pt.
    ''' </summary>
    Public Shared Function Scale(Style As CSDateBoxStyle, ByVal value As Decimal) As CSDateBoxStyle
        ' Factors 0 and 1 leave the style untouched: 1 would change nothing, and 0 would give a
        ' size the Font constructor rejects.
        If value <> 0 And value <> 1 Then
            Dim tmpFont As System.Drawing.Font
            ' A new Font is built because a Font's size cannot be changed after creation; the name
            ' and style carry over.
            tmpFont = New Drawing.Font(Style.TextBox_Enabled.Font.Name, Style.TextBox_Enabled.Font.Size * CSng(value), Style.TextBox_Enabled.Font.Style)
            Style.TextBox_Enabled.Font = tmpFont

            tmpFont = New Drawing.Font(Style.TextBox_Disabled.Font.Name, Style.TextBox_Disabled.Font.Size * CSng(value), Style.TextBox_Disabled.Font.Style)
            Style.TextBox_Disabled.Font = tmpFont

            tmpFont = New Drawing.Font(Style.TextBox_Focused.Font.Name, Style.TextBox_Focused.Font.Size * CSng(value), Style.TextBox_Focused.Font.Style)
            Style.TextBox_Focused.Font = tmpFont
        End If

        Return Style
    End Function

#Region "Style - ""TextBox"""


    ''' <summary>
    ''' Bitte wählen Sie einen Style für Kategorie: Textbox-Aktiv aus.
    ''' </summary>
    <CategoryAttribute("TextBox"),
    DescriptionAttribute("Hiermit wählen Sie den Style der Textbox für Kategorie: Textbox-Aktiv aus.")>
    Public Property TextBox_Enabled As JalraTor.Style.TextStyle

    ''' <summary>
    ''' Bitte wählen Sie einen Style für Kategorie: Textbox-Inaktiv aus.
    ''' </summary>
    <CategoryAttribute("TextBox"),
    DescriptionAttribute("Hiermit wählen Sie den Style der Textbox für Kategorie: Textbox-Inaktiv aus.")>
    Public Property TextBox_Disabled As JalraTor.Style.TextStyle

    ''' <summary>
    ''' Bitte wählen Sie einen Style für Kategorie: Textbox-Fokusiert aus.
    ''' </summary>
    <CategoryAttribute("TextBox"),
    DescriptionAttribute("Hiermit wählen Sie den Style der Textbox für Kategorie: Textbox-Fokusiert aus.")>
    Public Property TextBox_Focused As JalraTor.Style.TextStyle


    ''' <summary>
    ''' Bitte wählen Sie ein Bild eine Größe von 16x16 Pixel aus.
    ''' </summary>
    <CategoryAttribute("TextBox"),
    DescriptionAttribute("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel als 'Hinweis für Eingabezwang innerhalb der Textbox für Text, Datum oder Zeit' aus.")>
    Public Property img_TextBox_IsEmptyNotAllowed As Image

    ''' <summary>
    ''' Bitte wählen Sie ein Bild eine Größe von 16x16 Pixel aus.
    ''' </summary>
    <CategoryAttribute("TextBox"),
    DescriptionAttribute("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel als 'Kalender einblenden' aus.")>
    Public Property img_TextBox_ShowCalendar As Image


    ''' <summary>
    ''' Bitte wählen Sie ein Bild eine Größe von 16x16 Pixel aus.
    ''' </summary>
    <CategoryAttribute("TextBox"),
    DescriptionAttribute("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel als 'Hinweis für Fehleingabe (Error)' aus.")>
    Public Property img_TextBox_Error As Image

#End Region

End Class
