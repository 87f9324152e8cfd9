Imports JalraTor.[Shared].SharedStructure.CSInterface.DORLAZA.Evrevo
Namespace CSInterface.DORLAZA.Evrevo
''' <summary>
''' Die Adresse ist eine verallgemeinerte Adresse, die überall einsetzbar sein soll
''' </summary>
Public Class Adresse


    ''' <summary>
    ''' Name 1
    ''' </summary>
    Public Property Name1 As String

    ''' <summary>
    ''' Name 2
    ''' </summary>
    Public Property Name2 As String

    ''' <summary>
    ''' Name 3
    ''' </summary>
    Public Property Name3 As String

    ''' <summary>
    ''' Strasse (generelle Strasse, 1. Zeile nach Name/Zusatz)
    ''' </summary>
    Public Property Strasse As String

    ''' <summary>
    ''' Hausnummer (generelle Hausnummer, 1. Zeile nach Name/Zusatz, hinter Strasse)
    ''' </summary>
    Public Property Hausnummer As String

    ''' <summary>
    ''' Der Ort
    ''' </summary>
    Public Property Ort As String

    ''' <summary>
    ''' die PLZ
    ''' </summary>
    Public Property Plz As String

    ''' <summary>
    ''' Bundesland
    ''' </summary>
    Public Property Bundesland As String

    ''' <summary>
    ''' Zusatz 
    ''' </summary>
    Public Property Zusatz As String

    ''' <summary>
    ''' Die Telefonnummer
    ''' </summary>
    Public Property Telefonnummer As String
    ''' <summary>
    ''' Die Telefaxonnummer
    ''' </summary>
    Public Property Fax As String
    ''' <summary>
    ''' die Standard-Email Adresse
    ''' </summary>
    Public Property Email As String

    ''' <summary>
    ''' die Rechnungs-Email-Adresse
    ''' </summary>
    Public Property RechnungsEmail As String


    ''' <summary>
    ''' Two addresses are equal when the name, street, place and region fields match exactly, and
    ''' the four contact fields match or are both blank.
    ''' </summary>
    Public Overrides Function Equals(ByVal obj As Object) As Boolean
        Dim strReturn As Boolean


        ' Starts from reference equality, so Nothing or an object of another type gives False.
        strReturn = MyBase.Equals(obj)

        If Not obj Is Nothing Then

            If TypeOf obj Is Adresse Then
                strReturn = True

                Dim b As Adresse

                b = CType(obj, Adresse)


                ' Exact, case-sensitive comparison, so Nothing and an empty string count as
                ' different here.
                If Not String.Equals(Me.Name1, b.Name1) Then strReturn = False
                If Not String.Equals(Me.Name2, b.Name2) Then strReturn = False
                If Not String.Equals(Me.Name3, b.Name3) Then strReturn = False
                If Not String.Equals(Me.Strasse, b.Strasse) Then strReturn = False
                If Not String.Equals(Me.Hausnummer, b.Hausnummer) Then strReturn = False
                If Not String.Equals(Me.Ort, b.Ort) Then strReturn = False
                If Not String.Equals(Me.Plz, b.Plz) Then strReturn = False
                If Not String.Equals(Me.Bundesland, b.Bundesland) Then strReturn = False
                If Not String.Equals(Me.Zusatz, b.Zusatz) Then strReturn = False

                ' A difference is ignored when both sides are Nothing, empty or whitespace only.
                ' Text that differs only by trailing spaces still makes the addresses unequal.
                If Not String.Equals(Me.Telefonnummer, b.Telefonnummer) Then
                    If Not String.IsNullOrWhiteSpace(Me.Telefonnummer) OrElse Not String.IsNullOrWhiteSpace(b.Telefonnummer) Then
                        strReturn = False
                    End If

                End If

                If Not String.Equals(Me.Fax, b.Fax) Then
                    If Not String.IsNullOrWhiteSpace(Me.Fax) OrElse Not String.IsNullOrWhiteSpace(b.Fax) Then
                        strReturn = False
                    End If

                End If

                If Not String.Equals(Me.Email, b.Email) Then
                    If Not String.IsNullOrWhiteSpace(Me.Email) OrElse Not String.IsNullOrWhiteSpace(b.Email) Then
                        strReturn = False
                    End If

                End If
                If Not String.Equals(Me.RechnungsEmail, b.RechnungsEmail) Then
                    If Not String.IsNullOrWhiteSpace(Me.RechnungsEmail) OrElse Not String.IsNullOrWhiteSpace(b.RechnungsEmail) Then
                        strReturn = False
                    End If

                End If
            End If
        End If


        ' Every field is checked even after a mismatch. The result only ever moves from True to
        ' False.
        Return strReturn

    End Function


End Class
End Namespace
