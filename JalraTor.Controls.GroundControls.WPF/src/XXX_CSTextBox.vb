' A TextBox subclass carrying fixed message texts for several input categories and two setter
' helpers for property change notification. Each helper stores a value only if it differs from the
' current one, then runs an optional callback and raises PropertyChanged with the caller's member
' name. The Obsolete attribute is declared with its error flag set, so any code that references
' the class fails to compile.
Imports System.ComponentModel
Imports System.Runtime.CompilerServices
Imports System.Windows
Imports System.Windows.Controls
Imports System.Windows.Media.Effects

Imports JalraTor.Publics

''' <summary>
''' The True argument makes every use of the type a compile error, not a warning.
''' </summary>
<Obsolete("Darf noch nicht verwendet werden. Diese Klasse ich noch nicht fertig.!!!!!!!", True)>
Public Class XXX_CSTextBox
    Inherits TextBox
    Implements INotifyPropertyChanged
#Region "Declares"
    Private _NoError As Boolean = False
    Private _NoFormat As Boolean = False
    Private _MeNumDigits As Integer = 0
    Private _Text As String = ""
    Private _TooltipTextText As String = ""

    ''' <summary>
    ''' German user-facing texts, one per input category (numeric, alphabetic, number, e-mail, URL,
    ''' phone, file name, IBAN) and for length and value-range limits.
    ''' </summary>
    Dim _ErrorMsg_Numeric As String = "...es werden nur Zahlen von 0-9 akzeptiert"
    Dim _ErrorMsg_Alpha As String = "...es werden nur Buchstaben von A-Z akzeptiert"
    Dim _ErrorMsg_Number As String = "...es werden nur Zahlen von 0-9 sowie die Eingabe eines Kommata und Punktes akzeptiert"
    Dim _ErrorMsg_EMail As String = "...es werden nur für eine E-Mail Adresse gültige Zeichen akzeptiert"
    Dim _ErrorMsg_URL As String = "...es werden nur für eine URL Adresse gültige Zeichen akzeptiert"
    Dim _ErrorMsg_Phone As String = "...es werden nur Zahlen von 0-9 sowie Leerzeichen akzeptiert"
    Dim _ErrorMsg_File As String = "...folgende Zeichen werden nicht akzeptiert / \ : * ? > < | """
    Dim _ErrorMsg_IBAN As String = "...keine gültige IBAN"
    Dim _ErrorMsg_TextTooLarge As String = "...die maximale Anzahl der Zeichen wurde überschritten. Maximal: "
    Dim _ErrorMsg_NumericValueTooSmall As String = "...der minimale Wert wurde überschritten. Minimal: "
    Dim _ErrorMsg_NumericValueTooLarge As String = "...der maximale Wert wurde überschritten. Maximal: "


#End Region '00. Declares
#Region "1. Eigenschaften"

#Region "00. Name of Family Font"


#End Region '01. Font, 'Name-of-Family Font'
#End Region '1. Eigenschaften
#Region "2. Ereignisse"

#End Region '2. Ereignisse
#Region "Implements for INotifyPropertyChanged"
    'Hier ist DependencyProperty zuständig
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged


    ''' <summary>
    ''' Returns True only when the dependency property was actually changed; a Nothing property or
    ''' an equal value returns False with no callback or event.
    ''' </summary>
    Protected Function _SetValue(Of T)(ByRef backingStore As DependencyProperty, ByVal value As T, <CallerMemberName> Optional ByVal propertyName As String = "", Optional onChanged As Action = Nothing) As Boolean
        If (Not backingStore Is Nothing) Then
            ' GetValue returns Object, and the assignment converts it to T implicitly; the result
            ' is compared with EqualityComparer(Of T).Default.
            Dim oldValue As T = GetValue(backingStore)
            If EqualityComparer(Of T).Default.Equals(oldValue, value) Then
                Return False
            End If

            SetValue(backingStore, value)

            ' The callback runs before PropertyChanged, so listeners already see its side effects.
            If (onChanged Is Nothing) Then
            Else
                onChanged()
            End If


            ' With CallerMemberName, propertyName defaults to the calling property's name, which
            ' gives the event the correct name without passing a string.
            OnNotifyPropertyChangedChanged(propertyName)
            Return True
        End If
        Return False
    End Function
    'Hier ist eine Eigeneigenschaft zuständig, welche keine Property ist ( Private x as string = "")
    Protected Function SetProperty(Of T)(ByRef backingStore As T, ByVal value As T, <CallerMemberName> Optional ByVal propertyName As String = "", Optional onChanged As Action = Nothing) As Boolean
        ' For example, setting 5 over 5 returns False and raises nothing; setting 6 stores it,
        ' runs onChanged, raises PropertyChanged and returns True.
        If EqualityComparer(Of T).Default.Equals(backingStore, value) Then
            Return False
        End If

        ' backingStore is ByRef, so this writes directly into the caller's field.
        backingStore = value

        If (onChanged Is Nothing) Then
        Else
            onChanged()
        End If
        OnNotifyPropertyChangedChanged(propertyName)

        Return True
    End Function

    ''' <summary>
    ''' When called directly from a property, the CallerMemberName attribute fills in that
    ''' property's name.
    ''' </summary>
    Protected Sub OnNotifyPropertyChangedChanged(<CallerMemberName> Optional ByVal propertyName As String = "")
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

#End Region '3. Shared
#Region "4. GanzeZahl/Double (die Elemente müssen so benannt werden wie die KeyName)"

#End Region '4.1. String Allgemein
#Region "4.2. String mit ControlBsp"

#End Region '4.2. String mit ControlBsp
#Region "4.2. String mit ControlLbx"

#End Region '4.2. String mit ControlLbx
#Region "4.3. String mit VKeyName"

#End Region '4.3. String mit VKeyName
#Region "4.4. Struktur"


#End Region '4.4. Struktur


End Class
