Imports System.ComponentModel
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Runtime.Serialization.Formatters.Binary

''' <summary>
''' Mit dieser Klasse ist es möglich, einen Style für das Anzeigen von
''' Informationen innerhalb von Grid's zu definieren und somit komprimiert 
''' an jedes Gridcontrol zu übertragen
''' </summary>
<Serializable()> _
Public Class CSGridStyle

    ''' <summary>
    ''' Initialisiert die Instanz dieser Grid-Style-Klasse
    ''' </summary>
    ''' <remarks>
    ''' Hier werden die Standardwerte der Farben gesetzt.
    ''' </remarks>
    Public Sub New()
        ' Every color and font field gets a value here, so a default instance never holds a
        ' Nothing font; Load returns such an instance whenever it cannot read a file.
        _GridControlBackgroundColor = Color.White
        _GridControlBackgroundReachedColor = Color.LemonChiffon
        _GridControlBackgroundFutureColor = Color.LightCyan
        _GridControlSelectionBackColor = Color.FromArgb(CType(85, Byte), CType(89, Byte), CType(134, Byte))
        _GridControlHeaderBackColor = Color.FromArgb(CType(221, Byte), CType(222, Byte), CType(231, Byte))
        _GridControlHeaderForeColor = Color.FromArgb(CType(71, Byte), CType(71, Byte), CType(81, Byte))
        _GridControlForeReachedPositiveColor = Color.DarkGreen
        _GridControlForeReachedNegativeColor = Color.DarkRed
        _GridControlForeReachedNeutralColor = Color.Black
        _GridControlSumBackColor = Color.FromArgb(CType(255, Byte), CType(192, Byte), CType(192, Byte))
        _GridControlSumForeColor = Color.Maroon
        ' The header font is 8 point bold Verdana and the body font is 7 point regular Verdana;
        ' the sizes are passed as strings and converted to numbers when the call is made.
        _GridControlFontHeader = New Font("Verdana", "8", FontStyle.Bold, GraphicsUnit.Point)
        _GridControlFont = New Font("Verdana", "7", FontStyle.Regular, GraphicsUnit.Point)
        _GridControlStockSumQuantity_BackColor = Color.FromArgb(CType(192, Byte), CType(196, Byte), CType(255, Byte))
        _GridControlStockSumQuantity_ForeColor = Color.DarkBlue
        _GridControlStockSumAvailable_BackColor = Color.FromArgb(CType(196, Byte), CType(255, Byte), CType(192, Byte))
        _GridControlStockSumAvailable_ForeColor = Color.DarkGreen
    End Sub

    ''' <summary>
    ''' Lässt beim Deserialisieren nur die Typen zu, die ein Grid-Style enthält
    ''' </summary>
    Private NotInheritable Class StyleBinder
        Inherits SerializationBinder

        ''' <summary>
        ''' Types are matched by full name only, so the assembly name handed to BindToType plays no
        ''' part in the decision.
        ''' </summary>
        Private Shared ReadOnly AllowedTypes As Type() = {GetType(CSGridStyle), GetType(Color), GetType(Font), GetType(FontStyle), GetType(GraphicsUnit)}

        ''' <summary>
        ''' Returns the first allowed type whose full name equals typeName under an ordinal,
        ''' case-sensitive comparison. Any other name throws a SerializationException, which stops
        ''' deserialization; Load catches it and returns the default style instead.
        ''' </summary>
        Public Overrides Function BindToType(assemblyName As String, typeName As String) As Type
            For Each allowed As Type In AllowedTypes
                If String.Equals(allowed.FullName, typeName, StringComparison.Ordinal) Then
                    Return allowed
                End If
            Next
            Throw New SerializationException("Type not allowed: " & typeName)
        End Function
    End Class

    ''' <summary>
    ''' Lädt die Daten für einen Grid-Style aus einer Datei und liefert die sich
    ''' daraus ergebende Instanz zurück
    ''' </summary>
    ''' <param name="StylePath">Pfad der Datei, aus der die Style-Informationen gelesen werden sollen (*.sty)</param>
    ''' <returns>Instanz der Grid-Style-Klasse mit den gespeicherten oder Standardwerten</returns>
    ''' <remarks>
    ''' Sollte die angegebene Datei nicht existieren oder der Vorgang
    ''' der Deserialisierung schief gehen, wird die Methode eine neue
    ''' Instanz mit den Standardwerten zurückgeben.
    ''' </remarks>
    Public Shared Function Load(StylePath As String) As CSGridStyle
        ' The outer Try turns every failure into a new default instance, so callers never get an
        ' exception from Load. Failures include a missing permission, a type rejected by
        ' StyleBinder, or a stored root object that is not a CSGridStyle.
        Try
            If File.Exists(StylePath) Then
                ' The read-only flag is cleared first; the file itself is opened for reading only.
                Try
                    ' Errors while changing the attribute are swallowed, so a file whose flag
                    ' cannot be cleared is still read below.
                    Dim fileinfo As New FileInfo(StylePath)
                    ' The And yields a nonzero value only when the bit is set, and that value
                    ' converts to True. Because the bit is known to be set at this point, the Xor
                    ' below clears it and leaves every other attribute unchanged.
                    If (fileinfo.Attributes And FileAttributes.ReadOnly) Then
                        fileinfo.Attributes = fileinfo.Attributes Xor FileAttributes.ReadOnly
                    End If
                Catch ex As Exception
                    ' No actions taken
                End Try

                Dim style As CSGridStyle
                Dim bf As New BinaryFormatter
                ' The binder must be assigned before Deserialize is called, so that each type name
                ' in the stream is checked against StyleBinder's list.
                bf.Binder = New StyleBinder
                Using str As Stream = File.Open(StylePath, FileMode.Open, FileAccess.Read)
                    ' The cast throws if the stored root object is another allowed type, such as a
                    ' Color; the outer handler catches that and returns defaults.
                    style = CType(bf.Deserialize(str), CSGridStyle)
                    str.Close()
                End Using
                Return style
            Else
                Return New CSGridStyle
            End If
        Catch ex As Exception
            Return New CSGridStyle
        End Try
    End Function

    ''' <summary>
    ''' Speicher die angegebenen Werte der Instanz im Binärformat 
    ''' in eine Datei
    ''' </summary>
    ''' <param name="StylePath">Pfad, unter dem der Style gespeichert werden soll (*.sty)</param>
    ''' <param name="Style">Style, der serialisiert und unter dem Pfad gespeichert werden soll</param>
    Public Shared Sub Save(StylePath As String, Style As CSGridStyle)
        ' Any existing file is deleted and a new one is created. No Try surrounds this method, so
        ' I/O and serialization errors reach the caller, unlike in Load.
        If File.Exists(StylePath) Then
            File.Delete(StylePath)
        End If

        ' No binder is set for writing; the list in StyleBinder only takes effect when Load reads
        ' the file back.
        Dim bf As New BinaryFormatter
        Using str As Stream = File.Create(StylePath)
            bf.Serialize(str, Style)
            str.Close()
        End Using
    End Sub

    ''' <summary>
    ''' Skaliert den übergebenen Style um den angegebenen Wert und liefert das 
    ''' neue Objekt zurück
    ''' </summary>
    ''' <param name="Style">Style, der skaliert werden soll</param>
    ''' <param name="value">Wert, um den der Style skaliert werden soll (mit 1 skaliert man auf 100% des Wertes)</param>
    ''' <returns>Skalierter Style</returns>
    ''' <remarks>Bei einem Wert von 0 oder 1 wird keine Skalierung durchgeführt!</remarks>
    Public Shared Function Scale(Style As CSGridStyle, value As Decimal) As CSGridStyle
        ' The passed instance itself is changed and returned, so the caller's Style is scaled even
        ' if the result is ignored, and repeated calls compound. Example: with value 1.25 the
        ' header goes from 8 to 10 points and the body from 7 to 8.75; with 0.5 they become 4 and
        ' 3.5. A negative value produces a size below zero, which the Font constructor rejects
        ' with an exception.
        If value <> 0 And value <> 1 Then
            ' A Font cannot be resized, so a new one is built from the old name, size and style;
            ' this constructor measures the size in points and does not copy the original unit.
            Dim fnt As New Font(Style.GridControlFontHeader.Name,
                                Style.GridControlFontHeader.Size * value,
                                Style.GridControlFontHeader.Style)
            Style.GridControlFontHeader = fnt

            fnt = New Font(Style.GridControlFont.Name,
                           Style.GridControlFont.Size * value,
                           Style.GridControlFont.Style)
            Style.GridControlFont = fnt
        End If
        Return Style
    End Function

    ''' <summary>
    ''' Each private field below backs one property. BinaryFormatter stores these fields, not the
    ''' properties, so their names and types must stay unchanged for files written earlier to load
    ''' as before.
    ''' </summary>
    Private _GridControlBackgroundColor As Color

    ''' <summary>
    ''' Category and Description control how the property is grouped and explained in a
    ''' PropertyGrid; every property of this class uses the GridControl category.
    ''' </summary>
    <Category("GridControl"),
    Description("Hiermit wählen Sie die Hintergrundfarbe des Grid-Controls aus.")>
    Public Property GridControlBackgroundColor() As Color
        Get
            Return _GridControlBackgroundColor
        End Get
        Set(ByVal Value As Color)
            _GridControlBackgroundColor = Value
        End Set
    End Property

    Private _GridControlBackgroundReachedColor As Color

    <Category("GridControl"),
    Description("Hiermit wählen Sie die Hintergrundfarbe der vergleichenden letzten 2 Jahre mit der Anzeige der erreichten Werte des Grid-Controls aus.")>
    Public Property GridControlBackgroundReachedColor() As Color
        Get
            Return _GridControlBackgroundReachedColor
        End Get
        Set(ByVal Value As Color)
            _GridControlBackgroundReachedColor = Value
        End Set
    End Property

    Private _GridControlBackgroundFutureColor As Color

    <Category("GridControl"),
    Description("Hiermit wählen Sie die Hintergrundfarbe der zukünftigen Jahre des Grid-Controls aus.")>
    Public Property GridControlBackgroundFutureColor() As Color
        Get
            Return _GridControlBackgroundFutureColor
        End Get
        Set(ByVal Value As Color)
            _GridControlBackgroundFutureColor = Value
        End Set
    End Property

    Private _GridControlSelectionBackColor As Color

    <Category("GridControl"),
    Description("Hiermit wählen Sie die Farbe eines selektierten Bereichs innerhalb des Grid-Controls aus.")>
    Public Property GridControlSelectionBackColor() As Color
        Get
            Return _GridControlSelectionBackColor
        End Get
        Set(ByVal Value As Color)
            _GridControlSelectionBackColor = Value
        End Set
    End Property

    Private _GridControlHeaderBackColor As Color

    <Category("GridControl"),
    Description("Hiermit wählen Sie die Hintergrundfarbe für die Header eines Grid-Controls.")>
    Public Property GridControlHeaderBackColor() As Color
        Get
            Return _GridControlHeaderBackColor
        End Get
        Set(ByVal Value As Color)
            _GridControlHeaderBackColor = Value
        End Set
    End Property

    Private _GridControlHeaderForeColor As Color

    <Category("GridControl"),
    Description("Hiermit wählen Sie die Vordergrundfarbe (Schriftfarbe) für die Header eines Grid-Controls.")>
    Public Property GridControlHeaderForeColor() As Color
        Get
            Return _GridControlHeaderForeColor
        End Get
        Set(ByVal Value As Color)
            _GridControlHeaderForeColor = Value
        End Set
    End Property

    Private _GridControlForeReachedPositiveColor As Color

    <Category("GridControl"),
    Description("Hiermit wählen Sie die Vordergrundfarbe (Schriftfarbe) für die Vergleichsanzeige bei positiven Werten eines Grid-Controls.")>
    Public Property GridControlForeReachedPositiveColor() As Color
        Get
            Return _GridControlForeReachedPositiveColor
        End Get
        Set(ByVal Value As Color)
            _GridControlForeReachedPositiveColor = Value
        End Set
    End Property

    Private _GridControlForeReachedNegativeColor As Color

    <Category("GridControl"),
    Description("Hiermit wählen Sie die Vordergrundfarbe (Schriftfarbe) für die Vergleichsanzeige bei negativen Werten eines Grid-Controls.")>
    Public Property GridControlForeReachedNegativeColor() As Color
        Get
            Return _GridControlForeReachedNegativeColor
        End Get
        Set(ByVal Value As Color)
            _GridControlForeReachedNegativeColor = Value
        End Set
    End Property

    Private _GridControlForeReachedNeutralColor As Color

    <Category("GridControl"),
    Description("Hiermit wählen Sie die Vordergrundfarbe (Schriftfarbe) für die Vergleichsanzeige bei neutralen Werten eines Grid-Controls.")>
    Public Property GridControlForeReachedNeutralColor() As Color
        Get
            Return _GridControlForeReachedNeutralColor
        End Get
        Set(ByVal Value As Color)
            _GridControlForeReachedNeutralColor = Value
        End Set
    End Property

    Private _GridControlSumBackColor As Color

    <Category("GridControl"),
    Description("Hiermit wählen Sie die Hintergrundfarbe für die Sum eines Grid-Controls.")>
    Public Property GridControlSumBackColor() As Color
        Get
            Return _GridControlSumBackColor
        End Get
        Set(ByVal Value As Color)
            _GridControlSumBackColor = Value
        End Set
    End Property

    Private _GridControlSumForeColor As Color

    <Category("GridControl"),
    Description("Hiermit wählen Sie die Vordergrundfarbe (Schriftfarbe) für die Sum eines Grid-Controls.")>
    Public Property GridControlSumForeColor() As Color
        Get
            Return _GridControlSumForeColor
        End Get
        Set(ByVal Value As Color)
            _GridControlSumForeColor = Value
        End Set
    End Property

    ''' <summary>
    ''' Scale replaces this Font object rather than changing it, so a reference read earlier through
    ''' the property keeps its old size.
    ''' </summary>
    Private _GridControlFontHeader As Font

    <Category("GridControl"),
    Description("Hiermit wählen Sie die Schrift für die Header eines Grid-Controls.")>
    Public Property GridControlFontHeader() As Font
        Get
            Return _GridControlFontHeader
        End Get
        Set(ByVal Value As Font)
            ' The setter accepts Nothing without a check; Scale would then fail with a
            ' NullReferenceException when it reads the font's name, and so would any later Scale
            ' call on that instance.
            _GridControlFontHeader = Value
        End Set
    End Property

    Private _GridControlFont As Font

    <Category("GridControl"),
    Description("Hiermit wählen Sie die Schrift für die  eines Grid-Controls.")>
    Public Property GridControlFont() As Font
        Get
            Return _GridControlFont
        End Get
        Set(ByVal Value As Font)
            _GridControlFont = Value
        End Set
    End Property

    ''' <summary>
    ''' The four StockSum fields default to a blue tint for quantity and a green tint for available,
    ''' while their Description texts match those of the two Sum properties above.
    ''' </summary>
    Private _GridControlStockSumQuantity_BackColor As Color

    <Category("GridControl"),
    Description("Hiermit wählen Sie die Hintergrundfarbe für die Sum eines Grid-Controls.")>
    Public Property GridControlStockSumQuantity_BackColor() As Color
        Get
            Return _GridControlStockSumQuantity_BackColor
        End Get
        Set(ByVal Value As Color)
            _GridControlStockSumQuantity_BackColor = Value
        End Set
    End Property

    Private _GridControlStockSumQuantity_ForeColor As Color

    <Category("GridControl"),
    Description("Hiermit wählen Sie die Vordergrundfarbe (Schriftfarbe) für die Sum eines Grid-Controls.")>
    Public Property GridControlStockSumQuantity_ForeColor() As Color
        Get
            Return _GridControlStockSumQuantity_ForeColor
        End Get
        Set(ByVal Value As Color)
            _GridControlStockSumQuantity_ForeColor = Value
        End Set
    End Property

    Private _GridControlStockSumAvailable_BackColor As Color

    <Category("GridControl"),
    Description("Hiermit wählen Sie die Hintergrundfarbe für die Sum eines Grid-Controls.")>
    Public Property GridControlStockSumAvailable_BackColor() As Color
        Get
            Return _GridControlStockSumAvailable_BackColor
        End Get
        Set(ByVal Value As Color)
            _GridControlStockSumAvailable_BackColor = Value
        End Set
    End Property

    ''' <summary>
    ''' Like every setter in this class, this one stores the value unchecked, so an empty Color is
    ''' accepted and is written out by Save unchanged.
    ''' </summary>
    Private _GridControlStockSumAvailable_ForeColor As Color

    <Category("GridControl"),
    Description("Hiermit wählen Sie die Vordergrundfarbe (Schriftfarbe) für die Sum eines Grid-Controls.")>
    Public Property GridControlStockSumAvailable_ForeColor() As Color
        Get
            Return _GridControlStockSumAvailable_ForeColor
        End Get
        Set(ByVal Value As Color)
            _GridControlStockSumAvailable_ForeColor = Value
        End Set
    End Property

End Class
