Imports JalraTor.Shared.SharedFunction.Extension
Imports JalraTor.Shared.SharedStructure.Statistic
Imports SFDate = JalraTor.Shared.SharedFunction.Calendar.Date.mdlDate
Imports SSDate = JalraTor.Shared.SharedStructure.Calendar.Date

Public Class PhoneNumberTests

    ''' <summary>
    ''' With an international code, the country part is dropped and the area code gets a leading
    ''' zero, so "+49 30/123456" splits at the slash into prefix "030" and contact "123456".
    ''' </summary>
    <Fact>
    Public Sub SplitsNumberAndBuildsDisplayForm()
        Dim com = CsFunction.communicationSplit("+49 30/123456")
        Assert.Equal("030", com.Prefix)
        Assert.Equal("123456", com.Contact)

        ' setHookup rebuilds the display form from three parts: "0049" becomes "+49", the prefix
        ' loses its leading zero and goes in brackets ("030" becomes "(30)"), and the contact
        ' follows. GetHookup on the split result gives the same text once its StatePrefix is set.
        com.StatePrefix = "0049"
        Assert.Equal("+49 (30) 123456", CsFunction.setHookup("0049", "030", "123456"))
        Assert.Equal("+49 (30) 123456", com.GetHookup())
    End Sub

    <Fact>
    Public Sub SplitsOnDashSpaceAndBrackets()
        ' A dash splits prefix from number, and the space inside the contact part is removed, so
        ' "55 66" comes back as "5566".
        Dim dash = CsFunction.communicationSplit("0221-55 66")
        Assert.Equal("0221", dash.Prefix)
        Assert.Equal("5566", dash.Contact)

        ' A bracketed area code without a leading zero gets one ("89" becomes "089"), while the
        ' text after the closing bracket keeps its leading space.
        Dim bracket = CsFunction.communicationSplit("(89) 4711")
        Assert.Equal("089", bracket.Prefix)
        Assert.Equal(" 4711", bracket.Contact)

        ' When a space is the split point, the remaining contact keeps its inner space, unlike the
        ' dash case above.
        Dim three = CsFunction.communicationSplit("040 12 34")
        Assert.Equal("040", three.Prefix)
        Assert.Equal("12 34", three.Contact)

        ' With no separator at all, the whole text is the contact and the prefix is the empty
        ' string.
        Dim plain = CsFunction.communicationSplit("123456")
        Assert.Equal("", plain.Prefix)
        Assert.Equal("123456", plain.Contact)
    End Sub

    <Fact>
    Public Sub EmptyHookupGivesEmptyText()
        ' All-empty parts give an empty text, with no plus sign or brackets.
        Assert.Equal("", CsFunction.setHookup("", "", ""))
    End Sub

End Class

Public Class MatchCodeTests

    ''' <summary>
    ''' A match code format is a list of "field-length" entries separated by ";", with an optional
    ''' trailing "\x" whose character joins the pieces.
    ''' </summary>
    <Fact>
    Public Sub BuildsMatchCodeFromFormatAndAddress()
        Dim adr As New clsAddress
        adr.Company1 = "Müller GmbH"
        adr.clsCity.clsPostCodeCity.PostCode = "10115"
        adr.clsCity.clsPostCodeCity.City = "Berlin"

        ' This format cuts Company1 to 3 characters, City to 4 and the main type to 2, joined by
        ' "-". "Müller GmbH" gives "Mül", "Berlin" gives "Berl" and "HAUPT" gives "HA", so the
        ' result is "Mül-Berl-HA".
        Dim format = String.Format("{0}-3;{1}-4;{2}-2\-", CInt(enumMatchCodeFormat.Company1), CInt(enumMatchCodeFormat.City), CInt(enumMatchCodeFormat.MainType))
        Assert.Equal("Mül-Berl-HA", CsFunction.getMainAddressMatchCode(format, adr, "", "HAUPT"))
    End Sub

    <Fact>
    Public Sub SkipsEmptyFieldsAndCapsAtFifty()
        ' An empty leading field adds no separator; the empty entry from ";;" is skipped.
        Assert.Equal("X", CsFunction.getMainAddressMatchCode("1-10;;2-10\_", "", "X", "", "", "", "", "", ""))
        ' Both fields are filled here, so "A" and "B" are joined by the "_" named after the
        ' backslash.
        Assert.Equal("A_B", CsFunction.getMainAddressMatchCode("1-10;;2-10\_", "A", "B", "", "", "", "", "", ""))

        ' A 60-character field with an allowed length of 60 is still cut, because the whole match
        ' code stops at 50 characters.
        Dim longName = New String("a"c, 60)
        Assert.Equal(50, CsFunction.getMainAddressMatchCode("1-60", longName, "", "", "", "", "", "", "").Length)
    End Sub

    ''' <summary>
    ''' In "5-3;4-x\/", field 5 ("Berlin") cut to 3 gives "Ber" followed by the separator "/". The
    ''' length "x" of the next entry then fails, and "Ber/" is returned with its trailing separator.
    ''' </summary>
    <Fact>
    Public Sub BadFormatKeepsWhatWasBuilt()
        ' The length of the second entry is not a number; what was built before it is returned.
        Assert.Equal("Ber/", CsFunction.getMainAddressMatchCode("5-3;4-x\/", "", "", "", "1", "Berlin", "", "", ""))
    End Sub

End Class

Public Class AgreementBillingTests

    ''' <summary>
    ''' The dashboard agreement is returned as iAgreementBilling, so these tests reach it only
    ''' through that interface.
    ''' </summary>
    Private Shared Function NewAgreement(mode As enumBillingMode, agreementMode As enumAgreementMode, runTime As Integer, positionSales As Decimal) As iAgreementBilling
        Return New clsStatisticDashboard_Agreement With {.BillingMode = mode, .AgreementMode = agreementMode, .RunTime = runTime, .PositionFullSales = positionSales}
    End Function

    <Fact>
    Public Sub CalculatesCountsAndSums()
        ' Quarterly billing over 10 months gives 4 bills, because the started fourth quarter
        ' counts. Full sales are 4 × 120 = 480 and month sales are 480 / 10 = 48.
        Dim ag = NewAgreement(enumBillingMode.Quarter, enumAgreementMode.None, 10, 120D)
        ' The calculation reports errors through this ByRef exception instead of throwing, so the
        ' test starts it at Nothing and checks it afterwards.
        Dim ex As Exception = Nothing
        ag.CalculateAgreementBilling(ex)

        Assert.Null(ex)
        Assert.Equal(4, ag.BillingCounts)
        Assert.Equal(480D, ag.FullSales)
        Assert.Equal(48D, ag.MonthSales)
        Assert.Equal(480D, ag.YearSales)
    End Sub

    <Fact>
    Public Sub CountsPerBillingMode()
        ' Monthly billing counts one bill per month. Half-yearly over 13 months gives 3, since a
        ' started half-year counts. Yearly gives 2 over 24 months and still 1 under 12. Over 36
        ' months, one-time gives 1 and one-time-in-part gives 2.
        Assert.Equal(24, CsFunction.GetBillingCounts(enumBillingMode.Monthly, 24).Value)
        Assert.Equal(3, CsFunction.GetBillingCounts(enumBillingMode.HalfYearly, 13).Value)
        Assert.Equal(2, CsFunction.GetBillingCounts(enumBillingMode.Yearly, 24).Value)
        Assert.Equal(1, CsFunction.GetBillingCounts(enumBillingMode.Yearly, 6).Value)
        Assert.Equal(1, CsFunction.GetBillingCounts(enumBillingMode.OneTime, 36).Value)
        Assert.Equal(2, CsFunction.GetBillingCounts(enumBillingMode.OneTimeInPart, 36).Value)
    End Sub

    <Fact>
    Public Sub FullSalesFollowAgreementMode()
        ' SumOneTime keeps the amount as the full sum. SumPerBill multiplies it by the count, 100
        ' × 4 = 400, even with one-time billing. None with in-part billing keeps 100 across 2
        ' bills. GetYearSales multiplies 100 × 6 = 600.
        Assert.Equal(100D, CsFunction.GetFullSales(enumAgreementMode.SumOneTime, 100D, 4, enumBillingMode.Quarter))
        Assert.Equal(400D, CsFunction.GetFullSales(enumAgreementMode.SumPerBill, 100D, 4, enumBillingMode.OneTime))
        Assert.Equal(100D, CsFunction.GetFullSales(enumAgreementMode.None, 100D, 2, enumBillingMode.OneTimeInPart))
        Assert.Equal(600D, CsFunction.GetYearSales(100D, 6))
    End Sub

    <Fact>
    Public Sub InvalidInputSetsErrorAndStops()
        ' BillingMode None is rejected. The ArgumentException comes back through the ByRef
        ' parameter, and FullSales stays 0 because the calculation stops there.
        Dim ag = NewAgreement(enumBillingMode.None, enumAgreementMode.None, 12, 100D)
        Dim ex As Exception = Nothing
        CsFunction.CalculateAgreementBilling(ag, ex)
        Assert.IsType(Of ArgumentException)(ex)
        Assert.Equal(0D, ag.FullSales)

        Dim ex2 As Exception = Nothing
        ' Zero months would mean dividing by zero, so GetMonthSales returns 0 and reports an
        ' ArgumentException.
        Assert.Equal(0D, CsFunction.GetMonthSales(100D, 0, ex2))
        Assert.IsType(Of ArgumentException)(ex2)
    End Sub

End Class

Public Class TextHelperTests

    <Fact>
    Public Sub SearchReplaceAndPassword()
        ' Without the third argument the search ignores case here, and a trailing "*" stands for
        ' any rest of the text.
        Assert.True(CsFunction.IsSearchTextContains("Müller", "mül*"))
        Assert.Equal("Cafe Mueller", CsFunction.replaceUmlauts("Café Müller"))

        ' The length is drawn from the inclusive range between the minimum and maximum given.
        Dim pw = CsFunction.getRandomString(8, 12, False)
        Assert.InRange(pw.Length, 8, 12)

        Assert.Equal(Today.AddDays(7), CsFunction.getNextContact(Today, 7).Value)
    End Sub

    <Fact>
    Public Sub WildcardsMatchTheWholeText()
        ' With the third argument False, "_" matches a single character and "%" any run. The
        ' pattern must cover the whole text, so "Mül" fails against "Müller", while "*mü*" finds
        ' the inside of "Baumüller". A "." is taken literally, so "a.b" does not match "axb".
        Assert.True(CsFunction.IsSearchTextContains("Müller", "M_ller", False))
        Assert.True(CsFunction.IsSearchTextContains("Baumüller", "%ller", False))
        Assert.True(CsFunction.IsSearchTextContains("Baumüller", "*mü*"))
        Assert.False(CsFunction.IsSearchTextContains("Müller", "Mül", False))
        Assert.False(CsFunction.IsSearchTextContains("Baumüller", "mül"))
        Assert.False(CsFunction.IsSearchTextContains("", "x"))
        Assert.True(CsFunction.IsSearchTextContains("a.b", "a.b", False))
        Assert.False(CsFunction.IsSearchTextContains("axb", "a.b", False))
    End Sub

    <Fact>
    Public Sub ReplacesUmlautsAndAccents()
        ' "ß" becomes "ss" and capital umlauts become a capital plus "e" ("Ä" gives "Ae").
        ' Accented letters lose their accent, and the apostrophe in "l'eau" is dropped.
        Assert.Equal("Strasse Aerger Oel Ueber oeffnen ueben Creme Cafe leau", CsFunction.replaceUmlauts("Straße Ärger Öl Über öffnen üben Crème Café l'eau"))
    End Sub

    <Fact>
    Public Sub PasswordUsesOnlyAllowedGroups()
        Dim pw = CsFunction.getRandomString(40, 40, False)
        Assert.Equal(40, pw.Length)
        Assert.Matches("^[a-zA-Z0-9]+$", pw)
        Assert.Matches("[a-z]", pw)
        Assert.Matches("[A-Z]", pw)
        Assert.Matches("[0-9]", pw)
        Assert.DoesNotMatch("[lIO]", pw)

        Assert.Matches("[^a-zA-Z0-9]", CsFunction.getRandomString(40, 40, True))

        ' A minimum of 0, or a minimum above the maximum, gives Nothing instead of a string.
        Assert.Null(CsFunction.getRandomString(0, 5, False))
        Assert.Null(CsFunction.getRandomString(6, 5, False))
    End Sub

    <Fact>
    Public Sub NextContactFollowsTheCycle()
        ' A start 10 days back with a 7-day cycle steps in whole cycles to day 14, which is 4 days
        ' from today. A missing date or a zero cycle gives Nothing.
        Assert.Equal(Today.AddDays(4), CsFunction.getNextContact(Today.AddDays(-10), 7).Value.Date)
        Assert.Null(CsFunction.getNextContact(Nothing, 7))
        Assert.Null(CsFunction.getNextContact(Today, 0))
    End Sub

End Class

Public Class ConvertTests

    <Fact>
    Public Sub ConvertsTypesSpansSizesAndTasks()
        ' Extension lookup ignores case and a leading "*." so "*.PDF" maps like "pdf".
        Assert.Equal("application/pdf", CsFunction_Convert.ConvertExtensionToContentType("*.PDF"))
        ' Text in the form days.hours:minutes:seconds becomes a TimeSpan, here 1 day, 2 hours, 3
        ' minutes and 4 seconds.
        Assert.Equal(New TimeSpan(1, 2, 3, 4), CsFunction_Convert.ConvertToTimeSpan("1.02:03:04"))
        ' Sizes are shown in units of 1024, so 2048 bytes is "2 KB".
        Assert.Equal("2 KB", CsFunction_Convert.ByteSizeToString(2048))
        ' A protocol key of the form Task_Start_<area>_<task> gives the task's caption in quotes
        ' followed by "gestartet".
        Assert.Equal("""Sicherung"" gestartet", CsFunction_Convert.GetTaskNameForProtocolEntry("Task_Start_Licence_Backup"))
        Assert.Equal("Automatischer Druck", CsFunction_Convert.GetTitle(RemoteServerTask.License_AutoPrint))
    End Sub

    <Fact>
    Public Sub ContentTypeEdgeCases()
        ' An unknown extension gives the empty string, Nothing gives Nothing, and unparsable time
        ' text gives TimeSpan.Zero.
        Assert.Equal("", CsFunction_Convert.ConvertExtensionToContentType("unknownext"))
        Assert.Null(CsFunction_Convert.ConvertExtensionToContentType(Nothing))
        Assert.Equal(TimeSpan.Zero, CsFunction_Convert.ConvertToTimeSpan("no time"))
    End Sub

    <Fact>
    Public Sub OfficeAndArchiveTypes()
        ' The leading dot is optional: ".ppt", "cab" and ".html" are all found.
        Assert.Equal("application/mspowerpoint", CsFunction_Convert.ConvertExtensionToContentType(".ppt"))
        Assert.Equal("application/vnd.ms-cab-compressed", CsFunction_Convert.ConvertExtensionToContentType("cab"))
        Assert.Equal("text/html", CsFunction_Convert.ConvertExtensionToContentType(".html"))
    End Sub

    <Fact>
    Public Sub ProtocolEntriesByPrefix()
        ' The prefix chooses the wording. "Error-" wraps the quoted caption in "Fehler bei", and
        ' Task_Successful / Task_NotSuccessful give the completion texts. A dash and number after
        ' a known key still give the "-Info" text, and an unknown task after a known prefix gives
        ' "Unbekannter Vorgang".
        Assert.Equal("Datensatz gelöscht", CsFunction_Convert.GetTaskNameForProtocolEntry("Delete"))
        Assert.Equal("Fehler bei ""Lizenz aktualisieren""", CsFunction_Convert.GetTaskNameForProtocolEntry("Error-Licence_UpdateLicence"))
        Assert.Equal("""2-Fact-Auth."" erfolgreich abgeschlossen", CsFunction_Convert.GetTaskNameForProtocolEntry("Task_Successful_License_TwoFactAuth"))
        Assert.Equal("""Datenbankabgleich"" nicht erfolgreich abgeschlossen", CsFunction_Convert.GetTaskNameForProtocolEntry("Task_NotSuccessful_Licence_DatabaseSync"))
        Assert.Equal("""Evrevo-Kunden Abgleich""-Info", CsFunction_Convert.GetTaskNameForProtocolEntry("License_EvrevoSync_Customer-42"))
        Assert.Equal("""Protokoll zurücksetzen""-Info", CsFunction_Convert.GetTaskNameForProtocolEntry("ServerResetLog"))
        Assert.Equal("Unbekannter Vorgang", CsFunction_Convert.GetTaskNameForProtocolEntry("Task_Start_NoSuchTask"))
        Assert.Equal("Fehler", CsFunction_Convert.GetTitle(RemoteServerTask.Unknown))
    End Sub

End Class

Public Class ColorTests

    <Fact>
    Public Sub ConvertsRgbToHsl()
        ' For 255,128,0 the maximum is 255 and the minimum 0, so lightness is (255 + 0) / 2 / 255
        ' = 50 % and saturation is 255 / (255 + 0) = 100 %. Hue is 60 × 128 / 255 ≈ 30.1, and
        ' since H is compared unrounded with 30, it comes back as a whole number.
        Dim hsl = CsFunction_Color.CsRgbToHsl(Of clsColorBase)(New clsColorBase With {.R = 255, .G = 128, .B = 0})
        Assert.Equal(30D, hsl.H)
        Assert.Equal(100D, Math.Round(hsl.S, 2))
        Assert.Equal(50D, Math.Round(hsl.L, 2))
    End Sub

    <Fact>
    Public Sub SaturationUsesLightness()
        ' Dark red: lightness 40, fully saturated.
        Dim dark = CsFunction_Color.CsRgbToHsl(Of clsColorBase)(New clsColorBase With {.R = 204, .G = 0, .B = 0})
        ' At lightness 50 or below, saturation is delta / (max + min) = 204 / 204. Lightness is
        ' 204 / 2 / 255 = 40.
        Assert.Equal(100D, Math.Round(dark.S, 2))
        Assert.Equal(40D, Math.Round(dark.L, 2))
        ' Light blue: lightness 75, hue 240, saturation 100.
        Dim light = CsFunction_Color.CsRgbToHsl(Of clsColorBase)(New clsColorBase With {.R = 128, .G = 128, .B = 255})
        ' Lightness (255 + 128) / 2 / 255 ≈ 75 is above 50, so saturation is delta / (510 − max −
        ' min) = 127 / 127 = 100. Blue is the maximum, which gives a hue of 240.
        Assert.Equal(240D, light.H)
        Assert.Equal(100D, Math.Round(light.S, 0))
        ' Magenta-red wraps the negative hue: 255,0,128 gives 330.
        Assert.Equal(330D, CsFunction_Color.CsRgbToHsl(Of clsColorBase)(New clsColorBase With {.R = 255, .G = 0, .B = 128}).H)
        ' Grey has no hue and no saturation.
        Dim grey = CsFunction_Color.CsRgbToHsl(Of clsColorBase)(New clsColorBase With {.R = 100, .G = 100, .B = 100})
        ' With max equal to min, delta is 0, so hue and saturation are set to 0 instead of being
        ' divided by zero.
        Assert.Equal(0D, grey.H)
        Assert.Equal(0D, grey.S)
    End Sub

End Class

Public Class RightsAndCustomerRuleTests

    <Fact>
    Public Sub MaterialGroupRightsAndAgentKeys()
        ' The material group is trimmed and checked case-insensitively against each ";"-separated
        ' user group as a prefix, so " AB12" passes with "ab".
        Assert.True(CsFunction_Syvibex.IsMaterialGroupOkayForUserMaterialGroup(" AB12", "xy;ab"))
        ' The key string is compared ignoring case. For it, listed ids are swapped (94571 to
        ' 208071, 54854 to 150733), while other ids (12) and other key strings come back
        ' unchanged.
        Assert.Equal(208071L, CustomerIndividual.CsFunction_DORLAZA.ChangeCurrentAgentIdKeys(94571, "0091029a"))
    End Sub

    <Fact>
    Public Sub MaterialGroupDenials()
        ' Access is denied when no user group is a prefix, when the user list is empty, when the
        ' material group is blank, or when the list is Nothing.
        Assert.False(CsFunction_Syvibex.IsMaterialGroupOkayForUserMaterialGroup("CD1", "xy;ab"))
        Assert.False(CsFunction_Syvibex.IsMaterialGroupOkayForUserMaterialGroup("AB1", ""))
        Assert.False(CsFunction_Syvibex.IsMaterialGroupOkayForUserMaterialGroup(" ", "ab"))
        Assert.False(CsFunction_Syvibex.IsMaterialGroupOkayForUserMaterialGroup("AB1", CType(Nothing, List(Of String))))
    End Sub

    <Fact>
    Public Sub MaterialGroupRightsIgnoreCaseAndSpaces()
        Assert.True(CsFunction_Syvibex.IsMaterialGroupOkayForUserMaterialGroup("ab12", "AB"))
        ' Spaces after the ";" do not matter: " cd" still matches "CD7".
        Assert.True(CsFunction_Syvibex.IsMaterialGroupOkayForUserMaterialGroup("CD7", "ab; cd"))
    End Sub

    <Fact>
    Public Sub AgentKeysChangeOnlyForThatLicence()
        Assert.Equal(150733L, CustomerIndividual.CsFunction_DORLAZA.ChangeCurrentAgentIdKeys(54854, "0091029A"))
        Assert.Equal(12L, CustomerIndividual.CsFunction_DORLAZA.ChangeCurrentAgentIdKeys(12, "0091029A"))
        Assert.Equal(94571L, CustomerIndividual.CsFunction_DORLAZA.ChangeCurrentAgentIdKeys(94571, "0091030A"))
    End Sub

End Class

Public Class DateTests

    ''' <summary>
    ''' Wraps SimpleDateRange as iDateRange. Either end may be Nothing for an open range.
    ''' </summary>
    Private Shared Function Rng(s As Date?, e As Date?) As SSDate.iDateRange
        Return New SSDate.SimpleDateRange(s, e)
    End Function

    <Fact>
    Public Sub ComparesRangesRepeatsAndWeeks()
        ' With WithOutYear only month and day are compared, so the 5th of a month is lower-equal
        ' than the 20th of that month in an earlier year.
        Assert.True(SFDate.LowerEqual(#3/5/2024#, #3/20/2020#, WithOutYear:=True))
        Assert.Equal(SSDate.enumContainsInRange.Full, SFDate.Contains(Rng(#1/1/2024#, #12/31/2024#), Rng(#3/1/2024#, #3/31/2024#)))
        ' GetRepeartDates returns the anniversary of the first date for each year of the range,
        ' with both range ends included.
        Assert.Equal(New List(Of Date) From {#3/5/2023#, #3/5/2024#, #3/5/2025#}, SFDate.GetRepeartDates(#3/5/1990#, #1/1/2023#, #12/31/2025#))
        ' Under ISO rules a year's first day before its first Thursday belongs to the last week of
        ' the previous year, here week 53 of 2020.
        Dim wk = SFDate.GetWeekOfYear(#1/1/2021#)
        Assert.Equal(53, wk.Week)
        Assert.Equal(2020, wk.Year)
    End Sub

    <Fact>
    Public Sub ComparisonRules()
        ' Reversing the pair gives False. Without WithTime only the day counts, so 11 PM is
        ' lower-equal to 1 AM of the same day, and with WithTime it is not. Nothing on either side
        ' gives False.
        Assert.False(SFDate.LowerEqual(#3/20/2020#, #3/5/2024#, WithOutYear:=True))
        Assert.True(SFDate.GreaterEqual(#2/1/2020#, #1/31/2024#, WithOutYear:=True))
        Assert.True(SFDate.LowerEqual(#3/5/2024 11:00:00 PM#, #3/5/2024 1:00:00 AM#))
        Assert.False(SFDate.LowerEqual(#3/5/2024 11:00:00 PM#, #3/5/2024 1:00:00 AM#, WithTime:=True))
        Assert.False(SFDate.LowerEqual(Nothing, #3/5/2024#))
        Assert.False(SFDate.GreaterEqual(#3/5/2024#, Nothing))
    End Sub

    <Fact>
    Public Sub ContainsAndOverlap()
        ' The result is Partial when the second range only partly lies inside the first, and None
        ' when they share no day.
        Assert.Equal(SSDate.enumContainsInRange.Partial, SFDate.Contains(Rng(#1/1/2024#, #3/10/2024#), Rng(#3/1/2024#, #3/31/2024#)))
        Assert.Equal(SSDate.enumContainsInRange.None, SFDate.Contains(Rng(#1/1/2024#, #2/10/2024#), Rng(#3/1/2024#, #3/31/2024#)))
        ' Without time ranges sharing one day overlap; with time the end is exclusive.
        Assert.True(SFDate.IsInRange(Rng(#3/1/2024 8:00:00 AM#, #3/1/2024 10:00:00 AM#), Rng(#3/1/2024 10:00:00 AM#, #3/1/2024 11:00:00 AM#)))
        Assert.False(SFDate.IsInRange(Rng(#3/1/2024 8:00:00 AM#, #3/1/2024 10:00:00 AM#), Rng(#3/1/2024 10:00:00 AM#, #3/1/2024 11:00:00 AM#), WithTime:=True))
        Assert.True(SFDate.IsInRange(Rng(#3/1/2024 8:00:00 AM#, #3/1/2024 10:00:01 AM#), Rng(#3/1/2024 10:00:00 AM#, #3/1/2024 11:00:00 AM#), WithTime:=True))

        ' The range with an open start and an end inside January counts as inside, the February
        ' range does not, so 2 of 3 are returned.
        Dim items = {Rng(#1/5/2024#, #1/6/2024#), Rng(#2/5/2024#, #2/6/2024#), Rng(Nothing, #1/20/2024#)}
        Assert.Equal(2, SFDate.GetItemsInRange(Rng(#1/1/2024#, #1/31/2024#), items).Count)
    End Sub

    <Fact>
    Public Sub RangeArithmetic()
        ' The joined range takes the earlier start and the later end. The open end of the first
        ' range does not win over the second range's given end.
        Dim joined = SFDate.AppendRange(Rng(#3/1/2024#, Nothing), Rng(#2/1/2024#, #4/1/2024#))
        Assert.Equal(#2/1/2024#, joined.StartDate.Value)
        Assert.Equal(#4/1/2024#, joined.EndDate.Value)

        ' 8:00 to 9:35 is 95 minutes, and the middle of 9:00 to 9:05 lies 2.5 minutes after the
        ' start. A start after the end gives Nothing.
        Assert.Equal(95, SFDate.GetMinuteRange(Rng(#3/1/2024 8:00:00 AM#, #3/1/2024 9:35:00 AM#)).Value)
        Assert.Equal(#3/1/2024 9:02:30 AM#, SFDate.GetMiddelDate(Rng(#3/1/2024 9:00:00 AM#, #3/1/2024 9:05:00 AM#)).Value)
        Assert.Null(SFDate.GetMiddelDate(Rng(#3/2/2024#, #3/1/2024#)))

        ' Starts 10 and 50 seconds into the same minute compare equal, while an open end never
        ' equals a set end.
        Assert.True(SFDate.IsEqual(Rng(#3/1/2024 8:00:10 AM#, Nothing), Rng(#3/1/2024 8:00:50 AM#, Nothing)))
        Assert.False(SFDate.IsEqual(Rng(#3/1/2024#, Nothing), Rng(#3/1/2024#, #3/2/2024#)))

        ' The time of day is replaced by the parsed text, and "930" is read as 9:30. "2575" is not
        ' a valid time, so the date comes back unchanged at midnight.
        Assert.Equal(#3/1/2024 8:30:00 AM#, SFDate.GetDateTime(#3/1/2024 5:00:00 PM#, "08:30").Value)
        Assert.Equal(#3/1/2024 9:30:00 AM#, SFDate.GetDateTime(#3/1/2024#, "930").Value)
        Assert.Equal(#3/1/2024#, SFDate.GetDateTime(#3/1/2024#, "2575").Value)
    End Sub

    <Fact>
    Public Sub RepeatsSkipDatesOutsideTheRange()
        ' Only anniversaries inside the range are returned. A range starting after the year's
        ' anniversary yields none, and a start after the end yields an empty list. The birthday
        ' overload takes its date from Birthday.
        Assert.Equal(New List(Of Date) From {#3/5/2024#}, SFDate.GetRepeartDates(#3/5/1990#, #3/1/2024#, #3/31/2024#))
        Assert.Empty(SFDate.GetRepeartDates(#3/5/1990#, #4/1/2024#, #12/31/2024#))
        Assert.Empty(SFDate.GetRepeartDates(#3/5/1990#, #4/1/2025#, #4/1/2024#))
        Assert.Equal(New List(Of Date) From {#6/2/2024#}, SFDate.GetRepeartDates(New clsBirthdayData With {.Birthday = #6/2/1970#}, Rng(#1/1/2024#, #12/31/2024#)))
    End Sub

    <Fact>
    Public Sub IsoWeeksAtYearBoundaries()
        ' A Monday at the very end of December can start week 1 of the next year. A year with 53
        ' weeks keeps its last December Monday in week 53. Nothing gives Nothing.
        Dim w1 = SFDate.GetWeekOfYear(#12/30/2024#)
        Assert.Equal(1, w1.Week)
        Assert.Equal(2025, w1.Year)
        Dim w2 = SFDate.GetWeekOfYear(#6/15/2026#)
        Assert.Equal(25, w2.Week)
        Assert.Equal(2026, w2.Year)
        Dim w3 = SFDate.GetWeekOfYear(#12/28/2026#)
        Assert.Equal(53, w3.Week)
        Assert.Equal(2026, w3.Year)
        Assert.Null(SFDate.GetWeekOfYear(CType(Nothing, Date?)))
        ' With FirstFourDayWeek, week 1 can begin with a Monday in the previous December. With
        ' FirstFullWeek it starts on the first Monday inside the year.
        Assert.Equal(#12/29/2025#, SFDate.GetFirstDayByWeek(1, 2026, Globalization.CalendarWeekRule.FirstFourDayWeek, DayOfWeek.Monday))
        Assert.Equal(#1/5/2026#, SFDate.GetFirstDayByWeek(1, 2026, Globalization.CalendarWeekRule.FirstFullWeek, DayOfWeek.Monday))
    End Sub

End Class
