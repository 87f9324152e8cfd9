Imports JalraTor.Shared.SharedStructure.Excel.Statistic.DORLAZA

''' <summary>
''' SharedStructure: SQL text, copies, ordering, bank files, numbers, imports and date texts.
''' </summary>
Public Class StructureTests

    ''' <summary>
    ''' xUnit builds a new instance for every test, so each test runs under the de-DE culture, where
    ''' a culture-based decimal would print with a comma; that is why the "12.5" and "2.5" checks in
    ''' the export tests show those writers use a point.
    ''' </summary>
    Public Sub New()
        ' The data model formats amounts and dates for German users.
        Threading.Thread.CurrentThread.CurrentCulture = New CultureInfo("de-DE")
    End Sub

    <Fact>
    Public Sub SearchBox_BuildsWhereFragmentWithDoubledQuotes()
        ' The value list is split on ';' and the trailing empty entry is dropped. Each value
        ' becomes "f = '...'" and the parts are joined by OR, with a single quote doubled: O'B
        ' gives 'O''B'. The double space before ")" and the trailing space are part of the
        ' expected text.
        Assert.Equal("( f = 'A' OR f = 'O''B'  ) ", CSStructure.getSQLSearchBoxSelectString("f", True, False, "A;O'B;"))
        ' With the fourth argument True each value becomes "<> value OR IS NULL", so NULL rows
        ' pass too, and the parts are joined by AND. This form ends on ")" with no trailing space,
        ' unlike the others.
        Assert.Equal("( ( f <> 'A' OR f  IS NULL ) AND ( f <> 'B' OR f  IS NULL )  )", CSStructure.getSQLSearchBoxSelectString("f", True, True, "A;B;"))
        ' The overload with a length compares only the leading characters, so a length of 2 gives
        ' Left(p,2) = '12'.
        Assert.Equal("( Left(p,2) = '12'  ) ", CSStructure.getSQLSearchBoxSelectString("p", 2, True, False, "12;"))
        ' With the second argument False no filter text is written at all, even though values are
        ' given.
        Assert.Equal("", CSStructure.getSQLSearchBoxSelectString("f", False, False, "A;"))
        ' An empty value list does not give an empty filter; it selects the rows where the field
        ' is NULL.
        Assert.Equal("( f IS NULL ) ", CSStructure.getSQLSearchBoxSelectString("f", True, False, ""))
    End Sub

    <Fact>
    Public Sub SearchBox_SubSelectWritesNumbersBareAndTextQuoted()
        ' With OR, all values share one ANY sub-select, which also skips rows that have LoeschDat
        ' set. Inside it 7 is written bare, while O'B is quoted and its quote doubled.
        Assert.Equal("( h.Id = ANY ( SELECT T.HptId FROM T WHERE T.LoeschDat IS NULL AND ( t.Kat = 7 OR t.Kat = 'O''B'  ) ) ) ",
                     CSStructure.getSQLSearchBoxSubSelectString("t.Kat", "h.Id", "T", "T.HptId", True, False, Operator_Enum.OR, "7;O'B;"))
        ' With AND, each value gets its own ANY sub-select and the sub-selects are ANDed, so a
        ' main row must have a matching row for 7 and one for 8.
        Assert.Equal("( h.Id = ANY ( SELECT T.HptId FROM T WHERE T.LoeschDat IS NULL AND t.Kat = 7 ) AND h.Id = ANY ( SELECT T.HptId FROM T WHERE T.LoeschDat IS NULL AND t.Kat = 8 )  ) ",
                     CSStructure.getSQLSearchBoxSubSelectString("t.Kat", "h.Id", "T", "T.HptId", True, False, Operator_Enum.AND, "7;8;"))
    End Sub

    <Fact>
    Public Sub SearchBox_ReminderKindsByNumber()
        ' The test expects kind 1 to fill the event part and kind 3 the billing part, each as a
        ' NOT NULL test. Kinds that are not listed leave their parts as empty strings.
        Dim r = CSStructure.getSQLSearchBoxSelectStringReminderIdentifier(True, False, "1;3;")
        Assert.Equal("( NOT SubWv.SubWv_EIdKey IS NULL ) ", r.SqlSearchReminderEvent)
        Assert.Equal("( NOT SubWv.SubWv_FktIdKey IS NULL ) ", r.SqlSearchReminderBilling)
        Assert.Equal("", r.SqlSearchReminderCommercialAgency)
        Assert.Equal("", r.SqlSearchReminderOrdering)
    End Sub

    <Fact>
    Public Sub TableSql_FieldsAndJoin()
        ' Each column is aliased as "[prefix.column]", so a reader can find a column by its
        ' prefixed name.
        Dim fields = clsVoIPConnection.getSqlFieldsString("v")
        Assert.StartsWith("v.VAnAn_IdKey As [v.VAnAn_IdKey], ", fields)
        ' With False, the block field text is the same as the plain field list.
        Assert.Equal(fields, clsVoIPConnection.getSqlBlockFieldsString("v", False))
        Dim join = clsVoIPConnection.getSqlBlockCompleteJoinString("v", "k.VKto_VAnAnIdKey", False)
        ' The complete join is a LEFT JOIN, and it tests LoeschDat IS NULL in the ON clause, so a
        ' missing or deleted row gives NULL columns without dropping the outer row.
        Assert.Equal("LEFT JOIN A_VoIPAnbieterAnschluss AS v ON k.VKto_VAnAnIdKey = v.VAnAn_IdKey AND v.LoeschDat IS NULL ", join)
        ' With True, the join block also joins A_Haupt under the alias with "Neu" appended, on
        ' NeuHptUserIdKey.
        Assert.Contains("LEFT JOIN A_Haupt AS vNeu ON v.NeuHptUserIdKey = vNeu.Hpt_IdKey", clsVoIPConnection.getSqlBlockJoinString("v", True))
        Dim con As New clsVoIPConnection
        ' The table name and key column read through iTableSettings match the ones in the static
        ' join text above.
        Assert.Equal("A_VoIPAnbieterAnschluss", DirectCast(con, iTableSettings).TableName)
        Assert.Equal("VAnAn_IdKey", DirectCast(con, iTableSettings).PrimaryFieldName)
    End Sub

    <Fact>
    Public Sub Copies_AreIndependent()
        Dim a As New Calendar.clsMeetingReferences(Calendar.enumMeetingReferences.Source_User, 5, "Anna")
        Dim lst As New List(Of Calendar.clsMeetingReferences) From {a}
        ' The copy is deep: each element is cloned, not just the list, so the name change below
        ' leaves the source at "Anna".
        Dim copies = lst.CloneListOrNull
        Assert.NotSame(a, copies(0))
        Assert.Equal("Anna", copies(0).Target_Name)
        copies(0).Target_Name = "Bert"
        Assert.Equal("Anna", a.Target_Name)
        Dim nothingList As List(Of Calendar.clsMeetingReferences) = Nothing
        ' A Nothing list or a Nothing item gives Nothing back instead of throwing.
        Assert.Null(nothingList.CloneListOrNull)
        Dim one As Calendar.clsMeetingReferences = Nothing
        Assert.Null(one.CloneOrNull)
        Assert.NotSame(a, a.CloneOrNull)
        ' The result of CloneList is cast so it can be read as a typed sequence; its first element
        ' keeps key 5.
        Assert.Equal(5L, DirectCast(CSStructure.CloneList(lst), IEnumerable(Of Calendar.clsMeetingReferences)).First.Target_IdKey)
    End Sub

    <Fact>
    Public Sub Copies_VoipConfigCopiesItsLines()
        ' An empty line list is passed in, yet the test reads element 0 of both lists, so it
        ' expects the config to hold a line after construction.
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
        ' The order follows CreateDate: January is lower than February, and IsUpper is the reverse
        ' test.
        Assert.True(older.IsLower(newer))
        Assert.False(older.IsUpper(newer))
        Assert.True(newer.IsUpper(older))
    End Sub

    <Fact>
    Public Sub Dashboard_OrderInfoOrdersByPriority()
        Dim normal As New Dashboard.clsDashboardItemOrderInfoShippingDate With {.Priority = enumSimplePriority.Normal}
        ' Under this priority order, Height ranks above Normal.
        Dim high As New Dashboard.clsDashboardItemOrderInfoShippingDate With {.Priority = enumSimplePriority.Height}
        Assert.True(normal.IsLower(high))
        Assert.False(high.IsLower(normal))
        Assert.True(high.IsUpper(normal))
    End Sub

    <Fact>
    Public Sub Dtaus_WritesAndReadsBack()
        Dim d As New clsDTAUS
        With d.clsDTAUSHeader
            ' The header fields are fixed-width texts. The record length "0128" and the record
            ' kind "A" are set by the caller.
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
        ' The worked size is 128 for the A record, 384 for the C record (three 128-character
        ' blocks from offset 128) and 128 for the E record, which makes 640.
        Dim text = d.DTAUSData
        Assert.Equal(128 * 5, text.Length)
        ' The amount 123.45 appears as cents, 12345, padded with zeros to 11 digits.
        Assert.Contains("00000012345", text.Substring(128, 384))
        ' Both parsers take the whole volume text and cut out their own record.
        Dim h = clsDTAUS.getDTAUSHeaderFromVolume(text)
        Assert.Equal("1234567890", h.KontoNr)
        Dim f = clsDTAUS.getDTAUSFooterFromVolume(text)
        Assert.Equal("E", f.Satzart)
        ' The count "1" reads back padded to seven digits, and the negative sum keeps its sign
        ' through the write and the read.
        Assert.Equal("0000001", f.AnzahlDS)
        Assert.Equal(-123.45D, f.SummeDsEU)
        Assert.Equal(51, f.X20Ende.Length)
    End Sub

    <Fact>
    Public Sub Sepa_WritesOnlyFilledGroupsAsWellFormedXml()
        Dim d As New clsDTAUS
        d.clsSEPA.clsSEPAHeader.MessageIdentification__1_1.Value = "MSG1"
        Dim grp = d.clsSEPA.clsSEPAGroup_CORE_OOFF
        grp.NumberOfTransactions__2_4.Value = "1"
        grp.SequenceType__2_14.Value = "OOFF"
        Dim tx As New clsSEPAData(False)
        tx.InstructedAmount__2_44.Value = "12.50"
        tx.MandateIdentification__2_48.Value = "M-1"
        grp.clsSEPAData = {tx}
        ' Parsing the text with XDocument proves it is well-formed XML. Only the filled CORE_OOFF
        ' group is written, so exactly one PmtInf appears.
        Dim doc = XDocument.Parse(d.SEPAData)
        ' A debit file (isCredit not set) uses the ISO 20022 pain.008.001.02 namespace.
        Dim ns As XNamespace = "urn:iso:std:iso:20022:tech:xsd:pain.008.001.02"
        Assert.Equal("MSG1", doc.Descendants(ns + "MsgId").Single.Value)
        Assert.Single(doc.Descendants(ns + "PmtInf"))
        Assert.Equal("OOFF", doc.Descendants(ns + "SeqTp").Single.Value)
        Dim amount = doc.Descendants(ns + "InstdAmt").Single
        ' The instructed amount carries the currency attribute EUR.
        Assert.Equal("EUR", amount.Attribute("Ccy").Value)
        Assert.Equal("M-1", doc.Descendants(ns + "MndtId").Single.Value)

        ' A credit transfer leaves out the mandate and nests the amount in Amt.
        Dim c As New clsDTAUS With {.isCredit = True}
        ' With isCredit set, the output switches to the pain.001.001.03 namespace, and the
        ' transaction is built with the credit flag True.
        c.clsSEPA.clsSEPAGroup_CORE_RCUR.NumberOfTransactions__2_4.Value = "1"
        c.clsSEPA.clsSEPAGroup_CORE_RCUR.clsSEPAData = {New clsSEPAData(True)}
        Dim credit = XDocument.Parse(c.SEPAData)
        Dim cns As XNamespace = "urn:iso:std:iso:20022:tech:xsd:pain.001.001.03"
        Assert.Empty(credit.Descendants(cns + "MndtId"))
        Assert.Equal("Amt", credit.Descendants(cns + "InstdAmt").Single.Parent.Name.LocalName)
        Assert.Single(credit.Descendants(cns + "CdtTrfTxInf"))
    End Sub

    <Fact>
    Public Sub NumberFormat_BuildsNumberAndReadsCounterBack()
        ' The format text is split into literal parts ("A-", "/") and fields in braces.
        Dim lst = clsNumberFormat.ConvertNumberFormatStringToList("A-{Year:34:Year}/{Counter:4:Counter}")
        ' For a date in 2024 the year field writes 24, and counter 7 is padded to four digits as
        ' 0007.
        Assert.Equal("A-24/0007", clsNumberFormat.GenerateNumberByNumberFormat(lst, 7, #2024-03-01#))
        ' Reading back takes the counter from the counter field's place in the number.
        Assert.Equal(7, clsNumberFormat.GetCounterByNumberFormat(lst, "A-24/0007"))
        ' The LIKE text keeps the year and puts one underscore per counter digit, the SQL
        ' single-character wildcard, so a query can match every number of that year.
        Assert.Equal("A-24/____", clsNumberFormat.GetLikeStringByNumberFormat(lst, #2024-03-01#))
        ' A number too short for the format gives -1 instead of throwing.
        Assert.Equal(-1, clsNumberFormat.GetCounterByNumberFormat(lst, "A-24"))
    End Sub

    <Fact>
    Public Sub Import_MagentoItemAndStarfaceCheck()
        Dim ex As Exception = Nothing
        ' FromCsv reports a failure through ex rather than throwing. Quotes are removed from
        ' texts, and 1.5 reads as 1.5 even under de-DE.
        Dim item = clsMagentoItem.FromCsv("""100"",2,""P1"",""C1"",""Name"",1.5,9.99,33", ex)
        Assert.Null(ex)
        Assert.Equal("100", item.OrderId)
        Assert.Equal(2L, item.LineId)
        Assert.Equal(1.5D, item.Quantity)
        ' A comma inside quotes stays part of the field, so later columns keep their places: the
        ' eighth field, 33, is still ItemId.
        item = clsMagentoItem.FromCsv("""100"",2,""P1"",""C1"",""Schraube, verzinkt"",1.5,9.99,33", ex)
        Assert.Equal("Schraube, verzinkt", item.ProductName)
        Assert.Equal(33L, item.ItemId)

        Dim s As New clsStarfaceSettingsElement With {.URL = "http://127.0.0.1", .User = "u", .Pass = "p", .AddressBook = "a", .SelectedHome = 1, .SelectedOffice = 2, .SelectedMobile = 3}
        Assert.True(s.Valid(ex))
        s.SelectedHome = 2
        s.URL = " "
        Assert.False(s.Valid(ex))
        ' Valid collects every problem and joins them with vbNewLine: first the blank URL, then
        ' the home and office numbers, which are both 2.
        Assert.Equal("URL Fehlerhaft" & vbNewLine & "Auswahl für Firmen- und Privatrufnummer Identisch", ex.Message)
    End Sub

    <Fact>
    Public Sub Import_MagentoOrderLine()
        ' The line has 42 fields, all empty and quoted. The test fills only the positions it
        ' checks: 0 id, 1 date, 3 ship name, 25 card expiry, 27 total, 28 discount, 41 bill
        ' company.
        Dim fields = Enumerable.Repeat("""""", 42).ToArray
        fields(0) = """500""" : fields(1) = """7/3/2024""" : fields(2) = "1709900000" : fields(3) = """Muster, Anna"""
        fields(19) = """anna@example.org""" : fields(25) = """1/12/2027""" : fields(27) = "12.50" : fields(28) = "2.5" : fields(41) = """Muster GmbH"""
        Dim trigger As Boolean = False
        Dim ex As Exception = Nothing
        Dim order = clsMagentoOrderDetails.FromCsv(String.Join(",", fields), trigger, ex)
        Assert.Null(ex)
        Assert.False(trigger)
        Assert.Equal("500", order.OrderID)
        ' Dates are read month first even under de-DE: "7/3/2024" is 3 July 2024 and "1/12/2027"
        ' is 12 January 2027.
        Assert.Equal(#2024-07-03#, order.OrderDate)
        Assert.Equal(#2027-01-12#, order.CardExpiry)
        Assert.Equal(12.5D, order.Total)
        Assert.Equal(2.5D, order.DiscountAmount)
        Assert.Equal("Muster, Anna", order.ShipName)
        Assert.Equal("Muster GmbH", order.BillCompany)

        ' A short line is no order: the flag and the error tell the caller.
        clsMagentoOrderDetails.FromCsv("""501"",""7/3/2024""", trigger, ex)
        Assert.True(trigger)
        ' A line with only two fields fails on the first missing index.
        Assert.IsType(Of IndexOutOfRangeException)(ex)
    End Sub

    <Fact>
    Public Sub Export_MagentoShippedOrderAndStockWriteDecimalPoints()
        Dim shipped As New clsMagentoShippedOrder With {.OrderId = "500", .TrackingNumber = "T1", .Method = "dhl", .CaptureAmount = 12.5D, .Invoice_pdf = "r.pdf",
            .ItemList = New List(Of clsMagentoItem) From {New clsMagentoItem With {.ProductCode = "A", .Quantity = 1.5D}}}
        ' The fields are joined by commas and items are written as code::quantity. Decimals use a
        ' point even though the culture is de-DE.
        Assert.Equal("500,T1,dhl,12.5,A::1.5,r.pdf", shipped.ToString)
        ' The stock line quotes the sku but not the quantity.
        Assert.Equal("""ABC"",2.5", New clsMagentoItemStock With {.sku = "ABC", .qty = 2.5D}.ToString)
        ' The clone copies the item list deeply, so changing the quantity in the clone leaves the
        ' original at 1.5.
        DirectCast(shipped.Clone, clsMagentoShippedOrder).ItemList(0).Quantity = 3D
        Assert.Equal(1.5D, shipped.ItemList(0).Quantity)
    End Sub

    <Fact>
    Public Sub Export_WolfCustomerDataWritesVisitAnswersAndImages()
        Dim customer As New CSInterface.Wolf.CustomerData With {.Name1 = "Muster",
            .LastVisit_Protocol = New List(Of CSInterface.Wolf.ProtocolEntry) From {New CSInterface.Wolf.ProtocolEntry With {.Title = "Regal voll?"}},
            .LastVisit_Images = New List(Of CSInterface.Wolf.ImageEntry) From {New CSInterface.Wolf.ImageEntry With {.ImagePath = "b1.jpg"}}}
        Dim writer As New IO.StringWriter
        ' XmlSerializer writes the protocol title as the element Frage and the image path as
        ' BinaryUrl.
        Call New Xml.Serialization.XmlSerializer(GetType(CSInterface.Wolf.CustomerData)).Serialize(writer, customer)
        Assert.Contains("<Frage>Regal voll?</Frage>", writer.ToString)
        Assert.Contains("<BinaryUrl>b1.jpg</BinaryUrl>", writer.ToString)
    End Sub

    <Fact>
    Public Sub Copies_GroupNodeCopiesItsArticleEntries()
        Dim node As New clsMaterialGroupSubMaterialGroup
        Assert.False(node.Input)
        node.lstClsArticleMaterialGroup = New List(Of clsArticleMaterialGroup) From {New clsArticleMaterialGroup With {.clsMaterialGroupSubMaterialGroup = node}}
        ' The clone copies the article entries and points each copied entry back at the copy. The
        ' original entries still point at the original, and setting Standard on the copy leaves
        ' them False.
        Dim copy = DirectCast(node.Clone, clsMaterialGroupSubMaterialGroup)
        copy.lstClsArticleMaterialGroup(0).Standard = True
        Assert.Same(copy, copy.lstClsArticleMaterialGroup(0).clsMaterialGroupSubMaterialGroup)
        Assert.Same(node, node.lstClsArticleMaterialGroup(0).clsMaterialGroupSubMaterialGroup)
        Assert.False(node.lstClsArticleMaterialGroup(0).Standard)
    End Sub

    <Fact>
    Public Sub DateTexts_AndBirthdays()
        Dim d As New clsCSDate With {.DateTimeValue = #2024-03-05#}
        ' One date gives three texts: dd.MM.yyyy, dd-MM-yyyy for DTAUS and yyyyMMdd for SEPA.
        Assert.Equal("05.03.2024", d.ToCSDateTimeString)
        Assert.Equal("05-03-2024", d.ToDTAusDateString)
        Assert.Equal("20240305", d.ToSEPADateString)
        Dim b As New clsBirthdayData With {.FirstName = "Anna", .LastName = "Muster", .Birthday = #1990-12-31#}
        Assert.Equal("Muster, Anna", b.GetName)
        ' The count from 1990-12-31 to 2024-12-31 is 34; the year counts on the birthday itself.
        Assert.Equal(34, b.GetYearCounter(#2024-12-31#))
        Dim r As Calendar.Date.iDateRange = b
        ' Seen as iDateRange, the birthday is the EndDate.
        Assert.Equal(New Date?(#1990-12-31#), r.EndDate)
        ' The label is padded to a fixed width before the colon.
        Assert.Contains("Syslog address     :10.0.0.1", New clsAAAConfigModule("10.0.0.1").ToString)
    End Sub

    <Fact>
    Public Sub PhoneConfig_WholeFileAndFunctionKeysOnly()
        Dim keys As New List(Of clsFunctionKeyConfig) From {New clsFunctionKeyConfig(2, "Chef", "201")}
        ' The arguments are an empty line list, one key, False for the whole file, the server
        ' address, the STUN host and port, another address and port 8080.
        Dim text = New clsFanvilConfig(New List(Of clsSipLineConfig), keys, False, "10.0.0.1", "stun.local", 3478, "10.0.0.2", 8080).ToString
        Assert.StartsWith("<<VOIP CONFIG FILE>>Version:2.0002 ", text)
        Assert.EndsWith("<<END OF FILE>>", text)
        Assert.Contains("STUN Server        :stun.local", text)
        ' Without a provisioning address the phone loads its updates from the server address.
        Assert.Contains("Download Server IP :10.0.0.1:8080", text)
        ' The single key in the list is written as Fkey1, with its title and value on separate
        ' lines.
        Assert.Contains("Fkey1 Value        :201", text)
        Assert.Contains("Fkey1 Title        :Chef", text)
        ' The SIP module is written before the VPN module.
        Assert.True(text.IndexOf("<SIP CONFIG MODULE>") < text.IndexOf("<VPN CONFIG MODULE>"))
        ' A provisioning address as the last argument replaces the server address on the download
        ' line, with the same port.
        Assert.Contains("Download Server IP :prov.local:8080", New clsFanvilConfig(New List(Of clsSipLineConfig), keys, False, "10.0.0.1", "stun.local", 3478, "10.0.0.2", 8080, "prov.local").ToString)

        ' With True, the SIP module is left out, but the function key section still runs to
        ' Fkey39, although only one key was given.
        Dim keysOnly = New clsFanvilConfig(New List(Of clsSipLineConfig), keys, True, "10.0.0.1", "stun.local", 3478, "10.0.0.2", 8080).ToString
        Assert.DoesNotContain("<SIP CONFIG MODULE>", keysOnly)
        Assert.Contains("--Function Key--   :", keysOnly)
        Assert.Contains("Fkey39 Type", keysOnly)
    End Sub

    <Fact>
    Public Sub ShopDesign_CopyToPreviewClearsKeys()
        Dim design As New clsShopDesign With {.ContentName = "Start"}
        design.Controls.Add(New clsShopDesignPage)
        design.IdKey = 12
        ' The preview clears the key and marks itself as a preview. Every copied control is
        ' stamped with user key 7, while the source keeps key 12 and its own controls.
        Dim preview = design.CopyToPreview(7)
        Assert.Equal(0L, preview.IdKey)
        Assert.True(preview.IsPreview)
        Assert.Equal(7L, preview.Controls(0).IsPreviewHptUserIdKey)
        Assert.Equal(12L, design.IdKey)
        Assert.NotSame(design.Controls(0), preview.Controls(0))
        ' Copy keeps the key; only the preview clears it.
        Assert.Equal(12L, design.Copy.IdKey)
    End Sub

    <Fact>
    Public Sub ShopDesign_CopySettingsKeepsTargetKeys()
        Dim src As New clsShopDesignPageControl With {.IdKey = 5, .ControlTyp = enumShopControlTyp.Text, .FontName = "Arial", .Width = 200}
        src.SubControls.Add(New clsShopDesignPageControl With {.IdKey = 6, .FontName = "Sub"})

        ' A Nothing target makes a new control with key 0. True copies the sub-controls too, and
        ' their keys are cleared as well.
        Dim created = src.CopySettings(Nothing, True)
        Assert.Equal(0L, created.IdKey)
        Assert.Equal(enumShopControlTyp.Text, created.ControlTyp)
        Assert.Equal(200L, created.Width)
        ' The background color is copied into a new object, not shared with the source.
        Assert.NotSame(src.BackgroundColor, created.BackgroundColor)
        Assert.Equal("Sub", created.SubControls.Single.FontName)
        Assert.Equal(0L, created.SubControls.Single.IdKey)

        Dim target As New clsShopDesignPageControl With {.IdKey = 9, .PageIdKey = 3, .ControlTyp = enumShopControlTyp.Image}
        ' The same target comes back. It keeps its own key, page key and ControlTyp, and takes
        ' only the style values such as FontName. With False no sub-controls are copied.
        Assert.Same(target, src.CopySettings(target, False))
        Assert.Equal(9L, target.IdKey)
        Assert.Equal(3L, target.PageIdKey)
        Assert.Equal(enumShopControlTyp.Image, target.ControlTyp)
        Assert.Equal("Arial", target.FontName)
        Assert.Empty(target.SubControls)

        ' With sub items, the target's children are paired by position; only the surplus ones
        ' are marked deleted.
        src.SubControls.Add(New clsShopDesignPageControl With {.FontName = "Sub2"})
        Dim surplus As New clsShopDesignPageControl With {.IdKey = 13}
        target.SubControls.AddRange({New clsShopDesignPageControl With {.IdKey = 11}, New clsShopDesignPageControl With {.IdKey = 12}, surplus})
        ' The two source children are copied onto the target's first two by position, so 11 and 12
        ' keep their keys and take the fonts. The third target child, 13, moves to
        ' SubControls_Deleted.
        src.CopySettings(target, True)
        Assert.Equal(New String() {"Sub", "Sub2"}, target.SubControls.Take(2).Select(Function(c) c.FontName).ToArray)
        Assert.Equal(11L, target.SubControls(0).IdKey)
        Assert.Same(surplus, target.SubControls_Deleted.Single)

        ' A copy with cleared keys also starts a new save info; the source keeps its own.
        src.IdKey = 5 ' hands the key on to the sub-controls as BaseControlIdKey
        ' Copy(True) clears the keys, resets BaseControlIdKey in the children to 0 and makes a new
        ' save info.
        Dim copy = src.Copy(True)
        Assert.Equal(0L, copy.IdKey)
        Assert.All(copy.SubControls, Sub(c) Assert.Equal(0L, c.BaseControlIdKey))
        Assert.NotSame(src.clsSaveInfo, copy.clsSaveInfo)
        ' The source's second child still has BaseControlIdKey 5, so copying did not change the
        ' source.
        Assert.Equal(5L, src.SubControls(1).BaseControlIdKey)
    End Sub

    <Fact>
    Public Sub SelectionList_TurnsTextIntoValues()
        ' Empty entries between separators are skipped, so "1;;2;3;" gives 1, 2, 3, each converted
        ' to Long.
        Assert.Equal(New Long() {1, 2, 3}, clsSQLSelectDefinition.GetSelectedBlock(Of Long)("1;;2;3;", ";", Nothing).ToArray)
        Dim def As New clsSQLSelectDefinition With {.SelectedBlock = "4;5"}
        ' A list without a trailing separator, "4;5", still gives both values.
        Assert.Equal(New Long() {4, 5}, def.GetSelectedBlockAsLong.ToArray)
    End Sub

    <Fact>
    Public Sub TicketInput_CopyRecipientsKeepValidAddresses()
        Dim input As New clsDefaultCustomerPortale_TicketInput With {.MailAddress_Copy_MailToCustomer_Input = "info@firma.de; service@firma.de;kein Mail"}
        ' The text is split on ';' and entries that are not valid addresses ("kein Mail") are
        ' dropped. The others stay as written, leading space included.
        Assert.Equal(New String() {"info@firma.de", " service@firma.de"}, input.MailAddress_Copy_MailToCustomer)
        input.MailAddress_Copy_MailFromCustomer_Input = "info@firma.de"
        Assert.Equal(New String() {"info@firma.de"}, input.MailAddress_Copy_MailFromCusFrommer)
    End Sub

    <Fact>
    Public Sub Authority_AllReadsBackWhatWasSet()
        Dim rights As New clsAuthorityAbstractEnum
        rights.All = clsAuthorityAbstractEnum.enumAuthorityAbstract.Abstract Or clsAuthorityAbstractEnum.enumAuthorityAbstract.Change
        ' All combines the flags and reads back the same combination; the single flags follow it.
        Assert.Equal(clsAuthorityAbstractEnum.enumAuthorityAbstract.Abstract Or clsAuthorityAbstractEnum.enumAuthorityAbstract.Change, rights.All)
        Assert.True(rights.Change)
        Assert.False(rights.Delete)
    End Sub

    <Fact>
    Public Sub KanbanUserSettings_JoinUsesTheUserKeyColumn()
        Dim join = clsWorkflowUserKanban.getSqlBlockCompleteJoinString("HptUserKonKBn", "Hpt.Hpt_IdKey", False)
        ' The join matches the outer key against the user key column, not the table's own key.
        Assert.StartsWith("LEFT JOIN C_HauptUserKonstantenAllgemein_Kanban AS HptUserKonKBn ON Hpt.Hpt_IdKey = HptUserKonKBn.HptUserKonKBn_HptUserIdKey AND ", join)
        Assert.Contains("HptUserKonKBn.HptUserKonKBn_HptUserIdKey", clsWorkflowUserKanban.getSqlFieldsString("HptUserKonKBn"))
    End Sub

    <Fact>
    Public Sub TableSql_JoinsUseTheirOwnTableAndKey()
        Assert.StartsWith("LEFT JOIN B_Bilder AS Bld ON Hpt.Hpt_IdKey = Bld.Bld_HptIdKey AND ", clsMainImage.getSqlBlockCompleteJoinString("Bld", "Hpt.Hpt_IdKey", False))
        Assert.StartsWith("LEFT JOIN D_VoIPTelefonKonfigurationTasten AS T ON K.Id = T.VTelKonT_IdKey AND ", clsVoIPKeyboardConfig.getSqlBlockCompleteJoinString("T", "K.Id", False))
        Assert.Contains("HptAktDat_EIdKey = Ev.E_IdKey ", clsEvent.getSqlBlockFieldsString("Ev", False, False, False, False, False, False))
        ' The test expects these flag settings to add joins on ShopGesehenVonHptUserIdKey and on
        ' NeuComIdKey.
        Dim doc = clsDocument.getSqlBlockJoinString("Bel", "x", enumAddressIdentifier.None, False, True, True, False)
        Assert.Contains("ON Bel.Bel_ShopGesehenVonHptUserIdKey = BelShopGesehenVon.Hpt_IdKey", doc)
        Assert.Contains("ON Bel.Bel_NeuComIdKey = BelCom.", doc)
    End Sub

    <Fact>
    Public Sub TableSql_SupplierFilterAndSalesPlanUseTheirOwnColumns()
        Dim f As New clsWorkflowUserSearchFilterDistributorAdditionalInfo
        f.clsSQLSelectDefinition_Group.Select = True : f.clsSQLSelectDefinition_Group.SelectedBlock = "3;"
        f.clsSQLSelectDefinition_Tour.Select = True : f.clsSQLSelectDefinition_Tour.SelectedBlock = "4;"
        ' "3;" with Select on filters HptLfZ_GrpIdKey and quotes the value as '3'; the tour filter
        ' uses HptLfZ_TourIdKey.
        Assert.Equal("( HptLfZ.HptLfZ_GrpIdKey = '3'  ) ", f.SQLStringGroup)
        Assert.Equal("( HptLfZ.HptLfZ_TourIdKey = '4'  ) ", f.SQLStringTour)
        Assert.StartsWith("LEFT JOIN B_HauptArtUmsatzPlan As P On HptArt.HptArt_IdKey = P.HptArtUPlan_HptArtIdKey And ",
                          clsMainType_ELTADEXSalesPlan.getSqlBlockCompleteJoinString("P", "HptArt.HptArt_IdKey", False, False, False, False, False, False, False, False, False))
    End Sub

    <Fact>
    Public Sub Copies_ArticleGroupSearchLayoutAndScalesAreOwnCopies()
        Assert.IsType(Of clsArticleGroup)(New clsArticleGroup().Clone)
        Dim search As New clsWorkflowUserSearch
        DirectCast(search.Clone, clsWorkflowUserSearch).Columns(0).Width = 120
        ' The default first column width is 50, and widening the clone's column leaves the
        ' original alone.
        Assert.Equal(50L, search.Columns(0).Width)
        Dim price As New clsArticlePrice, provision As New clsMainTypeArticleProvision, allowance As New clsMainTypeArticleAllowance
        DirectCast(price.Clone, clsArticlePrice).clsScale(0).Value = 9D
        DirectCast(provision.Clone, clsMainTypeArticleProvision).clsScale(0).Value = 9D
        DirectCast(allowance.Clone, clsMainTypeArticleAllowance).clsScale(0).Value = 9D
        ' Each clone has its own scale list, so the originals keep 0 in their first scale.
        Assert.Equal(New Decimal() {0D, 0D, 0D}, {price.clsScale(0).Value, provision.clsScale(0).Value, allowance.clsScale(0).Value})
    End Sub

    <Fact>
    Public Sub Copies_AgentSettingsKeepCommissionAndWorkingHours()
        Dim info As New clsMainAgentAdditionalInfo With {.TeamLeader_CancelationPercent = 5D, .ELTADEX_Boni_Month = 50D}
        ' The clone carries the decimal settings and the working hours across.
        Dim copy = DirectCast(info.Clone, clsMainAgentAdditionalInfo)
        Assert.Equal(5D, copy.TeamLeader_CancelationPercent)
        Assert.Equal(50D, copy.ELTADEX_Boni_Month)
        Dim work As New clsMainUserEmploymentInfo
        work.clsWorkingHours_Monday.TimeFrom = "08:00"
        Assert.Equal("08:00", DirectCast(work.Clone, clsMainUserEmploymentInfo).clsWorkingHours_Monday.TimeFrom)
    End Sub

    <Fact>
    Public Sub Dashboard_DeliveryAndOrderInfoOrderByDocumentDate()
        Dim older As New Dashboard.clsDashboardItemDeliveryInfo With {.Document_Date = #2024-01-01#}
        Dim newer As New Dashboard.clsDashboardItemDeliveryInfo With {.Document_Date = #2024-02-01#}
        ' Both dashboard item kinds are ordered by Document_Date.
        Assert.True(older.IsLower(newer))
        Assert.True(newer.IsUpper(older))
        Dim firstOrder As New Dashboard.clsDashboardItemOrderInfo With {.Document_Date = #2024-01-01#}
        Assert.True(firstOrder.IsLower(New Dashboard.clsDashboardItemOrderInfo With {.Document_Date = #2024-02-01#}))
    End Sub

End Class
