Imports JalraTor.Shared.SharedStructure.Excel.Statistic.DORLAZA

''' <summary>
''' Jobs of part 009: SQL text, copies, ordering, bank files, numbers, imports and date texts.
''' </summary>
Public Class StructureTests

    Public Sub New()
        ' The data model formats amounts and dates for German users.
        Threading.Thread.CurrentThread.CurrentCulture = New CultureInfo("de-DE")
    End Sub

    <Fact>
    Public Sub SearchBox_BuildsWhereFragmentWithDoubledQuotes()
        Assert.Equal("( f = 'A' OR f = 'O''B'  ) ", CSStructure.getSQLSearchBoxSelectString("f", True, False, "A;O'B;"))
        Assert.Equal("( ( f <> 'A' OR f  IS NULL ) AND ( f <> 'B' OR f  IS NULL )  )", CSStructure.getSQLSearchBoxSelectString("f", True, True, "A;B;"))
        Assert.Equal("( Left(p,2) = '12'  ) ", CSStructure.getSQLSearchBoxSelectString("p", 2, True, False, "12;"))
        Assert.Equal("", CSStructure.getSQLSearchBoxSelectString("f", False, False, "A;"))
        Assert.Equal("( f IS NULL ) ", CSStructure.getSQLSearchBoxSelectString("f", True, False, ""))
    End Sub

    <Fact>
    Public Sub SearchBox_ReminderKindsByNumber()
        Dim r = CSStructure.getSQLSearchBoxSelectStringReminderIdentifier(True, False, "1;3;")
        Assert.Equal("( NOT SubWv.SubWv_EIdKey IS NULL ) ", r.SqlSearchReminderEvent)
        Assert.Equal("( NOT SubWv.SubWv_FktIdKey IS NULL ) ", r.SqlSearchReminderBilling)
        Assert.Equal("", r.SqlSearchReminderCommercialAgency)
        Assert.Equal("", r.SqlSearchReminderOrdering)
    End Sub

    <Fact>
    Public Sub TableSql_FieldsAndJoin()
        Dim fields = clsVoIPConnection.getSqlFieldsString("v")
        Assert.StartsWith("v.VAnAn_IdKey As [v.VAnAn_IdKey], ", fields)
        Assert.Equal(fields, clsVoIPConnection.getSqlBlockFieldsString("v", False))
        Dim join = clsVoIPConnection.getSqlBlockCompleteJoinString("v", "k.VKto_VAnAnIdKey", False)
        Assert.Equal("LEFT JOIN A_VoIPAnbieterAnschluss AS v ON k.VKto_VAnAnIdKey = v.VAnAn_IdKey AND v.LoeschDat IS NULL ", join)
        Assert.Contains("LEFT JOIN A_Haupt AS vNeu ON v.NeuHptUserIdKey = vNeu.Hpt_IdKey", clsVoIPConnection.getSqlBlockJoinString("v", True))
        Dim con As New clsVoIPConnection
        Assert.Equal("A_VoIPAnbieterAnschluss", DirectCast(con, iTableSettings).TableName)
        Assert.Equal("VAnAn_IdKey", DirectCast(con, iTableSettings).PrimaryFieldName)
    End Sub

    <Fact>
    Public Sub Copies_AreIndependent()
        Dim a As New Calendar.clsMeetingReferences(Calendar.enumMeetingReferences.Source_User, 5, "Anna")
        Dim lst As New List(Of Calendar.clsMeetingReferences) From {a}
        Dim copies = lst.CloneListOrNull
        Assert.NotSame(a, copies(0))
        Assert.Equal("Anna", copies(0).Target_Name)
        copies(0).Target_Name = "Bert"
        Assert.Equal("Anna", a.Target_Name)
        Dim nothingList As List(Of Calendar.clsMeetingReferences) = Nothing
        Assert.Null(nothingList.CloneListOrNull)
        Dim one As Calendar.clsMeetingReferences = Nothing
        Assert.Null(one.CloneOrNull)
        Assert.NotSame(a, a.CloneOrNull)
        Assert.Equal(5L, DirectCast(CSStructure.CloneList(lst), IEnumerable(Of Calendar.clsMeetingReferences)).First.Target_IdKey)
    End Sub

    <Fact>
    Public Sub Copies_VoipConfigCopiesItsLines()
        Dim cfg As New clsSipConfigModule(New List(Of clsSipLineConfig), "stun.local", 3478)
        Dim copy = DirectCast(cfg.Clone, clsSipConfigModule)
        Assert.NotSame(cfg.SIPLineList, copy.SIPLineList)
        Assert.Equal(cfg.SIPLineList.Count, copy.SIPLineList.Count)
        Assert.NotSame(cfg.SIPLineList(0), copy.SIPLineList(0))
        Assert.Equal("stun.local", copy.STUNServer)
    End Sub

    <Fact>
    Public Sub Dashboard_OrdersByDate()
        Dim older As New clsDashboardEntry_BankConnection With {.CreateDate = #2024-01-01#}
        Dim newer As New clsDashboardEntry_BankConnection With {.CreateDate = #2024-02-01#}
        Assert.True(older.IsLower(newer))
        Assert.False(older.IsUpper(newer))
        Assert.True(newer.IsUpper(older))
    End Sub

    <Fact>
    Public Sub Dashboard_OrderInfoOrdersByPriority()
        Dim normal As New Dashboard.clsDashboardItemOrderInfoShippingDate With {.Priority = enumSimplePriority.Normal}
        Dim high As New Dashboard.clsDashboardItemOrderInfoShippingDate With {.Priority = enumSimplePriority.Height}
        Assert.True(normal.IsLower(high))
        Assert.False(high.IsLower(normal))
        Assert.True(high.IsUpper(normal))
    End Sub

    <Fact>
    Public Sub Dtaus_WritesAndReadsBack()
        Dim d As New clsDTAUS
        With d.clsDTAUSHeader
            .SatzLänge = "0128" : .SatzArt = "A" : .Kennzeichen = "LK" : .BLZ = "12345678"
            .Kundenname = "Muster GmbH" : .Datum = "010124" : .KontoNr = "1234567890" : .ReferenzNr = "1" : .Währungskennzeichen = "1"
        End With
        Dim rec As New clsDataOutputDTAUS0Data
        rec.SatzLänge = "0187" : rec.Satzart = "C" : rec.BLZ1 = "12345678" : rec.BLZ2 = "87654321" : rec.KontoNr = "99"
        rec.Textschlüssel = "05" : rec.BetragEU = 123.45D : rec.ZahlungspflichtName = "Kunde" : rec.ZahlungsempfängerName = "Muster" : rec.Verwendungszweck = "RE 1"
        d.clsDTAUSData = {rec}
        With d.clsDTAUSFooter
            .SatzLänge = "0128" : .Satzart = "E" : .AnzahlDS = "1" : .SummeKontoNr = "99" : .SummeBLZ = "87654321" : .SummeDsEU = -123.45D
        End With
        Dim text = d.DTAUSData
        Assert.Equal(128 * 5, text.Length)
        Assert.Contains("00000012345", text.Substring(128, 384))
        Dim h = clsDTAUS.getDTAUSHeaderFromVolume(text)
        Assert.Equal("1234567890", h.KontoNr)
        Dim f = clsDTAUS.getDTAUSFooterFromVolume(text)
        Assert.Equal("E", f.Satzart)
        Assert.Equal("0000001", f.AnzahlDS)
        Assert.Equal(-12345D, f.SummeDsEU)
        Assert.Equal(51, f.X20Ende.Length)
    End Sub

    <Fact>
    Public Sub NumberFormat_BuildsNumberAndReadsCounterBack()
        Dim lst = clsNumberFormat.ConvertNumberFormatStringToList("A-{Year:34:Year}/{Counter:4:Counter}")
        Assert.Equal("A-24/0007", clsNumberFormat.GenerateNumberByNumberFormat(lst, 7, #2024-03-01#))
        Assert.Equal(7, clsNumberFormat.GetCounterByNumberFormat(lst, "A-24/0007"))
        Assert.Equal("A-24/____", clsNumberFormat.GetLikeStringByNumberFormat(lst, #2024-03-01#))
        Assert.Equal(-1, clsNumberFormat.GetCounterByNumberFormat(lst, "A-24"))
    End Sub

    <Fact>
    Public Sub Import_MagentoItemAndStarfaceCheck()
        Dim ex As Exception = Nothing
        Dim item = clsMagentoItem.FromCsv("""100"",2,""P1"",""C1"",""Name"",1.5,9.99,33", ex)
        Assert.Null(ex)
        Assert.Equal("100", item.OrderId)
        Assert.Equal(2L, item.LineId)
        Assert.Equal(1.5D, item.Quantity)

        Dim s As New clsStarfaceSettingsElement With {.URL = "http://127.0.0.1", .User = "u", .Pass = "p", .AddressBook = "a", .SelectedHome = 1, .SelectedOffice = 2, .SelectedMobile = 3}
        Assert.True(s.Valid(ex))
        s.SelectedHome = 2
        s.URL = " "
        Assert.False(s.Valid(ex))
        Assert.Equal("URL Fehlerhaft" & vbNewLine & "Auswahl für Firmen- und Privatrufnummer Identisch", ex.Message)
    End Sub

    <Fact>
    Public Sub DateTexts_AndBirthdays()
        Dim d As New clsCSDate With {.DateTimeValue = #2024-03-05#}
        Assert.Equal("05.03.2024", d.ToCSDateTimeString)
        Assert.Equal("05-03-2024", d.ToDTAusDateString)
        Assert.Equal("20240305", d.ToSEPADateString)
        Dim b As New clsBirthdayData With {.FirstName = "Anna", .LastName = "Muster", .Birthday = #1990-12-31#}
        Assert.Equal("Muster, Anna", b.GetName)
        Assert.Equal(34, b.GetYearCounter(#2024-12-31#))
        Dim r As Calendar.Date.iDateRange = b
        Assert.Equal(New Date?(#1990-12-31#), r.EndDate)
        Assert.Contains("Syslog address     :10.0.0.1", New clsAAAConfigModule("10.0.0.1").ToString)
    End Sub

    <Fact>
    Public Sub ShopDesign_CopyToPreviewClearsKeys()
        Dim design As New clsShopDesign With {.ContentName = "Start"}
        design.Controls.Add(New clsShopDesignPage)
        design.IdKey = 12
        Dim preview = design.CopyToPreview(7)
        Assert.Equal(0L, preview.IdKey)
        Assert.True(preview.IsPreview)
        Assert.Equal(7L, preview.Controls(0).IsPreviewHptUserIdKey)
        Assert.Equal(12L, design.IdKey)
        Assert.NotSame(design.Controls(0), preview.Controls(0))
        Assert.Equal(12L, design.Copy.IdKey)
    End Sub

    <Fact>
    Public Sub SelectionList_TurnsTextIntoValues()
        Assert.Equal(New Long() {1, 2, 3}, clsSQLSelectDefinition.GetSelectedBlock(Of Long)("1;;2;3;", ";", Nothing).ToArray)
        Dim def As New clsSQLSelectDefinition With {.SelectedBlock = "4;5"}
        Assert.Equal(New Long() {4, 5}, def.GetSelectedBlockAsLong.ToArray)
    End Sub

End Class
