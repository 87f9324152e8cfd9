' Holds every value of one article's price calculation as public fields with fixed defaults,
' nested inside CSStructure as a partial class; nothing here computes. Identifiers and
' customer-specific objects come first, then flat price and provision values, then five tiered
' tables: sales price, base price, allowance, agency provision and agent provision. Each table has
' header fields for the whole table and ten numbered tiers stored as separate fields, not as an
' array, so any code that walks the tiers must name all ten. The nested objects are created along
' with each instance, so a fresh calculation holds none of them as Nothing.
Partial Public Class CSStructure

    Partial Public Class clsArticleCalculation
        Implements ICloneable
        ''' <summary>
        ''' The three article keys start at -1, while the Long note keys of the scale tables start
        ''' at 0. A test against 0 therefore does not catch an article key that was never set; only
        ''' a test against -1 does.
        ''' </summary>
        Public ArticleIdKey As Long = -1
        Public ArticleVariantIdKey As Long = -1
        Public ArticleTypeIdKey As Long = -1
        ''' <summary>
        ''' Each nested object is created by its field initialiser, so a new instance reads default
        ''' objects, not Nothing. They are reference types, so copying only the field values of an
        ''' instance would leave two calculations sharing, and both changing, the same objects.
        ''' </summary>
        Public clsMainCustomerSpecialCondition As CSStructure.clsMainCustomerSpecialCondition = New CSStructure.clsMainCustomerSpecialCondition
        Public clsMainCustomerSpecialDiscount As CSStructure.clsMainCustomerSpecialDiscount = New CSStructure.clsMainCustomerSpecialDiscount
        ''' <summary>
        ''' Agency and agent each get their own instance of the same provision type, so setting a
        ''' value on one does not show up on the other.
        ''' </summary>
        Public clsMainCustomerSpecialProvision_Agency As clsMainCustomerSpecialProvision = New clsMainCustomerSpecialProvision
        Public clsMainCustomerSpecialProvision_Agent As clsMainCustomerSpecialProvision = New clsMainCustomerSpecialProvision
        Public clsArticleBalanceProvision As CSStructure.clsArticleBalanceProvision = New CSStructure.clsArticleBalanceProvision
        Public Price As Decimal = 0
        ''' <summary>
        ''' There are four special-provision switches, for the agency and for agents 1 to 3. They
        ''' line up with the four Provision_ result fields further down.
        ''' </summary>
        Public SpecialProvision_Agency As Boolean = False
        Public SpecialProvision_Agent1 As Boolean = False
        Public SpecialProvision_Agent2 As Boolean = False
        Public SpecialProvision_Agent3 As Boolean = False
        ''' <summary>
        ''' Every amount is Decimal, which works in base ten. For example, 0.1 added ten times gives
        ''' exactly 1, without the drift a Double would show.
        ''' </summary>
        Public AdditionalPercent As Decimal = 0
        Public AdditionalSum As Decimal = 0
        Public AdditionalLicence As Decimal = 0
        Public AdditionalLicenceSum As Decimal = 0
        Public Allowance As Decimal = 0
        Public Allowance2 As Decimal = 0
        ''' <summary>
        ''' One flat provision value per party, in the same order as the four switches above; all
        ''' start at 0.
        ''' </summary>
        Public Provision_Agency As Decimal = 0
        Public Provision_Agent1 As Decimal = 0
        Public Provision_Agent2 As Decimal = 0
        Public Provision_Agent3 As Decimal = 0
        ''' <summary>
        ''' Created along with the instance, like the customer objects above, so it is never Nothing
        ''' on a fresh calculation.
        ''' </summary>
        Public clsProvisionCalculation As CSStructure.clsProvisionCalculation = New CSStructure.clsProvisionCalculation

        ''' <summary>
        ''' PriceUnit is a Short, so it holds -32768 to 32767, while PackagingUnit is Decimal and
        ''' can hold fractions. Both start at 0, so dividing by a price unit read from a fresh
        ''' instance would divide by zero.
        ''' </summary>
        Public BasePrice_PriceUnit As Short = 0
        Public BasePrice_PriceNet As Decimal = 0
        Public BasePrice_PriceCost As Decimal = 0
        Public BasePrice_PackagingUnit As Decimal = 0
        ''' <summary>
        ''' The sales price holds cost and gross but no net value, while the base price above holds
        ''' net and cost but no gross.
        ''' </summary>
        Public SalesPrice_PriceUnit As Short = 0
        Public SalesPrice_PriceCost As Decimal = 0
        Public SalesPrice_PriceGross As Decimal = 0
        Public SalesPrice_PackagingUnit As Decimal = 0

        ''' <summary>
        ''' Record, PriceCategory and DocumentNoteIdKey apply to the sales price scale table as a
        ''' whole. They are followed by an unscaled cost and gross pair and then ten numbered tiers.
        ''' </summary>
        Public SalesPriceScale_Record As Boolean = False
        Public SalesPriceScale_PriceCategory As Short = 0
        Public SalesPriceScale_DocumentNoteIdKey As Long = 0
        Public SalesPriceScale_PriceCost As Decimal = 0
        Public SalesPriceScale_PriceGross As Decimal = 0
        ''' <summary>
        ''' Each tier n has four fields: a Scale threshold, a cost price, a gross price and an Ok
        ''' flag that starts False. For example, tier 3 is SalesPriceScale_3Scale, _3PriceCost,
        ''' _3PriceGross and _3Ok. On a fresh instance all ten thresholds are 0 and no tier is
        ''' flagged, so nothing separates an empty tier from a tier with a real threshold of 0
        ''' except its Ok flag.
        ''' </summary>
        Public SalesPriceScale_1Scale As Decimal = 0
        Public SalesPriceScale_1PriceCost As Decimal = 0
        Public SalesPriceScale_1PriceGross As Decimal = 0
        Public SalesPriceScale_1Ok As Boolean = False
        Public SalesPriceScale_2Scale As Decimal = 0
        Public SalesPriceScale_2PriceCost As Decimal = 0
        Public SalesPriceScale_2PriceGross As Decimal = 0
        Public SalesPriceScale_2Ok As Boolean = False
        Public SalesPriceScale_3Scale As Decimal = 0
        Public SalesPriceScale_3PriceCost As Decimal = 0
        Public SalesPriceScale_3PriceGross As Decimal = 0
        Public SalesPriceScale_3Ok As Boolean = False
        Public SalesPriceScale_4Scale As Decimal = 0
        Public SalesPriceScale_4PriceCost As Decimal = 0
        Public SalesPriceScale_4PriceGross As Decimal = 0
        Public SalesPriceScale_4Ok As Boolean = False
        Public SalesPriceScale_5Scale As Decimal = 0
        Public SalesPriceScale_5PriceCost As Decimal = 0
        Public SalesPriceScale_5PriceGross As Decimal = 0
        Public SalesPriceScale_5Ok As Boolean = False
        Public SalesPriceScale_6Scale As Decimal = 0
        Public SalesPriceScale_6PriceCost As Decimal = 0
        Public SalesPriceScale_6PriceGross As Decimal = 0
        Public SalesPriceScale_6Ok As Boolean = False
        Public SalesPriceScale_7Scale As Decimal = 0
        Public SalesPriceScale_7PriceCost As Decimal = 0
        Public SalesPriceScale_7PriceGross As Decimal = 0
        Public SalesPriceScale_7Ok As Boolean = False
        Public SalesPriceScale_8Scale As Decimal = 0
        Public SalesPriceScale_8PriceCost As Decimal = 0
        Public SalesPriceScale_8PriceGross As Decimal = 0
        Public SalesPriceScale_8Ok As Boolean = False
        Public SalesPriceScale_9Scale As Decimal = 0
        Public SalesPriceScale_9PriceCost As Decimal = 0
        Public SalesPriceScale_9PriceGross As Decimal = 0
        Public SalesPriceScale_9Ok As Boolean = False
        ''' <summary>
        ''' Tier 10 is the last slot. A table with more tiers has nowhere to go here without new
        ''' fields.
        ''' </summary>
        Public SalesPriceScale_10Scale As Decimal = 0
        Public SalesPriceScale_10PriceCost As Decimal = 0
        Public SalesPriceScale_10PriceGross As Decimal = 0
        Public SalesPriceScale_10Ok As Boolean = False

        ''' <summary>
        ''' The base price scale table has exactly the same layout as the sales table above: the
        ''' same header fields, a Long note key starting at 0, and ten tiers of four fields each.
        ''' </summary>
        Public BasePriceScale_Record As Boolean = False
        Public BasePriceScale_PriceCategory As Short = 0
        Public BasePriceScale_DocumentNoteIdKey As Long = 0
        Public BasePriceScale_PriceCost As Decimal = 0
        Public BasePriceScale_PriceGross As Decimal = 0
        Public BasePriceScale_1Scale As Decimal = 0
        Public BasePriceScale_1PriceCost As Decimal = 0
        Public BasePriceScale_1PriceGross As Decimal = 0
        Public BasePriceScale_1Ok As Boolean = False
        Public BasePriceScale_2Scale As Decimal = 0
        Public BasePriceScale_2PriceCost As Decimal = 0
        Public BasePriceScale_2PriceGross As Decimal = 0
        Public BasePriceScale_2Ok As Boolean = False
        Public BasePriceScale_3Scale As Decimal = 0
        Public BasePriceScale_3PriceCost As Decimal = 0
        Public BasePriceScale_3PriceGross As Decimal = 0
        Public BasePriceScale_3Ok As Boolean = False
        Public BasePriceScale_4Scale As Decimal = 0
        Public BasePriceScale_4PriceCost As Decimal = 0
        Public BasePriceScale_4PriceGross As Decimal = 0
        Public BasePriceScale_4Ok As Boolean = False
        Public BasePriceScale_5Scale As Decimal = 0
        Public BasePriceScale_5PriceCost As Decimal = 0
        Public BasePriceScale_5PriceGross As Decimal = 0
        Public BasePriceScale_5Ok As Boolean = False
        Public BasePriceScale_6Scale As Decimal = 0
        Public BasePriceScale_6PriceCost As Decimal = 0
        Public BasePriceScale_6PriceGross As Decimal = 0
        Public BasePriceScale_6Ok As Boolean = False
        Public BasePriceScale_7Scale As Decimal = 0
        Public BasePriceScale_7PriceCost As Decimal = 0
        Public BasePriceScale_7PriceGross As Decimal = 0
        Public BasePriceScale_7Ok As Boolean = False
        Public BasePriceScale_8Scale As Decimal = 0
        Public BasePriceScale_8PriceCost As Decimal = 0
        Public BasePriceScale_8PriceGross As Decimal = 0
        Public BasePriceScale_8Ok As Boolean = False
        Public BasePriceScale_9Scale As Decimal = 0
        Public BasePriceScale_9PriceCost As Decimal = 0
        Public BasePriceScale_9PriceGross As Decimal = 0
        Public BasePriceScale_9Ok As Boolean = False
        Public BasePriceScale_10Scale As Decimal = 0
        Public BasePriceScale_10PriceCost As Decimal = 0
        Public BasePriceScale_10PriceGross As Decimal = 0
        Public BasePriceScale_10Ok As Boolean = False

        ''' <summary>
        ''' The allowance table differs from the two price tables in two ways. Its note field is a
        ''' Short named DocumentNote rather than a Long key, and each tier has three fields (Scale,
        ''' Allowance, Ok) instead of four.
        ''' </summary>
        Public ArticleAllowance_Record As Boolean = False
        Public ArticleAllowance_PriceCategory As Short = 0
        ''' <summary>
        ''' As a Short this field holds at most 32767, so a value from a Long note key of the price
        ''' tables above that exceeds this range cannot be stored here.
        ''' </summary>
        Public ArticleAllowance_DocumentNote As Short = 0
        Public ArticleAllowance_Allowance As Decimal = 0
        Public ArticleAllowance_1Scale As Decimal = 0
        Public ArticleAllowance_1Allowance As Decimal = 0
        Public ArticleAllowance_1Ok As Boolean = False
        Public ArticleAllowance_2Scale As Decimal = 0
        Public ArticleAllowance_2Allowance As Decimal = 0
        Public ArticleAllowance_2Ok As Boolean = False
        Public ArticleAllowance_3Scale As Decimal = 0
        Public ArticleAllowance_3Allowance As Decimal = 0
        Public ArticleAllowance_3Ok As Boolean = False
        Public ArticleAllowance_4Scale As Decimal = 0
        Public ArticleAllowance_4Allowance As Decimal = 0
        Public ArticleAllowance_4Ok As Boolean = False
        Public ArticleAllowance_5Scale As Decimal = 0
        Public ArticleAllowance_5Allowance As Decimal = 0
        Public ArticleAllowance_5Ok As Boolean = False
        Public ArticleAllowance_6Scale As Decimal = 0
        Public ArticleAllowance_6Allowance As Decimal = 0
        Public ArticleAllowance_6Ok As Boolean = False
        Public ArticleAllowance_7Scale As Decimal = 0
        Public ArticleAllowance_7Allowance As Decimal = 0
        Public ArticleAllowance_7Ok As Boolean = False
        Public ArticleAllowance_8Scale As Decimal = 0
        Public ArticleAllowance_8Allowance As Decimal = 0
        Public ArticleAllowance_8Ok As Boolean = False
        Public ArticleAllowance_9Scale As Decimal = 0
        Public ArticleAllowance_9Allowance As Decimal = 0
        Public ArticleAllowance_9Ok As Boolean = False
        Public ArticleAllowance_10Scale As Decimal = 0
        Public ArticleAllowance_10Allowance As Decimal = 0
        Public ArticleAllowance_10Ok As Boolean = False

        ''' <summary>
        ''' The agency provision table has the same layout as the allowance table: a Short note
        ''' field, an unscaled value, and ten tiers of threshold, provision value and Ok flag.
        ''' </summary>
        Public ArticleProvision_Agency_Record As Boolean = False
        Public ArticleProvision_Agency_PriceCategory As Short = 0
        Public ArticleProvision_Agency_DocumentNote As Short = 0
        Public ArticleProvision_Agency_Provision As Decimal = 0
        Public ArticleProvision_Agency_1Scale As Decimal = 0
        Public ArticleProvision_Agency_1Provision As Decimal = 0
        Public ArticleProvision_Agency_1Ok As Boolean = False
        Public ArticleProvision_Agency_2Scale As Decimal = 0
        Public ArticleProvision_Agency_2Provision As Decimal = 0
        Public ArticleProvision_Agency_2Ok As Boolean = False
        Public ArticleProvision_Agency_3Scale As Decimal = 0
        Public ArticleProvision_Agency_3Provision As Decimal = 0
        Public ArticleProvision_Agency_3Ok As Boolean = False
        Public ArticleProvision_Agency_4Scale As Decimal = 0
        Public ArticleProvision_Agency_4Provision As Decimal = 0
        Public ArticleProvision_Agency_4Ok As Boolean = False
        Public ArticleProvision_Agency_5Scale As Decimal = 0
        Public ArticleProvision_Agency_5Provision As Decimal = 0
        Public ArticleProvision_Agency_5Ok As Boolean = False
        Public ArticleProvision_Agency_6Scale As Decimal = 0
        Public ArticleProvision_Agency_6Provision As Decimal = 0
        Public ArticleProvision_Agency_6Ok As Boolean = False
        Public ArticleProvision_Agency_7Scale As Decimal = 0
        Public ArticleProvision_Agency_7Provision As Decimal = 0
        Public ArticleProvision_Agency_7Ok As Boolean = False
        Public ArticleProvision_Agency_8Scale As Decimal = 0
        Public ArticleProvision_Agency_8Provision As Decimal = 0
        Public ArticleProvision_Agency_8Ok As Boolean = False
        Public ArticleProvision_Agency_9Scale As Decimal = 0
        Public ArticleProvision_Agency_9Provision As Decimal = 0
        Public ArticleProvision_Agency_9Ok As Boolean = False
        Public ArticleProvision_Agency_10Scale As Decimal = 0
        Public ArticleProvision_Agency_10Provision As Decimal = 0
        Public ArticleProvision_Agency_10Ok As Boolean = False

        ''' <summary>
        ''' The agent table holds only the header fields and, for each of its ten tiers, a threshold
        ''' and an Ok flag. The provision amounts for each agent are kept in the separate per-agent
        ''' groups below, so this one set of thresholds serves both groups by tier number.
        ''' </summary>
        Public ArticleProvision_Agent_Record As Boolean = False
        Public ArticleProvision_Agent_PriceCategory As Short = 0
        Public ArticleProvision_Agent_DocumentNote As Short = 0
        Public ArticleProvision_Agent_1Scale As Decimal = 0
        Public ArticleProvision_Agent_1Ok As Boolean = False
        Public ArticleProvision_Agent_2Scale As Decimal = 0
        Public ArticleProvision_Agent_2Ok As Boolean = False
        Public ArticleProvision_Agent_3Scale As Decimal = 0
        Public ArticleProvision_Agent_3Ok As Boolean = False
        Public ArticleProvision_Agent_4Scale As Decimal = 0
        Public ArticleProvision_Agent_4Ok As Boolean = False
        Public ArticleProvision_Agent_5Scale As Decimal = 0
        Public ArticleProvision_Agent_5Ok As Boolean = False
        Public ArticleProvision_Agent_6Scale As Decimal = 0
        Public ArticleProvision_Agent_6Ok As Boolean = False
        Public ArticleProvision_Agent_7Scale As Decimal = 0
        Public ArticleProvision_Agent_7Ok As Boolean = False
        Public ArticleProvision_Agent_8Scale As Decimal = 0
        Public ArticleProvision_Agent_8Ok As Boolean = False
        Public ArticleProvision_Agent_9Scale As Decimal = 0
        Public ArticleProvision_Agent_9Ok As Boolean = False
        Public ArticleProvision_Agent_10Scale As Decimal = 0
        Public ArticleProvision_Agent_10Ok As Boolean = False

        ' Agent Number 1
        Public ArticleProvision_Agent1_Provision As Decimal = 0
        ''' <summary>
        ''' Agent 1's unscaled provision is on the line above. ArticleProvision_Agent1_nProvision
        ''' belongs to tier n of the agent table by number. For example, _4Provision pairs with
        ''' ArticleProvision_Agent_4Scale and ArticleProvision_Agent_4Ok.
        ''' </summary>
        Public ArticleProvision_Agent1_1Provision As Decimal = 0
        Public ArticleProvision_Agent1_2Provision As Decimal = 0
        Public ArticleProvision_Agent1_3Provision As Decimal = 0
        Public ArticleProvision_Agent1_4Provision As Decimal = 0
        Public ArticleProvision_Agent1_5Provision As Decimal = 0
        Public ArticleProvision_Agent1_6Provision As Decimal = 0
        Public ArticleProvision_Agent1_7Provision As Decimal = 0
        Public ArticleProvision_Agent1_8Provision As Decimal = 0
        Public ArticleProvision_Agent1_9Provision As Decimal = 0
        ''' <summary>
        ''' Agent 1's tenth tier value, which pairs with ArticleProvision_Agent_10Scale. Like every
        ''' field here it starts at 0.
        ''' </summary>
        Public ArticleProvision_Agent1_10Provision As Decimal = 0
        ' Agent Number 2
        Public ArticleProvision_Agent2_Provision As Decimal = 0
        ''' <summary>
        ''' Agent 2 uses the same layout as agent 1: an unscaled provision on the line above, then
        ''' ten tier values keyed by the same numbers, against the same thresholds and Ok flags.
        ''' Changing a threshold in the agent table therefore moves the tier boundary for both
        ''' agents at once.
        ''' </summary>
        Public ArticleProvision_Agent2_1Provision As Decimal = 0
        Public ArticleProvision_Agent2_2Provision As Decimal = 0
        Public ArticleProvision_Agent2_3Provision As Decimal = 0
        Public ArticleProvision_Agent2_4Provision As Decimal = 0
        Public ArticleProvision_Agent2_5Provision As Decimal = 0
        Public ArticleProvision_Agent2_6Provision As Decimal = 0
        Public ArticleProvision_Agent2_7Provision As Decimal = 0
        Public ArticleProvision_Agent2_8Provision As Decimal = 0
        Public ArticleProvision_Agent2_9Provision As Decimal = 0
        ''' <summary>
        ''' Agent 2's tenth tier value, which pairs with ArticleProvision_Agent_10Scale. The
        ''' provision tables hold per-tier values only for agents 1 and 2, even though the flat
        ''' fields above cover three agents.
        ''' </summary>
        Public ArticleProvision_Agent2_10Provision As Decimal = 0

    End Class


End Class
