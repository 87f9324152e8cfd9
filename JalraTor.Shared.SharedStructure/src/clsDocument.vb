' Builds SQL text for reading rows of the C_Beleg table together with their ticket, main record,
' customer-additional data, shop-seen-by record, computer info and save info, and defines plain
' data holders for positions, position numbers, link entries, open commissions and article labels.
' getSqlBlockFieldsString produces the column list and getSqlBlockJoinString or
' getSqlBlockCompleteJoinString produces the matching LEFT JOINs, so a caller must pass the same
' prefix and the same flags to both, or column expressions will name aliases that were never
' joined. Columns are aliased as "[prefix.Column]" so each value can be read back by its qualified
' name. The correlated subqueries name the alias Bel directly, so they only resolve when the
' document table appears in the query under that alias. The Clone methods build a new instance and
' copy fields one by one.
Partial Public Class CSStructure
    Partial Public Class clsDocument
        Implements ICloneable
        Implements KanBan.iKanbanMainInfo

        ''' <summary>
        ''' Has no initializer, so it stays Nothing until a caller assigns it.
        ''' </summary>
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Returns one long comma-separated column list for the C_Beleg row under the alias prefix.
        ''' With prefix "Bel" the first entry is "Bel.Bel_IdKey AS [Bel.Bel_IdKey], ". Every entry
        ''' ends in ", ", including the last, so the result is meant to be followed by more column
        ''' expressions rather than used on its own.
        ''' </summary>
        Public Shared Function getSqlFieldsString(ByVal prefix As String) As String
            ' Appending to one StringBuilder keeps the long list from being rebuilt as a new
            ' string on every concatenation.
            Dim tmpString As New Text.StringBuilder


            'Beleg'
            tmpString.Append(prefix & ".Bel_IdKey AS [" & prefix & ".Bel_IdKey], ")
            tmpString.Append(prefix & ".Bel_HptIdKey AS [" & prefix & ".Bel_HptIdKey], ")

            tmpString.Append(prefix & ".Bel_GrundBelegArt AS [" & prefix & ".Bel_GrundBelegArt], ")
            tmpString.Append(prefix & ".Bel_BelegArt AS [" & prefix & ".Bel_BelegArt], ")
            tmpString.Append(prefix & ".Bel_BelegKeyPrefix AS [" & prefix & ".Bel_BelegKeyPrefix], ")
            tmpString.Append(prefix & ".Bel_BelegKey AS [" & prefix & ".Bel_BelegKey], ")
            tmpString.Append(prefix & ".Bel_BelegKeyShow AS [" & prefix & ".Bel_BelegKeyShow], ")
            tmpString.Append(prefix & ".Bel_BelegDat AS [" & prefix & ".Bel_BelegDat], ")
            tmpString.Append(prefix & ".Bel_ErstellDat AS [" & prefix & ".Bel_ErstellDat], ")
            tmpString.Append(prefix & ".Bel_BelegNr AS [" & prefix & ".Bel_BelegNr], ")
            tmpString.Append(prefix & ".Bel_VorgangNr AS [" & prefix & ".Bel_VorgangNr], ")
            tmpString.Append(prefix & ".Bel_BelegDatKd AS [" & prefix & ".Bel_BelegDatKd], ")
            tmpString.Append(prefix & ".Bel_BelegNrKd AS [" & prefix & ".Bel_BelegNrKd], ")
            tmpString.Append(prefix & ".Bel_KdZeichen AS [" & prefix & ".Bel_KdZeichen], ")

            ' These three columns and the fix-date flag below are read as separate values. The
            ' table column names and the alias names must stay spelled the same.
            tmpString.Append(prefix & ".Bel_LfWunschDat AS [" & prefix & ".Bel_LfWunschDat], ")
            tmpString.Append(prefix & ".Bel_LfWunschKW AS [" & prefix & ".Bel_LfWunschKW], ")
            tmpString.Append(prefix & ".Bel_LfWunschInfo AS [" & prefix & ".Bel_LfWunschInfo], ")

            tmpString.Append(prefix & ".Bel_LfWunschDatIstFixDat AS [" & prefix & ".Bel_LfWunschDatIstFixDat], ")

            tmpString.Append(prefix & ".Bel_VorausLfDat AS [" & prefix & ".Bel_VorausLfDat], ")
            tmpString.Append(prefix & ".Bel_VorausLfKW AS [" & prefix & ".Bel_VorausLfKW], ")
            tmpString.Append(prefix & ".Bel_VorausLfInfo AS [" & prefix & ".Bel_VorausLfInfo], ")
            tmpString.Append(prefix & ".Bel_SumBeleg AS [" & prefix & ".Bel_SumBeleg], ")
            tmpString.Append(prefix & ".Bel_SumNetto AS [" & prefix & ".Bel_SumNetto], ")
            tmpString.Append(prefix & ".Bel_SumPosition AS [" & prefix & ".Bel_SumPosition], ")
            tmpString.Append(prefix & ".Bel_SumArtikel AS [" & prefix & ".Bel_SumArtikel], ")
            tmpString.Append(prefix & ".Bel_SumRabatt AS [" & prefix & ".Bel_SumRabatt], ")
            tmpString.Append(prefix & ".Bel_SumRabatt2 AS [" & prefix & ".Bel_SumRabatt2], ")
            tmpString.Append(prefix & ".Bel_SumZuschlagSum AS [" & prefix & ".Bel_SumZuschlagSum], ")
            tmpString.Append(prefix & ".Bel_SumLizenzZuschlag AS [" & prefix & ".Bel_SumLizenzZuschlag], ")
            tmpString.Append(prefix & ".Bel_SumAgProvision AS [" & prefix & ".Bel_SumAgProvision], ")
            tmpString.Append(prefix & ".Bel_SumVtProvision AS [" & prefix & ".Bel_SumVtProvision], ")
            tmpString.Append(prefix & ".Bel_SumVt2Provision AS [" & prefix & ".Bel_SumVt2Provision], ")
            tmpString.Append(prefix & ".Bel_SumVt3Provision AS [" & prefix & ".Bel_SumVt3Provision], ")
            tmpString.Append(prefix & ".Bel_SumGewicht AS [" & prefix & ".Bel_SumGewicht], ")
            tmpString.Append(prefix & ".Bel_SumVolumen AS [" & prefix & ".Bel_SumVolumen], ")
            tmpString.Append(prefix & ".Bel_SumRohertrag AS [" & prefix & ".Bel_SumRohertrag], ")
            tmpString.Append(prefix & ".Bel_SumTotal AS [" & prefix & ".Bel_SumTotal], ")
            tmpString.Append(prefix & ".Bel_SumGegeben AS [" & prefix & ".Bel_SumGegeben], ")
            tmpString.Append(prefix & ".Bel_SumRueckgeld AS [" & prefix & ".Bel_SumRueckgeld], ")
            tmpString.Append(prefix & ".Bel_SumZuschlag AS [" & prefix & ".Bel_SumZuschlag], ")
            tmpString.Append(prefix & ".Bel_SumAbschlag AS [" & prefix & ".Bel_SumAbschlag], ")
            tmpString.Append(prefix & ".Bel_SumSkonto AS [" & prefix & ".Bel_SumSkonto], ")
            tmpString.Append(prefix & ".Bel_SkontoDatum1 AS [" & prefix & ".Bel_SkontoDatum1], ")
            tmpString.Append(prefix & ".Bel_SkontoBetrag1 AS [" & prefix & ".Bel_SkontoBetrag1], ")
            tmpString.Append(prefix & ".Bel_SkontoDatum2 AS [" & prefix & ".Bel_SkontoDatum2], ")
            tmpString.Append(prefix & ".Bel_SkontoBetrag2 AS [" & prefix & ".Bel_SkontoBetrag2], ")

            tmpString.Append(prefix & ".Bel_SkontoDatumGes AS [" & prefix & ".Bel_SkontoDatumGes], ")
            tmpString.Append(prefix & ".Bel_SkontoBetragGes AS [" & prefix & ".Bel_SkontoBetragGes], ")

            ' Date and amount columns come in pairs per stage. If a stage is added, both its date
            ' and its amount need an entry here so a reader finds both aliases.
            tmpString.Append(prefix & ".Bel_MahnDatumKtAus AS [" & prefix & ".Bel_MahnDatumKtAus], ")
            tmpString.Append(prefix & ".Bel_MahnBetragKtAus AS [" & prefix & ".Bel_MahnBetragKtAus], ")
            tmpString.Append(prefix & ".Bel_MahnDatum1 AS [" & prefix & ".Bel_MahnDatum1], ")
            tmpString.Append(prefix & ".Bel_MahnBetrag1 AS [" & prefix & ".Bel_MahnBetrag1], ")
            tmpString.Append(prefix & ".Bel_MahnDatum2 AS [" & prefix & ".Bel_MahnDatum2], ")
            tmpString.Append(prefix & ".Bel_MahnBetrag2 AS [" & prefix & ".Bel_MahnBetrag2], ")


            tmpString.Append(prefix & ".Bel_MahnDatum3 AS [" & prefix & ".Bel_MahnDatum3], ")
            tmpString.Append(prefix & ".Bel_MahnBetrag3 AS [" & prefix & ".Bel_MahnBetrag3], ")
            tmpString.Append(prefix & ".Bel_MahnDatumRA AS [" & prefix & ".Bel_MahnDatumRA], ")
            tmpString.Append(prefix & ".Bel_MahnBetragRA AS [" & prefix & ".Bel_MahnBetragRA], ")

            tmpString.Append(prefix & ".Bel_MahnDatumTitel AS [" & prefix & ".Bel_MahnDatumTitel], ")

            tmpString.Append(prefix & ".Bel_MahnDatumAusgebucht AS [" & prefix & ".Bel_MahnDatumAusgebucht], ")
            tmpString.Append(prefix & ".Bel_MahnBetragAusgebucht AS [" & prefix & ".Bel_MahnBetragAusgebucht], ")
            tmpString.Append(prefix & ".Bel_InfoAusgebucht AS [" & prefix & ".Bel_InfoAusgebucht], ")

            tmpString.Append(prefix & ".Bel_DatumEntgeltminderung AS [" & prefix & ".Bel_DatumEntgeltminderung], ")
            tmpString.Append(prefix & ".Bel_BetragEntgeltminderung AS [" & prefix & ".Bel_BetragEntgeltminderung], ")
            tmpString.Append(prefix & ".Bel_InfoEntgeltminderung AS [" & prefix & ".Bel_InfoEntgeltminderung], ")
            tmpString.Append(prefix & ".Bel_MahnDatumKlaerung AS [" & prefix & ".Bel_MahnDatumKlaerung], ")
            tmpString.Append(prefix & ".Bel_MahnInfoKlaerung AS [" & prefix & ".Bel_MahnInfoKlaerung], ")

            tmpString.Append(prefix & ".Bel_Mahnen AS [" & prefix & ".Bel_Mahnen], ")
            tmpString.Append(prefix & ".Bel_MahnenInfo AS [" & prefix & ".Bel_MahnenInfo], ")
            tmpString.Append(prefix & ".Bel_MahnDatumInkasso AS [" & prefix & ".Bel_MahnDatumInkasso], ")
            tmpString.Append(prefix & ".Bel_MahnInfoInkasso AS [" & prefix & ".Bel_MahnInfoInkasso], ")
            tmpString.Append(prefix & ".Bel_MahnGrundInkasso AS [" & prefix & ".Bel_MahnGrundInkasso], ")
            tmpString.Append(prefix & ".Bel_MahnDatumRatenzahlung AS [" & prefix & ".Bel_MahnDatumRatenzahlung], ")
            tmpString.Append(prefix & ".Bel_MahnInfoRatenzahlung AS [" & prefix & ".Bel_MahnInfoRatenzahlung], ")
            tmpString.Append(prefix & ".Bel_MahnStatus AS [" & prefix & ".Bel_MahnStatus], ")
            tmpString.Append(prefix & ".Bel_StatusBelegUebernahme AS [" & prefix & ".Bel_StatusBelegUebernahme], ")

            tmpString.Append(prefix & ".Bel_MwStBerechnen AS [" & prefix & ".Bel_MwStBerechnen], ")

            ' Unlike the block subqueries further down, these are stored columns on the row
            ' itself, not computed at query time.
            tmpString.Append(prefix & ".Bel_SumZe AS [" & prefix & ".Bel_SumZe], ")
            tmpString.Append(prefix & ".Bel_AnzZe AS [" & prefix & ".Bel_AnzZe], ")
            tmpString.Append(prefix & ".Bel_StatusZe AS [" & prefix & ".Bel_StatusZe], ")

            tmpString.Append(prefix & ".Bel_InPrintDate AS [" & prefix & ".Bel_InPrintDate], ")

            ' Each of the four stage groups contributes a sum and a quantity-sum column, giving
            ' eight consecutive entries.
            tmpString.Append(prefix & ".Bel_AufSum AS [" & prefix & ".Bel_AufSum], ")
            tmpString.Append(prefix & ".Bel_AufMgSum AS [" & prefix & ".Bel_AufMgSum], ")
            tmpString.Append(prefix & ".Bel_LfSum AS [" & prefix & ".Bel_LfSum], ")
            tmpString.Append(prefix & ".Bel_LfMgSum AS [" & prefix & ".Bel_LfMgSum], ")
            tmpString.Append(prefix & ".Bel_RgSum AS [" & prefix & ".Bel_RgSum], ")
            tmpString.Append(prefix & ".Bel_RgMgSum AS [" & prefix & ".Bel_RgMgSum], ")
            tmpString.Append(prefix & ".Bel_GutSum AS [" & prefix & ".Bel_GutSum], ")
            tmpString.Append(prefix & ".Bel_GutMgSum AS [" & prefix & ".Bel_GutMgSum], ")


            ' The IOA group pairs each value with its InputArt column, so a new value here
            ' normally needs its partner column too.
            tmpString.Append(prefix & ".Bel_IOA_StatusBelegUebernahme AS [" & prefix & ".Bel_IOA_StatusBelegUebernahme], ")
            tmpString.Append(prefix & ".Bel_IOA AS [" & prefix & ".Bel_IOA], ")
            tmpString.Append(prefix & ".Bel_IOA_Rabatt AS [" & prefix & ".Bel_IOA_Rabatt], ")
            tmpString.Append(prefix & ".Bel_IOA_RabattInputArt AS [" & prefix & ".Bel_IOA_RabattInputArt], ")
            tmpString.Append(prefix & ".Bel_IOA_AgProvision AS [" & prefix & ".Bel_IOA_AgProvision], ")
            tmpString.Append(prefix & ".Bel_IOA_AgProvisionInputArt AS [" & prefix & ".Bel_IOA_AgProvisionInputArt], ")
            tmpString.Append(prefix & ".Bel_IOA_VtProvision AS [" & prefix & ".Bel_IOA_VtProvision], ")
            tmpString.Append(prefix & ".Bel_IOA_VtProvisionInputArt AS [" & prefix & ".Bel_IOA_VtProvisionInputArt], ")
            tmpString.Append(prefix & ".Bel_IOA_Vt2Provision AS [" & prefix & ".Bel_IOA_Vt2Provision], ")
            tmpString.Append(prefix & ".Bel_IOA_Vt2ProvisionInputArt AS [" & prefix & ".Bel_IOA_Vt2ProvisionInputArt], ")
            tmpString.Append(prefix & ".Bel_IOA_Vt3Provision AS [" & prefix & ".Bel_IOA_Vt3Provision], ")
            tmpString.Append(prefix & ".Bel_IOA_Vt3ProvisionInputArt AS [" & prefix & ".Bel_IOA_Vt3ProvisionInputArt], ")
            tmpString.Append(prefix & ".Bel_Shop AS [" & prefix & ".Bel_Shop], ")
            tmpString.Append(prefix & ".Bel_ShopGesehenVonHptUserIdKey AS [" & prefix & ".Bel_ShopGesehenVonHptUserIdKey], ")
            tmpString.Append(prefix & ".Bel_ShopGesehenDat AS [" & prefix & ".Bel_ShopGesehenDat], ")
            tmpString.Append(prefix & ".Bel_NeuComIdKey AS [" & prefix & ".Bel_NeuComIdKey], ")
            tmpString.Append(prefix & ".Bel_RgLaufIdKey AS [" & prefix & ".Bel_RgLaufIdKey], ")
            tmpString.Append(prefix & ".Bel_ECKontaktId AS [" & prefix & ".Bel_ECKontaktId], ")
            tmpString.Append(prefix & ".Bel_ECWerbeCode AS [" & prefix & ".Bel_ECWerbeCode], ")
            tmpString.Append(prefix & ".Bel_ECBuchungId AS [" & prefix & ".Bel_ECBuchungId], ")
            tmpString.Append(prefix & ".Bel_ECBuchungArt AS [" & prefix & ".Bel_ECBuchungArt], ")
            tmpString.Append(prefix & ".Bel_ECOk AS [" & prefix & ".Bel_ECOk], ")
            tmpString.Append(prefix & ".Bel_ErstellungArt AS [" & prefix & ".Bel_ErstellungArt], ")
            tmpString.Append(prefix & ".Bel_AutoRelevant AS [" & prefix & ".Bel_AutoRelevant], ")
            tmpString.Append(prefix & ".Bel_BelegBestaetigt AS [" & prefix & ".Bel_BelegBestaetigt], ")
            tmpString.Append(prefix & ".Bel_SammelRgNr AS [" & prefix & ".Bel_SammelRgNr], ")
            tmpString.Append(prefix & ".Bel_BelegGrund AS [" & prefix & ".Bel_BelegGrund], ")


            ' The ticket key is both a selected column and the join key used by
            ' getSqlBlockJoinString for the Tck block.
            tmpString.Append(prefix & ".Bel_TckIdKey AS [" & prefix & ".Bel_TckIdKey], ")

            ' A correlated subquery that counts link rows in which this document is the
            ' BelSubLink_BelSubIdKey side. It yields 0, not NULL, when there are none, so a reader
            ' can test for a number greater than zero.
            tmpString.Append("( SELECT COUNT(D_BelegSubVerknuepfung.BelSubLink_IdKey) FROM D_BelegSubVerknuepfung WHERE D_BelegSubVerknuepfung.BelSubLink_BelSubIdKey=Bel.Bel_IdKey ) AS [BelSubLink.ExistForward], ")
            ' The same count taken from the other side of the link, matching on
            ' BelSubLink_BelIdKey, so the two counts together show the links in both directions.
            tmpString.Append("( SELECT COUNT(D_BelegSubVerknuepfung.BelSubLink_IdKey) FROM D_BelegSubVerknuepfung WHERE D_BelegSubVerknuepfung.BelSubLink_BelIdKey=Bel.Bel_IdKey ) AS [BelSubLink.ExistBackward], ")

            ' Counts the sub-position rows that point at this document through BelSubPos_BelIdKey.
            tmpString.Append("( SELECT COUNT(D_BelegSubPosition.BelSubPos_IdKey) FROM D_BelegSubPosition WHERE D_BelegSubPosition.BelSubPos_BelIdKey=Bel.Bel_IdKey ) AS [BelSubPos.ExistPosition], ")

            ' Follows the links in which this document is BelSubLink_BelIdKey to each linked
            ' C_Beleg row and then to that row's A_Haupt record. Only linked documents and main
            ' records whose LoeschDat is NULL are used.
            tmpString.Append("( SELECT TOP 1 A_Haupt.Hpt_MatchCode FROM D_BelegSubVerknuepfung ")
            tmpString.Append("INNER JOIN C_Beleg ")
            tmpString.Append("ON D_BelegSubVerknuepfung.BelSubLink_BelSubIdKey = C_Beleg.Bel_IdKey ")
            tmpString.Append("AND C_Beleg.LoeschDat IS NULL ")
            tmpString.Append("INNER JOIN A_Haupt ")
            tmpString.Append("ON C_Beleg.Bel_HptIdkey = A_Haupt.Hpt_Idkey ")
            tmpString.Append("AND A_Haupt.LoeschDat IS NULL ")
            tmpString.Append("WHERE D_BelegSubVerknuepfung.BelSubLink_BelIdKey=Bel.Bel_IdKey ")
            ' The alias is bare, not prefix-qualified like the others. The subquery gives NULL
            ' when no link qualifies. With several qualifying links and no ORDER BY, SQL Server
            ' picks any one of them.
            tmpString.Append(") AS MatchcodeAccepted, ")
            ' After the subquery block the list goes back to prefix-qualified columns, so the
            ' alias pattern resumes.
            tmpString.Append(prefix & ".Bel_EbayOrderID AS [" & prefix & ".Bel_EbayOrderID], ")
            tmpString.Append(prefix & ".Bel_AuftragArt AS [" & prefix & ".Bel_AuftragArt], ")
            tmpString.Append(prefix & ".Bel_AuftragArtInfo AS [" & prefix & ".Bel_AuftragArtInfo], ")
            tmpString.Append(prefix & ".Bel_GutschriftInfo AS [" & prefix & ".Bel_GutschriftInfo], ")

            tmpString.Append(prefix & ".Bel_AuftragAnVersandUebergeben AS [" & prefix & ".Bel_AuftragAnVersandUebergeben], ")
            tmpString.Append(prefix & ".Bel_VersandInfo AS [" & prefix & ".Bel_VersandInfo], ")

            tmpString.Append(prefix & ".Bel_EDI_FreigabeDat AS [" & prefix & ".Bel_EDI_FreigabeDat], ")
            tmpString.Append(prefix & ".Bel_EDI_VersandDat AS [" & prefix & ".Bel_EDI_VersandDat], ")

            tmpString.Append(prefix & ".Bel_MahnInfoKlaerung_HptUserIdKey AS [" & prefix & ".Bel_MahnInfoKlaerung_HptUserIdKey], ")

            ' This last entry still ends in ", ", which lets getSqlBlockFieldsString append
            ' further blocks directly after it.
            tmpString.Append(prefix & ".Bel_RgAdrIdKey AS [" & prefix & ".Bel_RgAdrIdKey], ")


            Return tmpString.ToString

        End Function

        ''' <summary>
        ''' Assembles the full column list in a fixed order: document columns, ticket columns under
        ''' the fixed alias "Tck", and a count of non-deleted file rows for the document. Then it
        ''' adds one optional block per flag; a false flag adds an empty string. Main and
        ''' customer-additional columns use the fixed aliases "Hpt" and "HptKdZ", and both depend on
        ''' getMain. The seeing-from block and the computer block derive their aliases from prefix.
        ''' The same flags must be passed to getSqlBlockJoinString.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(ByVal prefix As String, ByVal enumAddressIdentifier As enumAddressIdentifier, ByVal getMain As Boolean, ByVal getSeeingFrom As Boolean, ByVal getComputerInfo As Boolean, ByVal getSaveInfo As Boolean) As String
            ' Accumulates the blocks. Each appended block supplies its own trailing separator.
            Dim tmpString As New Text.StringBuilder

            ' Goes first so the document's own columns sit ahead of the related blocks. Its
            ' trailing ", " separates them from the ticket columns.
            tmpString.Append(getSqlFieldsString(prefix))

            'Ticket'
            tmpString.Append(clsTicket.getSqlBlockFieldsString("Tck", False))

            'AktenKofferInfo'
            tmpString.Append("( SELECT COUNT(HptAktDat_IdKey) FROM C_HauptAktenkofferDatei WHERE HptAktDat_BelIdKey = Bel.Bel_IdKey AND LoeschDat IS NULL ) AS [" & prefix & "CountDocument], ")

            'Main'
            tmpString.Append(If(getMain, clsMain.getSqlBlockFieldsString("Hpt", enumAddressIdentifier, True, False, True, True, True, False, True), ""))

            'MainCustomerAdditional'
            tmpString.Append(If(getMain, clsMainCustomerAdditionalInfo.getSqlBlockFieldsString("HptKdZ", False), ""))

            'Seeing from Main'
            tmpString.Append(If(getSeeingFrom, clsMain.getSqlBlockFieldsString(prefix & "ShopGesehenVon", enumAddressIdentifier.None, False, False, False, False, False, False, False), ""))

            'ComputerInfo'
            tmpString.Append(If(getComputerInfo, CSStructure.clsWorkflowComputer.getSqlBlockFieldsString(prefix & "Com", False, False), ""))

            'SaveInfo'
            tmpString.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))


            'Return'
            Return tmpString.ToString

        End Function

        ''' <summary>
        ''' Adds the join for the document table itself and then the related joins. For prefix "Bel"
        ''' and tmpSourceIdField "X.DocId" the first clause reads "LEFT JOIN C_Beleg AS Bel ON
        ''' X.DocId = Bel.Bel_IdKey AND Bel.LoeschDat IS NULL ". The LoeschDat test sits in the ON
        ''' clause of a LEFT JOIN. A missing or deleted document therefore gives NULL columns and
        ''' does not drop the source row.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(ByVal prefix As String, ByVal tmpSourceIdField As String, ByVal enumAddressIdentifier As enumAddressIdentifier, ByVal getMain As Boolean, ByVal getSeeingFrom As Boolean, ByVal getComputerInfo As Boolean, ByVal getSaveInfo As Boolean) As String
            ' The result is a sequence of LEFT JOIN clauses separated by spaces, with no commas.
            Dim tmpString As New Text.StringBuilder

            ' Must come before the related joins, because every one of them references columns
            ' under the alias prefix that this join introduces.
            tmpString.Append("LEFT JOIN C_Beleg AS " & prefix & " ON " & tmpSourceIdField & " = " & prefix & ".Bel_IdKey AND " & prefix & ".LoeschDat IS NULL ")

            ' The same flags go through unchanged, so this join text matches a column list built
            ' by getSqlBlockFieldsString with the same flags.
            tmpString.Append(getSqlBlockJoinString(prefix, tmpSourceIdField, enumAddressIdentifier, getMain, getSeeingFrom, getComputerInfo, getSaveInfo))

            ' Each clause ends in a space, so the result can be followed directly by another
            ' clause or a WHERE.
            Return tmpString.ToString

        End Function

        ''' <summary>
        ''' Use this when the document table is already in the query under prefix, for example as
        ''' the FROM table, and call getSqlBlockCompleteJoinString when it still has to be joined
        ''' in. The ticket is always joined on prefix.Bel_TckIdKey. Main and customer-additional
        ''' data are joined on prefix.Bel_HptIdKey, the seeing-from record on
        ''' Bel_ShopGesehenVonHptUserIdKey, and the computer block on Bel_NeuComIdKey. For save
        ''' info, A_Haupt is joined twice, as prefix&amp;"Neu" and prefix&amp;"Ae", through
        ''' NeuHptUserIdKey and AeHptUserIdKey. Deleted rows are excluded in each ON clause.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(ByVal prefix As String, ByVal tmpSourceIdField As String, ByVal enumAddressIdentifier As enumAddressIdentifier, ByVal getMain As Boolean, ByVal getSeeingFrom As Boolean, ByVal getComputerInfo As Boolean, ByVal getSaveInfo As Boolean) As String
            ' Each optional clause appends an empty string when its flag is false, so the order of
            ' the remaining clauses is kept.
            Dim tmpString As New Text.StringBuilder

            'Ticket'
            tmpString.Append(clsTicket.getSqlBlockCompleteJoinString("Tck", prefix & ".Bel_TckIdKey", False))

            'Main'
            tmpString.Append(If(getMain, clsMain.getSqlBlockCompleteJoinString("Hpt", prefix & ".Bel_HptIdKey", enumAddressIdentifier, True, False, True, True, True, False, True), ""))

            'MainCustomer'
            tmpString.Append(If(getMain, clsMainCustomerAdditionalInfo.getSqlBlockCompleteJoinString("HptKdZ", prefix & ".Bel_HptIdKey", False), ""))

            'Seeing From'
            tmpString.Append(If(getSeeingFrom, clsMain.getSqlBlockCompleteJoinString(prefix & "ShopGesehenVon", prefix & ".Bel_ShopGesehenVonHptUserIdKey", enumAddressIdentifier.None, False, False, False, False, False, False, False), ""))

            'ComputerInfo'
            tmpString.Append(If(getComputerInfo, CSStructure.clsWorkflowComputer.getSqlBlockCompleteJoinString(prefix & "Com", prefix & ".Bel_NeuComIdKey", False, False), ""))

            'SaveInfo'
            tmpString.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL " & "LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))

            ' With every flag false the result still holds the ticket join, matching the ticket
            ' columns that the field list always includes.
            Return tmpString.ToString

        End Function
        ''' <summary>
        ''' Declared without an As clause, so it is typed Object. The name it returns is the same
        ''' table the join strings above use.
        ''' </summary>
        Public ReadOnly Property dbTableName
            Get
                Return "C_Beleg"
            End Get
        End Property
        ''' <summary>
        ''' The same key column the ON clauses compare against and the first column in
        ''' getSqlFieldsString.
        ''' </summary>
        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "Bel_IdKey"
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Holds a single document id and its type, starting at 0 and enumDocumentType.None.
    ''' </summary>
    Public Class clsDocumentLinkCollection
        Implements ICloneable

        Public Document_IdKey As Long = 0
        Public Document_Type As enumDocumentType = enumDocumentType.None

        ''' <summary>
        ''' Both fields are value types, so the copy shares nothing with the original. The result
        ''' comes back as Object and callers must cast it.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim tmpClsDocumentLinkCollection As New clsDocumentLinkCollection
            tmpClsDocumentLinkCollection.Document_IdKey = Document_IdKey
            tmpClsDocumentLinkCollection.Document_Type = Document_Type
            Return tmpClsDocumentLinkCollection
        End Function
    End Class

    ''' <summary>
    ''' Pairs a position id with its number. Both start at -1.
    ''' </summary>
    Public Class clsPositionNumber
        Implements ICloneable

        Public PositionId As Long = -1
        Public PositionNumber As Long = -1

        ''' <summary>
        ''' Copies both Long fields into a new instance, so changes to the copy do not reach the
        ''' original.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim tmpclsPositionNumber As New clsPositionNumber
            tmpclsPositionNumber.PositionId = PositionId
            tmpclsPositionNumber.PositionNumber = PositionNumber
            Return tmpclsPositionNumber
        End Function
    End Class

    Partial Public Class clsPosition
        Implements ICloneable

        Public IdKey As Long = -1
        ''' <summary>
        ''' Each position gets its own ticket instance when it is created, so this field is not
        ''' Nothing by default.
        ''' </summary>
        Public clsTicket As New clsTicket

        Public PositionId As Long = -1
        Public PositionNumber As Long = -1
        ''' <summary>
        ''' Starts at -1 like the other position number fields.
        ''' </summary>
        Public PositionNumberDocumentLink As Long = -1

        Public PerformanceDirectoryNumber As String = ""


        ''' <summary>
        ''' True when PositionCharacter is one of seven listed values. For example, Set_Plus gives
        ''' True and SetPosition_Display gives False. The array is built again on each read, and
        ''' Contains compares enum values.
        ''' </summary>
        Public ReadOnly Property IsPositionCharacterSetPosition() As Boolean
            Get
                Return {enumPositionCharacter.Set, enumPositionCharacter.Contingency_Set, _
                        enumPositionCharacter.SetPosition, enumPositionCharacter.Contingency_SetPosition, _
                        enumPositionCharacter.ContingencyItemSet, enumPositionCharacter.Set_Plus, enumPositionCharacter.Contingency_Set_Plus _
                       }.Contains(PositionCharacter)
            End Get
        End Property
        ''' <summary>
        ''' The companion test with a different list of seven values. No member name appears in both
        ''' lists, so a position can match one test, the other, or neither, as the zero value of
        ''' PositionCharacter may.
        ''' </summary>
        Public ReadOnly Property IsPositionCharacterSubSetPosition() As Boolean
            Get
                Return {enumPositionCharacter.SetPosition_Display, enumPositionCharacter.Contingency_SetPosition_Display, _
                        enumPositionCharacter.Set_Display, enumPositionCharacter.Contingency_Set_Display, _
                        enumPositionCharacter.ContingencyItemSetSetPosition, enumPositionCharacter.SetPosition_Plus, enumPositionCharacter.Contingency_SetPosition_Plus _
                       }.Contains(PositionCharacter)
            End Get
        End Property
        ''' <summary>
        ''' Starts at -1 and is not computed anywhere in this class.
        ''' </summary>
        Public Set_Ticks As Long = -1


        ''' <summary>
        ''' Has no initializer, so it starts at the enum member with value zero. The two properties
        ''' above test this field.
        ''' </summary>
        Public PositionCharacter As enumPositionCharacter
        ''' <summary>
        ''' These three key fields all start at -1, not 0.
        ''' </summary>
        Public memArticleIdKey As Long = -1
        Public memStockIdKey As Long = -1
        Public memArtSubVariIdKey As Long = -1

        Public Info1 As String = ""
        Public Info2 As String = ""
        Public Info3 As String = ""
        Public Info4 As String = ""

        ''' <summary>
        ''' Created with the position, like the material group, bonus, retoure and stock objects
        ''' below, so these are never Nothing on a new instance.
        ''' </summary>
        Public clsPositionArticle As New clsPositionArticle

        Public CustomerArticleDescription1 As String = ""
        Public CustomerArticleDescription2 As String = ""
        Public CustomerArticleDescription3 As String = ""
        Public CustomerArticleDescription4 As String = ""
        Public CustomerArticleDescription5 As String = ""

        Public CustomerArticleNumber As String = ""
        Public CustomerArticleCode As String = ""

        Public clsMaterialGroup As New clsMaterialGroup

        Public clsBonus As New clsBonus


        ''' <summary>
        ''' Period values default to 0, while the agreement keys default to -1.
        ''' </summary>
        Public Automatic_Period As Long = 0
        Public Automatic_PeriodYear As Long = 0
        Public Automatic_PeriodMonth As Long = 0
        Public Automatic_AgreementIdKey As Long = -1
        Public Automatic_AgreementPositionIdKey As Long = -1
        Public Automatic_Text As String = ""
        Public Automatic_TextPeriod As String = ""
        ''' <summary>
        ''' The two date objects are separate instances, so setting one does not change the other.
        ''' </summary>
        Public clsCSDate_AutomaticPeriodFrom As New clsCSDate
        Public clsCSDate_AutomaticPeriodTo As New clsCSDate


        ''' <summary>
        ''' The key starts at -1, while each stage quantity below starts at 0 as a Decimal.
        ''' </summary>
        Public Dependency_IdKey As Long = -1
        Public DependencyLot_Order As Decimal = 0
        Public DependencyLot_Delivery As Decimal = 0
        Public DependencyLot_Bill As Decimal = 0
        Public DependencyLot_Credit As Decimal = 0

        Public DependencyLot_IncomingGoodsMovement As Decimal = 0


        Public clsDocumentPositionRetoure As New clsDocumentPositionRetoure
        ''' <summary>
        ''' Backing store for the property below. It stays Nothing until a non-Nothing value is
        ''' assigned.
        ''' </summary>
        Private _clsDocument As clsDocument = Nothing
        ''' <summary>
        ''' The setter stores the object returned by value.Clone, cast to clsDocument, rather than
        ''' value itself, so later changes to the caller's object do not show here. The getter
        ''' returns the stored instance itself, so changes made through it do change what this
        ''' position holds.
        ''' </summary>
        Public Property clsDocument() As clsDocument
            Set(ByVal value As CSStructure.clsDocument)
                ' Assigning Nothing leaves the previous document in place, so this property cannot
                ' reset the field to Nothing.
                If value Is Nothing Then
                Else
                    ' DirectCast needs Clone to return an actual clsDocument; any other type would
                    ' throw InvalidCastException.
                    _clsDocument = DirectCast(value.Clone, clsDocument)
                End If
            End Set
            Get
                Return _clsDocument
            End Get
        End Property

        ''' <summary>
        ''' These three flags start False.
        ''' </summary>
        Public CreditStockMovement As Boolean = False
        Public QSCheck As Boolean = False
        Public Delete As Boolean = False

        ''' <summary>
        ''' Two separate stock instances, so a change to the source stock does not touch the target
        ''' stock.
        ''' </summary>
        Public clsStock As New clsStock
        Public clsStock_Source As New clsStock

        ''' <summary>
        ''' Has no initializer, so it starts at 0.
        ''' </summary>
        Public MaximalInventory As Decimal
        Public AdditionalQueryValue As String = ""
        ''' <summary>
        ''' Has no initializer, like the field of the same name in clsDocument, and stays Nothing
        ''' until it is assigned.
        ''' </summary>
        Public clsSaveInfo As clsSaveInfo

    End Class


    ''' <summary>
    ''' Holds the key, quantity, bill-stage quantity and owning document of an open commission line
    ''' as auto-implemented properties with default values of 0.
    ''' </summary>
    Public Class clsPositionOpenCommission
        Implements ICloneable

        Public Property IdKey() As Long
        Public Property Lot() As Decimal
        Public Property DependencyLot_Bill() As Decimal
        Public Property Document_IdKey() As Long


        ''' <summary>
        ''' Copies all four properties into a new instance. Each is a value type, so the copy is
        ''' independent of the original.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpClsPositionOpenCommission As New clsPositionOpenCommission
            tmpClsPositionOpenCommission.IdKey = IdKey
            tmpClsPositionOpenCommission.Lot = Lot
            tmpClsPositionOpenCommission.Document_IdKey = Document_IdKey
            tmpClsPositionOpenCommission.DependencyLot_Bill = DependencyLot_Bill
            Return tmpClsPositionOpenCommission

        End Function

    End Class

    ''' <summary>
    ''' Describes one label print request for an article on a position. Unlike the classes above, it
    ''' has no Clone method.
    ''' </summary>
    Public Class clsPositionArticleLabel

        Public PositionIdKey As Long = -1
        Public ArticleIdKey As Long = -1
        Public ArticleMatchcode As String = ""

        Public clsReport As New clsReport

        ''' <summary>
        ''' A whole-number count, unlike the Decimal quantities on positions.
        ''' </summary>
        Public Lot As Long = 0

        ''' <summary>
        ''' Both flags start False.
        ''' </summary>
        Public Query As Boolean = False
        Public print As Boolean = False

        ''' <summary>
        ''' The field initializers above run when this empty constructor is called, so a new
        ''' instance already has its defaults and its own clsReport.
        ''' </summary>
        Public Sub New()

        End Sub

    End Class


End Class
