' Holds the German default validation messages and two tooltip texts for a text box as plain
' string properties. There is one message per input rule, such as digits only, letters only,
' e-mail, URL, phone, file name, IBAN, maximum length and numeric bounds. The constructor assigns
' every default through the overridable setters, and callers may replace any text afterwards.
' Nothing here validates input itself. Serialization and the expandable converter let an instance
' be persisted and edited as a nested node in a property grid, with ToString giving the collapsed
' summary.
#Region "Imports"

Imports System.ComponentModel

#End Region

<Serializable>
<TypeConverter(GetType(ExpandableObjectConverter))>
Public Class TextBoxLanguage_ErrorMsg

    ''' <summary>
    ''' Each assignment calls an overridable setter, so an override in a derived class runs before
    ''' that class's constructor body has executed.
    ''' </summary>
    Sub New()
        ErrorMsg_Numeric = "...es werden nur Zahlen von 0-9 akzeptiert"
        ErrorMsg_Alpha = "...es werden nur Buchstaben von A-Z akzeptiert"
        ErrorMsg_Number = "...es werden nur Zahlen von 0-9 sowie die Eingabe eines Kommata und Punktes akzeptiert"
        ErrorMsg_EMail = "...es werden nur für eine E-Mail Adresse gültige Zeichen akzeptiert"
        ErrorMsg_URL = "...es werden nur für eine URL Adresse gültige Zeichen akzeptiert"
        ErrorMsg_Phone = "...es werden nur Zahlen von 0-9 sowie Leerzeichen und maximal ein Bindestrich akzeptiert"
        ' The doubled quote inside the literal becomes a single quotation mark in the resulting
        ' text, so the list of rejected characters ends with a double quote.
        ErrorMsg_File = "...folgende Zeichen werden nicht akzeptiert / \ : * ? > < | """
        ErrorMsg_IBAN = "...keine gültige IBAN"
        ' This text and the two numeric-bound texts below end in a colon followed by a space, so a
        ' value concatenated onto them is separated from the label.
        ErrorMsg_TextTooLarge = "...die maximale Anzahl der Zeichen wurde überschritten. Maximal: "
        ErrorMsg_NumericValueTooSmall = "...der minimale Wert wurde überschritten. Minimal: "
        ErrorMsg_NumericValueTooLarge = "...der maximale Wert wurde überschritten. Maximal: "
        tt_Textbox_DoubleControl = "Doppel-Kontrolle ist eingeschaltet"
        tt_Textbox_IsEmptyNotAllowed = "Dieses Feld darf nicht leer sein"
    End Sub

    ''' <summary>
    ''' Gibt die wichtigsten Fehlermeldungen zurück
    ''' </summary>
    Public Overrides Function ToString() As String
        ' Joins seven of the messages with " ° " in a fixed order: numeric, number, e-mail, URL,
        ' phone, file, text length. The letters-only, IBAN and numeric-bound messages and both
        ' tooltips are left out. Fields are read directly, so overridden getters are bypassed, and
        ' a message set to Nothing becomes an empty slot between two separators.
        Return $"{_ErrorMsg_Numeric} ° {_ErrorMsg_Number} ° {_ErrorMsg_EMail} ° {_ErrorMsg_URL} ° {_ErrorMsg_Phone} ° {_ErrorMsg_File} ° {_ErrorMsg_TextTooLarge}"
    End Function

#Region "Properties"

    Private _ErrorMsg_Numeric As String

    <Category("ErrorMsg_Numeric")>
    <Description("")>
    Public Overridable Property ErrorMsg_Numeric() As String
        Get
            Return _ErrorMsg_Numeric
        End Get
        Set(value As String)
            _ErrorMsg_Numeric = value
        End Set
    End Property

    Private _ErrorMsg_Alpha As String
    ''' <summary>
    ''' Sharing the numeric category string places the letters-only message under the same
    ''' property-grid heading as the digits-only message.
    ''' </summary>
    <Category("ErrorMsg_Numeric")>
    <Description("")>
    Public Overridable Property ErrorMsg_Alpha() As String
        Get
            Return _ErrorMsg_Alpha
        End Get
        Set(value As String)
            _ErrorMsg_Alpha = value
        End Set
    End Property

    Private _ErrorMsg_Number As String

    <Category("ErrorMsg_Number")>
    <Description("")>
    Public Overridable Property ErrorMsg_Number() As String
        Get
            Return _ErrorMsg_Number
        End Get
        Set(value As String)
            _ErrorMsg_Number = value
        End Set
    End Property

    Private _ErrorMsg_EMail As String

    <Category("ErrorMsg_EMail")>
    <Description("")>
    Public Overridable Property ErrorMsg_EMail() As String
        Get
            Return _ErrorMsg_EMail
        End Get
        Set(value As String)
            _ErrorMsg_EMail = value
        End Set
    End Property

    Private _ErrorMsg_URL As String

    <Category("ErrorMsg_URL")>
    <Description("")>
    Public Overridable Property ErrorMsg_URL() As String
        Get
            Return _ErrorMsg_URL
        End Get
        Set(value As String)
            _ErrorMsg_URL = value
        End Set
    End Property

    Private _ErrorMsg_Phone As String

    <Category("ErrorMsg_Phone")>
    <Description("")>
    Public Overridable Property ErrorMsg_Phone() As String
        Get
            Return _ErrorMsg_Phone
        End Get
        Set(value As String)
            _ErrorMsg_Phone = value
        End Set
    End Property

    Private _ErrorMsg_File As String

    <Category("ErrorMsg_File")>
    <Description("")>
    Public Overridable Property ErrorMsg_File() As String
        Get
            Return _ErrorMsg_File
        End Get
        Set(value As String)
            _ErrorMsg_File = value
        End Set
    End Property

    Private _ErrorMsg_IBAN As String

    <Category("ErrorMsg_IBAN")>
    <Description("")>
    Public Overridable Property ErrorMsg_IBAN() As String
        Get
            Return _ErrorMsg_IBAN
        End Get
        Set(value As String)
            _ErrorMsg_IBAN = value
        End Set
    End Property

    Private _ErrorMsg_TextTooLarge As String
    <Category("ErrorMsg_TextTooLarge")>
    <Description("")>
    Public Overridable Property ErrorMsg_TextTooLarge() As String
        Get
            Return _ErrorMsg_TextTooLarge
        End Get
        Set(value As String)
            _ErrorMsg_TextTooLarge = value
        End Set
    End Property

    Private _ErrorMsg_NumericValueTooSmall As String
    ''' <summary>
    ''' Both numeric-bound messages reuse the text-length category, so they show in the same
    ''' property-grid group as ErrorMsg_TextTooLarge.
    ''' </summary>
    <Category("ErrorMsg_TextTooLarge")>
    <Description("")>
    Public Overridable Property ErrorMsg_NumericValueTooSmall() As String
        Get
            Return _ErrorMsg_NumericValueTooSmall
        End Get
        Set(value As String)
            _ErrorMsg_NumericValueTooSmall = value
        End Set
    End Property

    Private _ErrorMsg_NumericValueTooLarge As String
    <Category("ErrorMsg_TextTooLarge")>
    <Description("")>
    Public Overridable Property ErrorMsg_NumericValueTooLarge() As String
        Get
            Return _ErrorMsg_NumericValueTooLarge
        End Get
        Set(value As String)
            _ErrorMsg_NumericValueTooLarge = value
        End Set
    End Property

    ''' <summary>
    ''' This and the next property hold tooltip texts rather than validation messages, yet they are
    ''' stored and serialized in the same object.
    ''' </summary>
    Private _tt_Textbox_DoubleControl As String
    <Category("Textbox_ToolTip_DoubleControl")>
    <Description("")>
    Public Overridable Property tt_Textbox_DoubleControl() As String
        Get
            Return _tt_Textbox_DoubleControl
        End Get
        Set(value As String)
            _tt_Textbox_DoubleControl = value
        End Set
    End Property

    Private _tt_Textbox_IsEmptyNotAllowed As String
    ''' <summary>
    ''' The empty-field tooltip shares its category string with the double-control tooltip, which
    ''' groups both under one heading.
    ''' </summary>
    <Category("Textbox_ToolTip_DoubleControl")>
    <Description("")>
    Public Overridable Property tt_Textbox_IsEmptyNotAllowed() As String
        Get
            Return _tt_Textbox_IsEmptyNotAllowed
        End Get
        Set(value As String)
            _tt_Textbox_IsEmptyNotAllowed = value
        End Set
    End Property

#End Region

End Class
