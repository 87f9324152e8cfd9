Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
Imports JalraTor.Style
Imports System.ComponentModel
Imports System.Drawing.Design
Imports System.Drawing


''' <summary>
''' Holds the complete set of text and image styles for a textbox control and stores them as a
''' binary file. The constructor gives every TextStyle slot 8-point Verdana with fixed colours and
''' every image slot blank 16x16 bitmaps, so a fresh instance has no empty slot. Load reads a saved
''' instance through a BinaryFormatter restricted by StyleFileBinder to a fixed list of types, and
''' falls back to a default instance when the file is absent or any step fails. Save writes an
''' instance back, and Scale multiplies the eight font sizes in place. The Serializable attribute is
''' what lets BinaryFormatter write the private backing fields below.
''' </summary>
<Serializable()>
Public Class CSTextBoxStyle

#Region " Constructor "


    ''' <summary>
    ''' Builds the default style set. The Enabled and Focused variants share a background colour
    ''' with their Addition counterparts, and all Disabled variants use white. The Addition set
    ''' differs from the plain set only in ForeColor: red or dark red instead of black.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        ' CSng("8") turns the string into the Single 8. Without a unit argument, the Font
        ' constructor measures that size in points.
        TextBox_Addition_Enabled = New TextStyle With {.Font = New Font("Verdana", CSng("8")), .BackColor = Color.FromArgb(255, 246, 219), .ForeColor = Color.Red, .BorderStyle = BorderStyle.None}
        TextBox_Addition_Disabled = New TextStyle With {.Font = New Font("Verdana", CSng("8")), .BackColor = Color.White, .ForeColor = Color.DarkRed, .BorderStyle = BorderStyle.None}
        TextBox_Addition_Focused = New TextStyle With {.Font = New Font("Verdana", CSng("8")), .BackColor = Color.FromArgb(255, 255, 192), .ForeColor = Color.Red, .BorderStyle = BorderStyle.None}
        TextBox_Enabled = New TextStyle With {.Font = New Font("Verdana", CSng("8")), .BackColor = Color.FromArgb(255, 246, 219), .ForeColor = Color.Black, .BorderStyle = BorderStyle.None}
        TextBox_Disabled = New TextStyle With {.Font = New Font("Verdana", CSng("8")), .BackColor = Color.White, .ForeColor = Color.Black, .BorderStyle = BorderStyle.None}
        TextBox_Focused = New TextStyle With {.Font = New Font("Verdana", CSng("8")), .BackColor = Color.FromArgb(255, 255, 192), .ForeColor = Color.Black, .BorderStyle = BorderStyle.None}
        ' The two error styles are the only ones made bold. They state GraphicsUnit.Point
        ' explicitly, so they end up the same size as the others.
        TextBox_ErrorMessage = New TextStyle With {.Font = New Font("Verdana", CSng("8"), FontStyle.Bold, GraphicsUnit.Point), .BackColor = Color.FromArgb(221, 222, 231), .ForeColor = Color.Maroon, .BorderStyle = BorderStyle.None}
        TextBox_ErrorInfo = New TextStyle With {.Font = New Font("Verdana", CSng("8"), FontStyle.Bold, GraphicsUnit.Point), .BackColor = Color.FromArgb(255, 255, 255), .ForeColor = Color.Black, .BorderStyle = BorderStyle.None}

        ' The variable is reassigned to a New ImageStyle before each slot. Without the New, all
        ' four properties would point at one object, and editing one slot's images would change
        ' all of them.
        Dim imgStyle As New ImageStyle
        ' Blank bitmaps at the 16x16 size the property descriptions ask for, so consumers always
        ' get a non-Nothing image until real ones are assigned.
        imgStyle.Clicked = New Bitmap(16, 16)
        imgStyle.Disabled = New Bitmap(16, 16)
        imgStyle.Enabled = New Bitmap(16, 16)
        img_TextBox_GrossInputAllowed = imgStyle

        imgStyle = New ImageStyle
        imgStyle.Clicked = New Bitmap(16, 16)
        imgStyle.Disabled = New Bitmap(16, 16)
        imgStyle.Enabled = New Bitmap(16, 16)
        img_TextBox_Selection = imgStyle

        imgStyle = New ImageStyle
        imgStyle.Clicked = New Bitmap(16, 16)
        imgStyle.Disabled = New Bitmap(16, 16)
        imgStyle.Enabled = New Bitmap(16, 16)
        img_TextBox_ShowInfo = imgStyle

        imgStyle = New ImageStyle
        imgStyle.Clicked = New Bitmap(16, 16)
        imgStyle.Disabled = New Bitmap(16, 16)
        imgStyle.Enabled = New Bitmap(16, 16)
        img_TextBox_GotoX = imgStyle

        ' These five slots are plain Image values holding a single bitmap, not the three-state
        ' ImageStyle used above.
        img_TextBox_DoubleControl = New Bitmap(16, 16)
        img_TextBox_Warning = New Bitmap(16, 16)
        img_TextBox_IsEmptyNotAllowed = New Bitmap(16, 16)
        img_TextBox_ShowCalendar = New Bitmap(16, 16)
        img_TextBox_Error = New Bitmap(16, 16)

    End Sub
#End Region

#Region " Methods "
    ''' <summary>
    ''' Returns either the deserialized style or a new default instance and never throws, because
    ''' the outer Catch turns any failure into defaults. A corrupt file, a wrong root type or a type
    ''' the binder rejects therefore looks the same to the caller as a missing file.
    ''' </summary>
    Shared Function Load(StylePath As String) As CSTextBoxStyle
        Try
            ' When File.Exists returns false, the method skips reading and goes straight to the
            ' default instance.
            If File.Exists(StylePath) Then
                ' Clears the read-only flag so that a later Save can call File.Delete, which fails
                ' on read-only files. Errors here are ignored on purpose because reading needs no
                ' write access.
                Try
                    Dim fInfo As New FileInfo(StylePath)
                    If ((fInfo.Attributes And FileAttributes.ReadOnly) <> 0) Then
                        ' Xor flips the bit. It clears it only because the If above has just
                        ' confirmed the bit is set; on an unset bit it would set it instead.
                        fInfo.Attributes = (fInfo.Attributes Xor FileAttributes.ReadOnly)
                    End If
                Catch ex As Exception
                End Try

                Dim myFormatter As New BinaryFormatter
                ' Lists every type that may appear in the saved object graph. Metafile is included
                ' because an Image slot can hold one as well as a Bitmap. Keep this list in step
                ' with the fields of this class, TextStyle and ImageStyle when any of them
                ' changes.
                myFormatter.Binder = New StyleFileBinder(GetType(CSTextBoxStyle), GetType(JalraTor.Style.TextStyle), GetType(JalraTor.Style.ImageStyle), GetType(Bitmap), GetType(System.Drawing.Imaging.Metafile), GetType(Color), GetType(Font), GetType(FontStyle), GetType(GraphicsUnit), GetType(BorderStyle))
                Using myStream As Stream = File.Open(StylePath, FileMode.Open, FileAccess.Read)
                    ' CType throws if the stream's root object is not a CSTextBoxStyle, and the
                    ' outer Catch turns that into defaults.
                    Dim loadedStyle As CSTextBoxStyle = CType(myFormatter.Deserialize(myStream), CSTextBoxStyle)
                    myStream.Close()

                    ' The result goes into the function-name variable, and the Using block
                    ' disposes the stream afterwards.
                    Load = loadedStyle
                End Using
            Else
                ' No file at the path: callers receive the constructor defaults shown above.
                Load = New CSTextBoxStyle
            End If
        Catch
            Load = New CSTextBoxStyle
        End Try

    End Function

    ''' <summary>
    ''' Overwrites the file at StylePath with the serialized Style. Unlike Load, it has no Catch, so
    ''' exceptions from the delete, the create or the serialization reach the caller. If Serialize
    ''' fails, the old file is already gone and only what was written so far remains.
    ''' </summary>
    Shared Sub Save(StylePath As String, Style As CSTextBoxStyle)
        If File.Exists(StylePath) Then
            ' File.Delete fails on a read-only file. Load clears that flag when it reads the same
            ' path, so a Load-then-Save sequence does not hit it.
            File.Delete(StylePath)

        End If

        ' No binder is set here because a binder only affects deserialization. The restricted type
        ' list matters only in Load.
        Dim myFormatter As New BinaryFormatter
        Using myStream As Stream = File.Create(StylePath)
            myFormatter.Serialize(myStream, Style)
        End Using

    End Sub
    ''' <summary>
    ''' Mutates the TextStyle objects of the passed Style and returns that same reference, so the
    ''' caller's instance changes even if the result is ignored. Example: a factor of 1.25 turns the
    ''' default 8-point fonts into 10-point ones. Calling it again with 1.25 compounds to 12.5, so
    ''' apply each factor to an unscaled style only once.
    ''' </summary>
    Shared Function Scale(Style As CSTextBoxStyle, value As Decimal) As CSTextBoxStyle

        ' A factor of 1 would change nothing. A factor of 0 would ask Font for size zero, which
        ' its constructor rejects with an exception. Negative factors are not filtered, and Font
        ' rejects those too.
        If value <> 0 And value <> 1 Then

            Dim newfont As Font
            ' The replacement keeps name, size and style but not the unit, so the new Font is
            ' measured in points. Every slot must hold a Font, because a Nothing TextStyle or Font
            ' makes these lines throw.
            newfont = New Font(Style.TextBox_Addition_Enabled.Font.Name, Style.TextBox_Addition_Enabled.Font.Size * System.Convert.ToSingle(value), Style.TextBox_Addition_Enabled.Font.Style)
            Style.TextBox_Addition_Enabled.Font = newfont

            newfont = New Font(Style.TextBox_Addition_Disabled.Font.Name, Style.TextBox_Addition_Disabled.Font.Size * System.Convert.ToSingle(value), Style.TextBox_Addition_Disabled.Font.Style)
            Style.TextBox_Addition_Disabled.Font = newfont

            newfont = New Font(Style.TextBox_Addition_Focused.Font.Name, Style.TextBox_Addition_Focused.Font.Size * System.Convert.ToSingle(value), Style.TextBox_Addition_Focused.Font.Style)
            Style.TextBox_Addition_Focused.Font = newfont

            ' Same pattern for the plain textbox states. Each slot is rebuilt from its own current
            ' size, so slots that differ in size keep their ratio.
            newfont = New Font(Style.TextBox_Enabled.Font.Name, Style.TextBox_Enabled.Font.Size * System.Convert.ToSingle(value), Style.TextBox_Enabled.Font.Style)
            Style.TextBox_Enabled.Font = newfont

            newfont = New Font(Style.TextBox_Disabled.Font.Name, Style.TextBox_Disabled.Font.Size * System.Convert.ToSingle(value), Style.TextBox_Disabled.Font.Style)
            Style.TextBox_Disabled.Font = newfont

            newfont = New Font(Style.TextBox_Focused.Font.Name, Style.TextBox_Focused.Font.Size * System.Convert.ToSingle(value), Style.TextBox_Focused.Font.Style)
            Style.TextBox_Focused.Font = newfont

            ' Error styles keep their bold style because Font.Style is passed through to the new
            ' Font.
            newfont = New Font(Style.TextBox_ErrorMessage.Font.Name, Style.TextBox_ErrorMessage.Font.Size * System.Convert.ToSingle(value), Style.TextBox_ErrorMessage.Font.Style)
            Style.TextBox_ErrorMessage.Font = newfont

            ' Only the eight text styles are scaled. The image slots stay at their pixel size
            ' regardless of the factor.
            newfont = New Font(Style.TextBox_ErrorInfo.Font.Name, Style.TextBox_ErrorInfo.Font.Size * System.Convert.ToSingle(value), Style.TextBox_ErrorInfo.Font.Style)
            Style.TextBox_ErrorInfo.Font = newfont

        End If

        ' Returns the same object that was passed in, not a copy.
        Scale = Style

    End Function

#End Region

#Region " Properties "

    ''' <summary>
    ''' These backing fields are what BinaryFormatter writes. Saved files record their names and
    ''' types, so renaming or retyping one changes what Load can read back, and such files then load
    ''' as defaults.
    ''' </summary>
    Private _TextBox_Addition_Enabled As TextStyle
    Private _TextBox_Addition_Disabled As TextStyle
    Private _TextBox_Addition_Focused As TextStyle
    Private _TextBox_Enabled As TextStyle
    Private _TextBox_Disabled As TextStyle
    Private _TextBox_Focused As TextStyle
    Private _TextBox_ErrorMessage As TextStyle
    Private _TextBox_ErrorInfo As TextStyle
    Private _img_TextBox_GrossInputAllowed As ImageStyle
    Private _img_TextBox_Selection As ImageStyle
    Private _img_TextBox_ShowInfo As ImageStyle
    Private _img_TextBox_GotoX As ImageStyle
    Private _img_TextBox_DoubleControl As Image
    Private _img_TextBox_Warning As Image
    Private _img_TextBox_IsEmptyNotAllowed As Image
    Private _img_TextBox_ShowCalendar As Image
    Private _img_TextBox_Error As Image

    ''' <summary>
    ''' Category and Description are read by a PropertyGrid to group and explain the property. The
    ''' setter stores the value as given, including Nothing, which Scale cannot handle.
    ''' </summary>
    <Category("TextBox"),
     Description("Hiermit wählen Sie den Style der Textbox für Kategorie: Textbox-Aktiv aus.")>
    Public Property TextBox_Addition_Enabled() As TextStyle
        Get
            ' Plain pass-through getter. It returns the shared TextStyle object itself, so edits
            ' to its members change this style set.
            TextBox_Addition_Enabled = _TextBox_Addition_Enabled
        End Get
        Set(value As TextStyle)
            _TextBox_Addition_Enabled = value
        End Set
    End Property

    ''' <summary>
    ''' Hiermit wählen Sie den Style der Textbox für Kategorie: Textbox-Inaktiv aus. 
    ''' </summary>
    ''' <returns></returns>
    <Category("TextBox"),
     Description("Hiermit wählen Sie den Style der Textbox für Kategorie: Textbox-Inaktiv aus.")>
    Public Property TextBox_Addition_Disabled() As TextStyle
        Get
            TextBox_Addition_Disabled = _TextBox_Addition_Disabled
        End Get
        Set(value As TextStyle)
            _TextBox_Addition_Disabled = value
        End Set
    End Property

    ''' <summary>
    ''' Hiermit wählen Sie den Style der Textbox für Kategorie: Textbox-Fokusiert aus. 
    ''' </summary>
    ''' <returns></returns>
    <Category("TextBox"),
     Description("Hiermit wählen Sie den Style der Textbox für Kategorie: Textbox-Fokusiert aus.")>
    Public Property TextBox_Addition_Focused() As TextStyle
        Get
            TextBox_Addition_Focused = _TextBox_Addition_Focused
        End Get
        Set(value As TextStyle)
            _TextBox_Addition_Focused = value
        End Set
    End Property

    ''' <summary>
    ''' Hiermit wählen Sie den Style der Textbox für Kategorie: Textbox-Aktiv aus. 
    ''' </summary>
    ''' <returns></returns>
    <Category("TextBox"),
     Description("Hiermit wählen Sie den Style der Textbox für Kategorie: Textbox-Aktiv aus.")>
    Public Property TextBox_Enabled() As TextStyle
        Get
            TextBox_Enabled = _TextBox_Enabled
        End Get
        Set(value As TextStyle)
            _TextBox_Enabled = value
        End Set
    End Property

    ''' <summary>
    ''' Hiermit wählen Sie den Style der Textbox für Kategorie: Textbox-Inaktiv aus. 
    ''' </summary>
    ''' <returns></returns>
    <Category("TextBox"),
     Description("Hiermit wählen Sie den Style der Textbox für Kategorie: Textbox-Inaktiv aus.")>
    Public Property TextBox_Disabled() As TextStyle
        Get
            TextBox_Disabled = _TextBox_Disabled
        End Get
        Set(value As TextStyle)
            _TextBox_Disabled = value
        End Set
    End Property

    ''' <summary>
    ''' Hiermit wählen Sie den Style der Textbox für Kategorie: Textbox-Fokusiert aus. 
    ''' </summary>
    ''' <returns></returns>
    <Category("TextBox"),
     Description("Hiermit wählen Sie den Style der Textbox für Kategorie: Textbox-Fokusiert aus.")>
    Public Property TextBox_Focused() As TextStyle
        Get
            TextBox_Focused = _TextBox_Focused
        End Get
        Set(value As TextStyle)
            _TextBox_Focused = value
        End Set
    End Property

    ''' <summary>
    ''' Hiermit wählen Sie den Style der Textbox für Kategorie: Error-Message aus. 
    ''' </summary>
    ''' <returns></returns>
    <Category("TextBox"),
     Description("Hiermit wählen Sie den Style der Textbox für Kategorie: Error-Message aus.")>
    Public Property TextBox_ErrorMessage() As TextStyle
        Get
            TextBox_ErrorMessage = _TextBox_ErrorMessage
        End Get
        Set(value As TextStyle)
            _TextBox_ErrorMessage = value
        End Set
    End Property

    ''' <summary>
    ''' Hiermit wählen Sie den Style der Textbox für Kategorie: Error-Info aus. 
    ''' </summary>
    ''' <returns></returns>
    <Category("TextBox"),
     Description("Hiermit wählen Sie den Style der Textbox für Kategorie: Error-Info aus.")>
    Public Property TextBox_ErrorInfo() As TextStyle
        Get
            TextBox_ErrorInfo = _TextBox_ErrorInfo
        End Get
        Set(value As TextStyle)
            _TextBox_ErrorInfo = value
        End Set
    End Property

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel als DropDown-Bild 'Brutto-Eingabe erlaubt' aus. 
    ''' </summary>
    ''' <returns></returns>
    <Category("TextBox"),
     Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel als DropDown-Bild 'Brutto-Eingabe erlaubt' aus.")>
    Public Property img_TextBox_GrossInputAllowed() As ImageStyle
        Get
            ' ImageStyle slots carry separate Clicked, Disabled and Enabled images, which the
            ' constructor fills with blank bitmaps.
            img_TextBox_GrossInputAllowed = _img_TextBox_GrossInputAllowed
        End Get
        Set(value As ImageStyle)
            _img_TextBox_GrossInputAllowed = value
        End Set
    End Property

    ''' <summary>
    ''' Same three-state image pattern as the slot above. The constructor gives it its own
    ''' ImageStyle instance.
    ''' </summary>
    <Category("TextBox"),
     Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel als DropDown-Bild 'Auswahl' aus.")>
    Public Property img_TextBox_Selection() As ImageStyle
        Get
            img_TextBox_Selection = _img_TextBox_Selection
        End Get
        Set(value As ImageStyle)
            _img_TextBox_Selection = value
        End Set
    End Property

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel als Info zum höchsten Eintrag' aus.
    ''' </summary>
    ''' <returns></returns>
    <Category("TextBox"),
     Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel als Info zum höchsten Eintrag' aus.")>
    Public Property img_TextBox_ShowInfo() As ImageStyle
        Get
            ' Returns the stored ImageStyle itself, so changing its images changes this style set
            ' directly.
            img_TextBox_ShowInfo = _img_TextBox_ShowInfo
        End Get
        Set(value As ImageStyle)
            _img_TextBox_ShowInfo = value
        End Set
    End Property

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel als 'Gehe zu' aus.
    ''' </summary>
    ''' <returns></returns>
    <Category("TextBox"),
     Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel als 'Gehe zu' aus.")>
    Public Property img_TextBox_GotoX() As ImageStyle
        Get
            ' Like the other ImageStyle slots, this is saved by Save and restored by Load as part
            ' of the object graph.
            img_TextBox_GotoX = _img_TextBox_GotoX
        End Get
        Set(value As ImageStyle)
            _img_TextBox_GotoX = value
        End Set
    End Property

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel als 'Hinweis für Doppel-Kontrolle innerhalb der Textbox' aus.
    ''' </summary>
    ''' <returns></returns>
    <Category("TextBox"),
     Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel als 'Hinweis für Doppel-Kontrolle innerhalb der Textbox' aus.")>
    Public Property img_TextBox_DoubleControl() As Image
        Get
            ' From here on, each slot holds a single Image rather than an ImageStyle, so there are
            ' no per-state variants.
            img_TextBox_DoubleControl = _img_TextBox_DoubleControl
        End Get
        Set(value As Image)
            _img_TextBox_DoubleControl = value
        End Set
    End Property

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel als 'Hinweis für allgemeine Hinweise innerhalb der Textbox' aus.
    ''' </summary>
    ''' <returns></returns>
    <Category("TextBox"),
     Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel als 'Hinweis für allgemeine Hinweise innerhalb der Textbox' aus.")>
    Public Property img_TextBox_Warning() As Image
        Get
            ' The setter accepts any Image. Nothing checks it against the 16x16 size the
            ' description asks for.
            img_TextBox_Warning = _img_TextBox_Warning
        End Get
        Set(value As Image)
            _img_TextBox_Warning = value
        End Set
    End Property

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel als 'Hinweis für Eingabezwang innerhalb der Textbox für Text, Datum oder Zeit' aus.
    ''' </summary>
    ''' <returns></returns>
    <Category("TextBox"),
     Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel als 'Hinweis für Eingabezwang innerhalb der Textbox für Text, Datum oder Zeit' aus.")>
    Public Property img_TextBox_IsEmptyNotAllowed() As Image
        Get
            ' Any Image stored here must be of a type in Load's binder list (Bitmap or Metafile)
            ' to survive a save and load.
            img_TextBox_IsEmptyNotAllowed = _img_TextBox_IsEmptyNotAllowed
        End Get
        Set(value As Image)
            _img_TextBox_IsEmptyNotAllowed = value
        End Set
    End Property

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel als 'Kalender einblenden' aus.
    ''' </summary>
    ''' <returns></returns>
    <Category("TextBox"),
     Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel als 'Kalender einblenden' aus.")>
    Public Property img_TextBox_ShowCalendar() As Image
        Get
            ' Plain pass-through getter. The constructor default is a blank 16x16 bitmap.
            img_TextBox_ShowCalendar = _img_TextBox_ShowCalendar
        End Get
        Set(value As Image)
            _img_TextBox_ShowCalendar = value
        End Set
    End Property

    ''' <summary>
    ''' Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel als 'Hinweis für Fehleingabe (Error)' aus.
    ''' </summary>
    ''' <returns></returns>
    <Category("TextBox"),
     Description("Bitte wählen Sie ein Bild mit der Größe von 16x16 Pixel als 'Hinweis für Fehleingabe (Error)' aus.")>
    Public Property img_TextBox_Error() As Image
        Get
            ' Returns the stored Image object itself, not a copy.
            img_TextBox_Error = _img_TextBox_Error
        End Get
        Set(value As Image)
            ' Last of the five single-image slots. Like the others, it is written by Save and
            ' restored by Load.
            _img_TextBox_Error = value
        End Set
    End Property

#End Region

End Class
