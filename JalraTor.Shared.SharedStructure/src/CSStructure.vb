' Builds SQL condition fragments from search-box selections, and holds data classes for a
' document-import table and for a generated phone configuration text. The search helpers take a
' field name, a selected flag, a negation flag and a selection string in which each value is
' closed by ';'. They return a parenthesized condition, or an empty string when nothing applies.
' Values become SQL literals with single quotes doubled, while field and table names are inserted
' exactly as given. The configuration classes each render their own text block in ToString, and
' clsFanvilConfig joins the module blocks in a fixed order between a header line and an end
' marker.
Imports System.Globalization
Imports System.Net
Imports System.Text


Partial Public Class CSStructure

#Region "Public Functions"

    ''' <summary>
    ''' Turns the selection into a condition on tmpField, or returns an empty string when
    ''' tmpSelected is False. The string is split on ';' and the loop stops one short of the upper
    ''' bound, so the text after the last ';' is never used: "A;B;" yields A and B, while "A;B"
    ''' yields only A. Each value is quoted with embedded single quotes doubled.
    ''' </summary>
    Public Shared Function getSQLSearchBoxSelectString(tmpField As String, tmpSelected As Boolean, tmpNegativedSelection As Boolean, tmpSelectionString As String) As String

        ' The function name serves as the return variable; it starts empty so every path returns a
        ' string.
        getSQLSearchBoxSelectString = ""
        If Not tmpSelected Then

            getSQLSearchBoxSelectString = ""
        Else

            ' An empty selection string splits into one empty element, so the loops below then run
            ' zero times.
            Dim tmpArray As String() = tmpSelectionString.Split(";")

            ' Negated form: every value must differ from the field, and a NULL field also passes,
            ' because in SQL a comparison with NULL is never true and would otherwise drop such
            ' rows.
            If tmpNegativedSelection Then
                getSQLSearchBoxSelectString = getSQLSearchBoxSelectString & "( "
                For i As Long = 0 To tmpArray.GetUpperBound(0) - 1

                    ' With "A;B;" the finished text is "( ( F <> 'A' OR F  IS NULL ) AND ( F <>
                    ' 'B' OR F  IS NULL )  )".
                    getSQLSearchBoxSelectString = getSQLSearchBoxSelectString & "( " & tmpField & " <> '" & tmpArray(i).Replace("'", "''") & "' " & "OR " & tmpField & "  IS NULL ) AND "
                Next
                ' A trailing "AND " exists only when at least one value was written; Mid with
                ' length minus 4 cuts it off before the group is closed.
                If getSQLSearchBoxSelectString.EndsWith("AND ") Then
                    getSQLSearchBoxSelectString = Mid(getSQLSearchBoxSelectString, 1, getSQLSearchBoxSelectString.Length - 4)

                    getSQLSearchBoxSelectString = getSQLSearchBoxSelectString & " )"
                Else
                    ' With no values the negated filter is dropped and an empty string is
                    ' returned.
                    getSQLSearchBoxSelectString = ""
                End If

            Else
                ' Positive form: values are joined with OR, so "A;B;" gives "( F = 'A' OR F = 'B'
                ' ) ".
                getSQLSearchBoxSelectString = getSQLSearchBoxSelectString & "( "
                For i As Long = 0 To tmpArray.GetUpperBound(0) - 1

                    getSQLSearchBoxSelectString = getSQLSearchBoxSelectString & tmpField & " = '" & tmpArray(i).Replace("'", "''") & "' " & "OR "
                Next
                If getSQLSearchBoxSelectString.EndsWith("OR ") Then
                    ' Cuts the trailing "OR " (3 characters) before closing the group.
                    getSQLSearchBoxSelectString = Mid(getSQLSearchBoxSelectString, 1, getSQLSearchBoxSelectString.Length - 3)
                    getSQLSearchBoxSelectString = getSQLSearchBoxSelectString & " ) "
                ElseIf getSQLSearchBoxSelectString.EndsWith("AND ") Then
                    getSQLSearchBoxSelectString = Mid(getSQLSearchBoxSelectString, 1, getSQLSearchBoxSelectString.Length - 4)
                    getSQLSearchBoxSelectString = getSQLSearchBoxSelectString & " ) "
                Else
                    ' When no value was written the text is still "( ", so neither ending matches,
                    ' and the condition falls back to rows where the field is NULL.
                    getSQLSearchBoxSelectString = "( " & tmpField & " IS NULL ) "
                End If
            End If

        End If

    End Function

    ''' <summary>
    ''' Same rules as the overload above, but it compares only the first tmpPart characters of
    ''' tmpPartField through SQL Left. For example, tmpPart 2 and value "AB" give "Left(F,2) =
    ''' 'AB'". tmpPart is concatenated as its decimal text.
    ''' </summary>
    Public Shared Function getSQLSearchBoxSelectString(tmpPartField As String, tmpPart As Integer, tmpSelected As Boolean, tmpNegativedSelection As Boolean, tmpSelectionString As String) As String

        getSQLSearchBoxSelectString = ""
        If Not tmpSelected Then

            getSQLSearchBoxSelectString = ""
        Else

            ' Same ';'-terminated split; the element after the last ';' is skipped.
            Dim tmpArray As String() = tmpSelectionString.Split(";")

            If tmpNegativedSelection Then
                getSQLSearchBoxSelectString = getSQLSearchBoxSelectString & "( "
                For i As Long = 0 To tmpArray.GetUpperBound(0) - 1

                    ' Rows whose Left(...) is NULL also pass the negated test, mirroring the IS
                    ' NULL branch of the field overload.
                    getSQLSearchBoxSelectString = getSQLSearchBoxSelectString & "( Left(" & tmpPartField & "," & tmpPart & ") <> '" & tmpArray(i).Replace("'", "''") & "' " & "OR Left(" & tmpPartField & "," & tmpPart & ") IS NULL ) AND "
                Next
                If getSQLSearchBoxSelectString.EndsWith("AND ") Then
                    getSQLSearchBoxSelectString = Mid(getSQLSearchBoxSelectString, 1, getSQLSearchBoxSelectString.Length - 4)

                    getSQLSearchBoxSelectString = getSQLSearchBoxSelectString & " )"
                Else
                    ' No values: the negated filter is dropped.
                    getSQLSearchBoxSelectString = ""
                End If

            Else
                getSQLSearchBoxSelectString = getSQLSearchBoxSelectString & "( "
                For i As Long = 0 To tmpArray.GetUpperBound(0) - 1

                    ' Values are joined with OR, for example "( Left(F,2) = 'AB' OR Left(F,2) =
                    ' 'CD'  ) ".
                    getSQLSearchBoxSelectString = getSQLSearchBoxSelectString & "Left(" & tmpPartField & "," & tmpPart & ") = '" & tmpArray(i).Replace("'", "''") & "' " & "OR "
                Next
                If getSQLSearchBoxSelectString.EndsWith("OR ") Then
                    getSQLSearchBoxSelectString = Mid(getSQLSearchBoxSelectString, 1, getSQLSearchBoxSelectString.Length - 3)
                    getSQLSearchBoxSelectString = getSQLSearchBoxSelectString & " ) "
                ElseIf getSQLSearchBoxSelectString.EndsWith("AND ") Then
                    getSQLSearchBoxSelectString = Mid(getSQLSearchBoxSelectString, 1, getSQLSearchBoxSelectString.Length - 4)
                    getSQLSearchBoxSelectString = getSQLSearchBoxSelectString & " ) "
                Else
                    ' An empty selection falls back to rows whose prefix is NULL.
                    getSQLSearchBoxSelectString = "( Left(" & tmpPartField & "," & tmpPart & ") IS NULL ) "
                End If
            End If

        End If

    End Function

    ''' <summary>
    ''' Builds a condition that tests a row against linked rows in tmpRelationSubTable.
    ''' tmpRelationField is matched to tmpRelationSubField, and tmpField holds the selected values;
    ''' only sub rows whose LoeschDat is NULL count. Operator_Enum.OR means the row must match any
    ''' of the values, and any other member means every value must hold. Values pass through
    ''' getSqlSubSelectValue, so numbers are written unquoted.
    ''' </summary>
    Public Shared Function getSQLSearchBoxSubSelectString(tmpField As String, tmpRelationField As String, tmpRelationSubTable As String,
                                                          tmpRelationSubField As String, tmpSelected As Boolean,
                                                          tmpNegativedSelection As Boolean, tmpOperatorEnum As Operator_Enum,
                                                          tmpSelectionString As String) As String
        getSQLSearchBoxSubSelectString = ""
        If Not tmpSelected Then

            getSQLSearchBoxSubSelectString = ""
        Else

            ' Same ';'-terminated rule as getSQLSearchBoxSelectString: the element after the last
            ' ';' is skipped.
            Dim tmpArray As String() = tmpSelectionString.Split(";")
            Select Case tmpOperatorEnum

                Case Operator_Enum.OR
                    ' OR and negated: each value adds a correlated COUNT that must be zero, joined
                    ' by AND, so a row passes only when it is linked to none of the values.
                    If tmpNegativedSelection Then

                        getSQLSearchBoxSubSelectString = "( "

                        For i As Long = 0 To tmpArray.GetUpperBound(0) - 1
                            ' The COUNT sub-select is correlated through tmpRelationField =
                            ' tmpRelationSubField, so it counts only the sub rows belonging to the
                            ' current outer row.
                            getSQLSearchBoxSubSelectString = getSQLSearchBoxSubSelectString & "( 0 >= ( SELECT COUNT(" & tmpRelationSubField & ") FROM " & tmpRelationSubTable & " WHERE " & tmpRelationSubTable & ".LoeschDat IS NULL AND " & tmpRelationField & " = " & tmpRelationSubField & " AND " & tmpField & " = " & getSqlSubSelectValue(tmpArray(i)) & " ) ) AND "
                        Next
                        If getSQLSearchBoxSubSelectString.EndsWith("AND ") Then
                            getSQLSearchBoxSubSelectString = Mid(getSQLSearchBoxSubSelectString, 1, getSQLSearchBoxSubSelectString.Length - 4)
                            getSQLSearchBoxSubSelectString = getSQLSearchBoxSubSelectString & " ) "
                        Else
                            ' No values: the negated filter is dropped and an empty string is
                            ' returned.
                            getSQLSearchBoxSubSelectString = ""
                        End If
                    Else
                        ' OR and positive: one sub-select collects the sub rows carrying any of
                        ' the values, and the row passes when tmpRelationField equals one of them.
                        ' Values 1;2; end the text with "( F = 1 OR F = 2  ) ) ) ".
                        getSQLSearchBoxSubSelectString = "( " & tmpRelationField & " = ANY ( SELECT " & tmpRelationSubField & " FROM " & tmpRelationSubTable & " WHERE " & tmpRelationSubTable & ".LoeschDat IS NULL AND ( "
                        For i As Long = 0 To tmpArray.GetUpperBound(0) - 1
                            getSQLSearchBoxSubSelectString = getSQLSearchBoxSubSelectString & tmpField & " = " & getSqlSubSelectValue(tmpArray(i)) & " OR "
                        Next

                        If getSQLSearchBoxSubSelectString.EndsWith("OR ") Then
                            getSQLSearchBoxSubSelectString = Mid(getSQLSearchBoxSubSelectString, 1, getSQLSearchBoxSubSelectString.Length - 3)

                            ' Closes the value group, the sub-select and the outer group, hence " ) ) ) ".
                            getSQLSearchBoxSubSelectString = getSQLSearchBoxSubSelectString & " ) ) ) "
                        Else
                            ' No values: the text ends with "( ", not "OR ", so the whole clause
                            ' becomes a "<> ANY" test against all rows whose LoeschDat is NULL. In
                            ' SQL, x <> ANY (...) is true when at least one returned value differs
                            ' from x, and false when the sub-select returns no rows.
                            getSQLSearchBoxSubSelectString = "( " & tmpRelationField & " <> ANY ( SELECT " & tmpRelationSubField & " FROM " & tmpRelationSubTable & " WHERE " & tmpRelationSubTable & ".LoeschDat IS NULL ) ) "

                        End If
                    End If

                ' Any other operator: negated tests are joined by OR, so a row passes when at
                ' least one value is not linked. Positive tests are joined by AND, so the row must
                ' be linked to each value through its own sub-select.
                Case Else
                    getSQLSearchBoxSubSelectString = "( "
                    For i As Long = 0 To tmpArray.GetUpperBound(0) - 1
                        If tmpNegativedSelection Then
                            ' COUNT returns exactly one row, so "0 >= ANY (COUNT ...)" holds only
                            ' when that count is zero.
                            getSQLSearchBoxSubSelectString = getSQLSearchBoxSubSelectString & "( 0 >= ANY ( SELECT COUNT(" & tmpRelationSubField & ") FROM " & tmpRelationSubTable & " WHERE " & tmpRelationSubTable & ".LoeschDat IS NULL AND " & tmpRelationField & " = " & tmpRelationSubField & " AND " & tmpField & " = " & getSqlSubSelectValue(tmpArray(i)) & " ) ) OR "

                        Else
                            ' Values 1;2; give two "R = ANY ( ... AND F = n )" sub-selects joined
                            ' by AND inside one group.
                            getSQLSearchBoxSubSelectString = getSQLSearchBoxSubSelectString & tmpRelationField & " = ANY ( SELECT " & tmpRelationSubField & " FROM " & tmpRelationSubTable & " WHERE " & tmpRelationSubTable & ".LoeschDat IS NULL AND " & tmpField & " = " & getSqlSubSelectValue(tmpArray(i)) & " ) AND "

                        End If
                    Next

                    ' The trailing joiner depends on the branch taken: "OR " (3 characters) after
                    ' negated tests, "AND " (4 characters) after positive ones. Either is cut
                    ' before the group is closed.
                    If getSQLSearchBoxSubSelectString.EndsWith("OR ") Then

                        getSQLSearchBoxSubSelectString = Mid(getSQLSearchBoxSubSelectString, 1, getSQLSearchBoxSubSelectString.Length - 3)
                        getSQLSearchBoxSubSelectString = getSQLSearchBoxSubSelectString & " ) "
                    ElseIf getSQLSearchBoxSubSelectString.EndsWith("AND ") Then

                        getSQLSearchBoxSubSelectString = Mid(getSQLSearchBoxSubSelectString, 1, getSQLSearchBoxSubSelectString.Length - 4)
                        getSQLSearchBoxSubSelectString = getSQLSearchBoxSubSelectString & " ) "
                    Else
                        ' No values: the text is still "( ", so the same "<> ANY" fallback as in
                        ' the OR branch is used.
                        getSQLSearchBoxSubSelectString = "( " & tmpRelationField & " <> ANY ( SELECT " & tmpRelationSubField & " FROM " & tmpRelationSubTable & " WHERE " & tmpRelationSubTable & ".LoeschDat IS NULL ) ) "

                    End If
            End Select

        End If

    End Function

    ''' <summary>
    ''' Writes a selection value as a SQL literal. Text that parses as a decimal under the invariant
    ''' culture is emitted unquoted; NumberStyles.Number allows surrounding whitespace, a sign, '.'
    ''' decimals and ',' thousands separators. Otherwise the untrimmed text is quoted with single
    ''' quotes doubled. For example, " 1,250.5 " becomes 1250.5 and "it's" becomes 'it''s'.
    ''' </summary>
    Private Shared Function getSqlSubSelectValue(value As String) As String
        Dim number As Decimal
        If Decimal.TryParse(value.Trim(), NumberStyles.Number, CultureInfo.InvariantCulture, number) Then
            ' Invariant formatting keeps '.' as the decimal separator whatever the current culture
            ' is. The decimal keeps the scale it was parsed with, so "2.50" stays 2.50.
            Return number.ToString(CultureInfo.InvariantCulture)
        End If
        Return "'" & value.Replace("'", "''") & "'"
    End Function

    ''' <summary>
    ''' Builds four separate conditions, one per reminder kind, each testing whether the matching
    ''' SubWv key column is NULL. All four strings are set on every path. A kind not named in the
    ''' selection keeps an empty string, as do all four when tmpSelected is False or the selection
    ''' is blank.
    ''' </summary>
    Public Shared Function getSQLSearchBoxSelectStringReminderIdentifier(tmpSelected As Boolean, tmpNegativedSelection As Boolean, tmpSelectionString As String) As clsSqlSearchReminderIdentifier

        getSQLSearchBoxSelectStringReminderIdentifier = New clsSqlSearchReminderIdentifier
        With getSQLSearchBoxSelectStringReminderIdentifier
            .SqlSearchReminderEvent = ""
            .SqlSearchReminderCommercialAgency = ""
            .SqlSearchReminderBilling = ""
            .SqlSearchReminderOrdering = ""

            If tmpSelected Then
                ' A blank or whitespace-only selection adds nothing, so all four conditions stay
                ' empty.
                If tmpSelectionString.Trim = "" Then

                Else
                    ' Same ';'-terminated rule as above: the element after the last ';' is
                    ' skipped.
                    Dim tmpArray As String() = tmpSelectionString.Split(";")
                    ' Negated: a selected kind requires its key column to be NULL. For example,
                    ' the Event_ForBox value yields "( SubWv.SubWv_EIdKey IS NULL ) " in
                    ' SqlSearchReminderEvent.
                    If tmpNegativedSelection Then
                        For i As Long = 0 To tmpArray.GetUpperBound(0) - 1
                            ' Each element is compared with the four enumReminderIdentifierTypes
                            ' box members; elements matching none are ignored.
                            Select Case tmpArray(i)
                                Case Enums.enumReminderIdentifierTypes.Event_ForBox
                                    .SqlSearchReminderEvent = .SqlSearchReminderEvent & "( SubWv.SubWv_EIdKey IS NULL ) "
                                Case Enums.enumReminderIdentifierTypes.CommercialAgency_ForBox
                                    .SqlSearchReminderCommercialAgency = .SqlSearchReminderCommercialAgency & "( SubWv.SubWv_HvIdKey IS NULL ) "
                                Case Enums.enumReminderIdentifierTypes.Billing_ForBox
                                    .SqlSearchReminderBilling = .SqlSearchReminderBilling & "( SubWv.SubWv_FktIdKey IS NULL ) "
                                Case Enums.enumReminderIdentifierTypes.Ordering_ForBox
                                    .SqlSearchReminderOrdering = .SqlSearchReminderOrdering & "( SubWv.SubWv_BstIdKey IS NULL ) "
                            End Select
                        Next

                    Else
                        ' Positive: a selected kind requires its key column to be non-NULL,
                        ' written as "( NOT ... IS NULL ) ".
                        For i As Long = 0 To tmpArray.GetUpperBound(0) - 1
                            Select Case tmpArray(i)
                                Case Enums.enumReminderIdentifierTypes.Event_ForBox
                                    .SqlSearchReminderEvent = .SqlSearchReminderEvent & "( NOT SubWv.SubWv_EIdKey IS NULL ) "
                                Case Enums.enumReminderIdentifierTypes.CommercialAgency_ForBox
                                    .SqlSearchReminderCommercialAgency = .SqlSearchReminderCommercialAgency & "( NOT SubWv.SubWv_HvIdKey IS NULL ) "
                                Case Enums.enumReminderIdentifierTypes.Billing_ForBox
                                    .SqlSearchReminderBilling = .SqlSearchReminderBilling & "( NOT SubWv.SubWv_FktIdKey IS NULL ) "
                                Case Enums.enumReminderIdentifierTypes.Ordering_ForBox
                                    .SqlSearchReminderOrdering = .SqlSearchReminderOrdering & "( NOT SubWv.SubWv_BstIdKey IS NULL ) "
                            End Select
                        Next

                    End If
                End If


            End If
        End With
    End Function
    ''' <summary>
    ''' Klont die Items der List
    ''' </summary>
    Public Shared Function CloneList(Of T)(list As IEnumerable(Of T)) As IEnumerable(Of T)
        ' Returns Nothing, not an empty list, when the input is Nothing. Otherwise it returns a
        ' new List with one entry per input item, in the same order.
        Dim clonedList As List(Of T) = Nothing

        If (list IsNot Nothing) Then

            clonedList = New List(Of T)()

            ' Items are taken as Object so the ICloneable test works for any T.
            For Each itm As Object In list
                If (itm IsNot Nothing AndAlso TypeOf (itm) Is ICloneable) Then
                    Dim clonedItem = DirectCast(itm, ICloneable)
                    ' How deep the copy goes is decided by each item type's own Clone.
                    clonedList.Add(clonedItem.Clone())
                Else
                    ' Items that are not ICloneable, including Nothing entries, are added as the
                    ' same reference.
                    clonedList.Add(itm)
                End If
            Next

        End If

        Return clonedList
    End Function

    ''' <summary>
    ''' Holds one row of the ZW_BelegImport table: document data plus a set of Server_ prefixed
    ''' fields. TableName and PrimaryFieldName expose the table through iTableSettings.
    ''' getSqlFieldsString lists its columns for SELECT statements, and Clone produces a
    ''' field-by-field copy.
    ''' </summary>
    Public Class clsIntermediateTable_DocumentImport
        Implements ICloneable
        Implements iTableSettings


        ''' <summary>
        ''' IdKey and the other Long key fields start at -1 until assigned; Server_ArtIdKey instead
        ''' uses Nothing for "no value".
        ''' </summary>
        Property IdKey As Long = -1L

        Public MainIdKey_Distributor As Long = -1L
        Public Distributor As String = ""

        Public DocumentNote As String = ""

        ''' <summary>
        ''' Each clsCSDate field gets its own instance at construction, so it is not Nothing and
        ''' Clone can call its Clone without a check.
        ''' </summary>
        Public clsCSDate_DocumentDate As New clsCSDate

        Public DistributorCustomerNumber As String = ""
        Public DocumentNumber As String = ""

        Public Sales As Decimal
        Public Provision As Decimal
        Public ProcessNumber As String = ""
        Public ArticleCode As String = ""
        Public IDNumber As String = ""
        Public Title As String = ""
        Public UVP As Decimal
        Public Allowance As Decimal
        Public Lot As Decimal

        Public Net As Decimal

        ''' <summary>
        ''' Enthält die Summe aus Lot*Net
        ''' </summary>
        Public NetSum As Decimal

        Public Correction As Boolean = False
        Public clsCSDate_PaymentDestination As New clsCSDate
        Public SalesTax As Decimal


        Public Server_MainIdKey_Customer As Long = -1L

        Public Server_MainIdKey_Distributor As Long = -1L


        Public Server_DocumentNoteIdKey As Long = -1L


        ''' <summary>
        ''' Enumstatus des Imports
        ''' </summary>
        Public Server_enumAutoImportState As enumAutoImportState = enumAutoImportState.None

        Public Server_clsCSDate_Processed As New clsCSDate
        ''' <summary>
        ''' Info
        ''' </summary>
        Public Server_Info As String = ""

        ''' <summary>
        ''' Wird ein passender Artikelkey in der Datenbank benötigt?
        ''' </summary>
        Public Server_ArtIdKey As Long? = Nothing

        Public Status As enumStatus
        ''' <summary>
        ''' Starts as Nothing; Clone copies it only when set.
        ''' </summary>
        Public clsSaveInfo As clsSaveInfo


        ''' <summary>
        ''' Copies every field into a new instance. Strings and numbers are assigned directly, and
        ''' the three clsCSDate fields and clsSaveInfo go through their own Clone. A field added to
        ''' the class must also be added here, or clones will carry its default value.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim retClsIntermediateTable_DocumentImport As New clsIntermediateTable_DocumentImport

            retClsIntermediateTable_DocumentImport.IdKey = Me.IdKey

            retClsIntermediateTable_DocumentImport.MainIdKey_Distributor = Me.MainIdKey_Distributor
            retClsIntermediateTable_DocumentImport.Distributor = Me.Distributor

            retClsIntermediateTable_DocumentImport.DocumentNote = Me.DocumentNote
            retClsIntermediateTable_DocumentImport.clsCSDate_DocumentDate = Me.clsCSDate_DocumentDate.Clone

            retClsIntermediateTable_DocumentImport.DistributorCustomerNumber = Me.DistributorCustomerNumber
            retClsIntermediateTable_DocumentImport.DocumentNumber = Me.DocumentNumber

            retClsIntermediateTable_DocumentImport.Sales = Me.Sales
            retClsIntermediateTable_DocumentImport.Provision = Me.Provision
            retClsIntermediateTable_DocumentImport.ProcessNumber = Me.ProcessNumber
            retClsIntermediateTable_DocumentImport.ArticleCode = Me.ArticleCode
            retClsIntermediateTable_DocumentImport.IDNumber = Me.IDNumber
            retClsIntermediateTable_DocumentImport.Title = Me.Title
            retClsIntermediateTable_DocumentImport.UVP = Me.UVP
            retClsIntermediateTable_DocumentImport.Allowance = Me.Allowance
            retClsIntermediateTable_DocumentImport.Lot = Me.Lot
            retClsIntermediateTable_DocumentImport.Net = Me.Net
            retClsIntermediateTable_DocumentImport.NetSum = Me.NetSum
            retClsIntermediateTable_DocumentImport.Correction = Me.Correction
            retClsIntermediateTable_DocumentImport.clsCSDate_PaymentDestination = Me.clsCSDate_PaymentDestination.Clone
            retClsIntermediateTable_DocumentImport.SalesTax = Me.SalesTax


            retClsIntermediateTable_DocumentImport.Server_MainIdKey_Customer = Me.Server_MainIdKey_Customer
            retClsIntermediateTable_DocumentImport.Server_MainIdKey_Distributor = Me.Server_MainIdKey_Distributor
            retClsIntermediateTable_DocumentImport.Server_DocumentNoteIdKey = Me.Server_DocumentNoteIdKey
            retClsIntermediateTable_DocumentImport.Server_enumAutoImportState = Me.Server_enumAutoImportState
            retClsIntermediateTable_DocumentImport.Server_clsCSDate_Processed = Me.Server_clsCSDate_Processed.Clone
            retClsIntermediateTable_DocumentImport.Server_Info = Me.Server_Info
            ' The nullable key is copied as a value, Nothing included.
            retClsIntermediateTable_DocumentImport.Server_ArtIdKey = Me.Server_ArtIdKey

            retClsIntermediateTable_DocumentImport.Status = Me.Status
            retClsIntermediateTable_DocumentImport.clsSaveInfo = If(Me.clsSaveInfo IsNot Nothing, Me.clsSaveInfo.Clone, Nothing)

            Return retClsIntermediateTable_DocumentImport

        End Function

        ''' <summary>
        ''' Gibt tabellenfelder für Sql-Statements zurück
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String

            ' Every column is qualified with prefix and aliased as "[prefix.column]", so columns
            ' from this table keep distinct names in a joined result. For example, prefix "z"
            ' gives "z.ZW_BelImp_IdKey AS [z.ZW_BelImp_IdKey], ". The returned text ends with ",
            ' ", so the caller has to follow it with another column or trim it.
            Dim sSql As New StringBuilder

            sSql.Append(prefix & ".ZW_BelImp_IdKey AS [" & prefix & ".ZW_BelImp_IdKey], ")
            sSql.Append(prefix & ".ZW_BelImp_HptIdKey_Lf AS [" & prefix & ".ZW_BelImp_HptIdKey_Lf], ")
            sSql.Append(prefix & ".ZW_BelImp_Lieferant AS [" & prefix & ".ZW_BelImp_Lieferant], ")
            sSql.Append(prefix & ".ZW_BelImp_Merkmal AS [" & prefix & ".ZW_BelImp_Merkmal], ")
            sSql.Append(prefix & ".ZW_BelImp_Datum AS [" & prefix & ".ZW_BelImp_Datum], ")
            sSql.Append(prefix & ".ZW_BelImp_LfKdNr AS [" & prefix & ".ZW_BelImp_LfKdNr], ")
            sSql.Append(prefix & ".ZW_BelImp_RgNr AS [" & prefix & ".ZW_BelImp_RgNr], ")
            sSql.Append(prefix & ".ZW_BelImp_Umsatz AS [" & prefix & ".ZW_BelImp_Umsatz], ")
            sSql.Append(prefix & ".ZW_BelImp_ProvisionSum AS [" & prefix & ".ZW_BelImp_ProvisionSum], ")
            sSql.Append(prefix & ".ZW_BelImp_Vorgangsnummer AS [" & prefix & ".ZW_BelImp_Vorgangsnummer], ")
            sSql.Append(prefix & ".ZW_BelImp_ArtikelCode AS [" & prefix & ".ZW_BelImp_ArtikelCode], ")
            sSql.Append(prefix & ".ZW_BelImp_IDNumber AS [" & prefix & ".ZW_BelImp_IDNumber], ")
            sSql.Append(prefix & ".ZW_BelImp_Titel AS [" & prefix & ".ZW_BelImp_Titel], ")
            sSql.Append(prefix & ".ZW_BelImp_Rabatt AS [" & prefix & ".ZW_BelImp_Rabatt], ")
            sSql.Append(prefix & ".ZW_BelImp_Menge AS [" & prefix & ".ZW_BelImp_Menge], ")
            sSql.Append(prefix & ".ZW_BelImp_Netto AS [" & prefix & ".ZW_BelImp_Netto], ")
            sSql.Append(prefix & ".ZW_BelImp_NettoSumme AS [" & prefix & ".ZW_BelImp_NettoSumme], ")
            sSql.Append(prefix & ".ZW_BelImp_Korrektur AS [" & prefix & ".ZW_BelImp_Korrektur], ")
            sSql.Append(prefix & ".ZW_BelImp_MwStSatz AS [" & prefix & ".ZW_BelImp_MwStSatz], ")
            sSql.Append(prefix & ".ZW_BelImp_Zahlungsziel AS [" & prefix & ".ZW_BelImp_Zahlungsziel], ")
            sSql.Append(prefix & ".ZW_BelImp_SVR_HptIdKey_Kd AS [" & prefix & ".ZW_BelImp_SVR_HptIdKey_Kd], ")
            sSql.Append(prefix & ".ZW_BelImp_SVR_HptIdKey_Lf AS [" & prefix & ".ZW_BelImp_SVR_HptIdKey_Lf], ")
            sSql.Append(prefix & ".ZW_BelImp_SVR_MrkIdKey AS [" & prefix & ".ZW_BelImp_SVR_MrkIdKey], ")
            sSql.Append(prefix & ".ZW_BelImp_SVR_Status AS [" & prefix & ".ZW_BelImp_SVR_Status], ")
            sSql.Append(prefix & ".ZW_BelImp_SVR_BearbeitetAm AS [" & prefix & ".ZW_BelImp_SVR_BearbeitetAm], ")
            sSql.Append(prefix & ".ZW_BelImp_SVR_Info AS [" & prefix & ".ZW_BelImp_SVR_Info], ")
            sSql.Append(prefix & ".ZW_BelImp_SVR_ArtIdKey AS [" & prefix & ".ZW_BelImp_SVR_ArtIdKey], ")

            Return sSql.ToString
        End Function

        ''' <summary>
        ''' Constant table name used through iTableSettings; the columns listed by
        ''' getSqlFieldsString belong to it.
        ''' </summary>
        Public ReadOnly Property TableName As String Implements iTableSettings.TableName
            Get
                Return "ZW_BelegImport"
            End Get
        End Property

        Public ReadOnly Property PrimaryFieldName As String Implements iTableSettings.PrimaryFieldName
            Get
                ' Also the first column in getSqlFieldsString.
                Return "ZW_BelImp_IdKey"
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Assembles a full configuration text from one object per module, each rendering its own
    ''' section in ToString. _OnlyFunctionKeys switches the output to the function-key part of the
    ''' phone module alone.
    ''' </summary>
    Public Class clsFanvilConfig
        Implements ICloneable
        Private _GlobalConf As CSStructure.clsGlobalConfigModule
        Private _TeleConf As CSStructure.clsTeleConfigModule
        Private _DSPConf As CSStructure.clsDspConfigModule
        Private _SIPConf As CSStructure.clsSipConfigModule
        Private _MCastConf As CSStructure.clsMCastConfigModule
        Private _PPPoEConf As CSStructure.clsPPPoEConfigModule
        Private _MMIConf As CSStructure.clsMMIConfigModule
        Private _QOSConf As CSStructure.clsQOSConfigModule
        Private _DebugConf As CSStructure.clsDebugConfigModule
        Private _AAAConf As CSStructure.clsAAAConfigModule
        Private _AccessConf As CSStructure.clsAccessConfigModule
        Private _PhoneConf As CSStructure.clsPhoneConfigModule
        Private _ScreenKeyConf As CSStructure.clsScreenKeyConfigModule
        Private _SIPHotSpotConf As CSStructure.clsSipHotspotConfigModule
        Private _RecordConf As CSStructure.clsRecordConfigModule
        Private _AutoUpdateConf As CSStructure.clsAutoUpdateConfigModule
        Private _VPNConf As CSStructure.clsVPNConfigModule
        Private _Dot1xConf As CSStructure.clsDot1xConfigModule
        Private _Tr69Conf As clsTr69ConfigModule
        Private _OnlyFunctionKeys As Boolean

        ''' <summary>
        ''' ClientAddress goes to the global module, the SIP lines and STUN settings to the SIP
        ''' module, ServerAddress to the AAA module, and the function keys to the phone module. The
        ''' other modules are built with their own defaults.
        ''' </summary>
        Sub New(SipLineList As List(Of CSStructure.clsSipLineConfig), FunctionKeyList As List(Of CSStructure.clsFunctionKeyConfig),
                OnlyFunctionKeys As Boolean, ServerAddress As String, StunServerAdress As String, StunServerPort As Integer, ClientAddress As String, ProvisioningServerPort As Integer, Optional ProvisioningServerAddress As String = "")
            _GlobalConf = New CSStructure.clsGlobalConfigModule(ClientAddress)
            _TeleConf = New CSStructure.clsTeleConfigModule()
            _DSPConf = New CSStructure.clsDspConfigModule()
            _SIPConf = New CSStructure.clsSipConfigModule(SipLineList, StunServerAdress, StunServerPort)
            _MCastConf = New CSStructure.clsMCastConfigModule()
            _PPPoEConf = New CSStructure.clsPPPoEConfigModule()
            _MMIConf = New CSStructure.clsMMIConfigModule()
            _QOSConf = New CSStructure.clsQOSConfigModule()
            _DebugConf = New CSStructure.clsDebugConfigModule()
            _AAAConf = New CSStructure.clsAAAConfigModule(ServerAddress)
            _AccessConf = New CSStructure.clsAccessConfigModule()
            _PhoneConf = New CSStructure.clsPhoneConfigModule(FunctionKeyList)
            _ScreenKeyConf = New CSStructure.clsScreenKeyConfigModule()
            _SIPHotSpotConf = New CSStructure.clsSipHotspotConfigModule()
            _RecordConf = New CSStructure.clsRecordConfigModule()
            ' The auto-update module uses ProvisioningServerAddress when it is non-empty, and
            ' ServerAddress when it is "" or omitted, with ProvisioningServerPort in both cases.
            If Not String.IsNullOrEmpty(ProvisioningServerAddress) Then
                _AutoUpdateConf = New CSStructure.clsAutoUpdateConfigModule(ProvisioningServerAddress, ProvisioningServerPort)
            Else
                _AutoUpdateConf = New CSStructure.clsAutoUpdateConfigModule(ServerAddress, ProvisioningServerPort)
            End If
            _VPNConf = New CSStructure.clsVPNConfigModule()
            _Dot1xConf = New CSStructure.clsDot1xConfigModule()
            _Tr69Conf = New clsTr69ConfigModule
            _OnlyFunctionKeys = OnlyFunctionKeys
        End Sub

        ''' <summary>
        ''' Output is the header line, an empty line, then each module section followed by CRLF,
        ''' then the end marker with no trailing line break. No separator is appended after the Tr69
        ''' section. The order of the Append calls is the order of the sections in the output.
        ''' </summary>
        Public Overrides Function ToString() As String
            Dim ConfigFile As New System.Text.StringBuilder()
            ConfigFile.AppendLine("<<VOIP CONFIG FILE>>Version:2.0002 ")
            ConfigFile.Append((vbCr & vbLf))
            If Not _OnlyFunctionKeys Then
                ConfigFile.Append(_GlobalConf.ToString())
                ConfigFile.Append((vbCr & vbLf))
                ConfigFile.Append(_TeleConf.ToString())
                ConfigFile.Append((vbCr & vbLf))
                ConfigFile.Append(_DSPConf.ToString())
                ConfigFile.Append((vbCr & vbLf))
                ConfigFile.Append(_SIPConf.ToString())
                ConfigFile.Append((vbCr & vbLf))
                ConfigFile.Append(_MCastConf.ToString())
                ConfigFile.Append((vbCr & vbLf))
                ConfigFile.Append(_PPPoEConf.ToString())
                ConfigFile.Append((vbCr & vbLf))
                ConfigFile.Append(_MMIConf.ToString())
                ConfigFile.Append((vbCr & vbLf))
                ConfigFile.Append(_QOSConf.ToString())
                ConfigFile.Append((vbCr & vbLf))
                ConfigFile.Append(_DebugConf.ToString())
                ConfigFile.Append((vbCr & vbLf))
                ConfigFile.Append(_AAAConf.ToString())
                ConfigFile.Append((vbCr & vbLf))
                ConfigFile.Append(_AccessConf.ToString())
                ConfigFile.Append((vbCr & vbLf))
                ConfigFile.Append(_PhoneConf.ToString())
                ConfigFile.Append((vbCr & vbLf))
                ConfigFile.Append(_ScreenKeyConf.ToString())
                ConfigFile.Append((vbCr & vbLf))
                ConfigFile.Append(_SIPHotSpotConf.ToString())
                ConfigFile.Append((vbCr & vbLf))
                ConfigFile.Append(_RecordConf.ToString())
                ConfigFile.Append((vbCr & vbLf))
                ConfigFile.Append(_AutoUpdateConf.ToString())
                ConfigFile.Append((vbCr & vbLf))
                ConfigFile.Append(_VPNConf.ToString())
                ConfigFile.Append((vbCr & vbLf))
                ConfigFile.Append(_Dot1xConf.ToString())
                ConfigFile.Append((vbCr & vbLf))
                ConfigFile.Append(_Tr69Conf.ToString())
            Else
                ' Function-key mode writes only the phone module's FunctionKeys text between the
                ' header and the end marker.
                ConfigFile.Append(_PhoneConf.FunctionKeys())
            End If
            ConfigFile.Append("<<END OF FILE>>")
            Return ConfigFile.ToString()
        End Function

        Public Function Clone() As Object Implements ICloneable.Clone
            ' MemberwiseClone is shallow: the clone shares every module object with the original,
            ' so changing a module through one affects the other.
            Return MemberwiseClone()
        End Function


    End Class

    ''' <summary>
    ''' Holds one XML phone book entry and writes it as six numbered "key:value" lines.
    ''' </summary>
    Public Class clsXmlPhoneBookConfig
        Implements ICloneable
        Public XMLPBookName As String
        Public XMLPBookAddr As String
        Public XMLPBookAuth As String
        Public XMLPBookPolicy As Integer
        Public XMLPBookSipline As Integer
        Public XMLPBookBindLine As Integer

        Sub New(BookName As String, BookAddress As String, BookAuth As String, Policy As Integer, SIPLine As Integer, BindLine As Integer)
            XMLPBookName = ""
            XMLPBookAddr = ""
            XMLPBookAuth = ""
            XMLPBookPolicy = 0
            XMLPBookSipline = 0
            XMLPBookBindLine = 0

            Me.XMLPBookName = BookName
            Me.XMLPBookAddr = BookAddress
            Me.XMLPBookAuth = BookAuth
            Me.XMLPBookPolicy = Policy
            Me.XMLPBookSipline = SIPLine
            Me.XMLPBookBindLine = BindLine
        End Sub

        ''' <summary>
        ''' Declared Overloads, not Overrides, so the parameterless ToString is still Object's.
        ''' position is the entry number placed in each key: position 2 gives "XML-PBook2 Name    :"
        ''' followed by the name, and integers are written as decimal text.
        ''' </summary>
        Public Overloads Function ToString(position As Integer) As String
            Dim text As New System.Text.StringBuilder()
            text.AppendLine("XML-PBook" & position & " Name    :" & XMLPBookName)
            text.AppendLine("XML-PBook" & position & " Addr    :" & XMLPBookAddr)
            text.AppendLine("XML-PBook" & position & " Auth    :" & XMLPBookAuth)
            text.AppendLine("XML-PBook" & position & " Policy  :" & XMLPBookPolicy)
            text.AppendLine("XML-PBook" & position & " Sipline :" & XMLPBookSipline)
            text.AppendLine("XML-PBook" & position & " BindLine:" & XMLPBookBindLine)
            Return text.ToString
        End Function

        Public Function Clone() As Object Implements ICloneable.Clone
            ' Shallow copy; all fields are strings or integers, so the copy shares nothing that
            ' can be changed in place.
            Return MemberwiseClone()
        End Function

    End Class

#Region "<VPN CONFIG MODULE>"
    ''' <summary>
    ''' Holds the VPN section of the configuration, with defaults set in the constructor, and writes
    ''' it as a "&lt;VPN CONFIG MODULE&gt;" block of label/value lines.
    ''' </summary>
    Public Class clsVPNConfigModule
        Implements ICloneable

        Public VPNmode As Integer
        Public L2TPLNSIP As String
        Public L2TPUserName As String
        Public L2TPPassword As String
        Public L2TPNegotiateDNS As Integer
        Public EnableVPNTunnel As Boolean
        Public VPNServerIP As IPAddress
        Public VPNServerPort As Integer
        Public ServerGroupID As String
        Public ServerAreaCode As Integer

        Sub New()
            VPNmode = 2
            L2TPLNSIP = ""
            L2TPUserName = ""
            L2TPPassword = ""
            L2TPNegotiateDNS = 1
            EnableVPNTunnel = False
            ' ToString calls VPNServerIP.ToString(), so this field must not be set to Nothing.
            VPNServerIP = IPAddress.Parse("0.0.0.0")
            VPNServerPort = 80
            ServerGroupID = "VPN"
            ServerAreaCode = 12345
        End Sub

        ''' <summary>
        ''' Labels are padded with spaces to a common width before each value.
        ''' </summary>
        Public Overrides Function ToString() As String
            Dim VPNConf As New System.Text.StringBuilder()
            VPNConf.AppendLine("<VPN CONFIG MODULE>")
            VPNConf.AppendLine("VPN mode           " & VPNmode)
            VPNConf.AppendLine("L2TP LNS IP        " & L2TPLNSIP)
            VPNConf.AppendLine("L2TP User Name     " & L2TPUserName)
            VPNConf.AppendLine("L2TP Password      " & L2TPPassword)
            VPNConf.AppendLine("L2TP Negotiate DNS " & L2TPNegotiateDNS)
            ' Convert.ToInt32 writes True as 1 and False as 0, whereas VB's own CInt(True) would
            ' give -1.
            VPNConf.AppendLine("Enable VPN Tunnel  " & Convert.ToInt32(EnableVPNTunnel))
            VPNConf.AppendLine("VPN Server IP      " & VPNServerIP.ToString())
            VPNConf.AppendLine("VPN Server Port    " & VPNServerPort)
            VPNConf.AppendLine("Server Group ID    " & ServerGroupID)
            VPNConf.AppendLine("Server Area Code   " & ServerAreaCode)
            Return VPNConf.ToString()
        End Function

        Public Function Clone() As Object Implements ICloneable.Clone
            ' Shallow copy: the clone shares the VPNServerIP object with the original.
            Return MemberwiseClone()
        End Function

    End Class
#End Region

    Partial Public Class clsTr69ConfigModule
        Implements ICloneable

    End Class
#End Region

End Class
