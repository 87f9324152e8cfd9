Imports JalraTor.Shared.SharedStructure


Partial Public Class clsCsSharedFunctionLanguage


#Region "*** Classen-relevante Funktionen ***"

#Region "*** TypeConverter ***"

   ''' <summary>
   ''' Maps a report group name to its display key. The match is exact and case-sensitive as
   ''' written, and any unknown name returns 0, so callers must treat 0 as "not found".
   ''' </summary>
   Public Function getMainDisplayKeyFromReportGroupString(ReportGroup As String) As JalraTor.Shared.SharedStructure.CSStructure.enumMainDisplayKey

      Select Case ReportGroup
         Case "Report-MainReport" : Return 100
         Case "Report-AddressReport" : Return 101
         Case "Report-ContactPersonReport" : Return 102
         Case "Report-ArticleReport" : Return 110
         Case "Report-ArticleSerialNumberReport" : Return 111
         Case "Report-EventReport" : Return 120
         Case "Report-ReminderReport" : Return 121
         Case "Report-DTAReport" : Return 1101
         ' Both this name and "Report-DTAReport" give 1101, and the reverse lookup turns 1101 back
         ' into "Report-DTAReport" only, so this name does not round-trip.
         Case "Report-ArticleProductionReport" : Return 1101
         Case "Report-Document" : Return 122
         Case "Report-Document CollectivBillPrint" : return 1122
         Case "Report-DocumentBooking" : return 134
         Case "Report-DocumentReport" : Return 125
         Case "Report-DocumentBookingReport" : Return 135
         Case "Report-DocumentIncomingPaymentsReport" : Return 126
         Case "Report-AccountMovement" : Return 171
         Case "Report-DocumentPositionReport" : Return 136
         Case "Report-DocumentPositionBookingReport" : Return 137
         Case "Report-DunningLetter" : Return 128
         Case "Report-CashpointDocumentReport" : Return 132
         Case "Report-CashpointReport" : Return 133

         Case "Report-Label_Main" : Return 151
         Case "Report-MainAddress" : Return 152
         ' Shares 152 with "Report-MainAddress"; the reverse lookup returns "Report-MainAddress",
         ' so a label group read back comes out under the other name.
         Case "Report-Label_MainAddress" : Return 152
         Case "Report-Label_MainContactPerson" : Return 153
         Case "Report-Label_Article" : Return 154
         Case "Report-Label_ArticleSerialNumber" : Return 155

         Case "Report-Constant_Bonus" : Return 4001
         Case "Report-Label_Constant_Bonus" : Return 4002
         Case "Report-Constant_Stock" : Return 4011
         Case "Report-Label_Constant_Stock" : Return 4012

         Case "Report-Label_Document" : Return 160
         Case "Report-Label_DocumentPosition" : Return 162
         Case "Report-Label_DocumentPositionSerialNumber" : Return 161

         Case "Report-ProvisionReport" : Return 127
         Case "Report-AgreementReport" : Return 129
         Case "Report-Meeting" : Return 1111
         Case "Report-ArticleBooking" : Return 1112
         Case Else : Return 0
      End Select

   End Function

   ''' <summary>
   ''' Reverse of the name-to-key mapping; any key without an entry returns an empty string rather
   ''' than failing.
   ''' </summary>
   Public Function getReportGroupFromEnumMainDisplayKey(MainDisplayKey As JalraTor.Shared.SharedStructure.CSStructure.enumMainDisplayKey) As String

      Select Case MainDisplayKey
         Case 100 : Return "Report-MainReport"
         Case 101 : Return "Report-AddressReport"
         Case 102 : Return "Report-ContactPersonReport"
         Case 110 : Return "Report-ArticleReport"
         Case 111 : Return "Report-ArticleSerialNumberReport"
         Case 120 : Return "Report-EventReport"
         Case 121 : Return "Report-ReminderReport"
         Case 1101 : Return "Report-DTAReport"
         Case 1122 : Return "Report-Document CollectivBillPrint"
         Case 134 : Return "Report-DocumentBooking"
         Case 125 : Return "Report-DocumentReport"
         Case 135 : Return "Report-DocumentBookingReport"
         Case 136 : Return "Report-DocumentPositionReport"
         Case 137 : Return "Report-DocumentPositionBookingReport"
         Case 126 : Return "Report-DocumentIncomingPaymentsReport"
         Case 171 : Return "Report-AccountMovement"
         Case 122 : Return "Report-Document"
         Case 127 : Return "Report-ProvisionReport"
         ' 138 has no forward entry here, yet it is read back as the dunning letter group, the
         ' same as 128.
         Case 128, 138 : Return "Report-DunningLetter"
         Case 132 : Return "Report-CashpointDocumentReport"
         Case 133 : Return "Report-CashpointReport"

         Case 151 : Return "Report-Label_Main"
         Case 152 : Return "Report-MainAddress"
         Case 153 : Return "Report-Label_MainContactPerson"
         Case 154 : Return "Report-Label_Article"
         Case 155 : Return "Report-Label_ArticleSerialNumber"

         Case 4001 : Return "Report-Constant_Bonus"
         Case 4002 : Return "Report-Label_Constant_Bonus"
         Case 4011 : Return "Report-Constant_Stock"
         Case 4012 : Return "Report-Label_Constant_Stock"

         Case 160 : Return "Report-Label_Document"
         Case 162 : Return "Report-Label_DocumentPosition"
         Case 161 : Return "Report-Label_DocumentPositionSerialNumber"

         Case 129 : Return "Report-AgreementReport"
         Case 1111 : Return "Report-Meeting"
         Case 1112 : Return "Report-ArticleBooking"

         Case Else : Return ""
      End Select

   End Function

#End Region

#Region "*** Zahlen-Prozentber. ***"

   ''' <summary>
   ''' Gib die Zahl als String im entsprechenden Format zurück.
   ''' </summary>
   Public Function getFormatString(tmpValue As Decimal, clsWorkflowProgramNumDigits As CSStructure.clsWorkflowProgramNumDigits, tmpTextBoxCharacter As TextboxArt_Enum) As String

      ' FormatNumber follows the current regional settings for the decimal and group separators.
      ' For example, 1234.5 with two currency decimals gives "1,234.50" under en-US.
      getFormatString = FormatNumber(tmpValue, getDigitsFormat(clsWorkflowProgramNumDigits, tmpTextBoxCharacter))

   End Function

   ''' <summary>
   ''' Gib die Anzahl der Nachkommastellen für die entsprechende Textbox-Art zurück.
   ''' </summary>
   Public Function getDigitsFormat(clsWorkflowProgramNumDigits As CSStructure.clsWorkflowProgramNumDigits, tmpTextBoxCharacter As TextboxArt_Enum) As Short
      getDigitsFormat = 0
      ' Without a digit configuration every field type formats with no decimals.
      If clsWorkflowProgramNumDigits Is Nothing Then Exit Function
      Select Case tmpTextBoxCharacter
         Case TextboxArt_Enum.Lot
            getDigitsFormat = clsWorkflowProgramNumDigits.NumDigitsAfterDecimalForLot
         Case TextboxArt_Enum.Currency_Euro
            getDigitsFormat = clsWorkflowProgramNumDigits.NumDigitsAfterDecimalForCurrency
         Case TextboxArt_Enum.Weight
            getDigitsFormat = clsWorkflowProgramNumDigits.NumDigitsAfterDecimalForWeight
         Case TextboxArt_Enum.Percent_SalesTax
            getDigitsFormat = clsWorkflowProgramNumDigits.NumDigitsAfterDecimalForSalesTax
         Case TextboxArt_Enum.Percent_Provision
            getDigitsFormat = clsWorkflowProgramNumDigits.NumDigitsAfterDecimalForProvisions
         Case TextboxArt_Enum.Percent_Allowance
            getDigitsFormat = clsWorkflowProgramNumDigits.NumDigitsAfterDecimalForAllowance
         Case TextboxArt_Enum.Percent_Addition
            getDigitsFormat = clsWorkflowProgramNumDigits.NumDigitsAfterDecimalForAddition
         Case TextboxArt_Enum.Volume, TextboxArt_Enum.Volume_centimeter, TextboxArt_Enum.Volume_millimeter
            getDigitsFormat = clsWorkflowProgramNumDigits.NumDigitsAfterDecimalForVolume
         Case TextboxArt_Enum.Dimensions, TextboxArt_Enum.Dimensions_centimeter, TextboxArt_Enum.Dimensions_millimeter
            getDigitsFormat = clsWorkflowProgramNumDigits.NumDigitsAfterDecimalForDimensions
         ' Day and Number use fixed decimals that the configuration cannot change. Any field type
         ' not listed keeps the default of 0.
         Case TextboxArt_Enum.Day
            getDigitsFormat = 1
         Case TextboxArt_Enum.Number
            getDigitsFormat = 2 'setzt sich zusammen aus Euro und EuroCent
      End Select

   End Function

#End Region

#Region "*** Flags ***"

#End Region


#End Region


#Region "*** Grunddaten ***"

   Public Function getPercentage(Value As Double, GroundValue As Double) As Double
      getPercentage = CDbl(Value) * 100
      ' With GroundValue zero the result is forced to 0, so a caller cannot tell "zero share" from
      ' "no base". The multiplication by 100 runs first, so Value 25 with GroundValue 200 gives
      ' 2500 / 200 = 12.5.
      If GroundValue <> 0 Then getPercentage = getPercentage / GroundValue Else getPercentage = 0
   End Function

   Public Function getPercentValue(Percentage As Double, GroundValue As Double) As Double
      ' Inverse of getPercentage: 12.5 percent of 200 gives 25. A zero base simply yields 0, so no
      ' guard is needed.
      getPercentValue = GroundValue * Percentage / 100
   End Function

#End Region


#Region "*** Statistik ***"

   ''' <summary>
   ''' Labels come from the current language resources, so the text changes with the active
   ''' language; unknown types give an empty string.
   ''' </summary>
   Public Function getStatisticCharacterStringFromEnum(tmpValue As CSStructure.enumStatisticType) As String
      Select Case tmpValue
         Case CSStructure.enumStatisticType.AgencyProvision : Return MeLanguage.lsv_itm_Global_Statistic_Type_AgencyProvision.Text
         Case CSStructure.enumStatisticType.AgentProvision : Return MeLanguage.lsv_itm_Global_Statistic_Type_AgentProvision.Text
         ' Average has no label, so it shows the same empty text as an unknown type.
         Case CSStructure.enumStatisticType.Average : Return ""
         Case CSStructure.enumStatisticType.Count : Return MeLanguage.lsv_itm_Global_Statistic_Type_Count.Text
         Case CSStructure.enumStatisticType.[End] : Return MeLanguage.lsv_itm_Global_Statistic_Type_AgreementEnd.Text
         Case CSStructure.enumStatisticType.GrossProfit : Return MeLanguage.lsv_itm_Global_Statistic_Type_GrossProfit.Text
         Case CSStructure.enumStatisticType.Lot : Return MeLanguage.lsv_itm_Global_Statistic_Type_Lot.Text
         Case CSStructure.enumStatisticType.Net : Return MeLanguage.lsv_itm_Global_Statistic_Type_NetSum.Text
         Case CSStructure.enumStatisticType.Start : Return MeLanguage.lsv_itm_Global_Statistic_Type_AgreementStart.Text
         Case CSStructure.enumStatisticType.Sum : Return MeLanguage.lsv_itm_Global_Statistic_Type_Sum.Text
         Case CSStructure.enumStatisticType.Total : Return MeLanguage.lsv_itm_Global_Statistic_Type_TotalSum.Text
         Case Else : Return ""
      End Select
   End Function

#End Region


#Region "*** Mandant ***"

   ''' <summary>
   ''' Only the two pickup modes have labels; any other value returns an empty string.
   ''' </summary>
   Public Function getEMailPickUpTypeStringFromEnum(tmpValue As CSStructure.enumEMailPicUpType) As String
      Select Case tmpValue
         Case CSStructure.enumEMailPicUpType.Pickup
            Return MeLanguage.rad_Main_Agreement_Internet_EMail_PickupType_Pickup.Text
         Case CSStructure.enumEMailPicUpType.EMail
            Return MeLanguage.rad_Main_Agreement_Internet_EMail_PickupType_ForwardToMail.Text
         Case Else : Return ""
      End Select
   End Function

   Public Function getBillingModeStringFromEnum(tmpValue As CSStructure.enumBillingMode) As String
      Select Case tmpValue
         Case CSStructure.enumBillingMode.Monthly : Return MeLanguage.RadioButton_MainAgreementBillingModeMonthly_1Normal
         Case CSStructure.enumBillingMode.Yearly : Return MeLanguage.RadioButton_MainAgreementBillingModeYearly_1Normal
         Case CSStructure.enumBillingMode.HalfYearly : Return MeLanguage.RadioButton_MainAgreementBillingModeHalfYearly_1Normal
         Case CSStructure.enumBillingMode.Quarter : Return MeLanguage.RadioButton_MainAgreementBillingModeQuarter_1Normal
         Case CSStructure.enumBillingMode.OneTime : Return MeLanguage.RadioButton_MainAgreementBillingModeOneTime_1Normal
         ' Pay-part billing has no label of its own; it reuses the one-time label and appends the
         ' pay-part option text after " - ".
         Case CSStructure.enumBillingMode.OneTimeInPart : Return MeLanguage.RadioButton_MainAgreementBillingModeOneTime_1Normal & " - " & MeLanguage.chk_MainAgreementBillingModeOneTime_PayPart.Text
         Case Else : Return ""
      End Select
   End Function

   ''' <summary>
   ''' Returns the localized text of the lock reason, or an empty string for a value without a
   ''' label.
   ''' </summary>
   Public Function getLockInfoGroundStringFromEnum(tmpValue As CSStructure.clsMainAgreement.enumLockInfo) As String
      Select Case tmpValue
         Case CSStructure.clsMainAgreement.enumLockInfo.FromAdvocat : Return MeLanguage.rad_Main_Agreement_LockInfoGround_FromAdvocat.Text
         Case CSStructure.clsMainAgreement.enumLockInfo.GivingUpPosition : Return MeLanguage.rad_Main_Agreement_LockInfoGround_GivingUpPosition.Text
         Case CSStructure.clsMainAgreement.enumLockInfo.Insolvency : Return MeLanguage.rad_Main_Agreement_LockInfoGround_Insolvency.Text
         Case CSStructure.clsMainAgreement.enumLockInfo.Other : Return MeLanguage.rad_Main_Agreement_LockInfoGround_Other.Text
         Case CSStructure.clsMainAgreement.enumLockInfo.PartnerTejection : Return MeLanguage.rad_Main_Agreement_LockInfoGround_PartnerRejection.Text
         Case Else : Return ""
      End Select
   End Function

#End Region


#Region "*** Adressen ***"

   ''' <summary>
   ''' Returns the localized label of the invoice delivery channel, or an empty string for an
   ''' unlisted channel.
   ''' </summary>
   Public Function getInvoicingStringFromEnum(ByVal tmpValue As CSStructure.enumDocumentDelivery) As String
      Select Case tmpValue
         Case CSStructure.enumDocumentDelivery.Mail
            Return MeLanguage.rad_Main_Address_BillingAddress_Invoicing_Mail.Text
         Case CSStructure.enumDocumentDelivery.ePost
            Return MeLanguage.rad_Main_Address_BillingAddress_Invoicing_ePost.Text
         Case CSStructure.enumDocumentDelivery.EDI
            Return MeLanguage.rad_Main_Address_BillingAddress_Invoicing_EDI.Text
         Case CSStructure.enumDocumentDelivery.Post
            Return MeLanguage.rad_Main_Address_BillingAddress_Invoicing_Post.Text
         Case Else : Return ""
      End Select
   End Function

#End Region


End Class
