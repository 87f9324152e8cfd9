' Provides copy support for a group of nested data classes inside CSStructure: article price
' calculations, provision calculations, city and street address parts, and whole main-address
' records. Each class implements ICloneable in the same way. Its Clone creates a fresh instance
' through the parameterless constructor, assigns plain values directly, and calls Clone on each
' nested object so the copy gets its own instance rather than the source's reference. Arrays of
' nested objects are rebuilt through CloneList and ToArray, and a Nothing array stays Nothing. The
' calls run down a chain: clsArticleCalculation clones its clsProvisionCalculation, which clones
' its scale array and two agent sub-provisions, while clsMainAddress clones its addresses, info
' objects, statistic and collections.
Partial Public Class CSStructure

    Partial Public Class clsArticleCalculation
        Implements System.ICloneable

        ''' <summary>
        ''' Builds a field-by-field copy of this calculation and returns it as Object, as ICloneable
        ''' requires, so callers must DirectCast the result back to clsArticleCalculation. Any field
        ''' that gets no assignment below keeps whatever the parameterless constructor gave it. A
        ''' field added to the class therefore also needs a line here, or clones quietly carry the
        ''' default value instead of the source's value.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            ' The local has the same name as the class and shadows it inside this method, so every
            ' clsArticleCalculation.X below writes to the new instance, not to a shared member.
            Dim clsArticleCalculation As New clsArticleCalculation

            ' The three identifying keys are copied first, so the clone points at the same
            ' article, variant and article type as the source.
            clsArticleCalculation.ArticleIdKey = Me.ArticleIdKey
            clsArticleCalculation.ArticleVariantIdKey = Me.ArticleVariantIdKey
            clsArticleCalculation.ArticleTypeIdKey = Me.ArticleTypeIdKey

            ' Nested condition, discount, provision and balance objects are copied through their
            ' own Clone, not by reference. Each of these members must be non-Nothing when Clone
            ' runs, because calling Clone on Nothing throws NullReferenceException and the whole
            ' copy fails.
            clsArticleCalculation.clsMainCustomerSpecialCondition = Me.clsMainCustomerSpecialCondition.Clone
            clsArticleCalculation.clsMainCustomerSpecialDiscount = Me.clsMainCustomerSpecialDiscount.Clone
            ' The agency and agent special provisions have the same type, so both results are cast
            ' to clsMainCustomerSpecialProvision. They are still two separate members, and each is
            ' cloned on its own.
            clsArticleCalculation.clsMainCustomerSpecialProvision_Agency = DirectCast(Me.clsMainCustomerSpecialProvision_Agency.Clone, CSStructure.clsMainCustomerSpecialProvision)
            clsArticleCalculation.clsMainCustomerSpecialProvision_Agent = DirectCast(Me.clsMainCustomerSpecialProvision_Agent.Clone, CSStructure.clsMainCustomerSpecialProvision)

            ' The balance provision is cloned in the same way and has the same non-Nothing
            ' precondition as the members above.
            clsArticleCalculation.clsArticleBalanceProvision = Me.clsArticleBalanceProvision.Clone

            ' From here on values are copied by plain assignment. A value-typed field gets an
            ' independent copy. A reference-typed field would be shared between the source and the
            ' clone, so changing such an object through one would show through the other.
            clsArticleCalculation.Price = Me.Price
            clsArticleCalculation.SpecialProvision_Agency = Me.SpecialProvision_Agency
            clsArticleCalculation.SpecialProvision_Agent1 = Me.SpecialProvision_Agent1
            clsArticleCalculation.SpecialProvision_Agent2 = Me.SpecialProvision_Agent2
            clsArticleCalculation.SpecialProvision_Agent3 = Me.SpecialProvision_Agent3
            ' The additional percent, sum, licence and licence sum values are copied as they
            ' stand. No recalculation happens here, so the clone keeps any derived totals exactly
            ' as the source last held them.
            clsArticleCalculation.AdditionalPercent = Me.AdditionalPercent
            clsArticleCalculation.AdditionalSum = Me.AdditionalSum
            clsArticleCalculation.AdditionalLicence = Me.AdditionalLicence
            clsArticleCalculation.AdditionalLicenceSum = Me.AdditionalLicenceSum
            ' Allowance, Allowance2 and the agency and agent provision values are copied without
            ' checks. The clone holds the same results as the source, even if those results were
            ' computed from inputs that have since changed.
            clsArticleCalculation.Allowance = Me.Allowance
            clsArticleCalculation.Allowance2 = Me.Allowance2
            clsArticleCalculation.Provision_Agency = Me.Provision_Agency
            clsArticleCalculation.Provision_Agent1 = Me.Provision_Agent1
            clsArticleCalculation.Provision_Agent2 = Me.Provision_Agent2
            ' The provision calculation is cloned as one unit. Its own Clone rebuilds its scale
            ' array and both agent sub-provisions, so this one call copies that whole branch. It
            ' must not be Nothing here.
            clsArticleCalculation.clsProvisionCalculation = DirectCast(Me.clsProvisionCalculation.Clone, CSStructure.clsProvisionCalculation)

            ' The base price top-level values come first: unit, net price, cost price and
            ' packaging unit.
            clsArticleCalculation.BasePrice_PriceUnit = Me.BasePrice_PriceUnit
            clsArticleCalculation.BasePrice_PriceNet = Me.BasePrice_PriceNet
            clsArticleCalculation.BasePrice_PriceCost = Me.BasePrice_PriceCost
            clsArticleCalculation.BasePrice_PackagingUnit = Me.BasePrice_PackagingUnit

            ' The base price scale, sales price scale, allowance and agency provision blocks share
            ' one layout: a header of Record, PriceCategory, a note field and a value, then levels
            ' 1 to 10. The header of each block is copied before its levels.
            clsArticleCalculation.BasePriceScale_Record = Me.BasePriceScale_Record
            clsArticleCalculation.BasePriceScale_PriceCategory = Me.BasePriceScale_PriceCategory
            clsArticleCalculation.BasePriceScale_DocumentNoteIdKey = Me.BasePriceScale_DocumentNoteIdKey
            clsArticleCalculation.BasePriceScale_PriceCost = Me.BasePriceScale_PriceCost
            clsArticleCalculation.BasePriceScale_PriceGross = Me.BasePriceScale_PriceGross

            ' Levels are separate numbered fields, not an array. Level n's Scale, PriceCost,
            ' PriceGross and Ok belong together and are copied as a group of four. Adding an
            ' eleventh level would mean new fields plus four more lines here.
            clsArticleCalculation.BasePriceScale_1Scale = Me.BasePriceScale_1Scale
            clsArticleCalculation.BasePriceScale_1PriceCost = Me.BasePriceScale_1PriceCost
            clsArticleCalculation.BasePriceScale_1PriceGross = Me.BasePriceScale_1PriceGross
            clsArticleCalculation.BasePriceScale_1Ok = Me.BasePriceScale_1Ok
            clsArticleCalculation.BasePriceScale_2Scale = Me.BasePriceScale_2Scale
            clsArticleCalculation.BasePriceScale_2PriceCost = Me.BasePriceScale_2PriceCost
            clsArticleCalculation.BasePriceScale_2PriceGross = Me.BasePriceScale_2PriceGross
            clsArticleCalculation.BasePriceScale_2Ok = Me.BasePriceScale_2Ok
            clsArticleCalculation.BasePriceScale_3Scale = Me.BasePriceScale_3Scale
            clsArticleCalculation.BasePriceScale_3PriceCost = Me.BasePriceScale_3PriceCost
            clsArticleCalculation.BasePriceScale_3PriceGross = Me.BasePriceScale_3PriceGross
            clsArticleCalculation.BasePriceScale_3Ok = Me.BasePriceScale_3Ok
            clsArticleCalculation.BasePriceScale_4Scale = Me.BasePriceScale_4Scale
            clsArticleCalculation.BasePriceScale_4PriceCost = Me.BasePriceScale_4PriceCost
            clsArticleCalculation.BasePriceScale_4PriceGross = Me.BasePriceScale_4PriceGross
            clsArticleCalculation.BasePriceScale_4Ok = Me.BasePriceScale_4Ok
            clsArticleCalculation.BasePriceScale_5Scale = Me.BasePriceScale_5Scale
            clsArticleCalculation.BasePriceScale_5PriceCost = Me.BasePriceScale_5PriceCost
            clsArticleCalculation.BasePriceScale_5PriceGross = Me.BasePriceScale_5PriceGross
            clsArticleCalculation.BasePriceScale_5Ok = Me.BasePriceScale_5Ok
            clsArticleCalculation.BasePriceScale_6Scale = Me.BasePriceScale_6Scale
            clsArticleCalculation.BasePriceScale_6PriceCost = Me.BasePriceScale_6PriceCost
            clsArticleCalculation.BasePriceScale_6PriceGross = Me.BasePriceScale_6PriceGross
            clsArticleCalculation.BasePriceScale_6Ok = Me.BasePriceScale_6Ok
            clsArticleCalculation.BasePriceScale_7Scale = Me.BasePriceScale_7Scale
            clsArticleCalculation.BasePriceScale_7PriceCost = Me.BasePriceScale_7PriceCost
            clsArticleCalculation.BasePriceScale_7PriceGross = Me.BasePriceScale_7PriceGross
            clsArticleCalculation.BasePriceScale_7Ok = Me.BasePriceScale_7Ok
            clsArticleCalculation.BasePriceScale_8Scale = Me.BasePriceScale_8Scale
            clsArticleCalculation.BasePriceScale_8PriceCost = Me.BasePriceScale_8PriceCost
            clsArticleCalculation.BasePriceScale_8PriceGross = Me.BasePriceScale_8PriceGross
            clsArticleCalculation.BasePriceScale_8Ok = Me.BasePriceScale_8Ok
            clsArticleCalculation.BasePriceScale_9Scale = Me.BasePriceScale_9Scale
            clsArticleCalculation.BasePriceScale_9PriceCost = Me.BasePriceScale_9PriceCost
            clsArticleCalculation.BasePriceScale_9PriceGross = Me.BasePriceScale_9PriceGross
            clsArticleCalculation.BasePriceScale_9Ok = Me.BasePriceScale_9Ok
            ' Level 10 is the last base price level. Nothing past it is copied, so a level beyond
            ' 10 would be lost in a clone.
            clsArticleCalculation.BasePriceScale_10Scale = Me.BasePriceScale_10Scale
            clsArticleCalculation.BasePriceScale_10PriceCost = Me.BasePriceScale_10PriceCost
            clsArticleCalculation.BasePriceScale_10PriceGross = Me.BasePriceScale_10PriceGross
            clsArticleCalculation.BasePriceScale_10Ok = Me.BasePriceScale_10Ok

            ' The sales price top level mirrors the base price block, but it has PriceGross where
            ' the base block has PriceNet.
            clsArticleCalculation.SalesPrice_PriceUnit = Me.SalesPrice_PriceUnit
            clsArticleCalculation.SalesPrice_PriceCost = Me.SalesPrice_PriceCost
            clsArticleCalculation.SalesPrice_PriceGross = Me.SalesPrice_PriceGross
            clsArticleCalculation.SalesPrice_PackagingUnit = Me.SalesPrice_PackagingUnit

            ' The sales scale header has the same five values as the base scale header: record,
            ' category, note key, cost and gross.
            clsArticleCalculation.SalesPriceScale_Record = Me.SalesPriceScale_Record
            clsArticleCalculation.SalesPriceScale_PriceCategory = Me.SalesPriceScale_PriceCategory
            clsArticleCalculation.SalesPriceScale_DocumentNoteIdKey = Me.SalesPriceScale_DocumentNoteIdKey
            clsArticleCalculation.SalesPriceScale_PriceCost = Me.SalesPriceScale_PriceCost
            clsArticleCalculation.SalesPriceScale_PriceGross = Me.SalesPriceScale_PriceGross

            ' The ten sales levels are copied like the base levels, with Scale, PriceCost,
            ' PriceGross and Ok for each. The two blocks are copied independently, so the clone
            ' keeps any difference between them.
            clsArticleCalculation.SalesPriceScale_1Scale = Me.SalesPriceScale_1Scale
            clsArticleCalculation.SalesPriceScale_1PriceCost = Me.SalesPriceScale_1PriceCost
            clsArticleCalculation.SalesPriceScale_1PriceGross = Me.SalesPriceScale_1PriceGross
            clsArticleCalculation.SalesPriceScale_1Ok = Me.SalesPriceScale_1Ok
            clsArticleCalculation.SalesPriceScale_2Scale = Me.SalesPriceScale_2Scale
            clsArticleCalculation.SalesPriceScale_2PriceCost = Me.SalesPriceScale_2PriceCost
            clsArticleCalculation.SalesPriceScale_2PriceGross = Me.SalesPriceScale_2PriceGross
            clsArticleCalculation.SalesPriceScale_2Ok = Me.SalesPriceScale_2Ok
            clsArticleCalculation.SalesPriceScale_3Scale = Me.SalesPriceScale_3Scale
            clsArticleCalculation.SalesPriceScale_3PriceCost = Me.SalesPriceScale_3PriceCost
            clsArticleCalculation.SalesPriceScale_3PriceGross = Me.SalesPriceScale_3PriceGross
            clsArticleCalculation.SalesPriceScale_3Ok = Me.SalesPriceScale_3Ok
            clsArticleCalculation.SalesPriceScale_4Scale = Me.SalesPriceScale_4Scale
            clsArticleCalculation.SalesPriceScale_4PriceCost = Me.SalesPriceScale_4PriceCost
            clsArticleCalculation.SalesPriceScale_4PriceGross = Me.SalesPriceScale_4PriceGross
            clsArticleCalculation.SalesPriceScale_4Ok = Me.SalesPriceScale_4Ok
            clsArticleCalculation.SalesPriceScale_5Scale = Me.SalesPriceScale_5Scale
            clsArticleCalculation.SalesPriceScale_5PriceCost = Me.SalesPriceScale_5PriceCost
            clsArticleCalculation.SalesPriceScale_5PriceGross = Me.SalesPriceScale_5PriceGross
            clsArticleCalculation.SalesPriceScale_5Ok = Me.SalesPriceScale_5Ok
            clsArticleCalculation.SalesPriceScale_6Scale = Me.SalesPriceScale_6Scale
            clsArticleCalculation.SalesPriceScale_6PriceCost = Me.SalesPriceScale_6PriceCost
            clsArticleCalculation.SalesPriceScale_6PriceGross = Me.SalesPriceScale_6PriceGross
            clsArticleCalculation.SalesPriceScale_6Ok = Me.SalesPriceScale_6Ok
            clsArticleCalculation.SalesPriceScale_7Scale = Me.SalesPriceScale_7Scale
            clsArticleCalculation.SalesPriceScale_7PriceCost = Me.SalesPriceScale_7PriceCost
            clsArticleCalculation.SalesPriceScale_7PriceGross = Me.SalesPriceScale_7PriceGross
            clsArticleCalculation.SalesPriceScale_7Ok = Me.SalesPriceScale_7Ok
            clsArticleCalculation.SalesPriceScale_8Scale = Me.SalesPriceScale_8Scale
            clsArticleCalculation.SalesPriceScale_8PriceCost = Me.SalesPriceScale_8PriceCost
            clsArticleCalculation.SalesPriceScale_8PriceGross = Me.SalesPriceScale_8PriceGross
            clsArticleCalculation.SalesPriceScale_8Ok = Me.SalesPriceScale_8Ok
            clsArticleCalculation.SalesPriceScale_9Scale = Me.SalesPriceScale_9Scale
            clsArticleCalculation.SalesPriceScale_9PriceCost = Me.SalesPriceScale_9PriceCost
            clsArticleCalculation.SalesPriceScale_9PriceGross = Me.SalesPriceScale_9PriceGross
            clsArticleCalculation.SalesPriceScale_9Ok = Me.SalesPriceScale_9Ok
            clsArticleCalculation.SalesPriceScale_10Scale = Me.SalesPriceScale_10Scale
            clsArticleCalculation.SalesPriceScale_10PriceCost = Me.SalesPriceScale_10PriceCost
            clsArticleCalculation.SalesPriceScale_10PriceGross = Me.SalesPriceScale_10PriceGross
            clsArticleCalculation.SalesPriceScale_10Ok = Me.SalesPriceScale_10Ok

            ' The allowance header stores DocumentNote rather than DocumentNoteIdKey, and it holds
            ' one Allowance value instead of separate cost and gross prices.
            clsArticleCalculation.ArticleAllowance_Record = Me.ArticleAllowance_Record
            clsArticleCalculation.ArticleAllowance_PriceCategory = Me.ArticleAllowance_PriceCategory
            clsArticleCalculation.ArticleAllowance_DocumentNote = Me.ArticleAllowance_DocumentNote
            clsArticleCalculation.ArticleAllowance_Allowance = Me.ArticleAllowance_Allowance

            ' Each allowance level carries three values (Scale, Allowance and Ok), and levels 1 to
            ' 10 are copied in order.
            clsArticleCalculation.ArticleAllowance_1Scale = Me.ArticleAllowance_1Scale
            clsArticleCalculation.ArticleAllowance_1Allowance = Me.ArticleAllowance_1Allowance
            clsArticleCalculation.ArticleAllowance_1Ok = Me.ArticleAllowance_1Ok
            clsArticleCalculation.ArticleAllowance_2Scale = Me.ArticleAllowance_2Scale
            clsArticleCalculation.ArticleAllowance_2Allowance = Me.ArticleAllowance_2Allowance
            clsArticleCalculation.ArticleAllowance_2Ok = Me.ArticleAllowance_2Ok
            clsArticleCalculation.ArticleAllowance_3Scale = Me.ArticleAllowance_3Scale
            clsArticleCalculation.ArticleAllowance_3Allowance = Me.ArticleAllowance_3Allowance
            clsArticleCalculation.ArticleAllowance_3Ok = Me.ArticleAllowance_3Ok
            clsArticleCalculation.ArticleAllowance_4Scale = Me.ArticleAllowance_4Scale
            clsArticleCalculation.ArticleAllowance_4Allowance = Me.ArticleAllowance_4Allowance
            clsArticleCalculation.ArticleAllowance_4Ok = Me.ArticleAllowance_4Ok
            clsArticleCalculation.ArticleAllowance_5Scale = Me.ArticleAllowance_5Scale
            clsArticleCalculation.ArticleAllowance_5Allowance = Me.ArticleAllowance_5Allowance
            clsArticleCalculation.ArticleAllowance_5Ok = Me.ArticleAllowance_5Ok
            clsArticleCalculation.ArticleAllowance_6Scale = Me.ArticleAllowance_6Scale
            clsArticleCalculation.ArticleAllowance_6Allowance = Me.ArticleAllowance_6Allowance
            clsArticleCalculation.ArticleAllowance_6Ok = Me.ArticleAllowance_6Ok
            clsArticleCalculation.ArticleAllowance_7Scale = Me.ArticleAllowance_7Scale
            clsArticleCalculation.ArticleAllowance_7Allowance = Me.ArticleAllowance_7Allowance
            clsArticleCalculation.ArticleAllowance_7Ok = Me.ArticleAllowance_7Ok
            clsArticleCalculation.ArticleAllowance_8Scale = Me.ArticleAllowance_8Scale
            clsArticleCalculation.ArticleAllowance_8Allowance = Me.ArticleAllowance_8Allowance
            clsArticleCalculation.ArticleAllowance_8Ok = Me.ArticleAllowance_8Ok
            clsArticleCalculation.ArticleAllowance_9Scale = Me.ArticleAllowance_9Scale
            clsArticleCalculation.ArticleAllowance_9Allowance = Me.ArticleAllowance_9Allowance
            clsArticleCalculation.ArticleAllowance_9Ok = Me.ArticleAllowance_9Ok
            clsArticleCalculation.ArticleAllowance_10Scale = Me.ArticleAllowance_10Scale
            clsArticleCalculation.ArticleAllowance_10Allowance = Me.ArticleAllowance_10Allowance
            clsArticleCalculation.ArticleAllowance_10Ok = Me.ArticleAllowance_10Ok

            ' The agency provision header has the same shape as the allowance header, with a
            ' single Provision value in place of Allowance.
            clsArticleCalculation.ArticleProvision_Agency_Record = Me.ArticleProvision_Agency_Record
            clsArticleCalculation.ArticleProvision_Agency_PriceCategory = Me.ArticleProvision_Agency_PriceCategory
            clsArticleCalculation.ArticleProvision_Agency_DocumentNote = Me.ArticleProvision_Agency_DocumentNote
            clsArticleCalculation.ArticleProvision_Agency_Provision = Me.ArticleProvision_Agency_Provision

            ' The agency levels again carry three values each, Scale, Provision and Ok, up to
            ' level 10.
            clsArticleCalculation.ArticleProvision_Agency_1Scale = Me.ArticleProvision_Agency_1Scale
            clsArticleCalculation.ArticleProvision_Agency_1Provision = Me.ArticleProvision_Agency_1Provision
            clsArticleCalculation.ArticleProvision_Agency_1Ok = Me.ArticleProvision_Agency_1Ok
            clsArticleCalculation.ArticleProvision_Agency_2Scale = Me.ArticleProvision_Agency_2Scale
            clsArticleCalculation.ArticleProvision_Agency_2Provision = Me.ArticleProvision_Agency_2Provision
            clsArticleCalculation.ArticleProvision_Agency_2Ok = Me.ArticleProvision_Agency_2Ok
            clsArticleCalculation.ArticleProvision_Agency_3Scale = Me.ArticleProvision_Agency_3Scale
            clsArticleCalculation.ArticleProvision_Agency_3Provision = Me.ArticleProvision_Agency_3Provision
            clsArticleCalculation.ArticleProvision_Agency_3Ok = Me.ArticleProvision_Agency_3Ok
            clsArticleCalculation.ArticleProvision_Agency_4Scale = Me.ArticleProvision_Agency_4Scale
            clsArticleCalculation.ArticleProvision_Agency_4Provision = Me.ArticleProvision_Agency_4Provision
            clsArticleCalculation.ArticleProvision_Agency_4Ok = Me.ArticleProvision_Agency_4Ok
            clsArticleCalculation.ArticleProvision_Agency_5Scale = Me.ArticleProvision_Agency_5Scale
            clsArticleCalculation.ArticleProvision_Agency_5Provision = Me.ArticleProvision_Agency_5Provision
            clsArticleCalculation.ArticleProvision_Agency_5Ok = Me.ArticleProvision_Agency_5Ok
            clsArticleCalculation.ArticleProvision_Agency_6Scale = Me.ArticleProvision_Agency_6Scale
            clsArticleCalculation.ArticleProvision_Agency_6Provision = Me.ArticleProvision_Agency_6Provision
            clsArticleCalculation.ArticleProvision_Agency_6Ok = Me.ArticleProvision_Agency_6Ok
            clsArticleCalculation.ArticleProvision_Agency_7Scale = Me.ArticleProvision_Agency_7Scale
            clsArticleCalculation.ArticleProvision_Agency_7Provision = Me.ArticleProvision_Agency_7Provision
            clsArticleCalculation.ArticleProvision_Agency_7Ok = Me.ArticleProvision_Agency_7Ok
            clsArticleCalculation.ArticleProvision_Agency_8Scale = Me.ArticleProvision_Agency_8Scale
            clsArticleCalculation.ArticleProvision_Agency_8Provision = Me.ArticleProvision_Agency_8Provision
            clsArticleCalculation.ArticleProvision_Agency_8Ok = Me.ArticleProvision_Agency_8Ok
            clsArticleCalculation.ArticleProvision_Agency_9Scale = Me.ArticleProvision_Agency_9Scale
            clsArticleCalculation.ArticleProvision_Agency_9Provision = Me.ArticleProvision_Agency_9Provision
            clsArticleCalculation.ArticleProvision_Agency_9Ok = Me.ArticleProvision_Agency_9Ok
            clsArticleCalculation.ArticleProvision_Agency_10Scale = Me.ArticleProvision_Agency_10Scale
            clsArticleCalculation.ArticleProvision_Agency_10Provision = Me.ArticleProvision_Agency_10Provision
            clsArticleCalculation.ArticleProvision_Agency_10Ok = Me.ArticleProvision_Agency_10Ok

            ' The agent provision block is laid out differently from the others. Its header has no
            ' provision value of its own. Each level's Scale and Ok are stored once and shared by
            ' both agents, while the provision amounts are split per agent in the two blocks that
            ' follow.
            clsArticleCalculation.ArticleProvision_Agent_PriceCategory = Me.ArticleProvision_Agent_PriceCategory
            clsArticleCalculation.ArticleProvision_Agent_DocumentNote = Me.ArticleProvision_Agent_DocumentNote
            clsArticleCalculation.ArticleProvision_Agent_Record = Me.ArticleProvision_Agent_Record

            ' Shared level n lines up with ArticleProvision_Agent1_nProvision and
            ' ArticleProvision_Agent2_nProvision below. All three must be kept in step when levels
            ' are added or removed, or an agent's amount would pair with the wrong Scale and Ok.
            clsArticleCalculation.ArticleProvision_Agent_1Scale = Me.ArticleProvision_Agent_1Scale
            clsArticleCalculation.ArticleProvision_Agent_1Ok = Me.ArticleProvision_Agent_1Ok
            clsArticleCalculation.ArticleProvision_Agent_2Scale = Me.ArticleProvision_Agent_2Scale
            clsArticleCalculation.ArticleProvision_Agent_2Ok = Me.ArticleProvision_Agent_2Ok
            clsArticleCalculation.ArticleProvision_Agent_3Scale = Me.ArticleProvision_Agent_3Scale
            clsArticleCalculation.ArticleProvision_Agent_3Ok = Me.ArticleProvision_Agent_3Ok
            clsArticleCalculation.ArticleProvision_Agent_4Scale = Me.ArticleProvision_Agent_4Scale
            clsArticleCalculation.ArticleProvision_Agent_4Ok = Me.ArticleProvision_Agent_4Ok
            clsArticleCalculation.ArticleProvision_Agent_5Scale = Me.ArticleProvision_Agent_5Scale
            clsArticleCalculation.ArticleProvision_Agent_5Ok = Me.ArticleProvision_Agent_5Ok
            clsArticleCalculation.ArticleProvision_Agent_6Scale = Me.ArticleProvision_Agent_6Scale
            clsArticleCalculation.ArticleProvision_Agent_6Ok = Me.ArticleProvision_Agent_6Ok
            clsArticleCalculation.ArticleProvision_Agent_7Scale = Me.ArticleProvision_Agent_7Scale
            clsArticleCalculation.ArticleProvision_Agent_7Ok = Me.ArticleProvision_Agent_7Ok
            clsArticleCalculation.ArticleProvision_Agent_8Scale = Me.ArticleProvision_Agent_8Scale
            clsArticleCalculation.ArticleProvision_Agent_8Ok = Me.ArticleProvision_Agent_8Ok
            clsArticleCalculation.ArticleProvision_Agent_9Scale = Me.ArticleProvision_Agent_9Scale
            clsArticleCalculation.ArticleProvision_Agent_9Ok = Me.ArticleProvision_Agent_9Ok
            clsArticleCalculation.ArticleProvision_Agent_10Scale = Me.ArticleProvision_Agent_10Scale
            clsArticleCalculation.ArticleProvision_Agent_10Ok = Me.ArticleProvision_Agent_10Ok

            ' Agent 1 has a header provision followed by per-level provisions 1 to 10. Each one
            ' matches the shared Scale and Ok value of the same number above.
            clsArticleCalculation.ArticleProvision_Agent1_Provision = Me.ArticleProvision_Agent1_Provision
            clsArticleCalculation.ArticleProvision_Agent1_1Provision = Me.ArticleProvision_Agent1_1Provision
            clsArticleCalculation.ArticleProvision_Agent1_2Provision = Me.ArticleProvision_Agent1_2Provision
            clsArticleCalculation.ArticleProvision_Agent1_3Provision = Me.ArticleProvision_Agent1_3Provision
            clsArticleCalculation.ArticleProvision_Agent1_4Provision = Me.ArticleProvision_Agent1_4Provision
            clsArticleCalculation.ArticleProvision_Agent1_5Provision = Me.ArticleProvision_Agent1_5Provision
            clsArticleCalculation.ArticleProvision_Agent1_6Provision = Me.ArticleProvision_Agent1_6Provision
            clsArticleCalculation.ArticleProvision_Agent1_7Provision = Me.ArticleProvision_Agent1_7Provision
            clsArticleCalculation.ArticleProvision_Agent1_8Provision = Me.ArticleProvision_Agent1_8Provision
            clsArticleCalculation.ArticleProvision_Agent1_9Provision = Me.ArticleProvision_Agent1_9Provision
            clsArticleCalculation.ArticleProvision_Agent1_10Provision = Me.ArticleProvision_Agent1_10Provision

            ' Agent 2 uses the same layout as agent 1: one header provision and ten level
            ' provisions, copied independently of agent 1's values.
            clsArticleCalculation.ArticleProvision_Agent2_Provision = Me.ArticleProvision_Agent2_Provision
            clsArticleCalculation.ArticleProvision_Agent2_1Provision = Me.ArticleProvision_Agent2_1Provision
            clsArticleCalculation.ArticleProvision_Agent2_2Provision = Me.ArticleProvision_Agent2_2Provision
            clsArticleCalculation.ArticleProvision_Agent2_3Provision = Me.ArticleProvision_Agent2_3Provision
            clsArticleCalculation.ArticleProvision_Agent2_4Provision = Me.ArticleProvision_Agent2_4Provision
            clsArticleCalculation.ArticleProvision_Agent2_5Provision = Me.ArticleProvision_Agent2_5Provision
            clsArticleCalculation.ArticleProvision_Agent2_6Provision = Me.ArticleProvision_Agent2_6Provision
            clsArticleCalculation.ArticleProvision_Agent2_7Provision = Me.ArticleProvision_Agent2_7Provision
            clsArticleCalculation.ArticleProvision_Agent2_8Provision = Me.ArticleProvision_Agent2_8Provision
            clsArticleCalculation.ArticleProvision_Agent2_9Provision = Me.ArticleProvision_Agent2_9Provision
            clsArticleCalculation.ArticleProvision_Agent2_10Provision = Me.ArticleProvision_Agent2_10Provision

            ' The populated copy is returned as Object, so the caller needs a cast to reach its
            ' members.
            Return clsArticleCalculation
        End Function

    End Class

    ''' <summary>
    ''' Holds provision figures for a distributor and up to three agent keys: a provision type,
    ''' gross and net sums, ground percents, and a calculation type, percent and sum for each party,
    ''' plus a scale table and two agent sub-provisions. Field initializers and the constructor give
    ''' each member a starting value, so a new instance has no Nothing members.
    ''' </summary>
    Public Class clsProvisionCalculation
        Implements System.ICloneable

        ''' <summary>
        ''' Party keys here start at -1, while the Existing...IdKey fields of clsMainAddress start
        ''' at 0. Code that checks whether a key is set must use the convention of the class it
        ''' reads.
        ''' </summary>
        Public DistributorIdKey As Long = -1
        Public AgentIdKey As Long = -1
        Public Agent2IdKey As Long = -1
        Public Agent3IdKey As Long = -1
        ''' <summary>
        ''' ProvisionType, ProvisionCharacter and the four calculation types all start at their None
        ''' member, so an untouched instance has no type selected.
        ''' </summary>
        Public ProvisionType As enumProvisionType = enumProvisionType.None
        Public Sum As Decimal = 0
        Public SumNet As Decimal = 0
        ''' <summary>
        ''' There are ground percents for the agency, the agent and agent 2 only. Agent 3 has no
        ''' ground percent, although it has its own calculation type, percent and sum.
        ''' </summary>
        Public GroundAgencyProvisionPercent As Decimal = 0
        Public GroundAgentProvisionPercent As Decimal = 0
        Public GroundAgent2ProvisionPercent As Decimal = 0
        ''' <summary>
        ''' Each party has three values: calculation type, percent and sum. The agency, agent, agent
        ''' 2 and agent 3 sets are all copied by Clone.
        ''' </summary>
        Public AgencyCalculationType As CSStructure.enumCalculationType = CSStructure.enumCalculationType.None
        Public AgencyProvisionPercent As Decimal = 0
        Public AgencyProvisionSum As Decimal = 0
        Public AgentCalculationType As CSStructure.enumCalculationType = CSStructure.enumCalculationType.None
        Public AgentProvisionPercent As Decimal = 0
        Public AgentProvisionSum As Decimal = 0
        Public Agent2CalculationType As CSStructure.enumCalculationType = CSStructure.enumCalculationType.None
        Public Agent2ProvisionPercent As Decimal = 0
        Public Agent2ProvisionSum As Decimal = 0
        Public Agent3CalculationType As CSStructure.enumCalculationType = CSStructure.enumCalculationType.None
        Public Agent3ProvisionPercent As Decimal = 0
        Public Agent3ProvisionSum As Decimal = 0

        Public ProvisionCharacter As enumScaleType = enumScaleType.None
        ''' <summary>
        ''' VB declares arrays by their upper bound, so (10) creates 11 elements at indices 0 to 10.
        ''' At declaration every slot is Nothing until the constructor fills it.
        ''' </summary>
        Public clsScale_Provision(10) As clsScale
        ''' <summary>
        ''' Both agent sub-provisions are created at declaration. They stay non-Nothing unless a
        ''' caller replaces them, which Clone depends on because it calls Clone on each without a
        ''' check.
        ''' </summary>
        Public clsMainAgentSubProvision_Agent1 As clsMainAgentSubProvision = New CSStructure.clsMainAgentSubProvision
        Public clsMainAgentSubProvision_Agent2 As clsMainAgentSubProvision = New CSStructure.clsMainAgentSubProvision

        ''' <summary>
        ''' Fills each slot of the scale array with a new clsScale. Without this, reading any scale
        ''' from a fresh instance would hit Nothing.
        ''' </summary>
        Public Sub New()
            ' The upper limit comes from the array's Length, so with 11 elements the loop runs
            ' from 0 to 10 and covers index 10 as well. An Int16 counter is ample for this size.
            For lngCount As Int16 = 0 To clsScale_Provision.Length - 1
                clsScale_Provision(lngCount) = New CSStructure.clsScale
            Next
        End Sub

        ''' <summary>
        ''' Returns a copy with every field of this class assigned. The New call runs the
        ''' constructor, which allocates 11 clsScale objects that the scale-array assignment below
        ''' then replaces, so the clone's array length follows the source.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim clsProvisionCalculation As New clsProvisionCalculation

            ' The four party keys are copied directly, including -1 values, so an unset party
            ' stays unset in the clone.
            clsProvisionCalculation.DistributorIdKey = Me.DistributorIdKey
            clsProvisionCalculation.AgentIdKey = Me.AgentIdKey
            clsProvisionCalculation.Agent2IdKey = Me.Agent2IdKey
            clsProvisionCalculation.Agent3IdKey = Me.Agent3IdKey

            clsProvisionCalculation.ProvisionType = Me.ProvisionType
            clsProvisionCalculation.Sum = Me.Sum
            clsProvisionCalculation.SumNet = Me.SumNet
            clsProvisionCalculation.GroundAgencyProvisionPercent = Me.GroundAgencyProvisionPercent
            clsProvisionCalculation.GroundAgentProvisionPercent = Me.GroundAgentProvisionPercent
            clsProvisionCalculation.GroundAgent2ProvisionPercent = Me.GroundAgent2ProvisionPercent
            clsProvisionCalculation.AgencyCalculationType = Me.AgencyCalculationType
            clsProvisionCalculation.AgencyProvisionPercent = Me.AgencyProvisionPercent
            clsProvisionCalculation.AgencyProvisionSum = Me.AgencyProvisionSum
            clsProvisionCalculation.AgentCalculationType = Me.AgentCalculationType
            clsProvisionCalculation.AgentProvisionPercent = Me.AgentProvisionPercent
            clsProvisionCalculation.AgentProvisionSum = Me.AgentProvisionSum
            clsProvisionCalculation.Agent2CalculationType = Me.Agent2CalculationType
            clsProvisionCalculation.Agent2ProvisionPercent = Me.Agent2ProvisionPercent
            clsProvisionCalculation.Agent2ProvisionSum = Me.Agent2ProvisionSum
            clsProvisionCalculation.Agent3CalculationType = Me.Agent3CalculationType
            clsProvisionCalculation.Agent3ProvisionPercent = Me.Agent3ProvisionPercent
            clsProvisionCalculation.Agent3ProvisionSum = Me.Agent3ProvisionSum
            ' ProvisionCharacter is the last plain value. The members after it are references that
            ' need their own copies.
            clsProvisionCalculation.ProvisionCharacter = Me.ProvisionCharacter

            ' If the source array is Nothing, the clone's array is Nothing too, instead of the 11
            ' fresh scales its constructor made. Otherwise CloneList builds the copy and ToArray
            ' turns it into a new array, so the clone does not share the source's array instance.
            ' The result has the source array's length, which need not be 11 if a caller replaced
            ' the array.
            clsProvisionCalculation.clsScale_Provision = If(Me.clsScale_Provision IsNot Nothing, CSStructure.CloneList(Of clsScale)(Me.clsScale_Provision).ToArray, Nothing)
            ' Both agent sub-provisions are cloned and cast back to clsMainAgentSubProvision. Each
            ' must be non-Nothing, or Clone throws NullReferenceException.
            clsProvisionCalculation.clsMainAgentSubProvision_Agent1 = DirectCast(Me.clsMainAgentSubProvision_Agent1.Clone, CSStructure.clsMainAgentSubProvision)
            clsProvisionCalculation.clsMainAgentSubProvision_Agent2 = DirectCast(Me.clsMainAgentSubProvision_Agent2.Clone, CSStructure.clsMainAgentSubProvision)

            ' The finished copy is returned as Object, and callers cast it.
            Return clsProvisionCalculation
        End Function
    End Class

    ''' <summary>
    ''' Groups a post-code city, a post-code street and a house number with its add-on into one part
    ''' of an address. Both post-code members are created at declaration and the strings start
    ''' empty, so a new instance has no Nothing members.
    ''' </summary>
    Public Class clsCity
        Implements System.ICloneable

        Public clsPostCodeCity As New clsPostCodeCity
        Public clsPostCodeStreet As New clsPostCodeStreet
        ''' <summary>
        ''' The house number and its add-on start as empty strings, not Nothing, so string
        ''' operations on a fresh instance do not fail.
        ''' </summary>
        Public HouseNumber As String = ""
        Public HouseNumberAddOn As String = ""

        ''' <summary>
        ''' Clones the two post-code objects through their own Clone and copies the strings
        ''' directly. .NET strings are immutable, so sharing them between source and clone has no
        ''' visible effect.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim clsCity As New clsCity

            ' Both post-code members must be non-Nothing here, because Clone is called on each
            ' without a check.
            clsCity.clsPostCodeCity = DirectCast(Me.clsPostCodeCity.Clone, CSStructure.clsPostCodeCity)
            clsCity.clsPostCodeStreet = DirectCast(Me.clsPostCodeStreet.Clone, CSStructure.clsPostCodeStreet)
            clsCity.HouseNumber = Me.HouseNumber
            clsCity.HouseNumberAddOn = Me.HouseNumberAddOn

            Return clsCity
        End Function
    End Class

    ''' <summary>
    ''' Combines one clsMain record with a clsAddress, a second clsAddress kept in
    ''' clsAddressCPStandard, optional document and reminder arrays, several additional-info objects
    ''' and a statistic. It also holds five existing-record keys and five standard contact strings.
    ''' </summary>
    Public Class clsMainAddress
        Implements System.ICloneable

        ''' <summary>
        ''' Each single-object member is created at declaration, so a new instance can be filled in
        ''' without allocating sub-objects first.
        ''' </summary>
        Public clsMain As New clsMain
        Public clsAddress As New clsAddress
        Public clsAddressCPStandard As New clsAddress
        ''' <summary>
        ''' The two collection arrays have no initializer and are Nothing on a new instance until
        ''' assigned. Code that reads them must allow for Nothing, and Clone keeps Nothing as
        ''' Nothing.
        ''' </summary>
        Public clsDocument_Collection() As clsDocument
        Public clsReminderData_Collection() As clsReminderData
        Public clsMainAdditionalInfo As New CSStructure.clsMainAdditionalInfo
        Public clsCPAdditionalInfo As New CSStructure.clsCPAdditionalInfo
        Public clsMainCustomerAdditionalInfo As New CSStructure.clsMainCustomerAdditionalInfo
        Public clsMainDistributorAdditionalInfo As New CSStructure.clsMainDistributorAdditionalInfo
        Public clsMainCustomerBillingAdditionalInfo As New CSStructure.clsMainCustomerBillingAdditionalInfo
        Public clsMainUserAdditionalInfo As New CSStructure.clsMainUserAdditionalInfo
        Public clsMainObjectAdditionalInfo As New CSStructure.clsMainObjectAdditionalInfo
        Public clsMainStatistic As New CSStructure.clsMainStatistic
        ''' <summary>
        ''' These keys start at 0, not -1 as in clsProvisionCalculation, so 0 is their starting
        ''' value when no key has been assigned.
        ''' </summary>
        Public ExistingContactPersonAddonIdKey As Long = 0
        Public ExistingContactPersonSignatureIdKey As Long = 0
        Public ExistingAddressNoticeIdKey As Long = 0
        Public ExistingAddressInfoIdKey As Long = 0
        Public ExistingAddressImageIdKey As Long = 0

        ''' <summary>
        ''' The five standard contact strings start empty rather than Nothing.
        ''' </summary>
        Public Standard_Phone As String = ""
        Public Standard_Fax As String = ""
        Public Standard_Mobile As String = ""
        Public Standard_EMail As String = ""
        Public Standard_Internet As String = ""

        ''' <summary>
        ''' Builds a copy of the whole address record and returns it as Object. New runs every field
        ''' initializer, creating sub-objects that the assignments below replace at once. Each
        ''' single-object member must be non-Nothing when Clone is called, because Clone is called
        ''' on each without a check; only the two arrays are checked for Nothing.
        ''' </summary>
        Public Function Clone() As Object Implements ICloneable.Clone
            ' As in the other classes, the local shadows the class name, so the member accesses
            ' below target the new instance.
            Dim clsMainAddress As New clsMainAddress

            ' The main record and both addresses are cloned and cast back to their own types, so
            ' the copy gets its own instances.
            clsMainAddress.clsMain = DirectCast(Me.clsMain.Clone, CSStructure.clsMain)
            clsMainAddress.clsAddress = DirectCast(Me.clsAddress.Clone, CSStructure.clsAddress)
            clsMainAddress.clsAddressCPStandard = DirectCast(Me.clsAddressCPStandard.Clone, CSStructure.clsAddress)
            ' Each array is rebuilt through CloneList and then ToArray, which produces a new array
            ' rather than the source's own. A Nothing array gives a Nothing array in the clone.
            clsMainAddress.clsDocument_Collection = If(Me.clsDocument_Collection IsNot Nothing, CSStructure.CloneList(Of clsDocument)(Me.clsDocument_Collection).ToArray, Nothing)
            clsMainAddress.clsReminderData_Collection = If(Me.clsReminderData_Collection IsNot Nothing, CSStructure.CloneList(Of clsReminderData)(Me.clsReminderData_Collection).ToArray, Nothing)
            ' The additional-info objects and the statistic are cloned one after another. Each
            ' assignment is independent of the others, so their order does not change the result.
            clsMainAddress.clsMainAdditionalInfo = DirectCast(Me.clsMainAdditionalInfo.Clone, CSStructure.clsMainAdditionalInfo)
            clsMainAddress.clsCPAdditionalInfo = DirectCast(Me.clsCPAdditionalInfo.Clone, CSStructure.clsCPAdditionalInfo)
            clsMainAddress.clsMainCustomerAdditionalInfo = DirectCast(Me.clsMainCustomerAdditionalInfo.Clone, CSStructure.clsMainCustomerAdditionalInfo)
            clsMainAddress.clsMainDistributorAdditionalInfo = DirectCast(Me.clsMainDistributorAdditionalInfo.Clone, CSStructure.clsMainDistributorAdditionalInfo)
            clsMainAddress.clsMainCustomerBillingAdditionalInfo = DirectCast(Me.clsMainCustomerBillingAdditionalInfo.Clone, CSStructure.clsMainCustomerBillingAdditionalInfo)
            clsMainAddress.clsMainUserAdditionalInfo = DirectCast(Me.clsMainUserAdditionalInfo.Clone, CSStructure.clsMainUserAdditionalInfo)
            clsMainAddress.clsMainObjectAdditionalInfo = DirectCast(Me.clsMainObjectAdditionalInfo.Clone, CSStructure.clsMainObjectAdditionalInfo)
            clsMainAddress.clsMainStatistic = DirectCast(Me.clsMainStatistic.Clone, CSStructure.clsMainStatistic)

            ' The existing-record keys are Long values, so the clone gets its own copies and
            ' changing them later does not affect the source.
            clsMainAddress.ExistingContactPersonAddonIdKey = Me.ExistingContactPersonAddonIdKey
            clsMainAddress.ExistingContactPersonSignatureIdKey = Me.ExistingContactPersonSignatureIdKey
            clsMainAddress.ExistingAddressNoticeIdKey = Me.ExistingAddressNoticeIdKey
            clsMainAddress.ExistingAddressInfoIdKey = Me.ExistingAddressInfoIdKey
            clsMainAddress.ExistingAddressImageIdKey = Me.ExistingAddressImageIdKey

            ' The standard contact strings are assigned directly. Sharing immutable strings is
            ' harmless, and replacing one on the clone leaves the source unchanged.
            clsMainAddress.Standard_Phone = Me.Standard_Phone
            clsMainAddress.Standard_Fax = Me.Standard_Fax
            clsMainAddress.Standard_Mobile = Me.Standard_Mobile
            clsMainAddress.Standard_EMail = Me.Standard_EMail
            clsMainAddress.Standard_Internet = Me.Standard_Internet

            ' The copy is returned as Object, and callers cast it back to clsMainAddress.
            Return clsMainAddress
        End Function
    End Class

End Class
