' Static helpers used across the program: splitting and formatting phone numbers, building a
' length-capped match code from address fields, scheduling the next contact date, computing
' agreement billing counts and sales figures, generating random passwords and matching text
' against wildcard patterns. Most methods stand alone. The billing methods form a chain:
' CalculateAgreementBilling computes the billing count, full sales, month sales and year sales in
' that order, and each step reads the value stored by the one before. getRandomString takes every
' random choice from NextSecureRandom. The Extension module forwards two of the methods so they
' can be called on interface instances.
Imports System.Reflection
Imports System.Runtime.CompilerServices
Imports System.Text
Imports System.Text.RegularExpressions
Imports JalraTor.Shared.SharedStructure.CSStructure
Imports JalraTor.Shared.SharedStructure.Statistic
Public Class CsFunction
    ''' <summary>
    ''' Splits a phone string into Prefix and Contact. A leading "+49" (with or without a space) and
    ''' any "()" are removed first. Then the first separator found decides the split, checked in the
    ''' order "/", "-", space; for "/" and "-" all spaces are dropped before splitting. Example:
    ''' "+49 030 / 123-45" becomes "030/123-45", splits on "/" into two parts, and gives Prefix
    ''' "030" and Contact "123-45". With Nothing input the new object is returned unchanged.
    ''' </summary>
    Public Shared Function communicationSplit(value As String) As clsCommunication

        Dim retStruct As New clsCommunication

        If value IsNot Nothing Then

            If value.Contains("()") Then
                value = value.Replace("()", "")
            End If

            If value.StartsWith("+49 ") Then
                value = value.Replace("+49 ", "")
            End If

            If value.StartsWith("+49") Then
                value = value.Replace("+49", "")
            End If

            If value.StartsWith(" ") Then
                value = value.Substring(1, value.Length - 1)
            End If
            If value.Contains("/") Then
                value = value.Replace(" ", "")
                Dim Splitting = value.Split("/")

                If value.StartsWith("(") And value.Contains(")") Then
                    ' A string starting with "(" takes the text up to the first ")" as the prefix
                    ' and everything after it as the contact, so "(030)12345" gives "030" and
                    ' "12345". The "-" and space branches below handle this case the same way.
                    retStruct.Prefix = value.Substring(1, value.IndexOf(")") - 1)
                    retStruct.Contact = value.Substring(value.IndexOf(")") + 1, value.Length - value.IndexOf(")") - 1)
                ElseIf Splitting.Count = 2 AndAlso Not String.IsNullOrWhiteSpace(Splitting(1)) Then
                    retStruct.Prefix = Splitting(0)
                    retStruct.Contact = Splitting(1)
                ElseIf Splitting.Count = 3 Then
                    retStruct.Prefix = Splitting(0)
                    retStruct.Contact = Splitting(1) & " " & Splitting(2)
                Else
                    retStruct.Prefix = ""
                    retStruct.Contact = value
                End If
            ElseIf value.Contains("-") Then
                value = value.Replace(" ", "")
                Dim Splitting = value.Split("-")

                If value.StartsWith("(") And value.Contains(")") Then
                    retStruct.Prefix = value.Substring(1, value.IndexOf(")") - 1)
                    retStruct.Contact = value.Substring(value.IndexOf(")") + 1, value.Length - value.IndexOf(")") - 1)
                ElseIf Splitting.Count = 2 AndAlso Not String.IsNullOrWhiteSpace(Splitting(1)) Then
                    retStruct.Prefix = Splitting(0)
                    retStruct.Contact = Splitting(1)
                ElseIf Splitting.Count = 3 Then
                    retStruct.Prefix = Splitting(0)
                    retStruct.Contact = Splitting(1) & " " & Splitting(2)
                Else
                    retStruct.Prefix = ""
                    retStruct.Contact = value
                End If

            ElseIf value.Contains(" ") Then
                Dim Splitting = value.Split(" ")

                If value.StartsWith("(") And value.Contains(")") Then
                    retStruct.Prefix = value.Substring(1, value.IndexOf(")") - 1)
                    retStruct.Contact = value.Substring(value.IndexOf(")") + 1, value.Length - value.IndexOf(")") - 1)
                ElseIf Splitting.Count = 2 AndAlso Not String.IsNullOrWhiteSpace(Splitting(1)) Then
                    retStruct.Prefix = Splitting(0)
                    retStruct.Contact = Splitting(1)
                ElseIf Splitting.Count = 3 Then
                    retStruct.Prefix = Splitting(0)
                    retStruct.Contact = Splitting(1) & " " & Splitting(2)
                Else
                    retStruct.Prefix = ""
                    retStruct.Contact = value
                End If
            Else
                retStruct.Prefix = ""
                retStruct.Contact = value
            End If


            ' A non-blank prefix gets a leading zero, so "+4930/12345" (reduced to "30/12345")
            ' ends with Prefix "030". Every branch above sets Prefix, so Trim is never called on
            ' Nothing here.
            If retStruct.Prefix.Trim.Length > 0 Then

                If Not retStruct.Prefix.StartsWith("0") Then
                    retStruct.Prefix = "0" & retStruct.Prefix
                End If

            End If

        End If

        Return retStruct

    End Function

    ''' <summary>
    ''' Null-safe entry point: a Nothing argument, StatePrefix or Prefix becomes an empty string, so
    ''' setHookup can call Replace and StartsWith on them. Contact is passed on as it is.
    ''' </summary>
    Public Shared Function GetHookup(HookUpNumbers As iHookupNumbers) As String
        Return setHookup(If(HookUpNumbers?.StatePrefix, ""), If(HookUpNumbers?.Prefix, ""), HookUpNumbers?.Contact)
    End Function

    ''' <summary>
    ''' Builds "&lt;state&gt; (&lt;prefix&gt;) &lt;contact&gt;". Every "00" in the state prefix
    ''' turns into "+", and one leading "0" is dropped from the prefix. Example: "0049", "030",
    ''' "12345" gives "+49 (30) 12345". StatePrefix and Prefix must not be Nothing.
    ''' </summary>
    Public Shared Function setHookup(StatePrefix As String, Prefix As String, Contact As String) As String

        Dim retValue = StatePrefix.Replace("00", "+") & " (" & If(Prefix.StartsWith(0), Prefix.Substring(1), Prefix) & ") " & Contact

        ' When all three parts are empty the text is " () ", which trims to "()". That case
        ' returns an empty string instead of bare brackets.
        If retValue.Trim = "()" Then
            retValue = ""
        End If

        Return retValue

    End Function


    ''' <summary>
    ''' Reads the nine address fields from the nested objects of structAddress and passes them to
    ''' the string overload. structAddress and its clsCity, clsPostCodeCity, clsPostCodeStreet and
    ''' clsState members must all be set.
    ''' </summary>
    Public Shared Function getMainAddressMatchCode(tmpFormatString As String, structAddress As clsAddress, Optional Number As String = "", Optional MainType As String = "") As String

        Return getMainAddressMatchCode(tmpFormatString, structAddress.Company1, structAddress.Company2, structAddress.Company3, structAddress.clsCity.clsPostCodeCity.PostCode, structAddress.clsCity.clsPostCodeCity.City, structAddress.clsCity.clsPostCodeCity.District, structAddress.clsCity.clsPostCodeStreet.Street, structAddress.clsState.State, Number, MainType)

    End Function

    ''' <summary>
    ''' The format lists field entries separated by ";", each written as "&lt;enumMatchCodeFormat
    ''' value&gt;-&lt;length&gt;". It may end with "\" followed by a separator to put between
    ''' fields. Each field value is padded and cut to exactly length characters, then trimmed: City
    ''' "Berlin" with length 3 gives "Ber", and "Ulm" with length 5 gives "Ulm". Any exception stops
    ''' the loop and keeps the partial result, for example a non-numeric code or length, a missing
    ''' length, or a Nothing field.
    ''' </summary>
    Public Shared Function getMainAddressMatchCode(tmpFormatString As String, tmpCompany1 As String, tmpCompany2 As String, tmpCompany3 As String, tmpPostCode As String, tmpCity As String, tmpDistrict As String, tmpStreet As String, tmpState As String, Optional Number As String = "", Optional MainType As String = "") As String

        Dim result As String = ""

        Try
            If tmpFormatString IsNot Nothing Then

                Dim tmpFormatParts = tmpFormatString.Split("\")

                Dim FieldSeparator As String = ""

                If tmpFormatParts.Length > 1 Then
                    FieldSeparator = tmpFormatParts(1)
                End If


                Dim tmpSplitString = tmpFormatParts(0).Split(";")

                For Each tmpString As String In tmpSplitString

                    If tmpString.Trim = "" Then
                        Continue For
                    End If
                    Dim tmpStringFormatInfo As String() = tmpString.Split("-")

                    ' The separator is added only after something non-blank has been written, so
                    ' leading blank fields produce no leading separator.
                    If result.Trim.Length > 0 AndAlso FieldSeparator.Length > 0 AndAlso tmpStringFormatInfo.Length > 0 Then
                        result = result & FieldSeparator
                    End If

                    ' CType turns the code text into the enum value. Codes that match no case add
                    ' nothing.
                    Select Case CType(tmpStringFormatInfo(0), enumMatchCodeFormat)
                        Case enumMatchCodeFormat.Company1
                            result = result & tmpCompany1.PadRight(Convert.ToInt16(tmpStringFormatInfo(1))).Substring(0, Convert.ToInt16(tmpStringFormatInfo(1))).Trim
                        Case enumMatchCodeFormat.Company2
                            result = result & tmpCompany2.PadRight(Convert.ToInt16(tmpStringFormatInfo(1))).Substring(0, Convert.ToInt16(tmpStringFormatInfo(1))).Trim
                        Case enumMatchCodeFormat.Company3
                            result = result & tmpCompany3.PadRight(Convert.ToInt16(tmpStringFormatInfo(1))).Substring(0, Convert.ToInt16(tmpStringFormatInfo(1))).Trim
                        Case enumMatchCodeFormat.PostCode
                            result = result & tmpPostCode.PadRight(Convert.ToInt16(tmpStringFormatInfo(1))).Substring(0, Convert.ToInt16(tmpStringFormatInfo(1))).Trim
                        Case enumMatchCodeFormat.City
                            result = result & tmpCity.PadRight(Convert.ToInt16(tmpStringFormatInfo(1))).Substring(0, Convert.ToInt16(tmpStringFormatInfo(1))).Trim
                        Case enumMatchCodeFormat.Street
                            result = result & tmpStreet.PadRight(Convert.ToInt16(tmpStringFormatInfo(1))).Substring(0, Convert.ToInt16(tmpStringFormatInfo(1))).Trim
                        Case enumMatchCodeFormat.District
                            result = result & tmpDistrict.PadRight(Convert.ToInt16(tmpStringFormatInfo(1))).Substring(0, Convert.ToInt16(tmpStringFormatInfo(1))).Trim
                        Case enumMatchCodeFormat.State
                            result = result & tmpState.PadRight(Convert.ToInt16(tmpStringFormatInfo(1))).Substring(0, Convert.ToInt16(tmpStringFormatInfo(1))).Trim
                        Case enumMatchCodeFormat.Number
                            result = result & Number.PadRight(Convert.ToInt16(tmpStringFormatInfo(1))).Substring(0, Convert.ToInt16(tmpStringFormatInfo(1))).Trim
                        Case enumMatchCodeFormat.MainType
                            result = result & MainType.PadRight(Convert.ToInt16(tmpStringFormatInfo(1))).Substring(0, Convert.ToInt16(tmpStringFormatInfo(1))).Trim
                    End Select


                Next
            End If

        Catch ex As Exception

        End Try

        ' The result is capped at 50 characters: a 62-character result keeps its first 50.
        If result.Length <= 50 Then
            Return result
        Else
            Return result.Substring(0, 50)
        End If

    End Function

    ''' <summary>
    ''' Returns the next date on a cycle of valueFrequency days that starts at valueDate. For a
    ''' start in the past it rounds today up to the next cycle day. A start 10 days ago with
    ''' frequency 7 gives 10 Mod 7 = 3, so today + 4; a start 14 days ago gives today itself. These
    ''' results are based on Now, so they keep the current time of day. A start today or in the
    ''' future returns start + frequency. No date or a zero frequency returns Nothing.
    ''' </summary>
    Public Shared Function getNextContact(valueDate As DateTime?, valueFrequency As Long) As DateTime?

        If valueDate.HasValue And valueFrequency <> 0 Then

            Dim TmpDiff = DateDiff(DateInterval.Day, valueDate.Value, Now)

            If TmpDiff > 0 Then
                Dim TmpModulo = TmpDiff Mod valueFrequency
                Dim TmpAddDays = If(TmpModulo > 0, valueFrequency - TmpModulo, 0)
                Return Now.AddDays(TmpAddDays)
            Else
                Return valueDate.Value.AddDays(valueFrequency)
            End If

        Else
            Return Nothing
        End If

    End Function

    ''' <summary>
    ''' Number of billing runs for a run time in months; rounds up, e.g. Quarter with 10
    ''' months gives 3 + 1 = 4.
    ''' </summary>
    Public Shared Function GetBillingCounts(BillingMode As enumBillingMode, RunTime As Integer, Optional ByRef retEx As Exception = Nothing) As Integer?

        ' The default of 1 is what the Else case returns, and also what a run time shorter than
        ' one billing period returns.
        Dim retVal As Integer? = 1

        Dim mRest As Integer = 0
        Dim mDiv As Integer

        Select Case BillingMode

            Case enumBillingMode.HalfYearly
                ' Counts started half-years. For 14 months: 14 Mod 6 = 2, (14 - 2) / 6 = 2, plus 1
                ' for the remainder gives 3. The remainder is set back to 0 after rounding up.
                If RunTime < 6 Then
                    'Nur Abrechnungsmonate also keine Vertragsabrechnung
                Else
                    mRest = RunTime Mod 6
                    mDiv = RunTime - mRest
                    retVal = mDiv / 6

                    If mRest > 0 Then
                        mRest = 0
                        retVal = retVal + 1

                    End If


                End If

            Case enumBillingMode.OneTime

                mRest = 0
                retVal = 1

            Case enumBillingMode.Monthly

                mRest = 0

                ' Bills once per month of run time, using RunTime as it is without any check.
                retVal = RunTime

            Case enumBillingMode.OneTimeInPart

                mRest = 0

                ' A one-time sum paid in parts always counts as 2 runs.
                retVal = 2

            Case enumBillingMode.Quarter

                If RunTime < 3 Then
                    'Nur Abrechnungsmonate also keine Vertragsabrechnung
                Else
                    mRest = RunTime Mod 3
                    mDiv = RunTime - mRest
                    retVal = mDiv / 3

                    If mRest > 0 Then
                        mRest = 0
                        retVal = retVal + 1

                    End If


                End If

            Case enumBillingMode.Yearly
                ' Counts started years: 12 months gives 1, and 25 months gives 24 / 12 = 2 plus 1
                ' = 3.
                If RunTime < 12 Then
                    'Nur Abrechnungsmonate also keine Vertragsabrechnung
                Else
                    mRest = RunTime Mod 12
                    mDiv = RunTime - mRest
                    retVal = mDiv / 12

                    If mRest > 0 Then
                        mRest = 0
                        retVal = retVal + 1

                    End If


                End If


            Case enumBillingMode.None
                ' None is rejected without throwing: the exception is handed back through retEx
                ' and the result is Nothing.
                retEx = New ArgumentException($"None als BillingMode ist für die Berechnung nicht zulässig.", "BillingMode")
                retVal = Nothing

            Case Else

        End Select

        If mRest > 0 Then

            retEx = New ArgumentException($"Teilung der Laufzeit({RunTime.ToString}) für den Rechnungsmodus({BillingMode.ToString}) nicht gültig.", "RunTime")

            retVal = Nothing

        End If

        Return retVal

    End Function

    ''' <summary>
    ''' Spreads FullSales evenly over the months, so 1200 over 24 months gives 50. A RunTime of zero
    ''' or less returns 0 and reports an ArgumentException through retEx instead of throwing.
    ''' </summary>
    Public Shared Function GetMonthSales(FullSales As Decimal, RunTime As Integer, Optional ByRef retEx As Exception = Nothing) As Decimal

        Dim retVal As Decimal = 0

        If RunTime > 0 Then
            retVal = FullSales / RunTime
        Else
            retEx = New ArgumentException("Die Laufzeit muss größer als Null sein.", "RunTime")
        End If

        Return retVal

    End Function

    ''' <summary>
    ''' The year value counts at most twelve months: a month value of 50 with run time 6 gives 300,
    ''' and with run time 24 gives 600.
    ''' </summary>
    Public Shared Function GetYearSales(MonthSales As Decimal, Runtime As Integer) As Decimal

        If Runtime >= 12 Then
            Return MonthSales * 12
        Else
            Return MonthSales * Runtime
        End If

    End Function

    ''' <summary>
    ''' SumOneTime ignores the count; other modes that are not SumPerBill multiply by
    ''' BillingCounts only for recurring billing modes.
    ''' </summary>
    Public Shared Function GetFullSales(AgreementMode As enumAgreementMode, PositionFullSales As Decimal, BillingCounts As Integer, BillingMode As enumBillingMode) As Decimal

        Dim retVal As Decimal = 0

        Select Case AgreementMode

            Case enumAgreementMode.SumOneTime

                retVal = PositionFullSales

            Case enumAgreementMode.SumPerBill

                ' Example: 100 per bill with 4 billing counts gives 400.
                retVal = PositionFullSales * BillingCounts

            Case Else

                Select Case BillingMode

                    ' Under the default agreement mode, a one-time or in-part billing mode keeps
                    ' the position sum as it is.
                    Case enumBillingMode.OneTime, enumBillingMode.OneTimeInPart
                        retVal = PositionFullSales
                    Case Else
                        retVal = PositionFullSales * BillingCounts

                End Select


        End Select

        Return retVal

    End Function

    ''' <summary>
    ''' Fills BillingCounts, FullSales, MonthSales and YearSales in this order. On the first error
    ''' it returns with retEx set and leaves the later fields unchanged. retEx is only tested and
    ''' never cleared, so it must be Nothing on entry; otherwise the sub stops before storing
    ''' anything. A Nothing agreement is ignored.
    ''' </summary>
    Public Shared Sub CalculateAgreementBilling(ByRef Agreement As iAgreementBilling, Optional ByRef retEx As Exception = Nothing)

        If Agreement IsNot Nothing Then

            Dim newCounts = GetBillingCounts(Agreement.BillingMode, Agreement.RunTime, retEx)
            If retEx IsNot Nothing Then
                Exit Sub
            ElseIf newCounts.HasValue Then
                Agreement.BillingCounts = newCounts.Value
            End If

            Agreement.FullSales = GetFullSales(Agreement.AgreementMode, Agreement.PositionFullSales, Agreement.BillingCounts, Agreement.BillingMode)

            Dim MonthSales As Decimal = GetMonthSales(Agreement.FullSales, Agreement.RunTime, retEx)
            If retEx IsNot Nothing Then
                Exit Sub
            Else
                Agreement.MonthSales = MonthSales
            End If

            Agreement.YearSales = GetYearSales(Agreement.MonthSales, Agreement.RunTime)

        End If

    End Sub

    ''' <summary>
    ''' Builds a random string of minLength to maxLength characters from a lowercase, an uppercase
    ''' and a digit group, plus a special-character group when allowed. Zero or negative lengths, or
    ''' minLength above maxLength, return Nothing. Each group is used once before any group repeats,
    ''' so a string at least as long as the number of groups holds a character from every group.
    ''' Inside a group, characters are likewise drawn without repeating until the group is used up.
    ''' </summary>
    Public Shared Function getRandomString(minLength As Integer, maxLength As Integer, SpecialCharacterAllowed As Boolean) As String

        Dim Lower As String = "abcdefgijkmnopqrstwxyz"
        Dim Upper As String = "ABCDEFGHJKLMNPQRSTWXYZ"
        Dim Number As String = "1234567890"
        Dim sonderzeichen As String = "!§$%&/=+*'#-_.:,;<>"


        If minLength <= 0 Or maxLength <= 0 Or minLength > maxLength Then
            Return Nothing
        End If


        Dim charGroups As Char()() = Nothing

        If SpecialCharacterAllowed Then
            charGroups = New Char()() {Lower.ToCharArray(), Upper.ToCharArray(), Number.ToCharArray(), sonderzeichen.ToCharArray()}
        Else
            charGroups = New Char()() {Lower.ToCharArray(), Upper.ToCharArray(), Number.ToCharArray()}
        End If


        ' Index von der letzten Stelle in Passwort Array bekommen (getLastCharIndex)
        ' D.h ein Index in Passwort Array, der noch nicht mit einem unique-Zeichen gefüllt wurde
        Dim charsLeftInGroup As Integer() = New Integer(charGroups.Length - 1) {}

        Dim leftGroupsOrder As Integer() = New Integer(charGroups.Length - 1) {}

        For i As Integer = 0 To charsLeftInGroup.Length - 1
            charsLeftInGroup(i) = charGroups(i).Length
        Next
        For i As Integer = 0 To leftGroupsOrder.Length - 1
            leftGroupsOrder(i) = i
        Next

        Dim rng As New Security.Cryptography.RNGCryptoServiceProvider()

        ' gutes Password Array in verschiedenen Zufalls Längen liefern
        Dim password As Char() = Nothing
        If minLength < maxLength Then
            ' The upper bound of NextSecureRandom is exclusive, so the last index lies between
            ' minLength - 1 and maxLength - 1, and the array length between minLength and
            ' maxLength. For example, 8 and 12 give 8 to 12 characters.
            password = New Char(NextSecureRandom(rng, minLength - 1, maxLength)) {}
        Else
            password = New Char(minLength - 1) {}
        End If


        ' Variable, die aktuelle Position im Password-Array angibt, welcher Character gesetzt werden sollte
        Dim nextCharIdx As Integer

        Dim lastLeftGroupsOrderIdx As Integer = leftGroupsOrder.Length - 1

        ' Schauleife, bei der der aktuelle Index randomisiert wird. Gruppe mit dem Index wird ausgewählt (nextLeftGroupsOrderIdx, nextleftGroupsOrder)
        Dim nextLeftGroupsOrderIdx As Integer

        Dim nextCharGroupIdx As Integer

        Dim lastCharIdx As Integer
        Dim nextCharIdxWithinGroup As Integer


        For i As Integer = 0 To password.Length - 1

            ' Index von der randomisierten Gruppe bestimmen, die anstatt des letztens gesetzten Password-Characters verwedet werden soll
            If lastLeftGroupsOrderIdx = 0 Then
                nextLeftGroupsOrderIdx = 0
            Else
                ' Picks among leftGroupsOrder(0) to leftGroupsOrder(lastLeftGroupsOrderIdx), the
                ' groups not yet used in the current cycle.
                nextLeftGroupsOrderIdx = NextSecureRandom(rng, 0, lastLeftGroupsOrderIdx)
            End If
            nextCharGroupIdx = leftGroupsOrder(nextLeftGroupsOrderIdx)
            lastCharIdx = charsLeftInGroup(nextCharGroupIdx) - 1

            If lastCharIdx = 0 Then
                nextCharIdxWithinGroup = 0
            Else
                ' Using lastCharIdx + 1 as the exclusive bound lets any unused character of the
                ' group, index 0 to lastCharIdx, be chosen.
                nextCharIdxWithinGroup = NextSecureRandom(rng, 0, lastCharIdx + 1)
            End If

            ' Character suchen, welches noch nicht verwendet worden ist
            ' Dieses Character in das Password Array einfügen
            password(i) = charGroups(nextCharGroupIdx)(nextCharIdxWithinGroup)

            ' Variable verringern, in denen die Anzahl von unique-Characters in der Gruppe gespeichert sind (nicht verwendete Characters)
            If lastCharIdx = 0 Then
                ' The group's last unused character was just taken, so the whole group becomes
                ' available again.
                charsLeftInGroup(nextCharGroupIdx) = charGroups(nextCharGroupIdx).Length
            Else

                ' Wenn das Index der an Password-Array der zuletzt gesetzten Character, unterschiedlich von der Index des genutzten Character ist,
                ' dann werden sie vertauscht
                If lastCharIdx <> nextCharIdxWithinGroup Then
                    Dim temp As Char = charGroups(nextCharGroupIdx)(lastCharIdx)
                    charGroups(nextCharGroupIdx)(lastCharIdx) = charGroups(nextCharGroupIdx)(nextCharIdxWithinGroup)
                    charGroups(nextCharGroupIdx)(nextCharIdxWithinGroup) = temp
                End If

                charsLeftInGroup(nextCharGroupIdx) -= 1
            End If

            ' Wenn kein Character der gewählten Gruppe mehr verfügbar ist, die Gruppe mit der letzen Gruppe vertauschen
            ' Den Index der letzten Gruppe verkleinern
            If lastLeftGroupsOrderIdx = 0 Then
                ' Every group has been used once in this cycle, so the next cycle starts with all
                ' groups available.
                lastLeftGroupsOrderIdx = leftGroupsOrder.Length - 1
            Else
                If lastLeftGroupsOrderIdx <> nextLeftGroupsOrderIdx Then
                    Dim temp As Integer = leftGroupsOrder(lastLeftGroupsOrderIdx)
                    leftGroupsOrder(lastLeftGroupsOrderIdx) = leftGroupsOrder(nextLeftGroupsOrderIdx)
                    leftGroupsOrder(nextLeftGroupsOrderIdx) = temp
                End If

                lastLeftGroupsOrderIdx -= 1
            End If

        Next

        Return New [String](password)

    End Function

    ''' <summary>
    ''' Returns a uniformly distributed integer from minValue up to but not including maxValue, or
    ''' minValue when the range is empty. Four random bytes give a value below 2^32. limit is the
    ''' largest multiple of range not above 2^32, and values at or above it are drawn again, so the
    ''' Mod result has no bias. For range 3, limit is 4294967295, so only that single value is
    ''' redrawn.
    ''' </summary>
    Private Shared Function NextSecureRandom(rng As Security.Cryptography.RNGCryptoServiceProvider, minValue As Integer, maxValue As Integer) As Integer

        If maxValue <= minValue Then
            Return minValue
        End If

        ' Converting to Long before subtracting keeps wide ranges from overflowing Integer.
        Dim range As ULong = CULng(CLng(maxValue) - CLng(minValue))
        Dim limit As ULong = (4294967296UL \ range) * range
        Dim buffer As Byte() = New Byte(3) {}
        Dim value As ULong

        Do
            rng.GetBytes(buffer)
            value = BitConverter.ToUInt32(buffer, 0)
        Loop While value >= limit

        Return CInt(CLng(minValue) + CLng(value Mod range))

    End Function

    ''' <summary>
    ''' Matches the whole Text against a wildcard pattern, ignoring case: "*" and "%" stand for any
    ''' run of characters, "_" for exactly one. With IsEndOpen a trailing "*" is added, so the
    ''' search works as a prefix match. Blank Text or SearchString returns False. Example: "mü_ler"
    ''' becomes the pattern "mü.ler.*", which matches "Müller" and "Müllerstraße" but not "Herr
    ''' Müller".
    ''' </summary>
    Public Shared Function IsSearchTextContains(Text As String, SearchString As String, Optional IsEndOpen As Boolean = True) As Boolean

        Dim retValue As Boolean = False

        If Not String.IsNullOrWhiteSpace(SearchString) AndAlso Not String.IsNullOrWhiteSpace(Text) Then

            If IsEndOpen AndAlso Not SearchString.EndsWith("*") Then SearchString += "*"

            Dim likePattern As String = ""

            SearchString = SearchString.Replace("%", "*")

            Dim SearchStrings() = SearchString.Split(New String() {"*"}, StringSplitOptions.RemoveEmptyEntries)

            For i As Integer = 0 To SearchStrings.Length - 1

                If i = 0 Then
                    If SearchString.StartsWith("*") Then likePattern += ".*"
                Else
                    likePattern += ".*"
                End If

                likePattern += Regex.Escape(SearchStrings(i))

            Next

            If SearchString.EndsWith("*") Then
                likePattern += ".*"
            End If

            ' This replacement runs after escaping, and Regex.Escape leaves "_" unchanged, so
            ' every underscore in the search becomes a one-character wildcard.
            likePattern = likePattern.Replace("_", ".")

            Dim m As Match = Regex.Match(Text, likePattern, RegexOptions.IgnoreCase)

            ' Regex.Match returns only the first match. A match that starts later in the text
            ' gives False, and so does a failed match, whose index 0 and length 0 never equal the
            ' length of non-blank text. Only a match spanning the whole text counts.
            If m.Index = 0 AndAlso m.Length = Text.Length Then
                retValue = True
            End If

        End If

        Return retValue

    End Function

    Public Shared Function replaceUmlauts(value As String) As String

        ' Turns German umlauts and ß into two-letter forms, maps é and è to e, and deletes
        ' apostrophes: "Großmüller's" becomes "Grossmuellers".
        Return value.Replace("ß", "ss").Replace("ä", "ae").Replace("Ä", "Ae").Replace("ö", "oe").Replace("Ö", "Oe").Replace("ü", "ue").Replace("Ü", "Ue").Replace("'", "").Replace("é", "e").Replace("è", "e")

    End Function

End Class
Namespace Extension
    ''' <summary>
    ''' Extension wrappers that forward to CsFunction, so GetHookup and CalculateAgreementBilling
    ''' can be called directly on iHookupNumbers and iAgreementBilling values.
    ''' </summary>
    Public Module CsFunctionExtension
        <Extension()>
        Public Function GetHookup(HookUpNumbers As iHookupNumbers) As String
            Return CsFunction.GetHookup(HookUpNumbers)
        End Function

        <Extension()>
        Public Sub CalculateAgreementBilling(ByRef Agreement As iAgreementBilling, Optional ByRef retEx As Exception = Nothing)

            CsFunction.CalculateAgreementBilling(Agreement, retEx)

        End Sub

    End Module
End Namespace
