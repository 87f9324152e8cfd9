' Declares a part of CSStructure that holds only enumerations, so it adds no state or methods,
' only named numeric codes that other code compares and switches on. The largest,
' enumPlaceHolderCharacter, gives every placeholder kind an explicit number, grouped into numeric
' bands by topic. The smaller enums cover placeholder source, sign, position kind, prices,
' priority, provision, reminders and repetition. Every member has an explicit value, so
' declaration order has no effect, but renumbering changes the value that code holding the member
' receives. Four enums are backed by Short; the rest use the Visual Basic default, Integer.
Partial Public Class CSStructure

    ''' <summary>
    ''' Backed by Short, so every value must stay within -32768 to 32767; the highest member here is
    ''' 3006. The bands are not disjoint: 1201–1203, 1301–1303, 1401–1403, 1501–1503 and 1601–1603
    ''' are each used by two members from different groups. A numeric value alone therefore does not
    ''' tell which name it came from, and ToString or Enum.GetName report only one of the names.
    ''' </summary>
    Public Enum enumPlaceHolderCharacter As Short
        ''' <summary>
        ''' None is 0 and is therefore the value of any field or variable of this enum that has not
        ''' been assigned.
        ''' </summary>
        None = 0


        'Allgemein
        Label = 1
        ''' <summary>
        ''' Label and its variants take 1 to 5 in consecutive order, leaving 6 to 10 free before the
        ''' next band starts at 11.
        ''' </summary>
        LabelCurrency = 2
        LabelWeight = 3
        LabelPercent = 4
        LabelVolume = 5

        'Kunde
        MatchCode = 11
        ''' <summary>
        ''' The band that starts with MatchCode at 11 runs without gaps to
        ''' LastContactGroundCharacter at 24, and 25 to 30 stay free before Selection at 31.
        ''' </summary>
        Company1 = 12
        Company2 = 13
        Company3 = 14
        Street = 15
        Postcode = 16
        City = 17
        District = 18
        State = 19
        StateIdentifier = 20
        FederalState = 21
        LastContactDate = 22
        LastContactCharacter = 23
        LastContactGroundCharacter = 24

        'Auswahl
        Selection = 31

        'verschiedene Berichte
        CommercialAgency_OrderSumAgencyProvisionCY = 32
        ''' <summary>
        ''' In every CY, PY1, PY2 triplet of this enum the three values are consecutive, so the
        ''' second is the first plus one and the third the first plus two; here 32 to 34 and 35 to
        ''' 37.
        ''' </summary>
        CommercialAgency_OrderSumAgencyProvisionPY1 = 33
        CommercialAgency_OrderSumAgencyProvisionPY2 = 34

        CommercialAgency_BillingSumAgencyProvisionCY = 35
        CommercialAgency_BillingSumAgencyProvisionPY1 = 36
        CommercialAgency_BillingSumAgencyProvisionPY2 = 37

        ''' <summary>
        ''' 38 to 40 are unused. The two Billing triplets take 41 to 46,
        ''' CommercialAgency_OrderSumNet resumes at 51, and the reminder band follows directly at
        ''' 54, so 47 to 50 are the only free numbers in this stretch.
        ''' </summary>
        Billing_BillingSumNetCY = 41
        Billing_BillingSumNetPY1 = 42
        Billing_BillingSumNetPY2 = 43

        Billing_OrderSumNetCY = 44
        Billing_OrderSumNetPY1 = 45
        Billing_OrderSumNetPY2 = 46

        CommercialAgency_OrderSumNetCY = 51
        CommercialAgency_OrderSumNetPY1 = 52
        CommercialAgency_OrderSumNetPY2 = 53

        'Ereignisse
        ReminderDateTime = 54
        ''' <summary>
        ''' Reminder fields run from 54 to 57; 58 is skipped before CurrentYear at 59.
        ''' </summary>
        ReminderGroundCharacter = 55
        ReminderCharacter = 56
        ReminderTitle = 57

        'Kundenart Dokumente
        CurrentYear = 59
        PreviousYear1 = 60
        PreviousYear2 = 61

        ''' <summary>
        ''' These two Link members, 62 and 63, follow the year triplet 59 to 61, while
        ''' LinkCommunication is numbered far away at 1063.
        ''' </summary>
        LinkLastContact = 62
        LinkReminder = 63

        'Standard
        StandardPhone = 71
        ''' <summary>
        ''' Standard contact channels take 71 to 75; 76 to 80 are free before CorporationForm at 81.
        ''' </summary>
        StandardHandy = 72
        StandardFax = 73
        StandardEMail = 74
        StandardInternet = 75

        ''' <summary>
        ''' 81 to 88 form one unbroken run ending with CountUser, and 89 to 100 are unused before
        ''' the document band at 101.
        ''' </summary>
        CorporationForm = 81
        Owner1 = 82
        Owner2 = 83
        RegisterJustice = 84
        RegisterNumber = 85
        SalesTaxIdentificationNumber = 86
        TaxNumber = 87

        CountUser = 88

        ''' <summary>
        ''' These two triplets take 2101 to 2106, in a band apart from the other triplets at 32 to
        ''' 61. The only other members in the 2000s are the discount amounts at 2001 to 2003.
        ''' </summary>
        CommercialAgency_BillingSumNetCY = 2101
        CommercialAgency_BillingSumNetPY1 = 2102
        CommercialAgency_BillingSumNetPY2 = 2103

        Billing_OfferingSumNetCY = 2104
        Billing_OfferingSumNetPY1 = 2105
        Billing_OfferingSumNetPY2 = 2106

        'Kunde
        CustomerMainType = 1001
        ''' <summary>
        ''' Customer fields run from 1001 to 1020 in one consecutive block and continue without a
        ''' gap into the distributor info block at 1021.
        ''' </summary>
        CustomerSince = 1002
        CustomerNumber = 1003
        CustomerDebitorNumber = 1004
        CustomerLock = 1005
        CustomerLockInfo = 1006
        CustomerTrade = 1007
        CustomerGroup = 1008
        CustomerCategory = 1009
        CustomerIdentifier = 1010
        CustomerTour = 1011
        CustomerTourSort = 1012
        CustomerContactInfo = 1013
        CustomerContactFrequency = 1014
        CustomerOtherInfo1 = 1015
        CustomerOtherInfo2 = 1016
        CustomerOtherInfo3 = 1017
        CustomerDistance = 1018
        CustomerSalesArea = 1019
        CustomerTradingArea = 1020

        'Kunde Infoblock Lieferanten
        CustomerDistributorInfoBlock_Distributor = 1021
        ''' <summary>
        ''' The distributor info block fills 1021 to 1030 and the contact person block starts right
        ''' after at 1031, so no number from 1001 to 1035 is free.
        ''' </summary>
        CustomerDistributorInfoBlock_CustomerNumber = 1022
        CustomerDistributorInfoBlock_OtherInfo1 = 1023
        CustomerDistributorInfoBlock_OtherInfo2 = 1024
        CustomerDistributorInfoBlock_OtherInfo3 = 1025
        CustomerDistributorInfoBlock_HvAufSumVj = 1026
        CustomerDistributorInfoBlock_HvAufSumLfd = 1027
        CustomerDistributorInfoBlock_HvRgSumVj = 1028
        CustomerDistributorInfoBlock_HvRgSumLfd = 1029
        CustomerDistributorInfoBlock_CustomerType = 1030

        'Kunde Ansprechpartner
        ContactPersonBlock = 1031
        ContactPerson_Phone_Block = 1032
        ContactPerson_Handy_Block = 1033
        ContactPerson_Fax_Block = 1034
        ContactPerson_EMail_Block = 1035
        ''' <summary>
        ''' MainId jumps to 1051, leaving 1036 to 1050 free; the association and agent info blocks
        ''' then take 1052 to 1055.
        ''' </summary>
        MainId = 1051

        'Kunde Infoblock Verband
        CustomerAssociationInfoBlock_Association = 1052
        CustomerAssociationInfoBlock_CustomerNumber = 1053

        'Kunde Infoblock Agent
        CustomerAgentInfoBlock_Agent = 1054
        CustomerAgentInfoBlock_CustomerNumber = 1055


        ''' <summary>
        ''' The dunning status members take 1061 and 1062 and LinkCommunication takes 1063; 1056 to
        ''' 1060 stay free.
        ''' </summary>
        CustomerDunningStatus = 1061
        CustomerDunningStatus_Visual = 1062

        LinkCommunication = 1063

        'Lieferant
        DistributorOtherInfo1 = 1201
        ''' <summary>
        ''' 1201 to 1203 are also the values of Document_Dunning_Date0 to Date2. A Select Case on
        ''' this enum runs only the first Case that matches, whichever of the two names it was
        ''' written with.
        ''' </summary>
        DistributorOtherInfo2 = 1202
        DistributorOtherInfo3 = 1203

        'Agent
        AgentOtherInfo1 = 1301
        ''' <summary>
        ''' 1301 to 1303 are shared with Document_EDI_OrderType,
        ''' Document_EDI_RefNumber_CentralisedBuying and Document_EDI_RefNumber_StoreNumber.
        ''' </summary>
        AgentOtherInfo2 = 1302
        AgentOtherInfo3 = 1303

        'Verband
        AssociationOtherInfo1 = 1401
        ''' <summary>
        ''' 1401 to 1403 are shared with Document_Address_Visitor_Company1 to Company3.
        ''' </summary>
        AssociationOtherInfo2 = 1402
        AssociationOtherInfo3 = 1403

        'Objekt
        ObjectOtherInfo1 = 1501
        ''' <summary>
        ''' 1501 to 1503 are shared with Document_Transfer_Percent, Document_Transfer_Sum_Order and
        ''' Document_Transfer_Sum_Delivery.
        ''' </summary>
        ObjectOtherInfo2 = 1502
        ObjectOtherInfo3 = 1503

        'Sounderkennzeichnung für Popup-Notiz
        UserOtherInfo1 = 1601
        ''' <summary>
        ''' 1601 to 1603 are shared with Document_CostAllocation7_Sum,
        ''' Document_CostAllocation7_SubSum and Document_CostAllocation8_Text.
        ''' </summary>
        UserOtherInfo2 = 1602
        UserOtherInfo3 = 1603
        ''' <summary>
        ''' Popup is declared here but numbered 1101, between the customer band ending at 1063 and
        ''' the 1201 band. Where it is declared does not affect its value.
        ''' </summary>
        Popup = 1101

        'Artikel
        Article_Description1 = 201
        ''' <summary>
        ''' Article master fields take 201 to 224 consecutively; 225 to 250 are free before the base
        ''' info band at 251.
        ''' </summary>
        Article_Description2 = 202
        Article_Description3 = 203
        Article_Description4 = 204
        Article_Description5 = 205
        Article_Id = 206
        Article_Number = 207
        Article_NumberDistributor = 208
        Article_Code = 209
        Article_Marked = 210
        Article_DistributorMatchCode = 211
        Article_Category = 212
        Article_Since = 213
        Article_SalesTax = 214
        Article_AllowedForCashDiscount = 215
        Article_AllowedForReduction = 216
        Article_AllowedForAddition = 217
        Article_AccountInland = 218
        Article_AccountOverseas = 219
        Article_AccountEurope = 220
        Article_CostCentre = 221
        Article_Character = 222
        Article_ProductType = 223
        Article_EAN = 224


        'Artikel Basisdaten
        Article_BaseInfoNetPrice = 251
        ''' <summary>
        ''' From Unit through PackageCode, the sales info band repeats this band's order at an
        ''' offset of 50. For example, Article_BaseInfoUnit 253 pairs with Article_SalesInfoUnit
        ''' 303, and Article_BaseInfoPackageCode 265 with Article_SalesInfoPackageCode 315.
        ''' </summary>
        Article_BaseInfoCostPrice = 252
        Article_BaseInfoUnit = 253
        Article_BaseInfoWeightUnit = 254
        Article_BaseInfoWeightArticle = 255
        Article_BaseInfoPriceUnit = 256
        Article_BaseInfoCoveringBox = 257
        Article_BaseInfoWeightCoveringBox = 258
        Article_BaseInfoInnerPackages1 = 259
        Article_BaseInfoWeightInnerPackages1 = 260
        Article_BaseInfoInnerPackages2 = 261
        Article_BaseInfoWeightInnerPackages2 = 262
        Article_BaseInfoInnerPackages3 = 263
        Article_BaseInfoWeightInnerPackages3 = 264
        Article_BaseInfoPackageCode = 265
        Article_BaseInfoVolumeUnit = 266
        Article_BaseInfoVolumeArticle = 267

        'Artikel Verkaufsdaten
        Article_SalesInfoCostPrice = 301
        ''' <summary>
        ''' The sales volume fields at 317 and 318 sit 51 above their base counterparts, 266 and
        ''' 267, because RecommendedRetailPrice takes 316.
        ''' </summary>
        Article_SalesInfoGrossPrice = 302
        Article_SalesInfoUnit = 303
        Article_SalesInfoWeightUnit = 304
        Article_SalesInfoWeightArticle = 305
        Article_SalesInfoPriceUnit = 306
        Article_SalesInfoCoveringBox = 307
        Article_SalesInfoWeightCoveringBox = 308
        Article_SalesInfoInnerPackages1 = 309
        Article_SalesInfoWeightInnerPackages1 = 310
        Article_SalesInfoInnerPackages2 = 311
        Article_SalesInfoWeightInnerPackages2 = 312
        Article_SalesInfoInnerPackages3 = 313
        Article_SalesInfoWeightInnerPackages3 = 314
        Article_SalesInfoPackageCode = 315
        Article_SalesInfoRecommendedRetailPrice = 316
        Article_SalesInfoVolumeUnit = 317
        Article_SalesInfoVolumeArticle = 318

        'Artikel Lagerdaten
        Article_StockInfo_Stock = 321
        ''' <summary>
        ''' Stock info runs from 321 to 329; 330 is free before the inventory quantities at 331 to
        ''' 340.
        ''' </summary>
        Article_StockInfo_DeliveryTime = 322
        Article_StockInfo_ReorderLevel = 323
        Article_StockInfo_PreferentialOrderSize = 324
        Article_StockInfo_StockGroundHall = 325
        Article_StockInfo_StockGroundCorridor = 326
        Article_StockInfo_ShelfSpace = 327
        Article_StockInfo_MaximalInventory = 328
        Article_StockInfo_Standard = 329

        'Artikel Lagerdaten (Menge und Stand)
        Article_Stock_Inventory_OpeningStock = 331
        ''' <summary>
        ''' Two more members in this inventory naming, BookingOpenTotal_Lot and NextDelivery, are
        ''' numbered 411 and 412, after the price scales.
        ''' </summary>
        Article_Stock_Inventory_Booking_Lot = 332
        Article_Stock_Inventory_InwardGoodsMovement_Lot = 333
        Article_Stock_Inventory_Order_Lot = 334
        Article_Stock_Inventory_Delivery_Lot = 335
        Article_Stock_Inventory_Bill_Lot = 336
        Article_Stock_Inventory_Credit_Lot = 337
        Article_Stock_Inventory_Nominal_Lot = 338
        Article_Stock_Inventory_Actual_Lot = 339
        Article_Stock_Inventory_Aviable_Lot = 340

        'Artikel Standardpreis
        Article_Standard_BasePriceScale_ValidSince = 341
        ''' <summary>
        ''' The ten scale steps at 346 to 365 are From/Price pairs, so ScaleFrom_n is 346 + 2·(n−1)
        ''' and ScalePrice_n is one higher. For n = 4 that gives 352 and 353, as declared.
        ''' </summary>
        Article_Standard_BasePriceScale_PriceCategory = 342
        Article_Standard_BasePriceScale_DocumentNote = 343
        Article_Standard_BasePriceScale_Info = 344
        Article_Standard_BasePriceScale_Price = 345
        Article_Standard_BasePriceScale_ScaleFrom_1 = 346
        Article_Standard_BasePriceScale_ScalePrice_1 = 347
        Article_Standard_BasePriceScale_ScaleFrom_2 = 348
        Article_Standard_BasePriceScale_ScalePrice_2 = 349
        Article_Standard_BasePriceScale_ScaleFrom_3 = 350
        Article_Standard_BasePriceScale_ScalePrice_3 = 351
        Article_Standard_BasePriceScale_ScaleFrom_4 = 352
        Article_Standard_BasePriceScale_ScalePrice_4 = 353
        Article_Standard_BasePriceScale_ScaleFrom_5 = 354
        Article_Standard_BasePriceScale_ScalePrice_5 = 355
        Article_Standard_BasePriceScale_ScaleFrom_6 = 356
        Article_Standard_BasePriceScale_ScalePrice_6 = 357
        Article_Standard_BasePriceScale_ScaleFrom_7 = 358
        Article_Standard_BasePriceScale_ScalePrice_7 = 359
        Article_Standard_BasePriceScale_ScaleFrom_8 = 360
        Article_Standard_BasePriceScale_ScalePrice_8 = 361
        Article_Standard_BasePriceScale_ScaleFrom_9 = 362
        Article_Standard_BasePriceScale_ScalePrice_9 = 363
        Article_Standard_BasePriceScale_ScaleFrom_10 = 364
        Article_Standard_BasePriceScale_ScalePrice_10 = 365

        ''' <summary>
        ''' Sales scale steps are From/Price/GrossPrice triples starting at 372, so ScaleFrom_n is
        ''' 372 + 3·(n−1). For n = 10 that gives 399, with ScalePrice_10 at 400 and
        ''' ScaleGrossPrice_10 at 401.
        ''' </summary>
        Article_Standard_SalesPriceScale_ValidSince = 366
        Article_Standard_SalesPriceScale_PriceCategory = 367
        Article_Standard_SalesPriceScale_DocumentNote = 368
        Article_Standard_SalesPriceScale_Info = 369
        Article_Standard_SalesPriceScale_Price = 370
        Article_Standard_SalesPriceScale_GrossPrice = 371
        Article_Standard_SalesPriceScale_ScaleFrom_1 = 372
        Article_Standard_SalesPriceScale_ScalePrice_1 = 373
        Article_Standard_SalesPriceScale_ScaleGrossPrice_1 = 374
        Article_Standard_SalesPriceScale_ScaleFrom_2 = 375
        Article_Standard_SalesPriceScale_ScalePrice_2 = 376
        Article_Standard_SalesPriceScale_ScaleGrossPrice_2 = 377
        Article_Standard_SalesPriceScale_ScaleFrom_3 = 378
        Article_Standard_SalesPriceScale_ScalePrice_3 = 379
        Article_Standard_SalesPriceScale_ScaleGrossPrice_3 = 380
        Article_Standard_SalesPriceScale_ScaleFrom_4 = 381
        Article_Standard_SalesPriceScale_ScalePrice_4 = 382
        Article_Standard_SalesPriceScale_ScaleGrossPrice_4 = 383
        Article_Standard_SalesPriceScale_ScaleFrom_5 = 384
        Article_Standard_SalesPriceScale_ScalePrice_5 = 385
        Article_Standard_SalesPriceScale_ScaleGrossPrice_5 = 386
        Article_Standard_SalesPriceScale_ScaleFrom_6 = 387
        Article_Standard_SalesPriceScale_ScalePrice_6 = 388
        Article_Standard_SalesPriceScale_ScaleGrossPrice_6 = 389
        Article_Standard_SalesPriceScale_ScaleFrom_7 = 390
        Article_Standard_SalesPriceScale_ScalePrice_7 = 391
        Article_Standard_SalesPriceScale_ScaleGrossPrice_7 = 392
        Article_Standard_SalesPriceScale_ScaleFrom_8 = 393
        Article_Standard_SalesPriceScale_ScalePrice_8 = 394
        Article_Standard_SalesPriceScale_ScaleGrossPrice_8 = 395
        Article_Standard_SalesPriceScale_ScaleFrom_9 = 396
        Article_Standard_SalesPriceScale_ScalePrice_9 = 397
        Article_Standard_SalesPriceScale_ScaleGrossPrice_9 = 398
        Article_Standard_SalesPriceScale_ScaleFrom_10 = 399
        Article_Standard_SalesPriceScale_ScalePrice_10 = 400
        Article_Standard_SalesPriceScale_ScaleGrossPrice_10 = 401

        ''' <summary>
        ''' The gross profit members take 402 and 403, directly after the last sales scale value,
        ''' 401.
        ''' </summary>
        Article_GrossProfit_CommercialAgency = 402
        Article_GrossProfit_Billing = 403

        Article_Stock_Inventory_BookingOpenTotal_Lot = 411
        Article_Stock_Inventory_NextDelivery = 412

        'Dokumente
        DocumentDate = 101
        ''' <summary>
        ''' Document header values run from 101 to 138, with 104 as the only unused number in that
        ''' run.
        ''' </summary>
        DocumentNumber = 102
        DocumentType = 103
        DocumentCustomerDate = 105
        DocumentCustomerNumber = 106
        DocumentProcessNumber = 107
        DocumentSum = 108
        DocumentSumNet = 109
        DocumentSumTotal = 110
        DocumentSumAllowance = 111
        DocumentSumAddition = 112
        DocumentSumReduction = 113
        DocumentSumQualifyingForCashDiscount = 114
        DocumentInPrintDate = 115
        DocumentNote = 116
        DocumentDistributor = 117
        DocumentAgent = 118
        DocumentAssociation = 119
        DocumentProject = 120
        DocumentReminderDate = 121
        DocumentReminderTime = 122
        DocumentReminderAdministrator = 123
        DocumentPaymentPractice = 124
        DocumentDeliveryCondition = 125
        DocumentDispatch = 126
        DocumentSumCountPosition = 127
        DocumentSumCountArticle = 128
        DocumentSumWeight = 129
        DocumentSumAgencyProvision = 130
        DocumentSumAgentProvision = 131
        DocumentSumGrossProfit = 132
        ''' <summary>
        ''' Cash discount dates and sums alternate from 133 to 138, date on the odd number and sum
        ''' on the next even one. The matching discount amounts are kept apart at 2001 to 2003.
        ''' </summary>
        DocumentCashDiscountDate1 = 133
        DocumentCashDiscountSum1 = 134
        DocumentCashDiscountDate2 = 135
        DocumentCashDiscountSum2 = 136
        DocumentCashDiscountDateComplete = 137
        DocumentCashDiscountSumComplete = 138

        DocumentCashDiscountDiscountAmount1 = 2001
        DocumentCashDiscountDiscountAmount2 = 2002
        DocumentCashDiscountDiscountAmountComplete = 2003

        '--- Eingang von Zahlungen einarbeiten ---
        DocumentIncomingPaymentsSum = 139
        ''' <summary>
        ''' Payment members take 139 to 141, continuing directly after the cash discount run ends at
        ''' 138.
        ''' </summary>
        DocumentIncomingPaymentsCount = 140
        DocumentAccountBalance = 141


        ''' <summary>
        ''' 142 to 147 are all used, but not in declaration order: DocumentDocumentText is 147 while
        ''' the two lines after it are 145 and 146. The volume and container members then use 161 to
        ''' 167.
        ''' </summary>
        DocumentSumAdjust = 142
        DocumentHeader = 143
        DocumentFooter = 144
        DocumentDocumentText = 147
        DocumentDunningLetterSum = 145
        DocumentProducer = 146
        DocumentSumVolume = 161
        DocumentContainerDescription = 162
        DocumentContainerInfo = 163
        DocumentContainerVolume = 164
        DocumentContainerVolumeFreeSum = 165
        DocumentContainerVolumeFreePercent = 166
        DocumentContainerVolumeReservedPercent = 167

        ''' <summary>
        ''' Agent2 and Agent3 values interleave with other members: Agent2 151, its provision 152,
        ''' Allowance2 153, NumberFree 154, Agent3 155, its provision 156. 148 to 150 and 157 to 160
        ''' are free.
        ''' </summary>
        DocumentAgent2 = 151
        DocumentAgent3 = 155
        DocumentSumAgent2Provision = 152
        DocumentSumAgent3Provision = 156
        DocumentSumAllowance2 = 153

        DocumentNumberFree = 154
        ''' <summary>
        ''' Document_Dunning_Date0 to Date3 take 1201 to 1204, and the dunning band continues to
        ''' 1211. The first three values coincide with DistributorOtherInfo1 to 3.
        ''' </summary>
        Document_Dunning_Date0 = 1201
        Document_Dunning_Date1 = 1202
        Document_Dunning_Date2 = 1203
        Document_Dunning_Date3 = 1204

        Document_Dunning_AdvocatDate = 1205
        Document_Dunning_AdjustDate = 1206
        Document_Dunning_ConsiderationReductionDate = 1207
        Document_Dunning_ConsiderationReductionSum = 1208
        Document_Dunning_ConsiderationReductionInfo = 1209
        Document_Dunning_ToDun = 1210
        Document_Dunning_ToDunInfo = 1211

        ''' <summary>
        ''' Only 1304 in this EDI group is unique; 1301 to 1303 are also AgentOtherInfo1 to 3.
        ''' </summary>
        Document_EDI_OrderType = 1301
        Document_EDI_RefNumber_CentralisedBuying = 1302
        Document_EDI_RefNumber_StoreNumber = 1303
        Document_EDI_EDITransportType = 1304

        ''' <summary>
        ''' DesiredDelivery takes 1311 to 1314. ExpectedDelivery, further down, uses 1551 to 1553 in
        ''' the same Date, CalendarWeek, Info order, without an IsFixDate member.
        ''' </summary>
        Document_DesiredDelivery_Date = 1311
        Document_DesiredDelivery_CalendarWeek = 1312
        Document_DesiredDelivery_Info = 1313
        Document_DesiredDelivery_IsFixDate = 1314

        ''' <summary>
        ''' The visitor, shipping and billing address blocks list the same seven fields in the same
        ''' order with a stride of 10: Company1 is 1401, 1411 and 1421, and Street is 1407, 1417 and
        ''' 1427. Only the visitor block overlaps another group, at 1401 to 1403.
        ''' </summary>
        Document_Address_Visitor_Company1 = 1401
        Document_Address_Visitor_Company2 = 1402
        Document_Address_Visitor_Company3 = 1403
        Document_Address_Visitor_State = 1404
        Document_Address_Visitor_Postcode = 1405
        Document_Address_Visitor_City = 1406
        Document_Address_Visitor_Street = 1407

        Document_Address_Shipping_Company1 = 1411
        Document_Address_Shipping_Company2 = 1412
        Document_Address_Shipping_Company3 = 1413
        Document_Address_Shipping_State = 1414
        Document_Address_Shipping_Postcode = 1415
        Document_Address_Shipping_City = 1416
        Document_Address_Shipping_Street = 1417

        Document_Address_Billing_Company1 = 1421
        Document_Address_Billing_Company2 = 1422
        Document_Address_Billing_Company3 = 1423
        Document_Address_Billing_State = 1424
        Document_Address_Billing_Postcode = 1425
        Document_Address_Billing_City = 1426
        Document_Address_Billing_Street = 1427

        ''' <summary>
        ''' The contact person block at 1431 has eight members in a different field order, so
        ''' offsets taken from the other address blocks do not carry over to it.
        ''' </summary>
        Document_Address_ContactPerson_Lastname = 1431
        Document_Address_ContactPerson_Firstname = 1432
        Document_Address_ContactPerson_Title = 1433
        Document_Address_ContactPerson_State = 1434
        Document_Address_ContactPerson_Postcode = 1435
        Document_Address_ContactPerson_City = 1436
        Document_Address_ContactPerson_Street = 1437
        Document_Address_ContactPerson_Salutation = 1438

        ''' <summary>
        ''' The transfer members take 1501 to 1505, and the first three share their values with
        ''' ObjectOtherInfo1 to 3.
        ''' </summary>
        Document_Transfer_Percent = 1501
        Document_Transfer_Sum_Order = 1502
        Document_Transfer_Sum_Delivery = 1503
        Document_Transfer_Sum_Bill = 1504
        Document_Transfer_Sum_Credit = 1505

        DocumentObject = 1511
        DocumentCustomerMark = 1521
        DocumentReason = 1522
        ''' <summary>
        ''' ArticleName1 to ArticleName5 take 1531 to 1535, followed by AccountingPeriod at 1536.
        ''' </summary>
        Document_PositionBlock_ArticleName1 = 1531
        Document_PositionBlock_ArticleName2 = 1532
        Document_PositionBlock_ArticleName3 = 1533
        Document_PositionBlock_ArticleName4 = 1534
        Document_PositionBlock_ArticleName5 = 1535
        Document_PositionBlock_AccountingPeriod = 1536
        Document_CollectiveBillNumber = 1541

        DocumentSumNetFull = 1542

        DocumentReminderTitle = 1543

        ExpectedDelivery_Date = 1551
        ExpectedDelivery_CalendarWeek = 1552
        ExpectedDelivery_Info = 1553

        ''' <summary>
        ''' There are ten cost-allocation groups of six consecutive values from 1561, so group n's
        ''' Text is 1561 + 6·(n−1) and its SubSum is that plus 5. Group 4 gives 1579 and 1584, and
        ''' group 10 ends at 1620. Groups 7 and 8 overlap UserOtherInfo1 to 3 at 1601 to 1603.
        ''' </summary>
        Document_CostAllocation1_Text = 1561
        Document_CostAllocation1_AdditionOrReduction = 1562
        Document_CostAllocation1_PercentOrSum = 1563
        Document_CostAllocation1_Combination = 1564
        Document_CostAllocation1_Sum = 1565
        Document_CostAllocation1_SubSum = 1566
        Document_CostAllocation2_Text = 1567
        Document_CostAllocation2_AdditionOrReduction = 1568
        Document_CostAllocation2_PercentOrSum = 1569
        Document_CostAllocation2_Combination = 1570
        Document_CostAllocation2_Sum = 1571
        Document_CostAllocation2_SubSum = 1572
        Document_CostAllocation3_Text = 1573
        Document_CostAllocation3_AdditionOrReduction = 1574
        Document_CostAllocation3_PercentOrSum = 1575
        Document_CostAllocation3_Combination = 1576
        Document_CostAllocation3_Sum = 1577
        Document_CostAllocation3_SubSum = 1578
        Document_CostAllocation4_Text = 1579
        Document_CostAllocation4_AdditionOrReduction = 1580
        Document_CostAllocation4_PercentOrSum = 1581
        Document_CostAllocation4_Combination = 1582
        Document_CostAllocation4_Sum = 1583
        Document_CostAllocation4_SubSum = 1584
        Document_CostAllocation5_Text = 1585
        Document_CostAllocation5_AdditionOrReduction = 1586
        Document_CostAllocation5_PercentOrSum = 1587
        Document_CostAllocation5_Combination = 1588
        Document_CostAllocation5_Sum = 1589
        Document_CostAllocation5_SubSum = 1590
        Document_CostAllocation6_Text = 1591
        Document_CostAllocation6_AdditionOrReduction = 1592
        Document_CostAllocation6_PercentOrSum = 1593
        Document_CostAllocation6_Combination = 1594
        Document_CostAllocation6_Sum = 1595
        Document_CostAllocation6_SubSum = 1596
        Document_CostAllocation7_Text = 1597
        Document_CostAllocation7_AdditionOrReduction = 1598
        Document_CostAllocation7_PercentOrSum = 1599
        Document_CostAllocation7_Combination = 1600
        Document_CostAllocation7_Sum = 1601
        Document_CostAllocation7_SubSum = 1602
        Document_CostAllocation8_Text = 1603
        Document_CostAllocation8_AdditionOrReduction = 1604
        Document_CostAllocation8_PercentOrSum = 1605
        Document_CostAllocation8_Combination = 1606
        Document_CostAllocation8_Sum = 1607
        Document_CostAllocation8_SubSum = 1608
        Document_CostAllocation9_Text = 1609
        Document_CostAllocation9_AdditionOrReduction = 1610
        Document_CostAllocation9_PercentOrSum = 1611
        Document_CostAllocation9_Combination = 1612
        Document_CostAllocation9_Sum = 1613
        Document_CostAllocation9_SubSum = 1614
        Document_CostAllocation10_Text = 1615
        Document_CostAllocation10_AdditionOrReduction = 1616
        Document_CostAllocation10_PercentOrSum = 1617
        Document_CostAllocation10_Combination = 1618
        Document_CostAllocation10_Sum = 1619
        Document_CostAllocation10_SubSum = 1620
        ''' <summary>
        ''' PaymentShedule at 1621 directly follows the last cost-allocation value; 1622 to 1630 are
        ''' free before Document_Clerk at 1631.
        ''' </summary>
        Document_PaymentShedule = 1621
        Document_Clerk = 1631

        ''' <summary>
        ''' The percent members 1651 to 1656 are named after the agency, agent, agent2, agent3,
        ''' allowance and allowance2 sums, whose own values are scattered between 111 and 156.
        ''' DocumentIsCustomerPortalOrder at 1657 closes the band.
        ''' </summary>
        DocumentPercentAgencyProvision = 1651
        DocumentPercentAgentProvision = 1652
        DocumentPercentAgent2Provision = 1653
        DocumentPercentAgent3Provision = 1654
        DocumentPercentAllowance = 1655
        DocumentPercentAllowance2 = 1656
        DocumentIsCustomerPortalOrder = 1657

        ''' <summary>
        ''' 3001 to 3006 is the highest band in the enum and sits well within the Short range.
        ''' </summary>
        Rechnungsdatum_ohne_Kennzeichen_Kopfdaten = 3001
        Rechnungsdatum_mit_Kennzeichen_Kopfdaten = 3002
        Seite_x_von_y = 3003
        Fußnoten_Freitext = 3004
        Infotext_Kopfdaten = 3005
        Page_Test = 3006

    End Enum

    ''' <summary>
    ''' Backed by Short. None is 0 and is the default. [Event] needs brackets because Event is a
    ''' Visual Basic keyword.
    ''' </summary>
    Public Enum enumPlaceHolderSource As Short
        None = 0
        [Event] = 1
        DocumentCommercialAgency = 2
        DocumentBilling = 3
    End Enum

    ''' <summary>
    ''' Backed by Short. The default 0, None, stands for neither Plus nor Minus.
    ''' </summary>
    Public Enum enumPlusMinus As Short
        None = 0
        Plus = 1
        Minus = 2
    End Enum

    ''' <summary>
    ''' Backed by Short. This enum has no None member: Position is 0, so an unassigned field of this
    ''' type reads as Position.
    ''' </summary>
    Public Enum enumPositionCharacter As Short
        Position = 0
        ContingencyItem = 1
        Comment = 2
        SubTotal = 3
        FormFeed = 4
        MaterialGroup = 5
        Bonus = 6

        ''' <summary>
        ''' Each Contingency_ set value is the plain value times ten: Set 11 → 110,
        ''' SetPosition_Display 12 → 120, Set_Display 13 → 130, SetPosition 14 → 140, Set_Plus 23 →
        ''' 230, SetPosition_Plus 24 → 240.
        ''' </summary>
        [Set] = 11
        SetPosition_Display = 12
        Contingency_Set = 110
        Contingency_SetPosition_Display = 120

        'Eine Stückliste wird als Summenwert angezeigt und geht nicht in die Berechnungen ein
        Set_Display = 13

        'PositionIsSetPosition bedeutet, die Poition zeigt eine Komponente einer Stückliste an, geht in die Berechnungen mit ein
        SetPosition = 14
        Contingency_Set_Display = 130
        Contingency_SetPosition = 140

        ''' <summary>
        ''' Set_Plus and SetPosition_Plus are 10 above Set_Display and SetPosition, and their
        ''' Contingency_ forms keep the times-ten rule.
        ''' </summary>
        Set_Plus = 23
        SetPosition_Plus = 24
        Contingency_Set_Plus = 230
        Contingency_SetPosition_Plus = 240

        ''' <summary>
        ''' These two are the Contingency members that do not follow the times-ten rule, and 17 to
        ''' 22 remain free.
        ''' </summary>
        ContingencyItemSet = 15
        ContingencyItemSetSetPosition = 16

    End Enum

    ''' <summary>
    ''' Integer-backed with no None member, so the default 0 is SalesPrice.
    ''' </summary>
    Public Enum enumPriceIdentifier
        SalesPrice = 0
        BasePrice = 1
    End Enum

    ''' <summary>
    ''' None at 0 is the value of an unassigned field; Manual and SpecialPrice are 1 and 2.
    ''' </summary>
    Public Enum enumPriceInput
        None = 0
        Manual = 1
        SpecialPrice = 2
    End Enum

    ''' <summary>
    ''' Values rise from Low 1 to Directly 4, so a numeric comparison orders priorities in that
    ''' sequence, with None 0 below Low.
    ''' </summary>
    Public Enum enumPriority
        None = 0
        Low = 1
        Middle = 2
        High = 3
        Directly = 4
    End Enum

    ''' <summary>
    ''' None 0 is the default; ProcessNumber and DocumentNumber are 1 and 2.
    ''' </summary>
    Public Enum enumProcessNumber_Link
        None = 0
        ProcessNumber = 1
        DocumentNumber = 2
    End Enum

    ''' <summary>
    ''' None 0 is the default; the other members are 1 and 2.
    ''' </summary>
    Public Enum enumProduct
        None = 0
        Handel = 1
        Portale = 2
    End Enum

    ''' <summary>
    ''' Values run from None 0 to Cash 4 with no gaps.
    ''' </summary>
    Public Enum enumProgramVersion
        None = 0
        Address = 1
        Distribution = 2
        Sales = 3
        Cash = 4
    End Enum

    ''' <summary>
    ''' None 0 is the default; Net, NetNet and GrossProfit are 1 to 3.
    ''' </summary>
    Public Enum enumProvisionCharacter
        None = 0
        Net = 1
        NetNet = 2
        GrossProfit = 3
    End Enum

    ''' <summary>
    ''' None 0 is the default; Agency and Agent are 1 and 2.
    ''' </summary>
    Public Enum enumProvisionSource
        None = 0
        Agency = 1
        Agent = 2
    End Enum

    ''' <summary>
    ''' None 0 is the default; Scale, Difference and Balance are 1 to 3.
    ''' </summary>
    Public Enum enumProvisionType
        None = 0
        Scale = 1
        Difference = 2
        Balance = 3
    End Enum

    ''' <summary>
    ''' None 0 is the default; the three delivery types are 1 to 3.
    ''' </summary>
    Public Enum enumReceiptShipping_DeliveryType
        None = 0
        AfterAccept = 1
        AfterTime = 2
        AtTime = 3
    End Enum

    ''' <summary>
    ''' [Date] needs brackets because Date is a Visual Basic keyword; None 0 is the default.
    ''' </summary>
    Public Enum enumReminderSortType
        None = 0
        [Date] = 1
        Priority = 2
    End Enum

    ''' <summary>
    ''' [Event] has the value 1, like the member of the same name in enumPlaceHolderSource, but the
    ''' two belong to distinct types and need an explicit conversion to be compared.
    ''' </summary>
    Public Enum enumReminderSource
        None = 0
        [Event] = 1
        Document = 2
        Ticket = 3
        Meeting = 4
    End Enum

    ''' <summary>
    ''' All, Done and NotDone are 1 to 3 in one enum, and None 0 is the default.
    ''' </summary>
    Public Enum enumReminderState
        None = 0
        All = 1
        Done = 2
        NotDone = 3


    End Enum

    ''' <summary>
    ''' This enum has no None member, so an unassigned value is StartEndDate, 0.
    ''' </summary>
    Public Enum enumRepeateType
        StartEndDate = 0 'Der Serientermin besteht aus Start- und Endzeitpunkt
        SendStartEndDate = 1 'Es soll geringfügige Terminverschiebung bei jedem Senden möglich sein. Also Eingabe des aktuellen Starttermins und nicht durch den Wiederkehrfaktor errechneten Starttermins
    End Enum

End Class
