' Flat record for each location, listed in Contract.Standorte, combining address text, a channel
' name, two integer counts and three decimal amounts.
Namespace CSInterface.DORLAZA.Evrevo
Public Class Standorte
    Public Property EvrevoID As Long
    Public Property Standortname As String
    Public Property strasse As String
    Public Property plz As String
    Public Property Channel As String
    Public Property spotlaenge As Integer
    Public Property einblendungen As Integer
    Public Property rabatt As Decimal
    Public Property zuschlag As Decimal
    Public Property preis As Decimal
    ''' <summary>
    ''' Nullable, so a location row may have no package at all.
    ''' </summary>
    Public Property PaketID As Nullable(Of Long)
    Public Property Paketbezeichnung As String
End Class
End Namespace
