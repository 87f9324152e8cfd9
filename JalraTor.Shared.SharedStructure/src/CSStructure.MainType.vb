' Defines in-memory records for main types, their sales plans, partner types and event types, plus
' filter objects for selecting them. Each record class keeps plain fields and a Clone that copies
' nested records through their own Clone, so the copy's sub-objects are separate from the
' original's. The Shared SQL helpers return text fragments. getSqlFieldsString lists columns
' aliased as [prefix.column], and getSqlBlockFieldsString optionally adds the save-info columns.
' getSqlBlockCompleteJoinString writes a LEFT JOIN for the table and then appends
' getSqlBlockJoinString for the two A_Haupt joins. A query built from these helpers uses one
' prefix in both the field and join helpers so the aliases line up, and dbTableName and
' dbPrimaryFieldName name the table and key column each record maps to.
Imports JalraTor.[Shared].Interpretation
Imports JalraTor.[Shared].SharedStructure.SourceControl
Imports CSStyle.CSFirma.Firma
Imports JalraTor.[Shared].SharedStructure.KanBan


Partial Public Class CSStructure

    ''' <summary>
    ''' Filter for loading main types; IdKey and IdKeys can be left Nothing, while SelectionBox is
    ''' created with the filter and so is never Nothing after construction.
    ''' </summary>
    Public Class clsFilter_MainType
        Public Property IdKey As Long?
        Public Property IdKeys As IEnumerable(Of Long)
        Public Property SelectionBox As New clsSQLSelectDefinition
    End Class

    ''' <summary>
    ''' Record for one row of A_HauptArt, cloneable so a copy can be edited while the original stays
    ''' unchanged.
    ''' </summary>
    Public Class clsMainType : Implements ICloneable

        ''' <summary>
        ''' IdKey is the only member declared as a property; everything else is a public field, so
        ''' code that reflects over properties sees IdKey alone.
        ''' </summary>
        Public Property IdKey As Long = -1

        Public MainType As String = ""

        Public ActiveCharacter As Boolean = False

        Public DeliveryTime As Long = 0

        Public DisableCashOnDelivery As Boolean = False

        Public FreeOfShippingCosts As Boolean = False

        ''' <summary>
        ''' clsMainDisplayKeyActive and clsBriefcase are created with the object, and Clone calls
        ''' their Clone without a null check, so setting either to Nothing makes Clone throw a
        ''' NullReferenceException.
        ''' </summary>
        Public clsMainDisplayKeyActive As New clsMainDisplayKeyActive

        Public SuggestedPrice As Boolean = False
        Public ProvisionActive As Boolean = True
        ''' <summary>
        ''' Each _Provisiontype field says how the matching _value is to be read; both pairs start
        ''' as Percent and 0.
        ''' </summary>
        Public AgreementNew_Provisiontype As enumInputCharacter = enumInputCharacter.Percent
        Public AgreementNew_value As Decimal = 0
        Public AgreementExtension_Provisiontype As enumInputCharacter = enumInputCharacter.Percent
        Public AgreementExtension_value As Decimal = 0
        Public DeductionOfReturnBilling_Credit As Decimal = 0
        Public DeductionOfReturnBilling_OPOS As Decimal = 0
        Public DeductionOfReturnBilling_LockAgreement As Decimal = 0
        ''' <summary>
        ''' Both sales-plan holders start as Nothing and stay so until filled; Clone copies them
        ''' only when present.
        ''' </summary>
        Public clsMainType_ELTADEXSalesPlan_Main_CurrentYear As clsMainType_ELTADEXSalesPlan_Main = Nothing
        Public clsMainType_ELTADEXSalesPlan_Main_PreviousYear As clsMainType_ELTADEXSalesPlan_Main = Nothing

        Public Package1 As String = ""
        Public Package2 As String = ""
        Public Package3 As String = ""
        Public Package4 As String = ""
        Public Package5 As String = ""
        Public EMailPartner As String = ""
        ''' <summary>
        ''' Icon holds raw bytes and starts as Nothing; Clone assigns the same array reference, so
        ''' the clone and the original share one array and a byte changed in one shows in the other.
        ''' </summary>
        Public Icon As Byte()

        Public clsBriefcase As New clsBriefcase

        ''' <summary>
        ''' clsSaveInfo has no initializer, so it is Nothing until set; every Clone in this file
        ''' tests it before cloning it.
        ''' </summary>
        Public clsSaveInfo As clsSaveInfo
        ''' <summary>
        ''' Copies value fields directly and nested objects through their own Clone; the result is
        ''' typed Object as ICloneable requires, so callers convert it back to clsMainType.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpNew As New clsMainType

            tmpNew.IdKey = IdKey
            tmpNew.MainType = MainType
            tmpNew.ActiveCharacter = ActiveCharacter
            tmpNew.DeliveryTime = DeliveryTime
            tmpNew.DisableCashOnDelivery = DisableCashOnDelivery
            tmpNew.FreeOfShippingCosts = FreeOfShippingCosts
            tmpNew.clsMainDisplayKeyActive = Me.clsMainDisplayKeyActive.Clone
            tmpNew.SuggestedPrice = SuggestedPrice
            tmpNew.ProvisionActive = ProvisionActive
            tmpNew.AgreementNew_Provisiontype = AgreementNew_Provisiontype
            tmpNew.AgreementNew_value = AgreementNew_value
            tmpNew.AgreementExtension_Provisiontype = AgreementExtension_Provisiontype
            tmpNew.AgreementExtension_value = AgreementExtension_value
            tmpNew.DeductionOfReturnBilling_Credit = DeductionOfReturnBilling_Credit
            tmpNew.DeductionOfReturnBilling_OPOS = DeductionOfReturnBilling_OPOS
            tmpNew.DeductionOfReturnBilling_LockAgreement = DeductionOfReturnBilling_LockAgreement

            tmpNew.Package1 = Package1
            tmpNew.Package2 = Package2
            tmpNew.Package3 = Package3
            tmpNew.Package4 = Package4
            tmpNew.Package5 = Package5
            tmpNew.EMailPartner = EMailPartner
            tmpNew.Icon = Icon

            ' Optional sub-objects go through If(x Is Nothing, Nothing, x.Clone) so a missing plan
            ' stays missing instead of throwing.
            tmpNew.clsMainType_ELTADEXSalesPlan_Main_CurrentYear = If(Me.clsMainType_ELTADEXSalesPlan_Main_CurrentYear Is Nothing, Nothing, Me.clsMainType_ELTADEXSalesPlan_Main_CurrentYear.Clone)
            tmpNew.clsMainType_ELTADEXSalesPlan_Main_PreviousYear = If(Me.clsMainType_ELTADEXSalesPlan_Main_PreviousYear Is Nothing, Nothing, Me.clsMainType_ELTADEXSalesPlan_Main_PreviousYear.Clone)

            tmpNew.clsBriefcase = Me.clsBriefcase.Clone

            tmpNew.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, Me.clsSaveInfo.Clone)

            Return tmpNew
        End Function

        ''' <summary>
        ''' Returns only the name, so controls that display items through ToString show the main
        ''' type's name, and a record with no name shows an empty string.
        ''' </summary>
        Public Overrides Function ToString() As String
            Return MainType
        End Function
        ''' <summary>
        ''' Builds the SELECT column list for A_HauptArt, aliasing each column with its prefix in
        ''' brackets so columns from several joined copies of the table stay distinct. With prefix
        ''' "ha" the first entry is "ha.HptArt_IdKey As [ha.HptArt_IdKey], ". Every entry, the last
        ''' one included, ends with ", ", so the text after it must start with another column or the
        ''' comma must be removed.
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim tmpString As New System.Text.StringBuilder

            tmpString.Append(prefix & ".HptArt_IdKey As [" & prefix & ".HptArt_IdKey], ")
            tmpString.Append(prefix & ".HptArt_Art As [" & prefix & ".HptArt_Art], ")
            tmpString.Append(prefix & ".HptArt_KngKd As [" & prefix & ".HptArt_KngKd], ")
            tmpString.Append(prefix & ".HptArt_KngLf As [" & prefix & ".HptArt_KngLf], ")
            tmpString.Append(prefix & ".HptArt_KngVt As [" & prefix & ".HptArt_KngVt], ")
            tmpString.Append(prefix & ".HptArt_KngVb As [" & prefix & ".HptArt_KngVb], ")
            tmpString.Append(prefix & ".HptArt_KngUser As [" & prefix & ".HptArt_KngUser], ")
            tmpString.Append(prefix & ".HptArt_KngHst As [" & prefix & ".HptArt_KngHst], ")
            tmpString.Append(prefix & ".HptArt_KngObj As [" & prefix & ".HptArt_KngObj], ")
            tmpString.Append(prefix & ".HptArt_KngArt As [" & prefix & ".HptArt_KngArt], ")
            tmpString.Append(prefix & ".HptArt_ArtLfZtTg As [" & prefix & ".HptArt_ArtLfZtTg], ")
            tmpString.Append(prefix & ".HptArt_ArtNNAusgeschlossen As [" & prefix & ".HptArt_ArtNNAusgeschlossen], ")
            tmpString.Append(prefix & ".HptArt_Versandkostenfrei As [" & prefix & ".HptArt_Versandkostenfrei], ")
            tmpString.Append(prefix & ".HptArt_Aktiv As [" & prefix & ".HptArt_Aktiv], ")
            tmpString.Append(prefix & ".HptArt_AbrechnungAktiv As [" & prefix & ".HptArt_AbrechnungAktiv], ")
            tmpString.Append(prefix & ".HptArt_Preisanfrage As [" & prefix & ".HptArt_Preisanfrage], ")
            tmpString.Append(prefix & ".HptArt_ELTADEX_NeuVertrag_AbrArt As [" & prefix & ".HptArt_ELTADEX_NeuVertrag_AbrArt], ")
            tmpString.Append(prefix & ".HptArt_ELTADEX_NeuVertrag_Wert As [" & prefix & ".HptArt_ELTADEX_NeuVertrag_Wert], ")
            tmpString.Append(prefix & ".HptArt_ELTADEX_VerlVertrag_AbrArt As [" & prefix & ".HptArt_ELTADEX_VerlVertrag_AbrArt], ")
            tmpString.Append(prefix & ".HptArt_ELTADEX_VerlVertrag_Wert As [" & prefix & ".HptArt_ELTADEX_VerlVertrag_Wert], ")
            tmpString.Append(prefix & ".HptArt_ELTADEX_ProzAnteilRueckAbr_Gut As [" & prefix & ".HptArt_ELTADEX_ProzAnteilRueckAbr_Gut], ")
            tmpString.Append(prefix & ".HptArt_ELTADEX_ProzAnteilRueckAbr_Opos As [" & prefix & ".HptArt_ELTADEX_ProzAnteilRueckAbr_Opos], ")
            tmpString.Append(prefix & ".HptArt_ELTADEX_ProzAnteilVtrSperre As [" & prefix & ".HptArt_ELTADEX_ProzAnteilVtrSperre], ")
            tmpString.Append(prefix & ".HptArt_ELTADEX_Paket1 As [" & prefix & ".HptArt_ELTADEX_Paket1], ")
            tmpString.Append(prefix & ".HptArt_ELTADEX_Paket2 As [" & prefix & ".HptArt_ELTADEX_Paket2], ")
            tmpString.Append(prefix & ".HptArt_ELTADEX_Paket3 As [" & prefix & ".HptArt_ELTADEX_Paket3], ")
            tmpString.Append(prefix & ".HptArt_ELTADEX_Paket4 As [" & prefix & ".HptArt_ELTADEX_Paket4], ")
            tmpString.Append(prefix & ".HptArt_ELTADEX_Paket5 As [" & prefix & ".HptArt_ELTADEX_Paket5], ")
            tmpString.Append(prefix & ".HptArt_ELTADEX_EMailPartner As [" & prefix & ".HptArt_ELTADEX_EMailPartner], ")
            ' The Icon column is the last entry and still carries the trailing comma.
            tmpString.Append(prefix & ".HptArt_Icon As [" & prefix & ".HptArt_Icon], ")

            Return tmpString.ToString
        End Function
        ''' <summary>
        ''' Appends the save-info columns for the same prefix when getSaveInfo is True; with False
        ''' the result equals getSqlFieldsString(prefix).
        ''' </summary>
        Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String
            Dim tmpString As New System.Text.StringBuilder

            tmpString.Append(getSqlFieldsString(prefix))
            tmpString.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return tmpString.ToString
        End Function
        ''' <summary>
        ''' Builds the LEFT JOIN to A_HauptArt on tmpSourceIdField, skipping rows whose LoeschDat is
        ''' set, optionally narrowed by the identifier flags, and then appends the save-info joins.
        ''' Because the extra conditions sit in the ON clause of a LEFT JOIN, outer rows are never
        ''' dropped; a main type that fails them only yields NULL columns.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(prefix As String,
                                                            tmpSourceIdField As String,
                                                             tmpCustomerIdentifier As Boolean,
                                                             tmpDistributorIdentifier As Boolean,
                                                             tmpAgentIdentifier As Boolean,
                                                             tmpAssociationIdentifier As Boolean,
                                                             tmpUserIdentifier As Boolean,
                                                             tmpProducerIdentifier As Boolean,
                                                            tmpObjectIdentifier As Boolean,
                                                             tmpArticleIdentifier As Boolean,
                                                             getSaveInfo As Boolean) As String
            Dim tmpString As New System.Text.StringBuilder

            tmpString.Append("LEFT JOIN A_HauptArt As " & prefix & " On " & tmpSourceIdField & " = " & prefix & ".HptArt_IdKey And " & prefix & ".LoeschDat Is NULL ")
            ' Each True flag adds one "= 1 Or " term inside "And ( ", so the flags combine with OR
            ' and a main type matches if any chosen identifier column is 1. With all flags False,
            ' no bracket is written at all.
            If tmpCustomerIdentifier Or tmpDistributorIdentifier Or tmpAgentIdentifier Or tmpAssociationIdentifier Or tmpUserIdentifier Or tmpProducerIdentifier Or tmpObjectIdentifier Or tmpArticleIdentifier Then
                tmpString.Append("And ( ")
                tmpString.Append(If(tmpCustomerIdentifier, prefix & ".HptArt_KngKd = 1 Or ", ""))
                tmpString.Append(If(tmpDistributorIdentifier, prefix & ".HptArt_KngLf = 1 Or ", ""))
                tmpString.Append(If(tmpAgentIdentifier, prefix & ".HptArt_KngVt = 1 Or ", ""))
                tmpString.Append(If(tmpAssociationIdentifier, prefix & ".HptArt_KngVb = 1 Or ", ""))
                tmpString.Append(If(tmpUserIdentifier, prefix & ".HptArt_KngUser = 1 Or ", ""))
                tmpString.Append(If(tmpProducerIdentifier, prefix & ".HptArt_KngHst = 1 Or ", ""))
                tmpString.Append(If(tmpObjectIdentifier, prefix & ".HptArt_KngObj = 1 Or ", ""))
                tmpString.Append(If(tmpArticleIdentifier, prefix & ".HptArt_KngArt = 1 Or ", ""))
                ' The trailing "Or " is cut by keeping Length - 3 characters, and ") " then closes
                ' the bracket. With prefix "ha", source "p.Id", and customer and agent True, the
                ' clause ends "And ( ha.HptArt_KngKd = 1 Or ha.HptArt_KngVt = 1 ) ". Inside this
                ' branch at least one flag is True, so the EndsWith test always holds here.
                Dim tmpString2 As String = tmpString.ToString
                If tmpString2.EndsWith("Or ") Then
                    tmpString2 = Mid(tmpString2, 1, tmpString.Length - 3) & ") "
                End If
                ' The builder is rebuilt from the trimmed text so that the save-info joins land
                ' after the closing bracket.
                tmpString = New System.Text.StringBuilder(tmpString2)
            End If
            tmpString.Append(getSqlBlockJoinString(prefix, getSaveInfo))

            Return tmpString.ToString
        End Function
        ''' <summary>
        ''' Adds two LEFT JOINs to A_Haupt, aliased prefix &amp; "Neu" and prefix &amp; "Ae" (haNeu
        ''' and haAe for prefix "ha"), matched on the block's NeuHptUserIdKey and AeHptUserIdKey and
        ''' skipping deleted rows. Returns an empty string when getSaveInfo is False, so callers can
        ''' append it unconditionally.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(prefix As String, getSaveInfo As Boolean) As String
            Dim tmpString As New System.Text.StringBuilder


            tmpString.Append(If(getSaveInfo, "LEFT JOIN A_Haupt As " & prefix & "Neu On " & prefix & ".NeuHptUserIdKey = " _
                                & prefix & "Neu.Hpt_IdKey And " & prefix & "Neu.LoeschDat Is NULL " _
                                & "LEFT JOIN A_Haupt As " & prefix & "Ae On " & prefix _
                                & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey And " & prefix & "Ae.LoeschDat Is NULL ", ""))

            Return tmpString.ToString
        End Function

        ''' <summary>
        ''' dbTableName and dbPrimaryFieldName have no As clause, so they are typed Object; they
        ''' return the same table and key column that the join above uses.
        ''' </summary>
        Public ReadOnly Property dbTableName
            Get
                Return "A_HauptArt"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "HptArt_IdKey"
            End Get
        End Property
    End Class
    ''' <summary>
    ''' Groups four sales plans, Call and ADM each in a JU and a GU variant. All four are created
    ''' with the object, and Clone calls their Clone without a guard, so none may be Nothing when
    ''' cloning.
    ''' </summary>
    Public Class clsMainType_ELTADEXSalesPlan_Main : Implements ICloneable

        Public clsMainType_ELTADEXSalesPlan_Call_JU As New clsMainType_ELTADEXSalesPlan
        Public clsMainType_ELTADEXSalesPlan_ADM_JU As New clsMainType_ELTADEXSalesPlan
        Public clsMainType_ELTADEXSalesPlan_Call_GU As New clsMainType_ELTADEXSalesPlan
        Public clsMainType_ELTADEXSalesPlan_ADM_GU As New clsMainType_ELTADEXSalesPlan

        Public clsSaveInfo As clsSaveInfo


        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpNew As New clsMainType_ELTADEXSalesPlan_Main

            ' Each plan is cloned separately, so editing a plan in the copy leaves the original's
            ' plan untouched.
            tmpNew.clsMainType_ELTADEXSalesPlan_Call_JU = Me.clsMainType_ELTADEXSalesPlan_Call_JU.Clone
            tmpNew.clsMainType_ELTADEXSalesPlan_ADM_JU = Me.clsMainType_ELTADEXSalesPlan_ADM_JU.Clone
            tmpNew.clsMainType_ELTADEXSalesPlan_Call_GU = Me.clsMainType_ELTADEXSalesPlan_Call_GU.Clone
            tmpNew.clsMainType_ELTADEXSalesPlan_ADM_GU = Me.clsMainType_ELTADEXSalesPlan_ADM_GU.Clone
            tmpNew.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, Me.clsSaveInfo.Clone)


            Return tmpNew
        End Function


    End Class
    ''' <summary>
    ''' One row of B_HauptArtUmsatzPlan: MainTypeIdKey links it to a main type, enumELTADEXSalesPlan
    ''' marks its kind (None by default), and SalesPlan_M01 to SalesPlan_M12 pair with columns
    ''' HptArtUPlan_M01 to HptArtUPlan_M12 for Year.
    ''' </summary>
    Public Class clsMainType_ELTADEXSalesPlan : Implements ICloneable

        Public IdKey As Long = -1
        Public MainTypeIdKey As Long = -1
        Public enumELTADEXSalesPlan As CSStructure.enumELTADEXSalesPlan = CSStructure.enumELTADEXSalesPlan.None
        Public Year As Integer = 0
        Public SalesPlan_M01 As Decimal = 0
        Public SalesPlan_M02 As Decimal = 0
        Public SalesPlan_M03 As Decimal = 0
        Public SalesPlan_M04 As Decimal = 0
        Public SalesPlan_M05 As Decimal = 0
        Public SalesPlan_M06 As Decimal = 0
        Public SalesPlan_M07 As Decimal = 0
        Public SalesPlan_M08 As Decimal = 0
        Public SalesPlan_M09 As Decimal = 0
        Public SalesPlan_M10 As Decimal = 0
        Public SalesPlan_M11 As Decimal = 0
        Public SalesPlan_M12 As Decimal = 0

        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Copies every value field one to one; clsSaveInfo is the only reference member and is
        ''' cloned when present.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpNew As New clsMainType_ELTADEXSalesPlan

            tmpNew.IdKey = IdKey
            tmpNew.MainTypeIdKey = MainTypeIdKey
            tmpNew.enumELTADEXSalesPlan = Me.enumELTADEXSalesPlan
            tmpNew.Year = Year
            tmpNew.SalesPlan_M01 = SalesPlan_M01
            tmpNew.SalesPlan_M02 = SalesPlan_M02
            tmpNew.SalesPlan_M03 = SalesPlan_M03
            tmpNew.SalesPlan_M04 = SalesPlan_M04
            tmpNew.SalesPlan_M05 = SalesPlan_M05
            tmpNew.SalesPlan_M06 = SalesPlan_M06
            tmpNew.SalesPlan_M07 = SalesPlan_M07
            tmpNew.SalesPlan_M08 = SalesPlan_M08
            tmpNew.SalesPlan_M09 = SalesPlan_M09
            tmpNew.SalesPlan_M10 = SalesPlan_M10
            tmpNew.SalesPlan_M11 = SalesPlan_M11
            tmpNew.SalesPlan_M12 = SalesPlan_M12


            tmpNew.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, Me.clsSaveInfo.Clone)

            Return tmpNew
        End Function

        ''' <summary>
        ''' Same aliasing scheme as the main type field list, applied to the plan columns, with the
        ''' same trailing ", " after the last entry.
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim tmpString As New System.Text.StringBuilder

            tmpString.Append(prefix & ".HptArtUPlan_IdKey As [" & prefix & ".HptArtUPlan_IdKey], ")
            tmpString.Append(prefix & ".HptArtUPlan_HptArtIdKey As [" & prefix & ".HptArtUPlan_HptArtIdKey], ")
            tmpString.Append(prefix & ".HptArtUPlan_Art As [" & prefix & ".HptArtUPlan_Art], ")
            tmpString.Append(prefix & ".HptArtUPlan_Jahr As [" & prefix & ".HptArtUPlan_Jahr], ")
            tmpString.Append(prefix & ".HptArtUPlan_M01 As [" & prefix & ".HptArtUPlan_M01], ")
            tmpString.Append(prefix & ".HptArtUPlan_M02 As [" & prefix & ".HptArtUPlan_M02], ")
            tmpString.Append(prefix & ".HptArtUPlan_M03 As [" & prefix & ".HptArtUPlan_M03], ")
            tmpString.Append(prefix & ".HptArtUPlan_M04 As [" & prefix & ".HptArtUPlan_M04], ")
            tmpString.Append(prefix & ".HptArtUPlan_M05 As [" & prefix & ".HptArtUPlan_M05], ")
            tmpString.Append(prefix & ".HptArtUPlan_M06 As [" & prefix & ".HptArtUPlan_M06], ")
            tmpString.Append(prefix & ".HptArtUPlan_M07 As [" & prefix & ".HptArtUPlan_M07], ")
            tmpString.Append(prefix & ".HptArtUPlan_M08 As [" & prefix & ".HptArtUPlan_M08], ")
            tmpString.Append(prefix & ".HptArtUPlan_M09 As [" & prefix & ".HptArtUPlan_M09], ")
            tmpString.Append(prefix & ".HptArtUPlan_M10 As [" & prefix & ".HptArtUPlan_M10], ")
            tmpString.Append(prefix & ".HptArtUPlan_M11 As [" & prefix & ".HptArtUPlan_M11], ")
            tmpString.Append(prefix & ".HptArtUPlan_M12 As [" & prefix & ".HptArtUPlan_M12], ")
            Return tmpString.ToString
        End Function
        Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String
            Dim tmpString As New System.Text.StringBuilder

            tmpString.Append(getSqlFieldsString(prefix))
            tmpString.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return tmpString.ToString
        End Function
        ''' <summary>
        ''' Joins B_HauptArtUmsatzPlan on HptArtUPlan_HptArtIdKey, so tmpSourceIdField is compared
        ''' with a main type key; if several plan rows share that key, each outer row repeats once
        ''' per match. The optional flag bracket is built and trimmed the same way as in
        ''' clsMainType.getSqlBlockCompleteJoinString.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(prefix As String,
                                                            tmpSourceIdField As String,
                                                             tmpCustomerIdentifier As Boolean,
                                                             tmpDistributorIdentifier As Boolean,
                                                             tmpAgentIdentifier As Boolean,
                                                             tmpAssociationIdentifier As Boolean,
                                                             tmpUserIdentifier As Boolean,
                                                             tmpProducerIdentifier As Boolean,
                                                            tmpObjectIdentifier As Boolean,
                                                             tmpArticleIdentifier As Boolean,
                                                             getSaveInfo As Boolean) As String
            Dim tmpString As New System.Text.StringBuilder

            tmpString.Append("LEFT JOIN B_HauptArtUmsatzPlan As " & prefix & " On " & tmpSourceIdField & " = " & prefix & ".HptArtUPlan_HptArtIdKey And " & prefix & ".LoeschDat Is NULL ")
            If tmpCustomerIdentifier Or tmpDistributorIdentifier Or tmpAgentIdentifier Or tmpAssociationIdentifier Or tmpUserIdentifier Or tmpProducerIdentifier Or tmpObjectIdentifier Or tmpArticleIdentifier Then
                tmpString.Append("And ( ")
                tmpString.Append(If(tmpCustomerIdentifier, prefix & ".HptArt_KngKd = 1 Or ", ""))
                tmpString.Append(If(tmpDistributorIdentifier, prefix & ".HptArt_KngLf = 1 Or ", ""))
                tmpString.Append(If(tmpAgentIdentifier, prefix & ".HptArt_KngVt = 1 Or ", ""))
                tmpString.Append(If(tmpAssociationIdentifier, prefix & ".HptArt_KngVb = 1 Or ", ""))
                tmpString.Append(If(tmpUserIdentifier, prefix & ".HptArt_KngUser = 1 Or ", ""))
                tmpString.Append(If(tmpProducerIdentifier, prefix & ".HptArt_KngHst = 1 Or ", ""))
                tmpString.Append(If(tmpObjectIdentifier, prefix & ".HptArt_KngObj = 1 Or ", ""))
                tmpString.Append(If(tmpArticleIdentifier, prefix & ".HptArt_KngArt = 1 Or ", ""))
                Dim tmpString2 As String = tmpString.ToString
                If tmpString2.EndsWith("Or ") Then
                    tmpString2 = Mid(tmpString2, 1, tmpString.Length - 3) & ") "
                End If
                tmpString = New System.Text.StringBuilder(tmpString2)
            End If
            tmpString.Append(getSqlBlockJoinString(prefix, getSaveInfo))

            Return tmpString.ToString
        End Function
        ''' <summary>
        ''' Produces the same Neu and Ae joins to A_Haupt as clsMainType.getSqlBlockJoinString, or
        ''' an empty string when getSaveInfo is False.
        ''' </summary>
        Public Shared Function getSqlBlockJoinString(prefix As String, getSaveInfo As Boolean) As String
            Dim tmpString As New System.Text.StringBuilder


            tmpString.Append(If(getSaveInfo, "LEFT JOIN A_Haupt As " & prefix & "Neu On " & prefix & ".NeuHptUserIdKey = " _
                                & prefix & "Neu.Hpt_IdKey And " & prefix & "Neu.LoeschDat Is NULL " _
                                & "LEFT JOIN A_Haupt As " & prefix & "Ae On " & prefix _
                                & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey And " & prefix & "Ae.LoeschDat Is NULL ", ""))

            Return tmpString.ToString
        End Function

        ''' <summary>
        ''' Names the plan table and its key column, matching the alias used in the join above.
        ''' </summary>
        Public ReadOnly Property dbTableName
            Get
                Return "B_HauptArtUmsatzPlan"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "HptArtUPlan_IdKey"
            End Get
        End Property

    End Class


    ''' <summary>
    ''' Partner type record for A_PartnerArt, marked Serializable for .NET serialization; it holds
    ''' only a match code, an active switch, an icon and save info.
    ''' </summary>
    <System.Serializable>
    Public Class clsCPType : Implements ICloneable

        Public IdKey As Long = -1
        Public Matchcode As String = ""
        Public ActiveCharacter As Boolean = False

        Public Icon As Byte()


        Public clsSaveInfo As clsSaveInfo

        ''' <summary>
        ''' Same cloning pattern as clsMainType: value fields are copied, the Icon array reference
        ''' is shared, and save info is cloned when present.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim tmpNew As New clsCPType

            tmpNew.IdKey = IdKey
            tmpNew.Matchcode = Matchcode
            tmpNew.ActiveCharacter = ActiveCharacter
            tmpNew.Icon = Icon
            tmpNew.clsSaveInfo = If(Me.clsSaveInfo Is Nothing, Nothing, Me.clsSaveInfo.Clone)

            Return tmpNew
        End Function

        ''' <summary>
        ''' Column list for A_PartnerArt with [prefix.column] aliases, each entry ending in ", ".
        ''' </summary>
        Public Shared Function getSqlFieldsString(prefix As String) As String
            Dim tmpString As New System.Text.StringBuilder

            tmpString.Append(prefix & ".ApArt_IdKey As [" & prefix & ".ApArt_IdKey], ")
            tmpString.Append(prefix & ".ApArt_Art As [" & prefix & ".ApArt_Art], ")
            tmpString.Append(prefix & ".ApArt_Aktiv As [" & prefix & ".ApArt_Aktiv], ")
            tmpString.Append(prefix & ".ApArt_Icon As [" & prefix & ".ApArt_Icon], ")

            Return tmpString.ToString
        End Function
        Public Shared Function getSqlBlockFieldsString(prefix As String, getSaveInfo As Boolean) As String
            Dim tmpString As New System.Text.StringBuilder

            tmpString.Append(getSqlFieldsString(prefix))
            tmpString.Append(If(getSaveInfo, clsSaveInfo.getSqlFieldsString(prefix), ""))

            Return tmpString.ToString
        End Function
        ''' <summary>
        ''' A simpler join than the main type's: there are no identifier flags, only the deleted-row
        ''' filter and the optional Neu and Ae joins.
        ''' </summary>
        Public Shared Function getSqlBlockCompleteJoinString(prefix As String, tmpSourceIdField As String, getSaveInfo As Boolean) As String
            Dim tmpString As New System.Text.StringBuilder

            tmpString.Append("LEFT JOIN A_PartnerArt As " & prefix & " On " & tmpSourceIdField & " = " & prefix & ".ApArt_IdKey And " & prefix & ".LoeschDat Is NULL ")
            tmpString.Append(getSqlBlockJoinString(prefix, tmpSourceIdField, getSaveInfo))

            Return tmpString.ToString
        End Function
        Public Shared Function getSqlBlockJoinString(prefix As String, tmpSourceIdField As String, getSaveInfo As Boolean) As String
            Dim tmpString As New System.Text.StringBuilder


            tmpString.Append(If(getSaveInfo, "LEFT JOIN A_Haupt As " & prefix & "Neu On " & prefix & ".NeuHptUserIdKey = " & prefix _
                                & "Neu.Hpt_IdKey And " & prefix & "Neu.LoeschDat Is NULL " _
                                & "LEFT JOIN A_Haupt As " & prefix & "Ae On " & prefix _
                                & ".AeHptUserIdKey = " & prefix & "Ae.Hpt_IdKey And " & prefix & "Ae.LoeschDat Is NULL ", ""))

            Return tmpString.ToString
        End Function

        ''' <summary>
        ''' Names the partner type table and key column, matching the alias used in the join above.
        ''' </summary>
        Public ReadOnly Property dbTableName
            Get
                Return "A_PartnerArt"
            End Get
        End Property
        Public ReadOnly Property dbPrimaryFieldName
            Get
                Return "ApArt_IdKey"
            End Get
        End Property


    End Class
    ''' <summary>
    ''' Filter for event types; every member starts as Nothing, and EventType_IdKeys is set to
    ''' Nothing explicitly rather than to an empty list.
    ''' </summary>
    Public Class clsFilter_EventType
        Public Property EventType_IdKey As Long?
        Public Property EventType_IdKeys As List(Of Long) = Nothing
        Public Property IsVisitMeetingForMore As Boolean?
        Public Property IsSeparateDisplayInBriefcase As Boolean?
    End Class
    <System.Serializable>
    Partial Public Class clsEventType : Implements ICloneable, iKanbanCategory

        ''' <summary>
        ''' Settings stored per event type: the Boolean display, color, visit and CRM switches all
        ''' start False, ExpenditureOfTime and EventCosts start at 0, and
        ''' ConfirmationMailaddressMORE starts empty, so a new instance has every option off.
        ''' </summary>
        Public ExpenditureOfTime As Long = 0
        Public EventCosts As Decimal = 0
        Public ContactEvaluation As Boolean = False
        Public NormalDisplayInBriefCase As Boolean = False
        Public SeparateDisplayInBriefCase As Boolean = False
        Public ColorEventTypeList As Boolean = False
        Public ColorEventList As Boolean = False
        Public ColorMeeting As Boolean = False
        Public ColorMailTemplate As Boolean = False
        Public VisitForMORE As Boolean = False
        Public ConfirmationMailaddressMORE As String = ""
        Public CRMActive As Boolean = False
        Public CRMEditable As Boolean = False
        ''' <summary>
        ''' Icon and clsSaveInfo have no initializer and stay Nothing until set.
        ''' </summary>
        Public Icon As Byte()

        Public clsSaveInfo As clsSaveInfo


    End Class


End Class
