' Holds the data types for a document's positions, payment practice, links and delivery dates,
' together with the SQL text builders used to load them. clsPosition gets a deep Clone and shared
' builders. The builders produce a select list of aliased columns for the position and its related
' stock, ticket, return, article and save-info blocks, and the matching LEFT JOIN clauses. The
' field builder and the join builder derive the same table aliases from one prefix, so both must
' be called with the same prefix. The caller writes the SELECT keyword and a FROM clause that puts
' the base table under that prefix. The other classes are small records with their own Clone
' methods, and the delivery-date record follows the same field and join builder pattern.
Partial Public Class CSStructure

#Region "Document Position"

    Partial Public Class clsPosition
        Implements ICloneable

#If False Then ' A repeat of members that this class holds elsewhere: left out of the build.
        ''' <summary>
        ''' Because the condition is the constant False, this declaration is never compiled, so
        ''' editing it changes nothing in the built class.
        ''' </summary>
        Public Property clsDocument As clsDocument
#End If

        ''' <summary>
        ''' Creates a new clsPosition and copies the members across. Value types and strings are
        ''' assigned directly. Nested objects are replaced by their own Clone results, so the copy
        ''' and the original never share a ticket, article, material group, bonus, period date,
        ''' stock or return object. Only clsDocument and clsSaveInfo are checked for Nothing. The
        ''' other nested objects must be set before Clone is called, because Clone is invoked on
        ''' them directly and a Nothing there raises a NullReferenceException.
        ''' </summary>
        Public Function Clone() As Object Implements System.ICloneable.Clone
            Dim newClsPosition As New clsPosition

            newClsPosition.IdKey = Me.IdKey
            ' CType narrows the Object returned by ICloneable.Clone back to the concrete type, and
            ' the same pattern repeats for each nested object below.
            newClsPosition.clsTicket = CType(Me.clsTicket.Clone, clsTicket)
            newClsPosition.PositionId = Me.PositionId
            newClsPosition.PositionNumber = Me.PositionNumber
            newClsPosition.PositionNumberDocumentLink = Me.PositionNumberDocumentLink
            newClsPosition.PerformanceDirectoryNumber = Me.PerformanceDirectoryNumber
            newClsPosition.Set_Ticks = Me.Set_Ticks
            newClsPosition.PositionCharacter = Me.PositionCharacter
            newClsPosition.memArticleIdKey = Me.memArticleIdKey
            newClsPosition.memArtSubVariIdKey = Me.memArtSubVariIdKey
            newClsPosition.memStockIdKey = Me.memStockIdKey
            newClsPosition.Info1 = Me.Info1
            newClsPosition.Info2 = Me.Info2
            newClsPosition.Info3 = Me.Info3
            newClsPosition.Info4 = Me.Info4
            newClsPosition.clsPositionArticle = CType(Me.clsPositionArticle.Clone, clsPositionArticle)
            newClsPosition.CustomerArticleDescription1 = Me.CustomerArticleDescription1
            newClsPosition.CustomerArticleDescription2 = Me.CustomerArticleDescription2
            newClsPosition.CustomerArticleDescription3 = Me.CustomerArticleDescription3
            newClsPosition.CustomerArticleDescription4 = Me.CustomerArticleDescription4
            newClsPosition.CustomerArticleDescription5 = Me.CustomerArticleDescription5
            newClsPosition.CustomerArticleNumber = Me.CustomerArticleNumber
            newClsPosition.CustomerArticleCode = Me.CustomerArticleCode
            newClsPosition.clsMaterialGroup = CType(Me.clsMaterialGroup.Clone, clsMaterialGroup)
            newClsPosition.clsBonus = CType(Me.clsBonus.Clone, clsBonus)
            newClsPosition.Automatic_Period = Me.Automatic_Period
            newClsPosition.Automatic_PeriodYear = Me.Automatic_PeriodYear
            newClsPosition.Automatic_PeriodMonth = Me.Automatic_PeriodMonth
            newClsPosition.Automatic_AgreementIdKey = Me.Automatic_AgreementIdKey
            newClsPosition.Automatic_AgreementPositionIdKey = Me.Automatic_AgreementPositionIdKey
            newClsPosition.Automatic_Text = Me.Automatic_Text
            newClsPosition.Automatic_TextPeriod = Me.Automatic_TextPeriod
            ' The automatic period boundaries are cloned rather than shared, so shifting the
            ' copy's period leaves the source position's dates unchanged.
            newClsPosition.clsCSDate_AutomaticPeriodFrom = CType(Me.clsCSDate_AutomaticPeriodFrom.Clone, clsCSDate)
            newClsPosition.clsCSDate_AutomaticPeriodTo = CType(Me.clsCSDate_AutomaticPeriodTo.Clone, clsCSDate)
            newClsPosition.Dependency_IdKey = Me.Dependency_IdKey
            newClsPosition.DependencyLot_Order = Me.DependencyLot_Order
            newClsPosition.DependencyLot_Delivery = Me.DependencyLot_Delivery
            newClsPosition.DependencyLot_Bill = Me.DependencyLot_Bill
            newClsPosition.DependencyLot_Credit = Me.DependencyLot_Credit
            newClsPosition.DependencyLot_IncomingGoodsMovement = Me.DependencyLot_IncomingGoodsMovement
            ' The owning document is deep-copied too, so the clone points to its own document
            ' object instead of the source's. When the source has no document, the clone keeps
            ' Nothing.
            newClsPosition.clsDocument = If(Me.clsDocument IsNot Nothing, CType(Me.clsDocument.Clone, clsDocument), Nothing)
            newClsPosition.CreditStockMovement = Me.CreditStockMovement
            newClsPosition.QSCheck = Me.QSCheck
            newClsPosition.Delete = Me.Delete
            newClsPosition.clsStock = CType(Me.clsStock.Clone, clsStock)
            newClsPosition.MaximalInventory = Me.MaximalInventory
            ' The unqualified name resolves to Me.AdditionalQueryValue, so this copies the source
            ' value just like the neighbouring lines.
            newClsPosition.AdditionalQueryValue = AdditionalQueryValue
            newClsPosition.clsDocumentPositionRetoure = CType(Me.clsDocumentPositionRetoure.Clone, clsDocumentPositionRetoure)
            ' A position may carry no save info, so it is cloned only when present, and otherwise
            ' the new position keeps Nothing.
            newClsPosition.clsSaveInfo = If(Me.clsSaveInfo IsNot Nothing, CType(Me.clsSaveInfo.Clone, clsSaveInfo), Nothing)

            Return newClsPosition
        End Function

        ''' <summary>
        ''' Returns the position table's columns as a select list, each column aliased to its
        ''' qualified name in brackets. With prefix "Pos", the first entry reads Pos.BelSubPos_IdKey
        ''' AS [Pos.BelSubPos_IdKey], which keeps result column names distinct when related tables
        ''' are joined under other prefixes in the same query. The prefix is concatenated into the
        ''' SQL unchanged, so it must be a valid table alias. Every entry, the last one included,
        ''' ends in ", ", so further column blocks can be appended directly.
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim strSql As New Text.StringBuilder
            strSql.Append(prefix & ".BelSubPos_IdKey AS [" & prefix & ".BelSubPos_IdKey]" & ", ")
            strSql.Append(prefix & ".BelSubPos_BelIdKey AS [" & prefix & ".BelSubPos_BelIdKey]" & ", ")
            strSql.Append(prefix & ".BelSubPos_ArtIdKey AS [" & prefix & ".BelSubPos_ArtIdKey]" & ", ")
            strSql.Append(prefix & ".BelSubPos_ArtSubVariIdKey AS [" & prefix & ".BelSubPos_ArtSubVariIdKey]" & ", ")
            strSql.Append(prefix & ".BelSubPos_GutVorSubGutIdKey AS [" & prefix & ".BelSubPos_GutVorSubGutIdKey]" & ", ")
            strSql.Append(prefix & ".BelSubPos_PosNr AS [" & prefix & ".BelSubPos_PosNr]" & ", ")
            strSql.Append(prefix & ".BelSubPos_PosNrBelegUebernahme AS [" & prefix & ".BelSubPos_PosNrBelegUebernahme]" & ", ")
            strSql.Append(prefix & ".BelSubPos_SetTicks AS [" & prefix & ".BelSubPos_SetTicks]" & ", ")
            strSql.Append(prefix & ".BelSubPos_PosId AS [" & prefix & ".BelSubPos_PosId]" & ", ")
            strSql.Append(prefix & ".BelSubPos_LVNr AS [" & prefix & ".BelSubPos_LVNr]" & ", ")
            strSql.Append(prefix & ".BelSubPos_PosArt AS [" & prefix & ".BelSubPos_PosArt]" & ", ")
            strSql.Append(prefix & ".BelSubPos_Menge AS [" & prefix & ".BelSubPos_Menge]" & ", ")
            strSql.Append(prefix & ".BelSubPos_Preis AS [" & prefix & ".BelSubPos_Preis]" & ", ")
            strSql.Append(prefix & ".BelSubPos_PreisBrutto AS [" & prefix & ".BelSubPos_PreisBrutto]" & ", ")
            strSql.Append(prefix & ".BelSubPos_PreisBruttoInput AS [" & prefix & ".BelSubPos_PreisBruttoInput]" & ", ")
            strSql.Append(prefix & ".BelSubPos_PreisInputArt AS [" & prefix & ".BelSubPos_PreisInputArt]" & ", ")
            strSql.Append(prefix & ".BelSubPos_ZuschlagProzent AS [" & prefix & ".BelSubPos_ZuschlagProzent]" & ", ")
            strSql.Append(prefix & ".BelSubPos_ZuschlagSum AS [" & prefix & ".BelSubPos_ZuschlagSum]" & ", ")
            strSql.Append(prefix & ".BelSubPos_LzZuschlag AS [" & prefix & ".BelSubPos_LzZuschlag]" & ", ")
            strSql.Append(prefix & ".BelSubPos_LzZuschlagSum AS [" & prefix & ".BelSubPos_LzZuschlagSum]" & ", ")
            strSql.Append(prefix & ".BelSubPos_Rabatt AS [" & prefix & ".BelSubPos_Rabatt]" & ", ")
            strSql.Append(prefix & ".BelSubPos_RabattSum AS [" & prefix & ".BelSubPos_RabattSum]" & ", ")
            strSql.Append(prefix & ".BelSubPos_RabattSumBrutto AS [" & prefix & ".BelSubPos_RabattSumBrutto]" & ", ")
            strSql.Append(prefix & ".BelSubPos_RabattInputArt AS [" & prefix & ".BelSubPos_RabattInputArt]" & ", ")
            strSql.Append(prefix & ".BelSubPos_Rabatt2 AS [" & prefix & ".BelSubPos_Rabatt2]" & ", ")
            strSql.Append(prefix & ".BelSubPos_Rabatt2Sum AS [" & prefix & ".BelSubPos_Rabatt2Sum]" & ", ")
            strSql.Append(prefix & ".BelSubPos_Rabatt2SumBrutto AS [" & prefix & ".BelSubPos_Rabatt2SumBrutto]" & ", ")
            strSql.Append(prefix & ".BelSubPos_Rabatt2InputArt AS [" & prefix & ".BelSubPos_Rabatt2InputArt]" & ", ")
            strSql.Append(prefix & ".BelSubPos_AgProvision AS [" & prefix & ".BelSubPos_AgProvision]" & ", ")
            strSql.Append(prefix & ".BelSubPos_AgProvisionSum AS [" & prefix & ".BelSubPos_AgProvisionSum]" & ", ")
            strSql.Append(prefix & ".BelSubPos_AgProvisionSumBrutto AS [" & prefix & ".BelSubPos_AgProvisionSumBrutto]" & ", ")
            strSql.Append(prefix & ".BelSubPos_AgProvisionInputArt AS [" & prefix & ".BelSubPos_AgProvisionInputArt]" & ", ")
            strSql.Append(prefix & ".BelSubPos_VtProvision AS [" & prefix & ".BelSubPos_VtProvision]" & ", ")
            strSql.Append(prefix & ".BelSubPos_VtProvisionSum AS [" & prefix & ".BelSubPos_VtProvisionSum]" & ", ")
            strSql.Append(prefix & ".BelSubPos_VtProvisionSumBrutto AS [" & prefix & ".BelSubPos_VtProvisionSumBrutto]" & ", ")
            strSql.Append(prefix & ".BelSubPos_VtProvisionInputArt AS [" & prefix & ".BelSubPos_VtProvisionInputArt]" & ", ")
            strSql.Append(prefix & ".BelSubPos_Vt2Provision AS [" & prefix & ".BelSubPos_Vt2Provision]" & ", ")
            strSql.Append(prefix & ".BelSubPos_Vt2ProvisionSum AS [" & prefix & ".BelSubPos_Vt2ProvisionSum]" & ", ")
            strSql.Append(prefix & ".BelSubPos_Vt2ProvisionSumBrutto AS [" & prefix & ".BelSubPos_Vt2ProvisionSumBrutto]" & ", ")
            strSql.Append(prefix & ".BelSubPos_Vt2ProvisionInputArt AS [" & prefix & ".BelSubPos_Vt2ProvisionInputArt]" & ", ")
            strSql.Append(prefix & ".BelSubPos_Vt3Provision AS [" & prefix & ".BelSubPos_Vt3Provision]" & ", ")
            strSql.Append(prefix & ".BelSubPos_Vt3ProvisionSum AS [" & prefix & ".BelSubPos_Vt3ProvisionSum]" & ", ")
            strSql.Append(prefix & ".BelSubPos_Vt3ProvisionSumBrutto AS [" & prefix & ".BelSubPos_Vt3ProvisionSumBrutto]" & ", ")
            strSql.Append(prefix & ".BelSubPos_Vt3ProvisionInputArt AS [" & prefix & ".BelSubPos_Vt3ProvisionInputArt]" & ", ")
            strSql.Append(prefix & ".BelSubPos_VkArtIdKey AS [" & prefix & ".BelSubPos_VkArtIdKey]" & ", ")
            strSql.Append(prefix & ".BelSubPos_Kommission AS [" & prefix & ".BelSubPos_Kommission]" & ", ")
            strSql.Append(prefix & ".BelSubPos_ReturDat AS [" & prefix & ".BelSubPos_ReturDat]" & ", ")
            strSql.Append(prefix & ".BelSubPos_ReturDatMitWv AS [" & prefix & ".BelSubPos_ReturDatMitWv]" & ", ")
            strSql.Append(prefix & ".BelSubPos_VorausLfDat AS [" & prefix & ".BelSubPos_VorausLfDat]" & ", ")
            strSql.Append(prefix & ".BelSubPos_VorausLfKW AS [" & prefix & ".BelSubPos_VorausLfKW]" & ", ")
            strSql.Append(prefix & ".BelSubPos_PositionInfo AS [" & prefix & ".BelSubPos_PositionInfo]" & ", ")

            strSql.Append(prefix & ".BelSubPos_ArtBezeichnung1 AS [" & prefix & ".BelSubPos_ArtBezeichnung1]" & ", ")
            strSql.Append(prefix & ".BelSubPos_ArtBezeichnung2 AS [" & prefix & ".BelSubPos_ArtBezeichnung2]" & ", ")
            strSql.Append(prefix & ".BelSubPos_ArtBezeichnung3 AS [" & prefix & ".BelSubPos_ArtBezeichnung3]" & ", ")
            strSql.Append(prefix & ".BelSubPos_ArtBezeichnung4 AS [" & prefix & ".BelSubPos_ArtBezeichnung4]" & ", ")
            strSql.Append(prefix & ".BelSubPos_ArtBezeichnung5 AS [" & prefix & ".BelSubPos_ArtBezeichnung5]" & ", ")
            strSql.Append(prefix & ".BelSubPos_ArtLongtext AS [" & prefix & ".BelSubPos_ArtLongtext]" & ", ")
            strSql.Append(prefix & ".BelSubPos_ArtSubVariBezeichnung AS [" & prefix & ".BelSubPos_ArtSubVariBezeichnung]" & ", ")

            strSql.Append(prefix & ".BelSubPos_KdArtBezeichnung1 AS [" & prefix & ".BelSubPos_KdArtBezeichnung1]" & ", ")
            strSql.Append(prefix & ".BelSubPos_KdArtBezeichnung2 AS [" & prefix & ".BelSubPos_KdArtBezeichnung2]" & ", ")
            strSql.Append(prefix & ".BelSubPos_KdArtBezeichnung3 AS [" & prefix & ".BelSubPos_KdArtBezeichnung3]" & ", ")
            strSql.Append(prefix & ".BelSubPos_KdArtBezeichnung4 AS [" & prefix & ".BelSubPos_KdArtBezeichnung4]" & ", ")
            strSql.Append(prefix & ".BelSubPos_KdArtBezeichnung5 AS [" & prefix & ".BelSubPos_KdArtBezeichnung5]" & ", ")
            strSql.Append(prefix & ".BelSubPos_KdArtNr AS [" & prefix & ".BelSubPos_KdArtNr]" & ", ")
            strSql.Append(prefix & ".BelSubPos_KdArtCode AS [" & prefix & ".BelSubPos_KdArtCode]" & ", ")

            strSql.Append(prefix & ".BelSubPos_EinzelGewichtArt AS [" & prefix & ".BelSubPos_EinzelGewichtArt]" & ", ")
            strSql.Append(prefix & ".BelSubPos_ArtVkPreisEinheit AS [" & prefix & ".BelSubPos_ArtVkPreisEinheit]" & ", ")
            strSql.Append(prefix & ".BelSubPos_ArtEkPreisEinheit AS [" & prefix & ".BelSubPos_ArtEkPreisEinheit]" & ", ")
            strSql.Append(prefix & ".BelSubPos_ArtMwStSatz AS [" & prefix & ".BelSubPos_ArtMwStSatz]" & ", ")
            strSql.Append(prefix & ".BelSubPos_EkPreis AS [" & prefix & ".BelSubPos_EkPreis]" & ", ")
            strSql.Append(prefix & ".BelSubPos_EkPreisBrutto AS [" & prefix & ".BelSubPos_EkPreisBrutto]" & ", ")
            strSql.Append(prefix & ".BelSubPos_EkPreisInputArt AS [" & prefix & ".BelSubPos_EkPreisInputArt]" & ", ")

            strSql.Append(prefix & ".BelSubPos_AutoZeitraum AS [" & prefix & ".BelSubPos_AutoZeitraum]" & ", ")
            strSql.Append(prefix & ".BelSubPos_AutoZeitraumMonat AS [" & prefix & ".BelSubPos_AutoZeitraumMonat]" & ", ")
            strSql.Append(prefix & ".BelSubPos_AutoZeitraumJahr AS [" & prefix & ".BelSubPos_AutoZeitraumJahr]" & ", ")
            strSql.Append(prefix & ".BelSubPos_AutoZeitraumDatVon AS [" & prefix & ".BelSubPos_AutoZeitraumDatVon]" & ", ")
            strSql.Append(prefix & ".BelSubPos_AutoZeitraumDatBis AS [" & prefix & ".BelSubPos_AutoZeitraumDatBis]" & ", ")
            strSql.Append(prefix & ".BelSubPos_AutoVertragId AS [" & prefix & ".BelSubPos_AutoVertragId]" & ", ")
            strSql.Append(prefix & ".BelSubPos_AutoVertragSubId AS [" & prefix & ".BelSubPos_AutoVertragSubId]" & ", ")
            strSql.Append(prefix & ".BelSubPos_AutoText AS [" & prefix & ".BelSubPos_AutoText]" & ", ")
            strSql.Append(prefix & ".BelSubPos_AutoTextZeitraum AS [" & prefix & ".BelSubPos_AutoTextZeitraum]" & ", ")
            strSql.Append(prefix & ".BelSubPos_BelSubPosIdKey AS [" & prefix & ".BelSubPos_BelSubPosIdKey]" & ", ")
            strSql.Append(prefix & ".BelSubPos_AufMenge AS [" & prefix & ".BelSubPos_AufMenge]" & ", ")
            strSql.Append(prefix & ".BelSubPos_LfMenge AS [" & prefix & ".BelSubPos_LfMenge]" & ", ")
            strSql.Append(prefix & ".BelSubPos_RgMenge AS [" & prefix & ".BelSubPos_RgMenge]" & ", ")
            strSql.Append(prefix & ".BelSubPos_GutMenge AS [" & prefix & ".BelSubPos_GutMenge]" & ", ")
            strSql.Append(prefix & ".BelSubPos_WzgMenge AS [" & prefix & ".BelSubPos_WzgMenge]" & ", ")
            strSql.Append(prefix & ".BelSubPos_VorausLfDat AS [" & prefix & ".BelSubPos_VorausLfDat]" & ", ")
            strSql.Append(prefix & ".BelSubPos_VorausLfKW AS [" & prefix & ".BelSubPos_VorausLfKW]" & ", ")

            strSql.Append(prefix & ".BelSubPos_SumEk AS [" & prefix & ".BelSubPos_SumEk]" & ", ")
            strSql.Append(prefix & ".BelSubPos_SumEkBrutto AS [" & prefix & ".BelSubPos_SumEkBrutto]" & ", ")
            strSql.Append(prefix & ".BelSubPos_SumRohertrag AS [" & prefix & ".BelSubPos_SumRohertrag]" & ", ")
            strSql.Append(prefix & ".BelSubPos_SumRohertragBrutto AS [" & prefix & ".BelSubPos_SumRohertragBrutto]" & ", ")
            strSql.Append(prefix & ".BelSubPos_Sum AS [" & prefix & ".BelSubPos_Sum]" & ", ")
            strSql.Append(prefix & ".BelSubPos_SumBrutto AS [" & prefix & ".BelSubPos_SumBrutto]" & ", ")
            strSql.Append(prefix & ".BelSubPos_SumNetto AS [" & prefix & ".BelSubPos_SumNetto]" & ", ")
            strSql.Append(prefix & ".BelSubPos_SumNettoBrutto AS [" & prefix & ".BelSubPos_SumNettoBrutto]" & ", ")
            strSql.Append(prefix & ".BelSubPos_SumZuschlag AS [" & prefix & ".BelSubPos_SumZuschlag]" & ", ")
            strSql.Append(prefix & ".BelSubPos_SumZuschlagBrutto AS [" & prefix & ".BelSubPos_SumZuschlagBrutto]" & ", ")
            strSql.Append(prefix & ".BelSubPos_SumAbschlag AS [" & prefix & ".BelSubPos_SumAbschlag]" & ", ")
            strSql.Append(prefix & ".BelSubPos_SumAbschlagBrutto AS [" & prefix & ".BelSubPos_SumAbschlagBrutto]" & ", ")
            strSql.Append(prefix & ".BelSubPos_SumSkonto AS [" & prefix & ".BelSubPos_SumSkonto]" & ", ")
            strSql.Append(prefix & ".BelSubPos_SumSkontoBrutto AS [" & prefix & ".BelSubPos_SumSkontoBrutto]" & ", ")
            strSql.Append(prefix & ".BelSubPos_SumGewicht AS [" & prefix & ".BelSubPos_SumGewicht]" & ", ")
            strSql.Append(prefix & ".BelSubPos_SumVolumen AS [" & prefix & ".BelSubPos_SumVolumen]" & ", ")
            strSql.Append(prefix & ".BelSubPos_LagIdKey AS [" & prefix & ".BelSubPos_LagIdKey]" & ", ")
            strSql.Append(prefix & ".BelSubPos_GutBewegtLager AS [" & prefix & ".BelSubPos_GutBewegtLager]" & ", ")
            strSql.Append(prefix & ".BelSubPos_QM_Wzg AS [" & prefix & ".BelSubPos_QM_Wzg]" & ", ")
            strSql.Append(prefix & ".BelSubPos_TckIdKey AS [" & prefix & ".BelSubPos_TckIdKey]" & ", ")
            strSql.Append(prefix & ".BelSubPos_ZusatzAbfrage_Wert AS [" & prefix & ".BelSubPos_ZusatzAbfrage_Wert]" & ", ")
            Return strSql.ToString
        End Function

        ''' <summary>
        ''' Builds the complete column list for a position block: the position's own columns first,
        ''' then those of its related blocks. Alias prefixes are derived from prefix, so with "Pos"
        ''' the stock columns are read from PosLag, the return columns from PosRetoure and the
        ''' article columns from PosArt. These names must equal the aliases getSqlBlockJoinString
        ''' creates for the same prefix. With getArticle and getSaveInfo both False, the result
        ''' still contains position, stock, ticket and return columns.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(prefix As String, getArticle As Boolean, getBonus As Boolean, getSaveInfo As Boolean) As String
            Dim strSQL As New Text.StringBuilder

            strSQL.Append(getSqlFieldsString(prefix))
            strSQL.Append(CSStructure.clsStock.getSqlBlockFieldsString(prefix & "Lag", False))

            ' The ticket block uses the fixed alias "Tck", which does not depend on prefix and
            ' matches the fixed alias in getSqlBlockJoinString.
            strSQL.Append(CSStructure.clsTicket.getSqlBlockFieldsString("Tck", False))
            strSQL.Append(CSStructure.clsDocumentPositionRetoure.getSqlBlockFieldsString(prefix & "Retoure", False))
            ' The article columns are added only when getArticle is True, and otherwise an empty
            ' string is appended.
            strSQL.Append(If(getArticle, CSStructure.clsArticle.getSqlBlockFieldsString(prefix & "Art", True, True, True, True, True, True, True, True, True, True, True, True, False, True, True, False), ""))
            ' Save-info columns are built with the bare position prefix. The user joins for them
            ' in getSqlBlockJoinString add their own aliases, prefix & "Neu" and prefix & "Ae".
            strSQL.Append(If(getSaveInfo, CSStructure.clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return strSQL.ToString
        End Function

        ''' <summary>
        ''' Emits the LEFT JOIN clauses that belong to getSqlBlockFieldsString, called with the same
        ''' prefix and flags. It adds no FROM clause. Each join condition references columns of the
        ''' alias prefix, so the caller must already have put the position table under that alias,
        ''' for example FROM D_BelegSubPosition AS Pos with prefix "Pos". The stock, ticket and
        ''' return joins are always added, while the article and save-info joins are added only when
        ''' their flags are True. getArticleImage and LanguageIdentifier go only to the article join
        ''' and have no effect when getArticle is False.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(prefix As String, getArticle As Boolean, getArticleImage As Boolean, LanguageIdentifier As String, getSaveInfo As Boolean) As String
            Dim strSQL As New Text.StringBuilder


            ' Stock is joined through the position's BelSubPos_LagIdKey under the alias prefix &
            ' "Lag", the same alias the field builder reads stock columns from.
            strSQL.Append(CSStructure.clsStock.getSqlBlockCompleteJoinString(prefix & "Lag", prefix & ".BelSubPos_LagIdKey", False))

            ' The ticket join keys on BelSubPos_TckIdKey but keeps the fixed alias Tck, whatever
            ' prefix is passed.
            strSQL.Append(CSStructure.clsTicket.getSqlBlockCompleteJoinString("Tck", prefix & ".BelSubPos_TckIdKey", False))

            ' Return data is matched on the position's own key BelSubPos_IdKey rather than on a
            ' foreign key column held by the position.
            strSQL.Append(CSStructure.clsDocumentPositionRetoure.getSqlBlockCompleteJoinString(prefix & "Retoure", prefix & ".BelSubPos_IdKey", False))

            strSQL.Append(If(getArticle, CSStructure.clsArticle.getSqlBlockCompleteJoinString(enumJOIN.LeftJoin, prefix & "Art", prefix & ".BelSubPos_ArtIdKey", True, True, True, True, True, True, True, True, True, True, True, True, getArticleImage, True, True, LanguageIdentifier, False), ""))
            ' Joins A_Haupt twice: once through NeuHptUserIdKey under prefix & "Neu", and once
            ' through AeHptUserIdKey under prefix & "Ae". The LoeschDat IS NULL test sits inside
            ' each ON clause of a LEFT JOIN. As a result, a position whose user row has LoeschDat
            ' set is still returned, with only that user's columns coming back NULL. The same test
            ' in a WHERE clause would remove such positions. The text ends with a space so further
            ' joins can follow.
            strSQL.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix & ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey AND " & prefix & "Neu.LoeschDat IS NULL " & "LEFT JOIN A_Haupt AS " & prefix & "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))

            Return strSQL.ToString
        End Function

        ''' <summary>
        ''' Declared without an As clause, so the property type is Object and callers receive the
        ''' table name as a boxed string.
        ''' </summary>
        ReadOnly Property dbTableName
            Get
                Return "D_BelegSubPosition"
            End Get
        End Property

        ''' <summary>
        ''' The key column named here is also the first column in getSqlFieldsString and the column
        ''' the return block is joined on in getSqlBlockJoinString.
        ''' </summary>
        ReadOnly Property dbPrimaryFieldName
            Get
                Return "BelSubPos_IdKey"
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Record of one delivery date with a priority and a material group short name under a document
    ''' key. iDatabaseItem is satisfied by IdKey and the two name properties.
    ''' </summary>
    Public Class clsDocumentDeliveryDate
        Implements iDatabaseItem
        Implements ICloneable

        ''' <summary>
        ''' IdKey and Document_IdKey start at -1 rather than 0 and keep that value until assigned.
        ''' </summary>
        Public Property IdKey As Long = -1 Implements iDatabaseItem.IdKey

        Public Property Document_IdKey As Long = -1
        Public Property MaterialGroup_Short As String = String.Empty
        Public Property Prioritaet As enumSimplePriority = enumSimplePriority.Normal
        ''' <summary>
        ''' Nullable, so a record can exist without a date; Clone copies the Nullable as is,
        ''' including the empty case.
        ''' </summary>
        Public Property DeliveryDate As Nullable(Of DateTime) = Nothing

        ''' <summary>
        ''' Starts with a new clsSaveInfo. Clone still uses ?. so that a clsSaveInfo later set to
        ''' Nothing is copied as Nothing instead of throwing.
        ''' </summary>
        Public Property clsSaveInfo As New clsSaveInfo

        ''' <summary>
        ''' Table and key names are settable properties with defaults. Clone does not copy them, so
        ''' a clone always carries these defaults even if the source's values were changed.
        ''' </summary>
        Public Property dbTableName As String = "D_BelegSubLieferDatum" Implements iDatabaseItem.dbTableName
        Public Property dbPrimaryFieldName As String = "BelSubLfDat_IdKey" Implements iDatabaseItem.dbPrimaryFieldName

        ''' <summary>
        ''' Lists the five delivery-date columns with the same alias scheme as the position builder.
        ''' With prefix "Ld", the last entry is Ld.BelSubLfDat_Datum AS [Ld.BelSubLfDat_Datum], and
        ''' each entry ends in ", ".
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim strSQL As New Text.StringBuilder

            strSQL.Append(prefix & ".BelSubLfDat_IdKey AS [" & prefix & ".BelSubLfDat_IdKey], ")
            strSQL.Append(prefix & ".BelSubLfDat_BelIdKey AS [" & prefix & ".BelSubLfDat_BelIdKey], ")
            strSQL.Append(prefix & ".BelSubLfDat_WgGrp AS [" & prefix & ".BelSubLfDat_WgGrp], ")
            strSQL.Append(prefix & ".BelSubLfDat_Prioritaet AS [" & prefix & ".BelSubLfDat_Prioritaet], ")
            strSQL.Append(prefix & ".BelSubLfDat_Datum AS [" & prefix & ".BelSubLfDat_Datum], ")

            Return strSQL.ToString
        End Function

        ''' <summary>
        ''' Appends the save-info columns after the record's own columns only when getSaveInfo is
        ''' True. The same prefix must name the delivery-date table in the caller's FROM clause.
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String
            Dim strSQL As New Text.StringBuilder

            strSQL.Append(getSqlFieldsString(prefix))
            strSQL.Append(If(getSaveInfo, CSStructure.clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return strSQL.ToString
        End Function

        ''' <summary>
        ''' Produces only the two user joins for the save info, with the same ON-clause LoeschDat
        ''' filter as the position builder. With getSaveInfo False the result is an empty string,
        ''' since this record has no other joined tables.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(prefix As String, getSaveInfo As Boolean) As String
            Dim strJoin As New Text.StringBuilder

            strJoin.Append(If(getSaveInfo, "LEFT JOIN A_Haupt AS " & prefix & "Neu ON " & prefix &
                          ".NeuHptUserIdKey = " & prefix & "Neu.Hpt_IdKey " & "AND " & prefix &
                          "Neu.LoeschDat IS NULL " & "LEFT JOIN A_Haupt AS " & prefix &
                          "Ae ON " & prefix & ".AeHptUserIdKey = " & prefix &
                          "Ae.Hpt_IdKey AND " & prefix & "Ae.LoeschDat IS NULL ", ""))

            Return strJoin.ToString
        End Function

        ''' <summary>
        ''' Copies the stored values one by one. Nullable dates and enums are value types and
        ''' strings are immutable, so only clsSaveInfo needs its own Clone to avoid sharing.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpobj As New clsDocumentDeliveryDate

            tmpobj.IdKey = Me.IdKey

            ' The ?. operator yields Nothing when clsSaveInfo is Nothing, and CType keeps that
            ' Nothing, so a missing save info does not throw here.
            tmpobj.clsSaveInfo = CType(Me.clsSaveInfo?.Clone, clsSaveInfo)

            tmpobj.DeliveryDate = Me.DeliveryDate
            tmpobj.Document_IdKey = Me.Document_IdKey
            tmpobj.Prioritaet = Me.Prioritaet
            tmpobj.MaterialGroup_Short = Me.MaterialGroup_Short
            Return tmpobj
        End Function
    End Class

    ''' <summary>
    ''' Holds two keys and a document type, all value types, so the field copy in Clone already
    ''' gives a fully independent object.
    ''' </summary>
    Public Class clsDocumentLink
        Implements ICloneable

        Public IdKey As Long
        Public SubDocumentIdKey As Long
        Public DocumentType As enumDocumentType

        ''' <summary>
        ''' Both keys start at -1 and the type at enumDocumentType.None, so a fresh link carries
        ''' these values until its fields are assigned.
        ''' </summary>
        Public Sub New()
            Me.IdKey = -1
            Me.SubDocumentIdKey = -1
            Me.DocumentType = enumDocumentType.None
        End Sub

        Public Function Clone() As Object Implements System.ICloneable.Clone

            Dim tmpSubDocumentLink As New clsDocumentLink

            tmpSubDocumentLink.IdKey = Me.IdKey
            tmpSubDocumentLink.SubDocumentIdKey = Me.SubDocumentIdKey
            tmpSubDocumentLink.DocumentType = Me.DocumentType

            Return tmpSubDocumentLink

        End Function

        ''' <summary>
        ''' Like the position class, these properties have no As clause, so they return their names
        ''' as Object.
        ''' </summary>
        ReadOnly Property dbTableName
            Get
                Return "D_BelegSubVerknuepfung"
            End Get
        End Property

        ReadOnly Property dbPrimaryFieldName
            Get
                Return "BelSubLink_IdKey"
            End Get
        End Property
    End Class
    Partial Public Class clsDocumentPaymentPractice
        Implements ICloneable

        ''' <summary>
        ''' Both keys start at -1, and DocumentApprovedBy uses the same starting value.
        ''' </summary>
        Public IdKey As Long = -1
        Public DocumentIdKey As Long = -1

        Public clsCSDate_BookingFrom As New clsCSDate
        Public clsCSDate_DocumentApproved As New clsCSDate
        Public DocumentApprovedBy As Long = -1

        Public clsPaymentPractice As New clsPaymentPractice
        Public clsMainBankConnection As New clsMainBankConnection

        ''' <summary>
        ''' Unlike the other nested objects, this field has no initializer and starts as Nothing,
        ''' which is why Clone tests it before cloning.
        ''' </summary>
        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Makes a deep copy. Both dates, the payment practice and the bank connection are replaced
        ''' by their own clones, so these four must not be Nothing when Clone runs. clsSaveInfo may
        ''' be Nothing and is then copied as Nothing.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone

            Dim newClsDocumentPaymentPractice As New clsDocumentPaymentPractice

            newClsDocumentPaymentPractice.IdKey = Me.IdKey
            newClsDocumentPaymentPractice.DocumentIdKey = Me.DocumentIdKey
            newClsDocumentPaymentPractice.clsCSDate_BookingFrom = CType(Me.clsCSDate_BookingFrom.Clone, clsCSDate)
            newClsDocumentPaymentPractice.clsCSDate_DocumentApproved = CType(Me.clsCSDate_DocumentApproved.Clone, clsCSDate)
            newClsDocumentPaymentPractice.DocumentApprovedBy = Me.DocumentApprovedBy
            newClsDocumentPaymentPractice.clsPaymentPractice = CType(Me.clsPaymentPractice.Clone, clsPaymentPractice)
            newClsDocumentPaymentPractice.clsMainBankConnection = CType(Me.clsMainBankConnection.Clone, clsMainBankConnection)
            newClsDocumentPaymentPractice.clsSaveInfo = If(Me.clsSaveInfo IsNot Nothing, CType(Me.clsSaveInfo.Clone, clsSaveInfo), Nothing)

            Return newClsDocumentPaymentPractice

        End Function
    End Class
#End Region

End Class
