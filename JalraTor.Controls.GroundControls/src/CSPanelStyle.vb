Imports System.ComponentModel
Imports JalraTor.Style
Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary
''' <summary>
''' Holds the named panel looks (back colour, border colour, border style) used by the ground
''' controls, and reads or writes the whole set as one binary file; the Serializable attribute is
''' what lets BinaryFormatter write the auto-property backing fields in Save and restore them in
''' Load.
''' </summary>
<Serializable>
Public Class CSPanelStyle


#Region "Standard"

    ''' <summary>
    ''' Never throws: a missing path or any failure while opening or deserializing (such as a
    ''' damaged file or a type the binder rejects) yields a fresh instance with the built-in
    ''' defaults below, so callers cannot tell a missing file from a bad one.
    ''' </summary>
    Public Shared Function Load(StylePath As String) As CSPanelStyle

        Try

            If File.Exists(StylePath) = True Then

                ' Clearing the read-only flag is best effort; if it fails, reading still goes
                ' ahead, because opening for read access alone does not need the flag cleared.
                Try

                    Dim fileinfo As New FileInfo(StylePath)
                    ' The If already proved the flag is set, so Xor clears just that bit and keeps
                    ' the others; for example ReadOnly plus Archive becomes Archive alone.
                    If (fileinfo.Attributes And FileAttributes.ReadOnly) = FileAttributes.ReadOnly Then fileinfo.Attributes = fileinfo.Attributes Xor FileAttributes.ReadOnly

                Catch ex As Exception

                End Try

                Dim Formatter = New BinaryFormatter()
                ' The binder is given exactly the style class, the panel style, Color and
                ' BorderStyle, the types that make up this object graph.
                Formatter.Binder = New StyleFileBinder(GetType(CSPanelStyle), GetType(JalraTor.Style.PanelStyle), GetType(Color), GetType(BorderStyle))
                Using Stream = File.Open(StylePath, FileMode.Open, FileAccess.Read)
                    ' The constructor does not run during deserialization, so the property
                    ' initializers below do not apply here and every value comes from the file.
                    Load = CType(Formatter.Deserialize(Stream), CSPanelStyle)
                End Using

            Else

                ' Without a file the property initializers supply every style, which matches what
                ' a first Save would then write.
                Load = New CSPanelStyle

            End If

        Catch

            Load = New CSPanelStyle

        End Try

    End Function

    ''' <summary>
    ''' Unlike Load, this passes every exception to the caller, from the delete, the create or the
    ''' serialize step, and it writes without a binder.
    ''' </summary>
    Public Shared Sub Save(StylePath As String, Style As CSPanelStyle)

        ' Deleting first means a leftover longer file cannot keep stale bytes; if a write fails
        ' after this line, the old style file is already gone.
        If File.Exists(StylePath) = True Then File.Delete(StylePath)
        Dim Formatter = New BinaryFormatter()
        Using Stream = File.Create(StylePath)
            Formatter.Serialize(Stream, Style)
        End Using

    End Sub

#End Region

#Region "Layout : PanelStyle"

    ''' <summary>
    ''' Each property starts as its own PanelStyle instance, so changing one entry at runtime never
    ''' alters another; the Category and Description attributes only group and label it in a
    ''' property grid.
    ''' </summary>
    <Category("Panel")>
    <Description("Hiermit wählen Sie den Style der Rahmen für Kategorie: Normal aus.")>
    Public Property Panel_Normal As PanelStyle = New PanelStyle With {
        .BackColor = Color.FromArgb(221, 222, 231),
        .BorderColor = Color.White,
        .BorderStyle = BorderStyle.None
    }

    ''' <summary>
    ''' The global background is plain white without a border, while the normal background below
    ''' uses the base grey with a single white frame.
    ''' </summary>
    <Category("Panel")>
    <Description("Hiermit wählen Sie den Style der Rahmen für Kategorie: Hintergund Global aus.")>
    Public Property Panel_BackGroundGlobal As PanelStyle = New PanelStyle With {
        .BackColor = Color.White,
        .BorderColor = Color.White,
        .BorderStyle = BorderStyle.None
    }

    <Category("Panel")>
    <Description("Hiermit wählen Sie den Style der Rahmen für Kategorie: Hintergund Normal aus.")>
    Public Property Panel_BackGroundNormal As PanelStyle = New PanelStyle With {
        .BackColor = Color.FromArgb(221, 222, 231),
        .BorderColor = Color.White,
        .BorderStyle = BorderStyle.FixedSingle
    }

    ''' <summary>
    ''' Highlighted variants use the darker grey 167,169,188 in place of the base grey 221,222,231.
    ''' </summary>
    <Category("Panel")>
    <Description("Hiermit wählen Sie den Style der Rahmen für Kategorie: Hintergund Hervorgehoben aus.")>
    Public Property Panel_BackGroundHighlighted As PanelStyle = New PanelStyle With {
        .BackColor = Color.FromArgb(167, 169, 188),
        .BorderColor = Color.White,
        .BorderStyle = BorderStyle.FixedSingle
    }

    ''' <summary>
    ''' Active states keep the base background and mark activity through the border colour:
    ''' 255,205,99 here and 251,132,5 for the highlighted active case.
    ''' </summary>
    <Category("Panel")>
    <Description("Hiermit wählen Sie den Style der Rahmen für Kategorie: Hintergund Aktiv aus.")>
    Public Property Panel_BackGroundActive As PanelStyle = New PanelStyle With {
        .BackColor = Color.FromArgb(221, 222, 231),
        .BorderColor = Color.FromArgb(255, 205, 99),
        .BorderStyle = BorderStyle.FixedSingle
    }

    <Category("Panel")>
    <Description("Hiermit wählen Sie den Style der Rahmen für Kategorie: Hintergund Aktiv aus.")>
    Public Property Panel_BackGroundHighlightedActive As PanelStyle = New PanelStyle With {
        .BackColor = Color.FromArgb(167, 169, 188),
        .BorderColor = Color.FromArgb(251, 132, 5),
        .BorderStyle = BorderStyle.FixedSingle
    }

    <Category("Panel")>
    <Description("Hiermit wählen Sie den Style der Rahmen für Kategorie: Option Normal aus.")>
    Public Property Panel_OptionNormal As PanelStyle = New PanelStyle With {
        .BackColor = Color.FromArgb(221, 222, 231),
        .BorderColor = Color.Black,
        .BorderStyle = BorderStyle.None
    }

    ''' <summary>
    ''' Transparent lets the parent panel's colour show through, so function areas look normal until
    ''' an active style fills them.
    ''' </summary>
    <Category("Panel")>
    <Description("Hiermit wählen Sie den Style der Rahmen für Kategorie: Funktion Normal aus.")>
    Public Property Panel_FunctionNormal As PanelStyle = New PanelStyle With {
        .BackColor = Color.Transparent,
        .BorderColor = Color.Black,
        .BorderStyle = BorderStyle.None
    }

    ''' <summary>
    ''' The active function fill reuses the border colour of Panel_BackGroundActive, so the two
    ''' parts of the UI match when both are active.
    ''' </summary>
    <Category("Panel")>
    <Description("Hiermit wählen Sie den Style der Rahmen für Kategorie: Funktion Aktiv aus.")>
    Public Property Panel_FunctionActive As PanelStyle = New PanelStyle With {
        .BackColor = Color.FromArgb(255, 205, 99),
        .BorderColor = Color.Black,
        .BorderStyle = BorderStyle.None
    }

    ''' <summary>
    ''' The default values equal those of Panel_FunctionNormal; only a saved style file can make
    ''' them differ.
    ''' </summary>
    <Category("Panel")>
    <Description("Hiermit wählen Sie den Style der Rahmen für Kategorie: Funktion Normal aus.")>
    Public Property Panel_FunctionHighlightedNormal As PanelStyle = New PanelStyle With {
        .BackColor = Color.Transparent,
        .BorderColor = Color.Black,
        .BorderStyle = BorderStyle.None
    }

    <Category("Panel")>
    <Description("Hiermit wählen Sie den Style der Rahmen für Kategorie: Funktion Aktiv aus.")>
    Public Property Panel_FunctionHighlightedActive As PanelStyle = New PanelStyle With {
        .BackColor = Color.FromArgb(251, 132, 5),
        .BorderColor = Color.Black,
        .BorderStyle = BorderStyle.None
    }

    <Category("Panel")>
    <Description("Hiermit wählen Sie den Style der Rahmen für Kategorie: Hintergund Login aus.")>
    Public Property Panel_BackGroundLogin As PanelStyle = New PanelStyle With {
        .BackColor = Color.FromArgb(221, 222, 231),
        .BorderColor = Color.FromArgb(85, 89, 134),
        .BorderStyle = BorderStyle.FixedSingle
    }

    ''' <summary>
    ''' The message-box and error entries share the same defaults: a framed background and a
    ''' borderless function area, both in the darker grey.
    ''' </summary>
    <Category("Panel")>
    <Description("Hiermit wählen Sie den Style der Rahmen für Kategorie: Hintergund Message-Box aus.")>
    Public Property Panel_BackGroundMessageBox As PanelStyle = New PanelStyle With {
        .BackColor = Color.FromArgb(167, 169, 188),
        .BorderColor = Color.Black,
        .BorderStyle = BorderStyle.FixedSingle
    }

    <Category("Panel")>
    <Description("Hiermit wählen Sie den Style der Rahmen für Kategorie: Funktion Message-Box aus.")>
    Public Property Panel_FunctionMessageBox As PanelStyle = New PanelStyle With {
        .BackColor = Color.FromArgb(167, 169, 188),
        .BorderColor = Color.Black,
        .BorderStyle = BorderStyle.None
    }

    <Category("Panel")>
    <Description("Hiermit wählen Sie den Style der Rahmen für Kategorie: Hintergund Error aus.")>
    Public Property Panel_BackGroundError As PanelStyle = New PanelStyle With {
        .BackColor = Color.FromArgb(167, 169, 188),
        .BorderColor = Color.Black,
        .BorderStyle = BorderStyle.FixedSingle
    }

    <Category("Panel")>
    <Description("Hiermit wählen Sie den Style der Rahmen für Kategorie: Funktion Error aus.")>
    Public Property Panel_FunctionError As PanelStyle = New PanelStyle With {
        .BackColor = Color.FromArgb(167, 169, 188),
        .BorderColor = Color.Black,
        .BorderStyle = BorderStyle.None
    }

    ''' <summary>
    ''' The filter selection fills with 85,89,134, the same colour as the login background's border.
    ''' </summary>
    <Category("Panel")>
    <Description("Hiermit wählen Sie den Style der Rahmen für Kategorie: Filter Selektions-Box aus.")>
    Public Property Panel_FilterSelection As PanelStyle = New PanelStyle With {
        .BackColor = Color.FromArgb(85, 89, 134),
        .BorderColor = Color.Black,
        .BorderStyle = BorderStyle.None
    }

#End Region

End Class
