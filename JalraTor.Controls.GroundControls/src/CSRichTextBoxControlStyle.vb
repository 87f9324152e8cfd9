Imports System
Imports System.Drawing
Imports JalraTor.Style
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.IO
''' <summary>
''' Holds styling values, namely fonts and colors for a caption label and a text box, two panel
''' styles, a button style and 16×16 images for text editing commands, and stores them in a file
''' with BinaryFormatter. Load reads such a file back into an instance and falls back to a freshly
''' built default instance whenever the file is missing or cannot be read. Save overwrites the file
''' with the serialized object graph. Scale multiplies the label and text box font sizes of an
''' existing instance in place. Every default comes from the property initializers, so a new
''' instance needs no further setup.
''' </summary>
<Serializable()> Public Class CSRichTextBoxControlStyle

    ''' <summary>
    ''' Left empty because the property initializers already run as part of construction;
    ''' BinaryFormatter does not call it when deserializing, so a loaded instance takes its values
    ''' from the file instead.
    ''' </summary>
    Sub New()
    End Sub
    ''' <summary>
    ''' Never throws and never returns Nothing: a missing file, an unreadable file, a file whose
    ''' root object is another type, or any other exception yields a new instance with the default
    ''' styles, so callers cannot tell a loaded style from a fallback.
    ''' </summary>
    Public Shared Function Load(ByVal StylePath As String) As CSRichTextBoxControlStyle
        Try
            ' A path that does not exist goes straight to the default instance; File.Exists also
            ' returns False for a null or empty path, so those take the same route.
            If File.Exists(StylePath) Then
                ' Clearing the read-only flag is best effort: the empty handler swallows any error
                ' so that reading is still attempted.
                Try
                    Dim att As New FileInfo(StylePath)
                    ' Xor flips only the read-only bit and is reached only when that bit is set,
                    ' so it clears it while keeping the other attributes; this changes the file on
                    ' disk as a side effect of loading, and a later Save can then delete the file,
                    ' since File.Delete throws on a read-only file.
                    If (att.Attributes And FileAttributes.ReadOnly) <> 0 Then att.Attributes = att.Attributes Xor FileAttributes.ReadOnly
                Catch ex As Exception
                End Try
                ' A new formatter is built on every call, so no state is shared between loads.
                Dim formatter As New BinaryFormatter()
                ' The binder is constructed with this class and with the style, image, color, font
                ' and enumeration types its properties hold, and the formatter consults it when
                ' resolving each type named in the stream.
                formatter.Binder = New StyleFileBinder(GetType(CSRichTextBoxControlStyle), GetType(JalraTor.Style.TextStyle), GetType(JalraTor.Style.PanelStyle), GetType(JalraTor.Style.ButtonStyle), GetType(Bitmap), GetType(System.Drawing.Imaging.Metafile), GetType(Color), GetType(Font), GetType(FontStyle), GetType(GraphicsUnit), GetType(ContentAlignment), GetType(BorderStyle), GetType(FlatStyle))
                ' Opened for reading only; FileMode.Open throws if the file has vanished since the
                ' Exists check, which the outer handler turns into a default instance.
                Using stream As Stream = File.Open(StylePath, FileMode.Open, FileAccess.Read)
                    ' DirectCast throws InvalidCastException when the stream's root object is some
                    ' other type; that also ends in the outer handler.
                    Dim S As CSRichTextBoxControlStyle = DirectCast(formatter.Deserialize(stream), CSRichTextBoxControlStyle)
                    stream.Close()

                    ' Returning from inside Using still disposes the stream.
                    Return S
                End Using
            Else
                Return New CSRichTextBoxControlStyle
            End If
        Catch ex As Exception
            ' Reached for any exception, whether from opening, binding, deserializing or casting;
            ' the exception itself is discarded.
            Return New CSRichTextBoxControlStyle
        End Try
    End Function
    ''' <summary>
    ''' Unlike Load, has no handler: any I/O or serialization error propagates to the caller.
    ''' </summary>
    Public Shared Sub Save(ByVal StylePath As String, ByVal Style As CSRichTextBoxControlStyle)
        ' Deleting first means that if File.Create or Serialize then fails, the previous file is
        ' already gone and either no file or only a partly written one remains.
        If File.Exists(StylePath) Then
            File.Delete(StylePath)
        End If
        ' Serializes without a binder; the graph written is the Style argument together with
        ' everything its properties reach, such as the fonts and images.
        Dim formatter As New BinaryFormatter()
        ' File.Create makes a new file, or truncates an existing one, and opens it for writing.
        Using stream As Stream = File.Create(StylePath)
            formatter.Serialize(stream, Style)
        End Using
    End Sub

    ''' <summary>
    ''' Mutates the given Style and returns that same instance rather than a copy, so the caller's
    ''' object changes too. lblvalue scales the caption label font and txtvalue the text box font; a
    ''' factor of 0 or 1 leaves its font untouched. Example: the default label font Verdana 6.75
    ''' with lblvalue 1.2 becomes 6.75 × 1.2 = 8.1, and the default text font of 8 with txtvalue 1.5
    ''' becomes 12.
    ''' </summary>
    Public Shared Function Scale(ByVal Style As CSRichTextBoxControlStyle, ByVal lblvalue As Decimal, ByVal txtvalue As Decimal) As CSRichTextBoxControlStyle
        'ANZEIGE
        If lblvalue <> 0 And lblvalue <> 1 Then
            ' Zero is skipped because a Font of size 0 cannot be built; a negative factor is not
            ' filtered, makes the Font constructor throw, and is not caught here. The new font
            ' keeps only name, size and style, so it is measured in points, the default unit of
            ' this constructor.
            Dim fontLBL As New Font(Style.Label_CaptionNormal.Font.Name, _
                                                      Style.Label_CaptionNormal.Font.Size * Convert.ToSingle(lblvalue), _
                                                     Style.Label_CaptionNormal.Font.Style)
            ' Because the size is computed from the current font, calling Scale again on the same
            ' instance compounds, for example 6.75 × 1.2 × 1.2 = 9.72.
            Style.Label_CaptionNormal.Font = fontLBL
        End If
        If txtvalue <> 0 And txtvalue <> 1 Then
            ' Same rule for the text box font read from TextBox_Enabled; the two factors are
            ' independent, so either font can be scaled alone.
            Dim fontTXT As New Font(Style.TextBox_Enabled.Font.Name, _
                                                      Style.TextBox_Enabled.Font.Size * Convert.ToSingle(txtvalue), _
                                                     Style.TextBox_Enabled.Font.Style)
            Style.TextBox_Enabled.Font = fontTXT
        End If

        Return Style
    End Function


#Region "Properties"

#Region "Label"

    ''' <summary>
    ''' Default caption label style; initializers like this run for every new instance, including
    ''' the fallback instances from Load. Category and Description group and explain the property in
    ''' a PropertyGrid.
    ''' </summary>
    <System.ComponentModel.Category("Label"), _
    System.ComponentModel.Description("Hiermit wählen Sie den Style der Beschriftungsfelder für Kategorie: Beschriftung-Normal aus.")> _
   Public Property Label_CaptionNormal() As TextStyle = New TextStyle() With _
                                                              {.Font = New Font("Verdana", 6.75F), _
                                                               .BackColor = Color.Transparent, _
                                                               .ForeColor = Color.FromArgb(71, 71, 81), _
                                                               .BorderStyle = Windows.Forms.BorderStyle.None}
#End Region

#Region "TextBox"

    ''' <summary>
    ''' The size is given as the string "8", which Visual Basic converts to the Single 8 at run time
    ''' for the Font(String, Single) constructor; this 8 is the base that txtvalue in Scale
    ''' multiplies.
    ''' </summary>
    <System.ComponentModel.Category("TextBox"), _
   System.ComponentModel.Description("Hiermit wählen Sie den Style der Textbox für Kategorie: Textbox-Aktiv aus.")> _
  Public Property TextBox_Enabled() As TextStyle = New TextStyle() With _
                                                             {.Font = New Font("Verdana", "8"), _
                                                              .BackColor = Color.FromArgb(255, 246, 219), _
                                                              .ForeColor = Color.Black, _
                                                              .BorderStyle = Windows.Forms.BorderStyle.None}

#End Region

#Region "GroupBox"

    ''' <summary>
    ''' Panel styles carry no font, unlike the text and button styles, so Scale leaves them
    ''' unchanged.
    ''' </summary>
    <System.ComponentModel.Category("Panel"), _
  System.ComponentModel.Description("Hiermit wählen Sie den Style der Rahmen für Kategorie: Normal aus.")> _
 Public Property Panel_Normal() As PanelStyle = New PanelStyle() With _
                                                            {.BackColor = Color.FromArgb(221, 222, 231), _
                                                             .BorderColor = Color.White, _
                                                             .BorderStyle = Windows.Forms.BorderStyle.None}


    ''' <summary>
    ''' Differs from Panel_Normal only in its back and border colors.
    ''' </summary>
    <System.ComponentModel.Category("Panel"), _
  System.ComponentModel.Description("Hiermit wählen Sie den Style der Rahmen für Kategorie: Funktion Aktiv aus.")> _
Public Property Panel_FunctionActive() As PanelStyle = New PanelStyle() With _
                                                           {.BackColor = Color.FromArgb(255, 205, 99), _
                                                            .BorderColor = Color.Black, _
                                                            .BorderStyle = Windows.Forms.BorderStyle.None}

#End Region

#Region "Button"

    ''' <summary>
    ''' Its font is not touched by Scale, so buttons keep this size whatever factors are applied.
    ''' </summary>
    <System.ComponentModel.Category("Button"), _
     System.ComponentModel.Description("Hiermit wählen Sie den Style der Schaltflächen für Kategorie: Funktionen (neu, ändern...) aus.")> _
        Public Property Button_Function() As ButtonStyle = New ButtonStyle() With _
                                                           {.Font = New Font("Verdana", 6.75F), _
                                                            .BackColor = Color.FromArgb(85, 89, 134), _
                                                            .ForeColor = Color.White, _
                                                            .TextAlign = ContentAlignment.MiddleCenter, _
                                                            .FlatStyle = System.Windows.Forms.FlatStyle.Popup}

#End Region

#Region "Icons"
    ''' <summary>
    ''' Fettschrift
    ''' </summary>
    <System.ComponentModel.Category("TextProperty"), _
       System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Fettschrift' aus.")> Public Property img_TextProperty_Bold() As Image = New Bitmap(16, 16)

    ''' <summary>
    ''' Kursiv
    ''' </summary>
    <System.ComponentModel.Category("TextProperty"), _
           System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Kursiv' aus.")> Public Property img_TextProperty_Italic() As Image = New Bitmap(16, 16)
    ''' <summary>
    ''' Unterstrichen
    ''' </summary>
    <System.ComponentModel.Category("TextProperty"), _
           System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Unterstrichen' aus.")> Public Property img_TextProperty_Underline() As Image = New Bitmap(16, 16)
    ''' <summary>
    ''' Durchgestrichen
    ''' </summary>
    <System.ComponentModel.Category("TextProperty"), _
           System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Durchgestrichen' aus.")> Public Property img_TextProperty_StrikeThru() As Image = New Bitmap(16, 16)
    ''' <summary>
    ''' Text linksbündig ausrichten
    ''' </summary>
    <System.ComponentModel.Category("TextProperty"), _
           System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Text linksbündig ausrichten' aus.")> Public Property img_TextProperty_AligmentLeft() As Image = New Bitmap(16, 16)
    ''' <summary>
    ''' Text zentriert ausrichten
    ''' </summary>
    <System.ComponentModel.Category("TextProperty"), _
           System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Text zentriert ausrichten' aus.")> Public Property img_TextProperty_AligmentCenter() As Image = New Bitmap(16, 16)
    ''' <summary>
    ''' Text rechtsbündig ausrichten
    ''' </summary>
    <System.ComponentModel.Category("TextProperty"), _
           System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Text rechtsbündig ausrichten' aus.")> Public Property img_TextProperty_AligmentRight() As Image = New Bitmap(16, 16)
    ''' <summary>
    ''' Text im Block ausrichten
    ''' </summary>
    <System.ComponentModel.Category("TextProperty"), _
           System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Text im Block ausrichten' aus.")> Public Property img_TextProperty_AligmentFull() As Image = New Bitmap(16, 16)
    ''' <summary>
    ''' Löschen
    ''' </summary>
    <System.ComponentModel.Category("TextProperty"), _
           System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'löschen' aus.")> Public Property img_TextProperty_Delete() As Image = New Bitmap(16, 16)
    ''' <summary>
    ''' Ausschneiden
    ''' </summary>
    <System.ComponentModel.Category("TextProperty"), _
           System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'ausschneiden' aus.")> Public Property img_TextProperty_Cut() As Image = New Bitmap(16, 16)
    ''' <summary>
    ''' Kopieren
    ''' </summary>
    <System.ComponentModel.Category("TextProperty"), _
           System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'kopieren' aus.")> Public Property img_TextProperty_Copy() As Image = New Bitmap(16, 16)
    ''' <summary>
    ''' Einfügen
    ''' </summary>
    <System.ComponentModel.Category("TextProperty"), _
           System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'einfügen' aus.")> Public Property img_TextProperty_Paste() As Image = New Bitmap(16, 16)
    ''' <summary>
    ''' Schriftart
    ''' </summary>
    <System.ComponentModel.Category("TextProperty"), _
           System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Schriftart' aus.")> Public Property img_TextProperty_Font() As Image = New Bitmap(16, 16)
    ''' <summary>
    ''' Schriftfarbe
    ''' </summary>
    <System.ComponentModel.Category("TextProperty"), _
           System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Schriftfarbe' aus.")> Public Property img_TextProperty_FontForeColor() As Image = New Bitmap(16, 16)
    ''' <summary>
    ''' Hinterlegungsfarbe
    ''' </summary>
    <System.ComponentModel.Category("TextProperty"), _
           System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Hintergrundfarbe der Schrift' aus.")> Public Property img_TextProperty_FontBackColor() As Image = New Bitmap(16, 16)
    ''' <summary>
    ''' Hochgestellt
    ''' </summary>
    <System.ComponentModel.Category("TextProperty"), _
           System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Schrift hochgestellt' aus.")> Public Property img_TextProperty_Superior() As Image = New Bitmap(16, 16)
    ''' <summary>
    ''' Tiefgestellt
    ''' </summary>
    <System.ComponentModel.Category("TextProperty"), _
           System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Schrift tiefgestellt' aus.")> Public Property img_TextProperty_Inferior() As Image = New Bitmap(16, 16)
    ''' <summary>
    ''' Rückgängig
    ''' </summary>
    <System.ComponentModel.Category("TextProperty"), _
           System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Rückgängig' aus.")> Public Property img_TextProperty_Undo() As Image = New Bitmap(16, 16)
    ''' <summary>
    ''' Wiederholen
    ''' </summary>
    <System.ComponentModel.Category("TextProperty"), _
           System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Wiederholen' aus.")> Public Property img_TextProperty_Redo() As Image = New Bitmap(16, 16)
    ''' <summary>
    ''' Bild
    ''' </summary>
    <System.ComponentModel.Category("TextProperty"), _
           System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Bild' aus.")> Public Property img_TextProperty_Image() As Image = New Bitmap(16, 16)
    ''' <summary>
    ''' Zoom +
    ''' </summary>
    <System.ComponentModel.Category("TextProperty"), _
           System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Zoom +' aus.")> Public Property img_TextProperty_ZoomPlus() As Image = New Bitmap(16, 16)
    ''' <summary>
    ''' Zoom -
    ''' </summary>
    <System.ComponentModel.Category("TextProperty"), _
           System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Zoom -' aus.")> Public Property img_TextProperty_ZoomMinus() As Image = New Bitmap(16, 16)
    ''' <summary>
    ''' Geordnete Auflistung
    ''' </summary>
    <System.ComponentModel.Category("TextProperty"), _
           System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'geordnete Auflistung' aus.")> Public Property img_TextProperty_OrderedList() As Image = New Bitmap(16, 16)
    ''' <summary>
    ''' Ungeordnete Auflistung
    ''' </summary>
    <System.ComponentModel.Category("TextProperty"), _
           System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'ungeordnete Auflistung' aus.")> Public Property img_TextProperty_UnorderedList() As Image = New Bitmap(16, 16)
    ''' <summary>
    ''' Einrückung vergrößern
    ''' </summary>
    <System.ComponentModel.Category("TextProperty"), _
           System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'einrücken' aus.")> Public Property img_TextProperty_Indent() As Image = New Bitmap(16, 16)
    ''' <summary>
    ''' Einrückung verkleinern
    ''' </summary>
    <System.ComponentModel.Category("TextProperty"), _
           System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'ausrücken' aus.")> Public Property img_TextProperty_Outdent() As Image = New Bitmap(16, 16)
    ''' <summary>
    ''' Quellcode Anzeige
    ''' </summary>
    <System.ComponentModel.Category("TextProperty"), _
           System.ComponentModel.Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel für 'Code anzeigen' aus.")> Public Property img_TextProperty_Code() As Image = New Bitmap(16, 16)

#End Region

#End Region

End Class
