' Converts between report-group strings and the report values of enumMainDisplayKey, formats
' decimals with a per-field-kind number of decimal places, does simple percentage arithmetic, and
' turns several enums into display text. The two report-group functions are meant as a matching
' pair: one maps a stored string to the enum and the other maps it back, so a group added to one
' must be added to the other with exactly the same spelling. Number formatting runs in two steps:
' getFormatString asks getDigitsFormat for the decimal places and passes the result to
' FormatNumber. The text lookups read labels from MeLanguage, so what they return follows whatever
' texts that object holds when they are called.
Imports JalraTor.Shared.SharedStructure


Partial Public Class clsCsSharedFunctionLanguage


#Region "*** Classen-relevante Funktionen ***"

#Region "*** TypeConverter ***"

   ''' <summary>
   ''' Matches the whole string against fixed literals with Select Case. Any string not listed,
   ''' including Nothing or an empty string, falls to None instead of raising an error. Callers can
   ''' therefore test the result against None to reject an unknown report group.
   ''' </summary>
   Public Function getMainDisplayKeyFromReportGroupString(ReportGroup As String) As JalraTor.Shared.SharedStructure.CSStructure.enumMainDisplayKey

      Select Case ReportGroup
         Case "Report-MainReport" : Return CSStructure.enumMainDisplayKey.Report_Main
         Case "Report-AddressReport" : Return CSStructure.enumMainDisplayKey.Report_MainAddress
         Case "Report-ContactPersonReport" : Return CSStructure.enumMainDisplayKey.Report_MainContactPerson
         Case "Report-ArticleReport" : Return CSStructure.enumMainDisplayKey.Report_Article
         Case "Report-ArticleSerialNumberReport" : Return CSStructure.enumMainDisplayKey.Report_ArticleSerialNumber
         Case "Report-EventReport" : Return CSStructure.enumMainDisplayKey.Report_ActionEvent
         Case "Report-ReminderReport" : Return CSStructure.enumMainDisplayKey.Report_ActionReminder
         Case "Report-DTAReport" : Return CSStructure.enumMainDisplayKey.Report_ActionDataMediumExchange
         ' Returns a bare number converted to the enum return type rather than a named member, and
         ' getReportGroupFromEnumMainDisplayKey has no case that names it.
         Case "Report-ArticleProductionReport" : Return 1101
         Case "Report-Document" : Return CSStructure.enumMainDisplayKey.Report_Document
         ' The literal contains a space and is spelled "CollectivBillPrint". Stored data and the
         ' reverse function use exactly this text, so correcting the spelling in only one place
         ' breaks the round trip.
         Case "Report-Document CollectivBillPrint" : return CSStructure.enumMainDisplayKey.Report_Document_CollectiveBillPrint
         Case "Report-DocumentBooking" : return CSStructure.enumMainDisplayKey.Report_DocumentBooking
         Case "Report-DocumentReport" : Return CSStructure.enumMainDisplayKey.Report_DocumentReport
         Case "Report-DocumentBookingReport" : Return CSStructure.enumMainDisplayKey.Report_DocumentBookingReport
         Case "Report-DocumentIncomingPaymentsReport" : Return CSStructure.enumMainDisplayKey.Report_DocumentIncomingPaymentsReport
         Case "Report-AccountMovement" : Return CSStructure.enumMainDisplayKey.Report_AccountMovement
         Case "Report-DocumentPositionReport" : Return CSStructure.enumMainDisplayKey.Report_DocumentPositionReport
         Case "Report-DocumentPositionBookingReport" : Return CSStructure.enumMainDisplayKey.Report_DocumentPositionBookingReport
         Case "Report-DunningLetter" : Return CSStructure.enumMainDisplayKey.Report_DunningLetter
         Case "Report-CashpointDocumentReport" : Return CSStructure.enumMainDisplayKey.Report_CashRegister
         Case "Report-CashpointReport" : Return CSStructure.enumMainDisplayKey.Report_CashRegisterReport

         ' Two strings, "Report-MainAddress" and "Report-Label_MainAddress", both lead to
         ' Report_Label_MainAddress, and the reverse function writes back only
         ' "Report-MainAddress". Either spelling is accepted when read, but only the shorter one
         ' is produced.
         Case "Report-Label_Main" : Return CSStructure.enumMainDisplayKey.Report_Label_Main
         Case "Report-MainAddress" : Return CSStructure.enumMainDisplayKey.Report_Label_MainAddress
         Case "Report-Label_MainAddress" : Return CSStructure.enumMainDisplayKey.Report_Label_MainAddress
         Case "Report-Label_MainContactPerson" : Return CSStructure.enumMainDisplayKey.Report_Label_MainContactPerson
         Case "Report-Label_Article" : Return CSStructure.enumMainDisplayKey.Report_Label_Article
         Case "Report-Label_ArticleSerialNumber" : Return CSStructure.enumMainDisplayKey.Report_Label_ArticleSerialNumber

         Case "Report-Constant_Bonus" : Return CSStructure.enumMainDisplayKey.Report_Constant_Bonus
         Case "Report-Label_Constant_Bonus" : Return CSStructure.enumMainDisplayKey.Report_Label_Constant_Bonus
         Case "Report-Constant_Stock" : Return CSStructure.enumMainDisplayKey.Report_Constant_Stock
         Case "Report-Label_Constant_Stock" : Return CSStructure.enumMainDisplayKey.Report_Label_Constant_Stock

         Case "Report-Label_Document" : Return CSStructure.enumMainDisplayKey.Report_Label_Document
         Case "Report-Label_DocumentPosition" : Return CSStructure.enumMainDisplayKey.Report_Label_DocumentPosition
         Case "Report-Label_DocumentPositionSerialNumber" : Return CSStructure.enumMainDisplayKey.Report_Label_DocumentPositionSerialNumber

         Case "Report-ProvisionReport" : Return CSStructure.enumMainDisplayKey.Report_ProvisionReport
         Case "Report-AgreementReport" : Return CSStructure.enumMainDisplayKey.Report_MainAgreement
         Case "Report-Meeting" : Return CSStructure.enumMainDisplayKey.Report_Meeting
         Case "Report-ArticleBooking" : Return CSStructure.enumMainDisplayKey.Report_ArticleBooking
         Case Else : Return CSStructure.enumMainDisplayKey.None
      End Select

   End Function

   ''' <summary>
   ''' Inverse of getMainDisplayKeyFromReportGroupString. Any key not listed, including None,
   ''' returns an empty string rather than Nothing. A round trip reproduces the original value for
   ''' most keys, with the exceptions noted below.
   ''' </summary>
   Public Function getReportGroupFromEnumMainDisplayKey(MainDisplayKey As JalraTor.Shared.SharedStructure.CSStructure.enumMainDisplayKey) As String

      Select Case MainDisplayKey
         Case CSStructure.enumMainDisplayKey.Report_Main : Return "Report-MainReport"
         Case CSStructure.enumMainDisplayKey.Report_MainAddress : Return "Report-AddressReport"
         Case CSStructure.enumMainDisplayKey.Report_MainContactPerson : Return "Report-ContactPersonReport"
         Case CSStructure.enumMainDisplayKey.Report_Article : Return "Report-ArticleReport"
         Case CSStructure.enumMainDisplayKey.Report_ArticleSerialNumber : Return "Report-ArticleSerialNumberReport"
         Case CSStructure.enumMainDisplayKey.Report_ActionEvent : Return "Report-EventReport"
         Case CSStructure.enumMainDisplayKey.Report_ActionReminder : Return "Report-ReminderReport"
         Case CSStructure.enumMainDisplayKey.Report_ActionDataMediumExchange : Return "Report-DTAReport"
         Case CSStructure.enumMainDisplayKey.Report_Document_CollectiveBillPrint : Return "Report-Document CollectivBillPrint"
         Case CSStructure.enumMainDisplayKey.Report_DocumentBooking : Return "Report-DocumentBooking"
         Case CSStructure.enumMainDisplayKey.Report_DocumentReport : Return "Report-DocumentReport"
         Case CSStructure.enumMainDisplayKey.Report_DocumentBookingReport : Return "Report-DocumentBookingReport"
         Case CSStructure.enumMainDisplayKey.Report_DocumentPositionReport : Return "Report-DocumentPositionReport"
         Case CSStructure.enumMainDisplayKey.Report_DocumentPositionBookingReport : Return "Report-DocumentPositionBookingReport"
         Case CSStructure.enumMainDisplayKey.Report_DocumentIncomingPaymentsReport : Return "Report-DocumentIncomingPaymentsReport"
         Case CSStructure.enumMainDisplayKey.Report_AccountMovement : Return "Report-AccountMovement"
         Case CSStructure.enumMainDisplayKey.Report_Document : Return "Report-Document"
         Case CSStructure.enumMainDisplayKey.Report_ProvisionReport : Return "Report-ProvisionReport"
         ' Both the manual and the automatic dunning-letter keys produce one string, which reads
         ' back as Report_DunningLetter. Report_DunningLetter_Auto therefore does not survive a
         ' round trip through the string.
         Case CSStructure.enumMainDisplayKey.Report_DunningLetter, CSStructure.enumMainDisplayKey.Report_DunningLetter_Auto : Return "Report-DunningLetter"
         Case CSStructure.enumMainDisplayKey.Report_CashRegister : Return "Report-CashpointDocumentReport"
         Case CSStructure.enumMainDisplayKey.Report_CashRegisterReport : Return "Report-CashpointReport"

         Case CSStructure.enumMainDisplayKey.Report_Label_Main : Return "Report-Label_Main"
         ' This deliberately writes the older "Report-MainAddress" form, not
         ' "Report-Label_MainAddress", and the forward function accepts both forms.
         Case CSStructure.enumMainDisplayKey.Report_Label_MainAddress : Return "Report-MainAddress"
         Case CSStructure.enumMainDisplayKey.Report_Label_MainContactPerson : Return "Report-Label_MainContactPerson"
         Case CSStructure.enumMainDisplayKey.Report_Label_Article : Return "Report-Label_Article"
         Case CSStructure.enumMainDisplayKey.Report_Label_ArticleSerialNumber : Return "Report-Label_ArticleSerialNumber"

         Case CSStructure.enumMainDisplayKey.Report_Constant_Bonus : Return "Report-Constant_Bonus"
         Case CSStructure.enumMainDisplayKey.Report_Label_Constant_Bonus : Return "Report-Label_Constant_Bonus"
         Case CSStructure.enumMainDisplayKey.Report_Constant_Stock : Return "Report-Constant_Stock"
         Case CSStructure.enumMainDisplayKey.Report_Label_Constant_Stock : Return "Report-Label_Constant_Stock"

         Case CSStructure.enumMainDisplayKey.Report_Label_Document : Return "Report-Label_Document"
         Case CSStructure.enumMainDisplayKey.Report_Label_DocumentPosition : Return "Report-Label_DocumentPosition"
         Case CSStructure.enumMainDisplayKey.Report_Label_DocumentPositionSerialNumber : Return "Report-Label_DocumentPositionSerialNumber"

         Case CSStructure.enumMainDisplayKey.Report_MainAgreement : Return "Report-AgreementReport"
         Case CSStructure.enumMainDisplayKey.Report_Meeting : Return "Report-Meeting"
         Case CSStructure.enumMainDisplayKey.Report_ArticleBooking : Return "Report-ArticleBooking"

         Case Else : Return ""
      End Select

   End Function

#End Region

#Region "*** Zahlen-Prozentber. ***"

   ''' <summary>
   ''' Gib die Zahl als String im entsprechenden Format zurück.
   ''' </summary>
   Public Function getFormatString(tmpValue As Decimal, clsWorkflowProgramNumDigits As CSStructure.clsWorkflowProgramNumDigits, tmpTextBoxCharacter As TextboxArt_Enum) As String

      ' FormatNumber rounds to the requested number of decimals and uses the current culture's
      ' separators. For example, 1234.567 with 2 digits gives "1,234.57" under en-US. If
      ' getDigitsFormat returns 0, the same value gives "1,235".
      getFormatString = FormatNumber(tmpValue, getDigitsFormat(clsWorkflowProgramNumDigits, tmpTextBoxCharacter))

   End Function

   ''' <summary>
   ''' Gib die Anzahl der Nachkommastellen für die entsprechende Textbox-Art zurück.
   ''' </summary>
   Public Function getDigitsFormat(clsWorkflowProgramNumDigits As CSStructure.clsWorkflowProgramNumDigits, tmpTextBoxCharacter As TextboxArt_Enum) As Short
      ' Starts at 0, so a missing settings object or a field kind not listed below formats with no
      ' decimal places.
      getDigitsFormat = 0
      ' Returns before the Select, so a missing settings object gives 0 even for Day and Number,
      ' which otherwise use fixed counts.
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
         ' The three volume kinds share one setting, so the unit chosen (for example centimetre or
         ' millimetre) does not change the number of decimals.
         Case TextboxArt_Enum.Volume, TextboxArt_Enum.Volume_centimeter, TextboxArt_Enum.Volume_millimeter
            getDigitsFormat = clsWorkflowProgramNumDigits.NumDigitsAfterDecimalForVolume
         ' The dimension kinds likewise share a single setting whatever their unit.
         Case TextboxArt_Enum.Dimensions, TextboxArt_Enum.Dimensions_centimeter, TextboxArt_Enum.Dimensions_millimeter
            getDigitsFormat = clsWorkflowProgramNumDigits.NumDigitsAfterDecimalForDimensions
         ' Day and Number use fixed counts and ignore the settings object, but only once it is not
         ' Nothing.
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

   ''' <summary>
   ''' Multiplies by 100 before dividing, so the result is already a percentage and not a fraction.
   ''' For example, Value 25 with GroundValue 200 gives 2500 / 200 = 12.5. A GroundValue of 0 yields
   ''' 0 instead of infinity or NaN, so callers cannot tell a zero base apart from a zero value.
   ''' </summary>
   Public Function getPercentage(Value As Double, GroundValue As Double) As Double
      getPercentage = Value * 100
      If GroundValue <> 0 Then getPercentage = getPercentage / GroundValue Else getPercentage = 0
   End Function

   ''' <summary>
   ''' Inverse of getPercentage for a non-zero base: Percentage 12.5 of GroundValue 200 gives 200 *
   ''' 12.5 / 100 = 25. There is no special case, so negative or zero inputs pass straight through
   ''' the arithmetic.
   ''' </summary>
   Public Function getPercentValue(Percentage As Double, GroundValue As Double) As Double
      getPercentValue = GroundValue * Percentage / 100
   End Function

#End Region


#Region "*** Statistik ***"

   ''' <summary>
   ''' Each case returns the Text of a MeLanguage item. Some labels are more specific than the enum
   ''' name: End gives the agreement-end label, Net gives the net-sum label and Total gives the
   ''' total-sum label.
   ''' </summary>
   Public Function getStatisticCharacterStringFromEnum(tmpValue As CSStructure.enumStatisticType) As String
      Select Case tmpValue
         Case CSStructure.enumStatisticType.AgencyProvision : Return MeLanguage.lsv_itm_Global_Statistic_Type_AgencyProvision.Text
         Case CSStructure.enumStatisticType.AgentProvision : Return MeLanguage.lsv_itm_Global_Statistic_Type_AgentProvision.Text
         ' Average has its own case but returns an empty string, the same result as an unknown
         ' value, so callers cannot tell the two apart.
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
   ''' Pickup and EMail reuse the texts of the agreement's pickup-type radio buttons. EMail maps to
   ''' the "forward to mail" option; any other value gives an empty string.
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

   ''' <summary>
   ''' Unlike the other lookups, these MeLanguage members are used directly and not through a Text
   ''' property.
   ''' </summary>
   Public Function getBillingModeStringFromEnum(tmpValue As CSStructure.enumBillingMode) As String
      Select Case tmpValue
         Case CSStructure.enumBillingMode.Monthly : Return MeLanguage.RadioButton_MainAgreementBillingModeMonthly_1Normal
         Case CSStructure.enumBillingMode.Yearly : Return MeLanguage.RadioButton_MainAgreementBillingModeYearly_1Normal
         Case CSStructure.enumBillingMode.HalfYearly : Return MeLanguage.RadioButton_MainAgreementBillingModeHalfYearly_1Normal
         Case CSStructure.enumBillingMode.Quarter : Return MeLanguage.RadioButton_MainAgreementBillingModeQuarter_1Normal
         Case CSStructure.enumBillingMode.OneTime : Return MeLanguage.RadioButton_MainAgreementBillingModeOneTime_1Normal
         ' The part-payment mode has no label of its own. It joins the one-time label, " - " and
         ' the pay-part checkbox text, so its wording changes whenever either of those two texts
         ' changes.
         Case CSStructure.enumBillingMode.OneTimeInPart : Return MeLanguage.RadioButton_MainAgreementBillingModeOneTime_1Normal & " - " & MeLanguage.chk_MainAgreementBillingModeOneTime_PayPart.Text
         Case Else : Return ""
      End Select
   End Function

   ''' <summary>
   ''' The enum member PartnerTejection is used under that name and maps to the PartnerRejection
   ''' label. An unknown reason gives an empty string.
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
   ''' Maps each of the four delivery modes to the matching radio-button text of the billing-address
   ''' form. Any other value gives an empty string.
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
