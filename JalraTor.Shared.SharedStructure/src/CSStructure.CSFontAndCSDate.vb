' Provides nested types of CSStructure: a font wrapper, a date wrapper and plain data holders. The
' font wrapper converts a Font to and from a semicolon-separated text with German labels, so a
' font can be stored as a string and rebuilt later. The date wrapper accepts loosely typed input.
' It keeps the value only if it is a date with a year from 1800 to 9999, and otherwise stores
' DateTime.MinValue with both flags cleared. Callers then read it back as a database parameter
' (DBNull when invalid), a nullable DateTime, day bounds or fixed-format strings.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Xml.Serialization
Imports Newtonsoft.Json
Imports CSKernel = JalraTor.Shared.SharedStructure.CSStructure
Imports CSSharedStructure.Shared.SharedExtensions

Partial Public Class CSStructure

#Region "CSS Structures"

    Partial Public Class clsCSFont
        Implements ICloneable

        ''' <summary>
        ''' Text form of the font, such as "Arial; Größe:10; Fett:ja; Kursiv:nein;
        ''' Unterstrichen:nein; Durchgestrichen:nein". Reading it first sets an unset font to Arial
        ''' 10, so the getter never fails on an empty instance.
        ''' </summary>
        Public Property FontTxt As String
            Get
                If _Font Is Nothing Then _Font = New Font("Arial", 10)
                Return _Font.Name & "; " &
                        "Größe:" & _Font.Size & "; " &
                        "Fett:" & _Font.Bold.ToString.ToLower.Replace("true", "ja").Replace("false", "nein") & "; " &
                        "Kursiv:" & _Font.Italic.ToString.ToLower.Replace("true", "ja").Replace("false", "nein") & "; " &
                        "Unterstrichen:" & _Font.Underline.ToString.ToLower.Replace("true", "ja").Replace("false", "nein") & "; " &
                        "Durchgestrichen:" & _Font.Strikeout.ToString.ToLower.Replace("true", "ja").Replace("false", "nein")
            End Get
            Set(value As String)
                ' Text that is blank or has no semicolon cannot hold a name plus attributes, so it
                ' resets the font to Arial 10 instead of parsing.
                If value.Trim.Length > 0 And value.Contains(";") Then
                    Dim words As List(Of String) = value.Split(";"c).ToList
                    Dim fontSize As Integer = 10
                    Dim blnBold As Boolean = False
                    Dim blnItalic As Boolean = False
                    Dim blnStrikeout As Boolean = False
                    Dim blnUnderline As Boolean = False
                    Dim newFontStyle As FontStyle
                    For i As Integer = 0 To words.Count - 1
                        If words(i).Trim.StartsWith("Größe:") Then
                            ' The fixed offsets assume each part starts with exactly one space, as
                            ' the getter's "; " separator produces. For example, " Größe:" is 7
                            ' characters long, so Substring(7) leaves just the number. The other
                            ' offsets (6, 8, 15, 17) follow the same rule for their labels.
                            fontSize = CInt(words(i).Substring(7, words(i).Length - 7))
                        ElseIf words(i).Trim.StartsWith("Fett:") Then
                            blnBold = words(i).Substring(6, words(i).Length - 6) = "ja"
                        ElseIf words(i).Trim.StartsWith("Kursiv:") Then
                            blnItalic = words(i).Substring(8, words(i).Length - 8) = "ja"
                        ElseIf words(i).Trim.StartsWith("Unterstrichen:") Then
                            blnUnderline = words(i).Substring(15, words(i).Length - 15) = "ja"
                        ElseIf words(i).Trim.StartsWith("Durchgestrichen:") Then
                            blnStrikeout = words(i).Substring(17, words(i).Length - 17) = "ja"
                        End If
                    Next
                    ' Adds the FontStyle bit values Bold=1, Italic=2, Underline=4 and Strikeout=8.
                    ' For example, Fett:ja with Unterstrichen:ja gives 1+4=5, which is Bold Or
                    ' Underline.
                    newFontStyle = CType(If(blnBold, 1, 0) + If(blnItalic, 2, 0) + If(blnUnderline, 4, 0) + If(blnStrikeout, 8, 0), FontStyle)

                    ' The family name is everything before the first semicolon.
                    _Font = New Font(value.Substring(0, value.IndexOf(";")), fontSize, newFontStyle)
                Else
                    _Font = New Font("Arial", 10)
                End If
            End Set
        End Property
        ''' <summary>
        ''' Direct access to the same backing font. Unlike FontTxt, this getter returns Nothing when
        ''' no font has been set.
        ''' </summary>
        Public Property Font As Font
            Get
                Return _Font
            End Get
            Set(value As Font)
                _Font = value
            End Set
        End Property

        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmp As New CSKernel.clsCSFont
            ' Reading FontTxt here first creates a default font if none exists, so the Font.Clone
            ' call below never runs on Nothing. The cloned Font then replaces the font that was
            ' rebuilt from text.
            tmp.FontTxt = FontTxt
            tmp.Font = CType(Font.Clone, Font)
            Return tmp
        End Function
    End Class
    Public Class clsCSDate
        Implements ICloneable

        Public Sub New()
            datDate = DateTime.MinValue
        End Sub

        Public Sub New(ByVal DateValue As Object)
            Try
                If DateValue Is Nothing Then
                    blnIsTime = False
                Else
                    ' An input ending in two spaces and a colon keeps only the text before the
                    ' first space. For example, "12.03.2021  :" becomes "12.03.2021" and counts as
                    ' a date without a time.
                    If DateValue.ToString.EndsWith("  :") Then
                        DateValue = DateValue.ToString.Split(New Char() {" "c})(0)
                        blnIsTime = False
                    Else
                        blnIsTime = True
                    End If
                End If
                ' Values outside the year range 1800–9999 are treated as no date, as is anything
                ' IsDate rejects.
                blnIsDate = IsDate(DateValue) AndAlso (CDate(DateValue).Year >= 1800 And CDate(DateValue).Year <= 9999)
                If blnIsDate Then
                    datDate = CDate(DateValue)
                Else
                    datDate = DateTime.MinValue
                    blnIsTime = False
                End If
            Catch ex As Exception

            End Try
        End Sub

        Private blnIsDate As Boolean
        Private blnIsTime As Boolean
        Private datDate As DateTime

        ''' <summary>
        ''' Excluded from XML and SOAP serialization, so the date travels only through
        ''' DateTimeValue.
        ''' </summary>
        <Xml.Serialization.XmlIgnore()>
        <Xml.Serialization.SoapIgnore()>
        Public Property DbValue As Object
            Get
                If blnIsDate Then
                    Return datDate
                Else
                    Return DBNull.Value
                End If
            End Get
            Set(value As Object)
                ' Uses the same validation as the constructor, but leaves blnIsTime unchanged.
                blnIsDate = IsDate(value) AndAlso (CDate(value).Year >= 1800 And CDate(value).Year <= 9999)
                If blnIsDate Then
                    datDate = CDate(value)
                Else
                    datDate = DateTime.MinValue
                End If
            End Set
        End Property
        <Xml.Serialization.XmlIgnore()>
        <Xml.Serialization.SoapIgnore()>
        Public ReadOnly Property DbTimeValue As Object
            Get
                If blnIsDate Then
                    If datDate.Year = 1 Then
                        Return "01.01.1900 " & datDate
                    Else
                        Return datDate
                    End If
                Else
                    ' DBNull lets an invalid date be passed straight to a database parameter as
                    ' NULL.
                    Return DBNull.Value
                End If
            End Get
        End Property
        Public Property DateTimeValue As Nullable(Of DateTime)
            Get
                If blnIsDate Then
                    Return datDate
                Else
                    Return Nothing
                End If
            End Get
            Set(value As DateTime?)
                ' A Nothing value gives an empty ToString and fails IsDate. Because AndAlso stops
                ' there, value.Value is never read on Nothing.
                If value.ToString.EndsWith("  :") Then
                    value = CDate(value.ToString.Split(New Char() {" "c})(0))
                    blnIsTime = False
                Else
                    blnIsTime = True
                End If
                blnIsDate = IsDate(value) AndAlso (value.Value.Year >= 1800 And value.Value.Year <= 9999)
                If blnIsDate Then
                    datDate = value.Value
                Else
                    datDate = DateTime.MinValue
                    blnIsTime = False
                End If
            End Set
        End Property
        Public ReadOnly Property DateTimeValue_First As Nullable(Of DateTime)
            Get
                If blnIsDate Then
                    ' Start of the stored day. For example, 12.03.2021 14:30 gives 12.03.2021
                    ' 00:00:00; the next property gives 12.03.2021 23:59:59.
                    Return New DateTime(datDate.Year, datDate.Month, datDate.Day, 0, 0, 0)
                Else
                    Return Nothing
                End If
            End Get
        End Property
        Public ReadOnly Property DateTimeValue_Last As Nullable(Of DateTime)
            Get
                If blnIsDate Then
                    Return New DateTime(datDate.Year, datDate.Month, datDate.Day, 23, 59, 59)
                Else
                    Return Nothing
                End If
            End Get
        End Property
        Public ReadOnly Property IsDateValue As Boolean
            Get
                Return blnIsDate
            End Get
        End Property

        Public Function ToCSDateTimeString() As String
            If blnIsDate Then
                ' An exact midnight is shown as the date only; any other time appends " - " and
                ' the culture's long time format.
                If datDate.Hour = 0 And datDate.Minute = 0 And datDate.Second = 0 And datDate.Millisecond = 0 Then
                    Return datDate.ToString("dd.MM.yyyy")
                Else
                    Return datDate.ToString("dd.MM.yyyy") & " - " & datDate.ToLongTimeString
                End If
            Else
                Return ""
            End If
        End Function
        Public Function ToCSDateString() As String
            If blnIsDate Then
                Return datDate.ToString("dd.MM.yyyy")
            Else
                Return ""
            End If
        End Function
        Public Function ToDTAusDateString() As String
            If blnIsDate Then
                ' For example, 12 March 2021 gives "12-03-2021" here and "20210312" from
                ' ToSEPADateString.
                Return datDate.ToString("dd-MM-yyyy")
            Else
                Return ""
            End If
        End Function

        Public Function ToSEPADateString() As String
            If blnIsDate Then
                Return datDate.ToString("yyyyMMdd")
            Else
                Return ""
            End If
        End Function

        Public Function ToCSLongTimeString() As String
            ' Depends on blnIsTime rather than blnIsDate. That flag is set only by the
            ' constructor, DateTimeValue and Clone.
            If blnIsTime Then
                Return datDate.ToLongTimeString
            Else
                Return ""
            End If
        End Function
        Public Function ToCSShortTimeString() As String
            If blnIsTime Then
                Return datDate.ToShortTimeString
            Else
                Return ""
            End If
        End Function

        Public Function Clone() As Object Implements ICloneable.Clone
            ' The clone takes blnIsTime from the original.
            Dim tmp As New clsCSDate(datDate)
            ' The constructor would mark any DateTime as having a time, so the flag has to be
            ' copied over afterwards. An invalid original (MinValue, year 1) fails the range
            ' check, so the clone is not a date either.
            tmp.blnIsTime = blnIsTime
            Return tmp
        End Function

        Public Shared Function IsEqual(ByVal Item1 As clsCSDate, ByVal Item2 As clsCSDate) As Boolean
            ' Two Nothing items are equal, and one Nothing item makes the result False. Two
            ' instances without a valid date are also unequal; valid dates must match in their
            ' time part as well.
            If Item1 IsNot Nothing AndAlso Item2 IsNot Nothing Then
                If Item1.IsDateValue AndAlso Item2.IsDateValue Then
                    Return Date.Equals(Item1.datDate, Item2.datDate)
                Else
                    Return False
                End If
            ElseIf Item1 Is Nothing AndAlso Item2 Is Nothing Then
                Return True
            Else
                Return False
            End If
        End Function

    End Class
    Public Class clsChanges
        Public FieldName As String = ""
        Public FieldValue_Old As Object = Nothing
        Public FieldValue_New As Object = Nothing
    End Class
    Public Class clsStreet
        Public Street As String = ""
        Public Housenumber As String = ""
        Public HousenumberAddOn As String = ""
    End Class
    Public Class clsLicence
        Public LicenceNumber As String = ""
        Public enumLicenceType As enumLicenceType = CSKernel.enumLicenceType.None
        Public DemoTime As Integer = 30
    End Class
    Partial Public Class clsLicenceCheck
        ''' <summary>
        ''' This list is not created here and stays Nothing until a caller assigns it.
        ''' </summary>
        Public clsLicence As List(Of clsLicence)
    End Class

#End Region


End Class
