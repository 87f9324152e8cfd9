Imports System.ComponentModel
Imports JalraTor.Style
''' <summary>
''' Serializable set of label text styles plus two plain colors. Each new instance builds its own
''' TextStyle and Font objects from the property initializers, so editing one instance never touches
''' a fresh default. An instance returned by Load takes its values from the file instead, because
''' BinaryFormatter does not run these initializers.
''' </summary>
<Serializable()>
Public Class CSLabelStyle

#Region "Functions"
    ''' <summary>
    ''' Reads a CSLabelStyle from StylePath, or returns a new default instance when the file is
    ''' missing or any step of the read fails; callers cannot tell these cases apart.
    ''' CSGroundControlStyles calls it once with the path from GetStyleFile and caches the result.
    ''' </summary>
    Public Shared Function Load(StylePath As String) As CSLabelStyle
        Try
            'Das "Datei-Attribut" löschen
            If IO.File.Exists(StylePath) Then
                ' Clearing the read-only flag is best effort. An exception here is ignored and
                ' loading goes on, since the file is then opened with read access only.
                Try
                    Dim fi As New IO.FileInfo(StylePath)
                    ' Tests the bit first and clears it with Xor only when it is set, because Xor
                    ' on an unset bit would set it.
                    If (fi.Attributes And IO.FileAttributes.ReadOnly) <> 0 Then
                        fi.Attributes = fi.Attributes Xor IO.FileAttributes.ReadOnly
                    End If
                Catch ex As Exception

                End Try


                ' Deserialize returns Object, and the assignment converts it implicitly. A file
                ' holding another type therefore throws at that point and ends in the outer Catch.
                Dim myCSLabelStyle As CSLabelStyle
                Dim myFormatter As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
                ' The binder is given the class and the drawing types its TextStyle values
                ' contain; the list matches the one in CSIpTextBoxStyle.Load apart from the class.
                myFormatter.Binder = New StyleFileBinder(GetType(CSLabelStyle), GetType(JalraTor.Style.TextStyle), GetType(Color), GetType(Font), GetType(FontStyle), GetType(GraphicsUnit), GetType(BorderStyle))
                Dim myStream As IO.Stream = IO.File.Open(StylePath, IO.FileMode.Open, IO.FileAccess.Read)
                Try
                    myCSLabelStyle = myFormatter.Deserialize(myStream)
                Finally
                    ' Closed in Finally, so the file handle is released both before the result is
                    ' returned and when Deserialize throws.
                    myStream.Close()
                End Try
                Return myCSLabelStyle
            Else
                ' A missing file gives the defaults from the property initializers.
                Return New CSLabelStyle
            End If
        Catch ex As Exception
            ' Any exception, whether opening, deserializing or converting, gives a fresh default
            ' style, so a corrupt file behaves like a missing one.
            Return New CSLabelStyle
        End Try
    End Function

    ''' <summary>
    ''' Replaces the file at StylePath with a binary image of Style. Nothing here catches
    ''' exceptions, so unlike Load, a failure reaches the caller.
    ''' </summary>
    Public Shared Sub Save(StylePath As String, Style As CSLabelStyle)

        ' File.Delete throws on a read-only file, and Save does not clear that flag the way Load
        ' does.
        If IO.File.Exists(StylePath) Then
            IO.File.Delete(StylePath)
        End If
        Dim myFormatter As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
        ' Using closes the new file after serialization on every path.
        Using myStream As IO.Stream = IO.File.Create(StylePath)
            myFormatter.Serialize(myStream, Style)
        End Using
    End Sub

    ''' <summary>
    ''' Multiplies the font size of the label styles by value, changing Style in place rather than a
    ''' copy. Font objects cannot be resized, so each one is replaced by a new Font.
    ''' </summary>
    Public Shared Function Scale(Style As CSLabelStyle, value As Decimal) As CSLabelStyle
        ' Values 0 and 1 leave the style as it is: 1 would change no size, and 0 would give a size
        ' the Font constructor rejects. A negative value still reaches that constructor, which
        ' throws an ArgumentException for sizes not above zero.
        If value <> 0 And value <> 1 Then
            ' Each line builds a new Font from name, size times value and style, so the unit is
            ' the constructor's default of points. Example: value 1.5 turns Label_CaptionNormal's
            ' 6.75 into 10.125 and Label_Headline's 8 into 12.
            Style.Label_CaptionNormal.Font = New Font(Style.Label_CaptionNormal.Font.Name, Style.Label_CaptionNormal.Font.Size * CSng(value), Style.Label_CaptionNormal.Font.Style)
            Style.Label_CaptionActive.Font = New Font(Style.Label_CaptionActive.Font.Name, Style.Label_CaptionActive.Font.Size * CSng(value), Style.Label_CaptionActive.Font.Style)
            Style.Label_CaptionImportant.Font = New Font(Style.Label_CaptionImportant.Font.Name, Style.Label_CaptionImportant.Font.Size * CSng(value), Style.Label_CaptionImportant.Font.Style)
            Style.Label_Headline.Font = New Font(Style.Label_Headline.Font.Name, Style.Label_Headline.Font.Size * CSng(value), Style.Label_Headline.Font.Style)
            Style.Label_HeadlineActive.Font = New Font(Style.Label_HeadlineActive.Font.Name, Style.Label_HeadlineActive.Font.Size * CSng(value), Style.Label_HeadlineActive.Font.Style)
            Style.Label_HeadlineHighlighted.Font = New Font(Style.Label_HeadlineHighlighted.Font.Name, Style.Label_HeadlineHighlighted.Font.Size * CSng(value), Style.Label_HeadlineHighlighted.Font.Style)
            Style.Label_HeadlineHighlightedActive.Font = New Font(Style.Label_HeadlineHighlightedActive.Font.Name, Style.Label_HeadlineHighlightedActive.Font.Size * CSng(value), Style.Label_HeadlineHighlightedActive.Font.Style)
            Style.Label_Info.Font = New Font(Style.Label_Info.Font.Name, Style.Label_Info.Font.Size * CSng(value), Style.Label_Info.Font.Style)
            Style.Label_Layer.Font = New Font(Style.Label_Layer.Font.Name, Style.Label_Layer.Font.Size * CSng(value), Style.Label_Layer.Font.Style)
            Style.Label_Click.Font = New Font(Style.Label_Click.Font.Name, Style.Label_Click.Font.Size * CSng(value), Style.Label_Click.Font.Style)
            Style.Label_MessageBox_Headline.Font = New Font(Style.Label_MessageBox_Headline.Font.Name, Style.Label_MessageBox_Headline.Font.Size * CSng(value), Style.Label_MessageBox_Headline.Font.Style)
            Style.Label_MessageBox_Normal.Font = New Font(Style.Label_MessageBox_Normal.Font.Name, Style.Label_MessageBox_Normal.Font.Size * CSng(value), Style.Label_MessageBox_Normal.Font.Style)
            Style.Label_Error_Headline.Font = New Font(Style.Label_Error_Headline.Font.Name, Style.Label_Error_Headline.Font.Size * CSng(value), Style.Label_Error_Headline.Font.Style)
            Style.Label_Error_Normal.Font = New Font(Style.Label_Error_Normal.Font.Name, Style.Label_Error_Normal.Font.Size * CSng(value), Style.Label_Error_Normal.Font.Style)
            Style.Label_Error_Info.Font = New Font(Style.Label_Error_Info.Font.Name, Style.Label_Error_Info.Font.Size * CSng(value), Style.Label_Error_Info.Font.Style)
            Style.Label_Error_Message.Font = New Font(Style.Label_Error_Message.Font.Name, Style.Label_Error_Message.Font.Size * CSng(value), Style.Label_Error_Message.Font.Style)
            Style.Label_Login_Normal.Font = New Font(Style.Label_Login_Normal.Font.Name, Style.Label_Login_Normal.Font.Size * CSng(value), Style.Label_Login_Normal.Font.Style)
            ' These eighteen lines cover every TextStyle property of the class.
            ' Label_Click_MouseOverForeColor and SeperatorColor are plain colors and need no
            ' scaling. A new TextStyle property is not scaled unless a line is added here.
            Style.Label_FilterSelection_Normal.Font = New Font(Style.Label_FilterSelection_Normal.Font.Name, Style.Label_FilterSelection_Normal.Font.Size * CSng(value), Style.Label_FilterSelection_Normal.Font.Style)
        End If

        ' Returns the object it was given, now altered. A style read from
        ' CSGroundControlStyles.LabelStyle is the shared cached instance, so scaling it changes it
        ' for every later reader. Scaling twice compounds: 1.5 then 1.5 gives 2.25 times the
        ' original size.
        Return Style
    End Function
#End Region
#Region "Properties"
    <ComponentModel.Category("Label")>
    <Description("Hiermit wählen Sie den Style der Beschriftungsfelder für Kategorie: Beschriftung-Normal aus.")>
    Public Property Label_CaptionNormal As New TextStyle() With {.Font = New Font("Verdana", 6.75F), .BackColor = Color.Transparent, .ForeColor = Color.FromArgb(71, 71, 81), .BorderStyle = BorderStyle.None}

    <ComponentModel.Category("Label")>
    <Description("Hiermit wählen Sie den Style der Beschriftungsfelder für Kategorie: Beschriftung-Aktiv aus.")>
    Public Property Label_CaptionActive As New TextStyle() With {.Font = New Font("Verdana", 6.75F), .BackColor = Color.Transparent, .ForeColor = Color.FromArgb(211, 109, 0), .BorderStyle = BorderStyle.None}

    <ComponentModel.Category("Label")>
    <Description("Hiermit wählen Sie den Style der Beschriftungsfelder für Kategorie: Beschriftung-Wichtig aus.")>
    Public Property Label_CaptionImportant As New TextStyle() With {.Font = New Font("Verdana", "8"), .BackColor = Color.Transparent, .ForeColor = Color.LightCoral, .BorderStyle = BorderStyle.None}

    <ComponentModel.Category("Label")>
    <Description("Hiermit wählen Sie den Style der Beschriftungsfelder für Kategorie: Überschrift aus.")>
    Public Property Label_Headline As New TextStyle() With {.Font = New Font("Verdana", "8"), .BackColor = Color.FromArgb(221, 222, 231), .ForeColor = Color.FromArgb(85, 89, 134), .BorderStyle = BorderStyle.None}

    <ComponentModel.Category("Label")>
    <Description("Hiermit wählen Sie den Style der Beschriftungsfelder für Kategorie: Überschrift für aktive Anzeigen aus.")>
    Public Property Label_HeadlineActive As New TextStyle() With {.Font = New Font("Verdana", "8"), .BackColor = Color.FromArgb(255, 205, 99), .ForeColor = Color.FromArgb(85, 89, 134), .BorderStyle = BorderStyle.None}

    <ComponentModel.Category("Label")>
    <Description("Hiermit wählen Sie den Style der Beschriftungsfelder für Kategorie: Überschrift aus.")>
    Public Property Label_HeadlineHighlighted As New TextStyle() With {.Font = New Font("Verdana", 8, FontStyle.Bold), .BackColor = Color.FromArgb(167, 169, 188), .ForeColor = Color.FromArgb(85, 89, 134), .BorderStyle = BorderStyle.None}

    <ComponentModel.Category("Label")>
    <Description("Hiermit wählen Sie den Style der Beschriftungsfelder für Kategorie: Überschrift für aktive Anzeigen aus.")>
    Public Property Label_HeadlineHighlightedActive As New TextStyle() With {.Font = New Font("Verdana", 8, FontStyle.Bold), .BackColor = Color.FromArgb(251, 132, 5), .ForeColor = Color.FromArgb(85, 89, 134), .BorderStyle = BorderStyle.None}

    <ComponentModel.Category("Label")>
    <Description("Hiermit wählen Sie den Style der Beschriftungsfelder für Kategorie: Info aus.")>
    Public Property Label_Info As New TextStyle() With {.Font = New Font("Verdana", 8.25F, FontStyle.Bold, GraphicsUnit.Point), .BackColor = Color.FromArgb(221, 222, 231), .ForeColor = Color.FromArgb(255, 192, 128), .BorderStyle = BorderStyle.None}

    <ComponentModel.Category("Label")>
    <Description("Hiermit wählen Sie den Style der Beschriftungsfelder für Kategorie: Ebene-Anzeige aus.")>
    Public Property Label_Layer As New TextStyle() With {.Font = New Font("Verdana", 8.25F, FontStyle.Bold, GraphicsUnit.Point), .BackColor = Color.FromArgb(221, 222, 231), .ForeColor = Color.FromArgb(255, 192, 128), .BorderStyle = BorderStyle.None}

    <ComponentModel.Category("Label")>
    <Description("Hiermit wählen Sie den Style der Beschriftungsfelder für Kategorie: Click-Labels aus.")>
    Public Property Label_Click As New TextStyle() With {.Font = New Font("Verdana", 6.75F, FontStyle.Bold, GraphicsUnit.Point), .BackColor = Color.Transparent, .ForeColor = Color.Chocolate, .BorderStyle = BorderStyle.None}

    <ComponentModel.Category("Label")>
    <Description("Hiermit wählen Sie die Schriftfarbe für MouseOver der Beschriftungsfelder für Kategorie: Click-Labels aus.")>
    Public Property Label_Click_MouseOverForeColor As Color = Color.OrangeRed

    <ComponentModel.Category("Label")>
    <Description("Hiermit wählen Sie den Style der Beschriftungsfelder für Kategorie Messagebox: Überschrift aus.")>
    Public Property Label_MessageBox_Headline As New TextStyle() With {.Font = New Font("Verdana", "9", FontStyle.Bold, GraphicsUnit.Point), .BackColor = Color.Maroon, .ForeColor = Color.MistyRose, .BorderStyle = BorderStyle.None}

    <ComponentModel.Category("Label")>
    <Description("Hiermit wählen Sie den Style der Beschriftungsfelder für Kategorie Messagebox: Beschriftung Normal aus.")>
    Public Property Label_MessageBox_Normal As New TextStyle() With {.Font = New Font("Verdana", "8", FontStyle.Bold, GraphicsUnit.Point), .BackColor = Color.Transparent, .ForeColor = Color.Maroon, .BorderStyle = BorderStyle.None}

    <ComponentModel.Category("Label")>
    <Description("Hiermit wählen Sie den Style der Beschriftungsfelder für Kategorie Error: Überschrift aus.")>
    Public Property Label_Error_Headline As New TextStyle() With {.Font = New Font("Verdana", "9", FontStyle.Bold, GraphicsUnit.Point), .BackColor = Color.Maroon, .ForeColor = Color.MistyRose, .BorderStyle = BorderStyle.None}

    <ComponentModel.Category("Label")>
    <Description("Hiermit wählen Sie den Style der Beschriftungsfelder für Kategorie Error: Beschriftung Normal aus.")>
    Public Property Label_Error_Normal As New TextStyle() With {.Font = New Font("Verdana", "8"), .BackColor = Color.Transparent, .ForeColor = Color.Maroon, .BorderStyle = BorderStyle.None}

    <ComponentModel.Category("Label")>
    <Description("Hiermit wählen Sie den Style der Beschriftungsfelder für Kategorie Error: Beschriftung Infotext aus.")>
    Public Property Label_Error_Info As New TextStyle() With {.Font = New Font("Verdana", "8"), .BackColor = Color.Transparent, .ForeColor = Color.Black, .BorderStyle = BorderStyle.None}

    <ComponentModel.Category("Label")>
    <Description("Hiermit wählen Sie den Style der Beschriftungsfelder für Kategorie Error: Beschriftung der Nachricht aus.")>
    Public Property Label_Error_Message As New TextStyle() With {.Font = New Font("Verdana", "8", FontStyle.Bold, GraphicsUnit.Point), .BackColor = Color.Transparent, .ForeColor = Color.Maroon, .BorderStyle = BorderStyle.None}

    <ComponentModel.Category("Label")>
    <Description("Hiermit wählen Sie den Style der Beschriftungsfelder für Kategorie Login: Beschriftung Normal aus.")>
    Public Property Label_Login_Normal As New TextStyle() With {.Font = New Font("Verdana", 6.75F), .BackColor = Color.Transparent, .ForeColor = Color.FromArgb(85, 89, 134), .BorderStyle = BorderStyle.None}

    <ComponentModel.Category("Label")>
    <Description("Hiermit wählen Sie den Style der Beschriftungsfelder für Kategorie Messagebox: Beschriftung Normal aus.")>
    Public Property Label_FilterSelection_Normal As New TextStyle() With {.Font = New Font("Verdana", "8", FontStyle.Bold, GraphicsUnit.Point), .BackColor = Color.FromArgb(85, 89, 134), .ForeColor = Color.White, .BorderStyle = BorderStyle.None}

    <ComponentModel.Category("Seperator")>
    <Description("Hiermit wählen Sie die Hintergrundfarbe eines optischen Trenners aus.")>
    Public Property SeperatorColor As Color = Color.FromArgb(85, 89, 134)
#End Region

End Class
