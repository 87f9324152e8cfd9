''' <summary>
''' SharedStructure: amounts in the DTAUS bank transfer file.
''' </summary>
Public Class PaymentFileTests

    ''' <summary>
    ''' German culture is set for every test in this class.
    ''' </summary>
    Public Sub New()
        Threading.Thread.CurrentThread.CurrentCulture = New CultureInfo("de-DE")
    End Sub

    <Fact>
    Public Sub Dtaus_WholeEuroAmountsAreWrittenInCents()
        ' A header, one C record of 100 € and a footer make a file that is asserted to be five
        ' 128-character blocks long.
        Dim d As New clsDTAUS
        With d.clsDTAUSHeader
            .SatzLänge = "0128" : .SatzArt = "A" : .Kennzeichen = "LK" : .BLZ = "12345678"
            .Kundenname = "Muster GmbH" : .Datum = "010124" : .KontoNr = "1234567890" : .ReferenzNr = "1" : .Währungskennzeichen = "1"
        End With
        Dim rec As New clsDataOutputDTAUS0Data
        rec.SatzLänge = "0187" : rec.Satzart = "C" : rec.BLZ1 = "12345678" : rec.BLZ2 = "87654321" : rec.KontoNr = "99"
        rec.Textschlüssel = "05" : rec.BetragEU = 100D : rec.ZahlungspflichtName = "Kunde" : rec.ZahlungsempfängerName = "Muster" : rec.Verwendungszweck = "RE 1"
        d.clsDTAUSData = {rec}
        With d.clsDTAUSFooter
            .SatzLänge = "0128" : .Satzart = "E" : .AnzahlDS = "1" : .SummeKontoNr = "99" : .SummeBLZ = "87654321" : .SummeDsEU = 100D
        End With
        Dim text = d.DTAUSData
        Assert.Equal(128 * 5, text.Length)
        ' The 100 € amount is written as 10000 cents, zero-padded to eleven digits, after the
        ' 128-character header; reading the footer back gives 100 again.
        Assert.Contains("00000010000", text.Substring(128, 384))
        Assert.Equal(100D, clsDTAUS.getDTAUSFooterFromVolume(text).SummeDsEU)
    End Sub

End Class
