' Holds the serializable colors and fonts for owner-drawn tab headers and pages, with built-in
' defaults, and reads or writes them as a binary file. Load never throws: a missing file, any read
' or deserialization failure, or a stream naming a type the nested StyleBinder rejects all yield a
' fresh default instance. Save overwrites the target and lets exceptions reach the caller.
' CSTabControl.SetCsStyle reads properties with these same names from
' CSGroundControlStyles.TabControlStyle, feeding the Disabled* values to unselected tabs and the
' Enabled* ones to the selected tab.
Imports System.Runtime.Serialization
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.IO

''' <summary>
''' The Serializable attribute lets BinaryFormatter write every private field, the two Font fields
''' included.
''' </summary>
<Serializable()> Public Class CSTabControlStyle


#Region "TabControl Einstellungen"

    ''' <summary>
    ''' Hintergrundfarbe der deaktivierte Tab-Reiter (oben)
    ''' </summary>
    Private _TabControl_DisabledCaptionBackgroundColor1 As Color = Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(134, Byte), Integer))
    ''' <summary>
    ''' Hintergrundfarbe der deaktivierte Tab-Reiter (unten)
    ''' </summary>
    Private _TabControl_DisabledCaptionBackgroundColor2 As Color = Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer))
    ''' <summary>
    ''' Vordergrundfarbe (Textfarbe) der deaktiven Tab-Reiter.
    ''' </summary>
    Private _TabControl_DisabledForeColor As Color = Color.White
    ''' <summary>
    ''' Vordergrundfarbe (Textfarbe) der aktiven Tab-Reiter.
    ''' </summary>
    Private _TabControl_EnabledForeColor As Color = Color.FromArgb(CType(CType(85, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(134, Byte), Integer))
    ''' <summary>
    ''' Hintergrundfarbe der aktiven Tab-Reiter.
    ''' </summary>
    Private _TabControl_EnabledCaptionBackgroundColor As Color = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(205, Byte), Integer), CType(CType(99, Byte), Integer))
    ''' <summary>
    ''' Rahmenfarbe der Tab-Reiter.
    ''' </summary>
    Private _TabControl_TabBorderColor As Color = Color.White
    ''' <summary>
    ''' Schriftart des aktiven Reiters 
    ''' </summary>
    Private _TabControl_EnabledCaptionTextFont As Font = New Font("Verdana", "8", FontStyle.Regular, GraphicsUnit.Point)
    ''' <summary>
    ''' Schriftart des inaktiven Reiters 
    ''' </summary>
    Private _TabControl_DisabledCaptionTextFont As Font = New Font("Verdana", "8", FontStyle.Regular, GraphicsUnit.Point)
    ''' <summary>
    ''' Rahmen-Füllfarbe der Reiter.
    ''' </summary>
    Private _TabControl_TabPagesBackColor As Color = Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer))

#End Region


    ''' <summary>
    ''' Callers get a usable instance either way and cannot tell a loaded style from a fallback
    ''' default.
    ''' </summary>
    Public Shared Function Load(ByVal StylePath As String) As CSTabControlStyle
        Try
            If System.IO.File.Exists(StylePath) Then
                Try
                    'wir versuchen das Read-Only Flag zu entfernen, wenn es gesetzt ist
                    Dim _fileinfo As New IO.FileInfo(StylePath)
                    ' The flag is known to be set here, so Xor clears only that bit.
                    If (_fileinfo.Attributes And IO.FileAttributes.ReadOnly) Then
                        _fileinfo.Attributes = _fileinfo.Attributes Xor IO.FileAttributes.ReadOnly
                    End If
                Catch ex As Exception
                    'das haben wir wenigstens versucht
                End Try

                Dim bf As New BinaryFormatter ' A BinaryFormatter instance
                ' The binder limits the type names the formatter may resolve; a rejected name
                ' throws, and the outer Catch turns that into a default style.
                bf.Binder = New StyleBinder
                ' Opened for reading only, and closed in the Finally even when Deserialize or the
                ' cast fails.
                Dim fs As Stream = File.Open(StylePath, FileMode.Open, FileAccess.Read)

                ' We need the serialized file to point to our
                ' class so that the deserialisation process
                ' properly populates our class instance
                ' Note that the return type of
                '     Deserialize Is type Object
                Dim Style As CSTabControlStyle
                Try
                    ' A stream whose root object is not a CSTabControlStyle fails the CType and
                    ' falls through to the outer Catch.
                    Style = CType(bf.Deserialize(fs), CSTabControlStyle)
                Finally
                    fs.Close()
                End Try
                Return Style
            Else
                Return New CSTabControlStyle
            End If
        Catch
            ' This untyped Catch takes every exception, including the SerializationException from
            ' StyleBinder.
            Return New CSTabControlStyle
        End Try
    End Function

    Public Shared Sub Save(ByVal StylePath As String, ByVal Style As CSTabControlStyle)
        ' Deletes first so a fresh file is created; if Delete fails, for example on a locked or
        ' read-only file, the exception goes to the caller.
        If System.IO.File.Exists(StylePath) Then System.IO.File.Delete(StylePath)
        Dim bf As New BinaryFormatter ' A BinaryFormatter instance
        Using fs As Stream = File.Create(StylePath)
            ' Writes all fields of Style, fonts included; a failure here also propagates.
            bf.Serialize(fs, Style)
        End Using
    End Sub

    ''' <summary>
    ''' Erlaubt beim Einlesen nur die Typen einer Stildatei.
    ''' </summary>
    Private NotInheritable Class StyleBinder
        Inherits SerializationBinder

        ''' <summary>
        ''' The class itself plus the Color, Font, FontStyle and GraphicsUnit types that its fields
        ''' hold.
        ''' </summary>
        Private Shared ReadOnly AllowedTypes As Type() = {GetType(CSTabControlStyle), GetType(Color), GetType(Font), GetType(FontStyle), GetType(GraphicsUnit)}

        ''' <summary>
        ''' Matches on the full type name only and ignores assemblyName, so "System.Drawing.Color"
        ''' binds to the Color type loaded here whatever assembly the stream names; any other name
        ''' throws with that name as the message.
        ''' </summary>
        Public Overrides Function BindToType(assemblyName As String, typeName As String) As Type
            For Each allowedType As Type In AllowedTypes
                If allowedType.FullName = typeName Then Return allowedType
            Next
            Throw New SerializationException(typeName)
        End Function
    End Class

#Region "TabControl Einstellungen Properties"

    ''' <summary>
    ''' CSTabControl.SetCsStyle copies a property of this name into the top color of the
    ''' unselected-tab gradient.
    ''' </summary>
    <System.ComponentModel.Category("TabControl")>
    <System.ComponentModel.Description("Hiermit wählen Sie die Hintergrundfarbe der deaktiven Tab-Reiter aus (Farbverlauf von oben nach unten - Color1=Farbe oben).")>
    Public Property TabControl_DisabledCaptionBackgroundColor1() As System.Drawing.Color
        Get
            Return _TabControl_DisabledCaptionBackgroundColor1
        End Get
        Set(ByVal value As System.Drawing.Color)
            _TabControl_DisabledCaptionBackgroundColor1 = value
        End Set
    End Property

    ''' <summary>
    ''' Copied the same way into the bottom color of that gradient.
    ''' </summary>
    <System.ComponentModel.Category("TabControl")>
    <System.ComponentModel.Description("Hiermit wählen Sie die Hintergrundfarbe der deaktiven Tab-Reiter aus (Farbverlauf von oben nach unten - Color2=Farbe unten).")>
    Public Property TabControl_DisabledCaptionBackgroundColor2() As System.Drawing.Color
        Get
            Return _TabControl_DisabledCaptionBackgroundColor2
        End Get
        Set(ByVal value As System.Drawing.Color)
            _TabControl_DisabledCaptionBackgroundColor2 = value
        End Set
    End Property

    ''' <summary>
    ''' Becomes the caption color of unselected tabs in CSTabControl; a disabled page overrides it
    ''' with AliceBlue there.
    ''' </summary>
    <System.ComponentModel.Category("TabControl")>
    <System.ComponentModel.Description("Hiermit wählen Sie die Vordergrundfarbe (Textfarbe) der deaktiven Tab-Reiter aus.")>
    Public Property TabControl_DisabledForeColor() As System.Drawing.Color
        Get
            Return _TabControl_DisabledForeColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            _TabControl_DisabledForeColor = value
        End Set
    End Property

    <System.ComponentModel.Category("TabControl")>
    <System.ComponentModel.Description("Hiermit wählen Sie die Vordergrundfarbe (Textfarbe) der aktiven Tab-Reiter aus.")>
    Public Property TabControl_EnabledForeColor() As System.Drawing.Color
        Get
            Return _TabControl_EnabledForeColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            _TabControl_EnabledForeColor = value
        End Set
    End Property

    ''' <summary>
    ''' Used as the solid fill of the selected header.
    ''' </summary>
    <System.ComponentModel.Category("TabControl")>
    <System.ComponentModel.Description("Hiermit wählen Sie die Hintergrundfarbe der aktiven Tab-Reiter aus.")>
    Public Property TabControl_EnabledCaptionBackgroundColor() As System.Drawing.Color
        Get
            Return _TabControl_EnabledCaptionBackgroundColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            _TabControl_EnabledCaptionBackgroundColor = value
        End Set
    End Property

    ''' <summary>
    ''' Outlines only the selected header; unselected ones use ControlDark.
    ''' </summary>
    <System.ComponentModel.Category("TabControl")>
    <System.ComponentModel.Description("Hiermit wählen Sie die Rahmenfarbe der Tab-Reiter aus.")>
    Public Property TabControl_TabBorderColor() As System.Drawing.Color
        Get
            Return _TabControl_TabBorderColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            _TabControl_TabBorderColor = value
        End Set
    End Property

    ''' <summary>
    ''' Holds a Font, not a color; the setter keeps the given reference, and CSTabControl passes the
    ''' font through GetScaleFont before drawing the selected caption.
    ''' </summary>
    <System.ComponentModel.Category("TabControl")>
    <System.ComponentModel.Description("Hiermit wählen Sie die aktive Reiter-Schriftfarbe.")>
    Public Property TabControl_EnabledCaptionTextFont() As System.Drawing.Font
        Get
            Return _TabControl_EnabledCaptionTextFont
        End Get
        Set(ByVal value As System.Drawing.Font)
            _TabControl_EnabledCaptionTextFont = value
        End Set
    End Property

    ''' <summary>
    ''' Font for unselected captions, kept by reference and scaled the same way.
    ''' </summary>
    <System.ComponentModel.Category("TabControl")>
    <System.ComponentModel.Description("Hiermit wählen Sie die inaktive Reiter-Schriftfarbe.")>
    Public Property TabControl_DisabledCaptionTextFont() As System.Drawing.Font
        Get
            Return _TabControl_DisabledCaptionTextFont
        End Get
        Set(ByVal value As System.Drawing.Font)
            _TabControl_DisabledCaptionTextFont = value
        End Set
    End Property

    ''' <summary>
    ''' Applied by CSTabControl.SetCsStyle as BackColor of the tab pages present at that moment.
    ''' </summary>
    <System.ComponentModel.Category("TabControl")>
    <System.ComponentModel.Description("Hiermit wählen Sie die Hintergrundfarbe der Reiter der Rahmen-Füllfarbe aus.")>
    Public Property TabControl_TabPagesBackColor() As System.Drawing.Color
        Get
            Return _TabControl_TabPagesBackColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            _TabControl_TabPagesBackColor = value
        End Set
    End Property

#End Region


End Class
